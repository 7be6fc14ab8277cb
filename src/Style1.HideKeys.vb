' Resets the state of a form that holds two sets of key images in PictureBoxes, one image per key,
' covering digits, letters, punctuation, Shift, Alt, Space and Caps. Load_Style1 starts two timers
' and clears RndTime. Hide_TypedKeys and Hide_TargetKeys switch off every image of the second and
' the first set. The hide methods only set Visible to False, so the controls stay on the form and
' other code can show them again. Calling the hide methods repeatedly or in either order gives the
' same result.
Partial Public Class Style1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts both timers and puts RndTime back to 0, so a later call does not carry over the
    ''' earlier value.
    ''' </summary>
    Sub Load_Style1()
        TmrBasicTextFocus.Enabled = True
        ' Interval is in milliseconds, so 1000 makes TmrBasicTextFocus tick once per second.
        ' TmrRandom keeps whatever Interval it already has.
        TmrBasicTextFocus.Interval = 1000
        TmrRandom.Enabled = True
        RndTime = 0

    End Sub

    ''' <summary>
    ''' Hides each image of the second set, the PictureBoxes whose names end in 2 or _2. Each line
    ''' is independent, so the order of the lines does not matter.
    ''' </summary>
    Private Sub Hide_TypedKeys()


        PicApstr2.Visible = False
        pic1_2.Visible = False
        Pic2_2.Visible = False

        Pic3_2.Visible = False


        Pic4_2.Visible = False


        Pic5_2.Visible = False


        Pic6_2.Visible = False


        Pic7_2.Visible = False


        Pic8_2.Visible = False


        Pic9_2.Visible = False


        Pic0_2.Visible = False


        PicDdaal2.Visible = False


        Picdhaal2.Visible = False


        PicDhay2.Visible = False


        picQaf2.Visible = False


        PicSwad2.Visible = False


        PicYe2.Visible = False


        PicRay2.Visible = False


        PicTay2.Visible = False


        Picthay2.Visible = False


        PicAin2.Visible = False


        PicGgay2.Visible = False


        PicWao2.Visible = False


        PicPay2.Visible = False


        PicChhay2.Visible = False


        PicChay2.Visible = False


        PicAlif2.Visible = False


        PicSeen2.Visible = False


        PicDaal2.Visible = False


        PicFay2.Visible = False


        PicGaaf2.Visible = False


        PicHay2.Visible = False


        Picjeem2.Visible = False


        PicKaaf2.Visible = False


        PicLaam2.Visible = False


        PicKhay2.Visible = False


        PicNgay2.Visible = False


        PicZay2.Visible = False


        PicKKhay2.Visible = False


        PicTway2.Visible = False


        PicBhay2.Visible = False


        PicBay2.Visible = False


        PicNoon2.Visible = False


        PicMeem2.Visible = False


        PicComma2.Visible = False


        PicStop2.Visible = False


        PicHamzo2.Visible = False


        ' The Shift, Space, Alt and Caps images are cleared along with the character keys, so none
        ' of them stays shown after a reset.
        PicShift1_2.Visible = False


        PicShift2_2.Visible = False


        PicSpace2.Visible = False


        PicAlt1_2.Visible = False


        PicAlt2_2.Visible = False


        picCaps2.Visible = False

    End Sub

    ''' <summary>
    ''' Same reset for the first on-screen keyboard, the PictureBoxes whose names end in 1 or _1.
    ''' This list must stay in step with Hide_TypedKeys, one line per key for all 53 images, so both
    ''' keyboards start from the same clean state.
    ''' </summary>
    Private Sub Hide_TargetKeys()


        PicApstr1.Visible = False
        pic1_1.Visible = False
        Pic2_1.Visible = False

        Pic3_1.Visible = False


        Pic4_1.Visible = False


        Pic5_1.Visible = False


        Pic6_1.Visible = False


        Pic7_1.Visible = False


        Pic8_1.Visible = False


        Pic9_1.Visible = False


        Pic0_1.Visible = False


        PicDdaal1.Visible = False


        Picdhaal1.Visible = False


        PicDhay1.Visible = False


        picQaf1.Visible = False


        PicSwad1.Visible = False


        PicYe1.Visible = False


        PicRay1.Visible = False


        PicTay1.Visible = False


        Picthay1.Visible = False


        PicAin1.Visible = False


        PicGgay1.Visible = False


        PicWao1.Visible = False


        PicPay1.Visible = False


        PicChhay1.Visible = False


        PicChay1.Visible = False


        PicAlif1.Visible = False


        PicSeen1.Visible = False


        PicDaal1.Visible = False


        PicFay1.Visible = False


        PicGaaf1.Visible = False


        PicHay1.Visible = False


        Picjeem1.Visible = False


        PicKaaf1.Visible = False


        PicLaam1.Visible = False


        PicKhay1.Visible = False


        PicNgay1.Visible = False


        PicZay1.Visible = False


        PicKKhay1.Visible = False


        PicTway1.Visible = False


        PicBhay1.Visible = False


        PicBay1.Visible = False


        PicNoon1.Visible = False


        PicMeem1.Visible = False


        PicComma1.Visible = False


        PicStop1.Visible = False


        PicHamzo1.Visible = False


        PicShift1_1.Visible = False


        PicShift2_1.Visible = False


        PicSpace1.Visible = False


        PicAlt1_1.Visible = False


        PicAlt2_1.Visible = False


        ' Caps is the last entry in both hide lists. A key image added to only one list would
        ' remain visible in that set after both methods run.
        picCaps1.Visible = False

    End Sub

    Sub Load_Hands()
    End Sub
End Class
