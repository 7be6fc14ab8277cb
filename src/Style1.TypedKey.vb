' When the text in txtBasicText differs from str, the form beeps and reveals the pictures that
' match that text: one key picture, plus PicShift1_2 or PicShift2_2 when the text is the shifted
' value of that key. The shift picture is what tells two values on the same key apart. Matching is
' exact whole-string equality, tested in Select Case order, and the first matching case wins. The
' procedure only ever sets Visible to True and never hides a picture, so pictures shown by an
' earlier call stay visible until something else hides them.
Partial Public Class Style1
    Inherits System.Windows.Forms.Form
#Region "Form Related"


    ' Procedure that load childs control visibility
    Private Sub Show_TypedKey()
        ' Equal text means nothing happens: no beep and no picture change. Any difference,
        ' including an empty box against a non-empty str, runs the rest.
        If Not (txtBasicText.Text = str) Then
            ' The beep sounds for any differing text, even text that matches no case below.
            Beep()
            ' Each case compares the whole text of the box, not its last character, so the box
            ' must hold exactly one key's output for a picture to appear.
            Select Case txtBasicText.Text
                Case " " : PicSpace2.Visible = True
                ' The two label texts are read at run time and tested before every literal case.
                ' If a label's text equals a later literal such as "." or "،", this branch takes
                ' that text instead.
                Case lblStart.Text : PicStop2.Visible = True
                Case lblEnd.Text : PicComma2.Visible = True
                ' Unshifted values light only their key picture. For example, "ا" shows PicAlif2
                ' alone, while "آ" below shows PicAlif2 together with PicShift1_2.
                Case "ا" : PicAlif2.Visible = True
                Case "س" : PicSeen2.Visible = True
                Case "د" : PicDaal2.Visible = True
                Case "ف" : PicFay2.Visible = True
                Case "گ" : PicGaaf2.Visible = True
                Case "ه" : PicHay2.Visible = True
                Case "ج" : Picjeem2.Visible = True
                Case "ڪ" : PicKaaf2.Visible = True
                Case "ل" : PicLaam2.Visible = True
                Case "ک" : PicKhay2.Visible = True
                Case "ڱ" : PicNgay2.Visible = True
                Case "آ" : PicAlif2.Visible = True : PicShift1_2.Visible = True
                Case "ش" : PicSeen2.Visible = True : PicShift1_2.Visible = True
                Case "ڊ" : PicDaal2.Visible = True : PicShift1_2.Visible = True
                Case "ڦ" : PicFay2.Visible = True : PicShift1_2.Visible = True
                ' A case string can hold more than one character, as "گھ" does, and it matches
                ' only when the box holds that whole sequence.
                Case "گھ" : PicGaaf2.Visible = True : PicShift1_2.Visible = True
                ' From here on in this group the shifted values light PicShift2_2 instead of
                ' PicShift1_2. Every shifted case lights exactly one of the two.
                Case "ح" : PicHay2.Visible = True : PicShift2_2.Visible = True
                Case "جھ" : Picjeem2.Visible = True : PicShift2_2.Visible = True
                Case "ۡ" : PicKaaf2.Visible = True : PicShift2_2.Visible = True
                Case ":" : PicLaam2.Visible = True : PicShift2_2.Visible = True
                Case "؛" : PicKhay2.Visible = True : PicShift2_2.Visible = True
                Case "ـ" : PicNgay2.Visible = True : PicShift2_2.Visible = True
                Case "ق" : picQaf2.Visible = True
                Case "ص" : PicSwad2.Visible = True
                Case "ي" : PicYe2.Visible = True
                Case "ر" : PicRay2.Visible = True
                Case "ت" : PicTay2.Visible = True
                Case "ٿ" : Picthay2.Visible = True
                Case "ع" : PicAin2.Visible = True
                Case "ڳ" : PicGgay2.Visible = True
                Case "و" : PicWao2.Visible = True
                Case "پ" : PicPay2.Visible = True
                Case "ڇ" : PicChhay2.Visible = True
                Case "چ" : PicChay2.Visible = True
                Case "ڍ" : PicDhay2.Visible = True

                ' Some cases are a lone combining mark, so they match only when the box holds that
                ' mark with no base letter.
                Case "َ" : picQaf2.Visible = True : PicShift1_2.Visible = True
                Case "ض" : PicSwad2.Visible = True : PicShift1_2.Visible = True
                Case "ِ" : PicYe2.Visible = True : PicShift1_2.Visible = True
                Case "ڙ" : PicRay2.Visible = True : PicShift1_2.Visible = True
                Case "ٽ" : PicTay2.Visible = True : PicShift1_2.Visible = True
                Case "ث" : Picthay2.Visible = True : PicShift2_2.Visible = True
                Case "غ" : PicAin2.Visible = True : PicShift2_2.Visible = True
                Case "ھ" : PicGgay2.Visible = True : PicShift2_2.Visible = True
                Case "ُ" : PicWao2.Visible = True : PicShift2_2.Visible = True
                Case "ڦ" : PicPay2.Visible = True : PicShift2_2.Visible = True
                Case "ڃ" : PicChhay2.Visible = True : PicShift2_2.Visible = True
                Case "ڄ" : PicChay2.Visible = True : PicShift2_2.Visible = True
                Case "ٺ" : PicDhay2.Visible = True : PicShift2_2.Visible = True


                ' The same pattern repeats for this group: unshifted values first, then shifted
                ' values that reuse the same key pictures.
                Case "ز" : PicZay2.Visible = True
                Case "خ" : PicKKhay2.Visible = True
                Case "ط" : PicTway2.Visible = True
                Case "ڀ" : PicBhay2.Visible = True
                Case "ب" : PicBay2.Visible = True
                Case "ن" : PicNoon2.Visible = True
                Case "م" : PicMeem2.Visible = True
                Case "،" : PicComma2.Visible = True
                Case "." : PicStop2.Visible = True
                Case "ئ" : PicHamzo2.Visible = True

                Case "ذ" : PicZay2.Visible = True : PicShift1_2.Visible = True
                Case "ّ" : PicKKhay2.Visible = True : PicShift1_2.Visible = True
                Case "ظ" : PicTway2.Visible = True : PicShift1_2.Visible = True
                Case "ء" : PicBhay2.Visible = True : PicShift1_2.Visible = True
                Case "ٻ" : PicBay2.Visible = True : PicShift1_2.Visible = True
                Case "ڻ" : PicNoon2.Visible = True : PicShift2_2.Visible = True
                Case "۾" : PicMeem2.Visible = True : PicShift2_2.Visible = True
                Case "؟" : PicHamzo2.Visible = True : PicShift2_2.Visible = True
                ' PicApstr2 is shared with "‘" further down, which also lights PicShift1_2.
                Case "’" : PicApstr2.Visible = True

                ' Digits light their number picture with no shift. Their shifted values, from "!"
                ' to "(", reuse these same pictures.
                Case "1" : pic1_2.Visible = True
                Case "2" : Pic2_2.Visible = True
                Case "3" : Pic3_2.Visible = True
                Case "4" : Pic4_2.Visible = True
                Case "5" : Pic5_2.Visible = True
                Case "6" : Pic6_2.Visible = True
                Case "7" : Pic7_2.Visible = True
                Case "8" : Pic8_2.Visible = True
                Case "9" : Pic9_2.Visible = True
                Case "0" : Pic0_2.Visible = True
                Case "ڏ" : PicDdaal2.Visible = True
                Case "ڌ" : Picdhaal2.Visible = True

                Case "‘" : PicApstr2.Visible = True : PicShift1_2.Visible = True
                Case "!" : pic1_2.Visible = True : PicShift1_2.Visible = True
                Case "ٰ" : Pic2_2.Visible = True : PicShift1_2.Visible = True
                ' These values pair "ء" with a vowel mark as a two-character string, and each maps
                ' to one number key plus a shift picture.
                Case "ءِ" : Pic3_2.Visible = True : PicShift1_2.Visible = True
                Case "ءَ" : Pic4_2.Visible = True : PicShift1_2.Visible = True
                Case "ءُ" : Pic5_2.Visible = True : PicShift1_2.Visible = True
                Case "ءٌ" : Pic6_2.Visible = True : PicShift2_2.Visible = True
                Case "۽" : Pic7_2.Visible = True : PicShift2_2.Visible = True
                Case "*" : Pic8_2.Visible = True : PicShift2_2.Visible = True
                Case ")" : Pic9_2.Visible = True : PicShift2_2.Visible = True
                Case "(" : Pic0_2.Visible = True : PicShift2_2.Visible = True
                Case "_" : PicDdaal2.Visible = True : PicShift2_2.Visible = True
                ' Text that matches no case leaves every picture as it was, so the beep is its
                ' only effect.
                Case "+" : Picdhaal2.Visible = True : PicShift2_2.Visible = True

            End Select

        End If
    End Sub


#End Region
End Class
