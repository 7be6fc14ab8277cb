' Highlights, for the character held in str, the key picture to press on an on-screen Sindhi
' keyboard, the shift picture when one is needed, and the finger to use. Show_TargetKey compares
' str with literal letters, marks, digits, punctuation and the text of four labels. On a match it
' makes one or two pictures visible and usually calls a Finger_ method that names a hand and a
' finger. A shifted character uses the same key picture as its unshifted partner, so only the
' shift picture tells the two apart on screen. The method only turns pictures on and never turns
' any off.
Partial Public Class Style1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Select Case tests the cases from top to bottom and runs only the first one whose value
    ''' equals str, so when two cases hold the same value only the earlier branch runs. A str that
    ''' matches no case changes nothing, because there is no Case Else.
    ''' </summary>
    Private Sub Show_TargetKey()
        'This subrouting has no code with respect to English Keyboard

        Select Case str 'Load Sindhi Images from the cases below
            ' lblStart.Text and lblEnd.Text are read at the time of the call, so these two
            ' branches match whatever those labels show then. Because they come first, they win
            ' over any later literal with the same text. Both branches show a key picture with
            ' PicShift2_1 and call no finger method.
            Case lblStart.Text
                PicComma1.Visible = True
                PicShift2_1.Visible = True
            Case lblEnd.Text
                PicStop1.Visible = True
                PicShift2_1.Visible = True
            ' An unshifted letter shows only its key picture. For example, str = "ا" shows
            ' PicAlif1 and calls Finger_L_lt, and no shift picture is set.
            Case "ا"
                PicAlif1.Visible = True
                Finger_L_lt()
            Case "س"
                PicSeen1.Visible = True
                Finger_L_Rng()
            Case "د"
                PicDaal1.Visible = True
                Finger_L_mdl()
            Case "ف"
                PicFay1.Visible = True
                Finger_L_Pnt()
            Case "گ"
                PicGaaf1.Visible = True
                Finger_L_Pnt()
            Case "ه"
                PicHay1.Visible = True
                Finger_R_Pnt()
            Case "ج"
                Picjeem1.Visible = True
                Finger_R_Pnt()
            Case "ڪ"
                PicKaaf1.Visible = True
                Finger_R_mdl()
            Case "ل"
                PicLaam1.Visible = True
                Finger_R_Rng()
            Case "ک"
                PicKhay1.Visible = True
                Finger_R_lt()
            Case "ڱ"
                PicNgay1.Visible = True
                Finger_R_lt()
            ' A shifted letter reuses its partner's key picture and adds a shift picture: "آ"
            ' shows PicAlif1, as "ا" does, plus PicShift1_1. Each branch that calls a Finger_L_
            ' method shows PicShift1_1, and each that calls a Finger_R_ method shows PicShift2_1.
            Case "آ"
                PicAlif1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_lt()
            Case "ش"
                PicSeen1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Rng()
            Case "ڊ"
                PicDaal1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_mdl()
            Case "ڦ"
                PicFay1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Pnt()
            ' "گھ" is two characters, so this branch matches only when str holds both of them. A
            ' str holding "گ" alone is caught by the earlier "گ" case.
            Case "گھ"
                PicGaaf1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Pnt()
            Case "ح"
                PicHay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Pnt()
            Case "جھ"
                Picjeem1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Pnt()
            Case "ۡ"
                PicKaaf1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_mdl()
            Case ":"
                PicLaam1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Rng()
            Case "؛"
                PicKhay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
            Case "ـ"
                PicNgay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
            Case "ق"
                picQaf1.Visible = True
                Finger_L_lt()
            Case "ص"
                PicSwad1.Visible = True
                Finger_L_Rng()
            Case "ي"
                PicYe1.Visible = True
                Finger_L_mdl()
            Case "ر"
                PicRay1.Visible = True
                Finger_L_Pnt()
            Case "ت"
                PicTay1.Visible = True
                Finger_L_Pnt()
            Case "ٿ"
                Picthay1.Visible = True
                Finger_R_Pnt()
            Case "ع"
                PicAin1.Visible = True
                Finger_R_Pnt()
            Case "ڳ"
                PicGgay1.Visible = True
                Finger_R_mdl()
            Case "و"
                PicWao1.Visible = True
                Finger_R_Rng()
            Case "پ"
                PicPay1.Visible = True
                Finger_R_lt()
            Case "ڇ"
                PicChhay1.Visible = True
                Finger_R_lt()
            Case "چ"
                PicChay1.Visible = True
                Finger_R_lt()
            Case "ڍ"
                PicDhay1.Visible = True
                Finger_R_lt()


                'Sindhi characters Pairs

            Case "َ" '(Zabar) Qaf
                picQaf1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_lt()
            Case "ض" 'SWAAD
                PicSwad1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Rng()
            ' This value is a vowel mark on its own, so it matches only when str holds the bare
            ' mark with no base letter.
            Case "ِ" 'ZAYR 'WER
                PicYe1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_mdl()
            Case "ڙ" 'ZABAR RAY
                PicRay1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Pnt()
            Case "ٽ" 'ZABAR TAY
                PicTay1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Pnt()
            Case "ث"
                Picthay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Pnt()

            Case "غ" 'JAL AIN
                PicAin1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Pnt()
            Case "ھ"
                PicGgay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_mdl()
            Case "ُ"
                PicWao1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Rng()
            Case "ڦ"
                PicPay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
            Case "ڃ"
                PicChhay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
            Case "ڄ"
                PicChay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
            Case "ٺ"
                PicDhay1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()


            ' Each of these letters has its own key picture and a finger call with no shift. Their
            ' shifted partners follow further down, reusing the same pictures.
            Case "ز"
                PicZay1.Visible = True
                Finger_L_lt()
            Case "خ"
                PicKKhay1.Visible = True
                Finger_L_Rng()
            Case "ط"
                PicTway1.Visible = True
                Finger_L_mdl()
            Case "ڀ"
                PicBhay1.Visible = True
                Finger_L_Pnt()
            Case "ب"
                PicBay1.Visible = True
                Finger_L_Pnt()
            Case "ن"
                PicNoon1.Visible = True
                Finger_R_Pnt()
            Case "م"
                PicMeem1.Visible = True
                Finger_R_Pnt()
            ' "،" and "." show PicComma1 and PicStop1 without a shift. These are the same pictures
            ' that the lblStart and lblEnd branches show with PicShift2_1.
            Case "،"
                PicComma1.Visible = True
                Finger_R_mdl()
            Case "."
                PicStop1.Visible = True
                Finger_R_Rng()
            Case "ئ"
                PicHamzo1.Visible = True
                Finger_R_lt()

                'Second ROW Sindhi Images upper case (Shifted letters) follow the cases below

            Case "ذ"
                PicZay1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_lt()
            Case "ّ"
                PicKKhay1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Rng()
            Case "ظ"
                PicTway1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_mdl()
            ' Label4.Text is compared like a literal but read at call time. It shares PicBhay1
            ' with "ڀ" and adds PicShift1_1.
            Case Label4.Text
                PicBhay1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Pnt()
            Case "ٻ"
                PicBay1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Pnt()
            Case "ڻ"
                PicNoon1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Pnt()
            Case "۾"
                PicMeem1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Pnt()
            Case "؟"
                PicHamzo1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
            ' Label3.Text shows PicApstr1 with no shift, and the "‘" case further down shows the
            ' same picture with PicShift1_1.
            Case Label3.Text
                PicApstr1.Visible = True
                Finger_L_lt()
            ' Each digit has its own key picture. "1" to "5" call left-hand finger methods and "6"
            ' to "0" call right-hand ones.
            Case "1"
                pic1_1.Visible = True
                Finger_L_lt()
            Case "2"
                Pic2_1.Visible = True
                Finger_L_Rng()
            Case "3"
                Pic3_1.Visible = True
                Finger_L_mdl()
            Case "4"
                Pic4_1.Visible = True
                Finger_L_Pnt()
            Case "5"
                Pic5_1.Visible = True
                Finger_L_Pnt()
            Case "6"
                Pic6_1.Visible = True
                Finger_R_Pnt()
            Case "7"
                Pic7_1.Visible = True
                Finger_R_Pnt()
            Case "8"
                Pic8_1.Visible = True
                Finger_R_mdl()
            Case "9"
                Pic9_1.Visible = True
                Finger_R_Rng()
            Case "0"
                Pic0_1.Visible = True
                Finger_R_lt()
            ' "ڏ" and "ڌ" each have their own picture and both call Finger_R_lt. Their shifted
            ' partners, "_" and "+", come last.
            Case "ڏ"
                PicDdaal1.Visible = True
                Finger_R_lt()
            Case "ڌ"
                Picdhaal1.Visible = True
                Finger_R_lt()
                'Upper case 
            Case "‘"
                PicApstr1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_lt()
            Case "!"
                pic1_1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_lt()
            Case "ٰ"
                Pic2_1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Rng()

            ' "ءِ", "ءَ", "ءُ" and "ءٌ" are each a hamza followed by a vowel mark, two characters
            ' each, so str must hold the whole pair to match.
            Case "ءِ"
                Pic3_1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_mdl()
            ' This branch calls no finger method. Instead it places PicPoint itself at Left 334
            ' and Top 439, in its container's coordinates.
            Case "ءَ"
                Pic4_1.Visible = True
                PicShift1_1.Visible = True
                PicPoint.Left = 334
                PicPoint.Top = 439


            Case "ءُ"
                Pic5_1.Visible = True
                PicShift1_1.Visible = True
                Finger_L_Pnt()
            ' "ءٌ" sits on the same key picture as "6", a right-hand key, so it shows PicShift2_1
            ' rather than PicShift1_1.
            Case "ءٌ"
                Pic6_1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Pnt()
                'Shift 2 Keys from here 
            Case "۽"
                Pic7_1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Pnt()
            Case "*"
                Pic8_1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_mdl()
            Case ")"
                Pic9_1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_Rng()
            Case "("
                Pic0_1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
            Case "_"
                PicDdaal1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
            Case "+"
                Picdhaal1.Visible = True
                PicShift2_1.Visible = True
                Finger_R_lt()
        End Select
    End Sub

End Class
