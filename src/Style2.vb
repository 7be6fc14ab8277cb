''' <summary>
''' A right-to-left typing drill: a passage from an RTF file is loaded into RichTarget, and the
''' learner types it one character at a time in txtBasicText. Nxt tracks the next character, which
''' is underlined and shown in lblTarget. A correct key moves Nxt forward and copies everything
''' typed so far into RichTextBox2. A wrong key shows the wrong-key labels and makes lblTarget
''' blink. Button5 and Button6 switch passages and reset progress, and Button4 must be pressed
''' before typing resumes.
''' </summary>
Public Class Style2

    Dim str As String
    ''' <summary>
    ''' The 1-based position of the character to type next, matching Mid; the zero-based selection
    ''' start is therefore Nxt - 1.
    ''' </summary>
    Dim Nxt As Integer
    ''' <summary>
    ''' The number of the loaded passage file, kept between 1 and 7 by the previous and next
    ''' buttons.
    ''' </summary>
    Dim LiteratureNo As Integer

    Sub Load_Style2()
        ' Focus is pulled back to the typing box once a second, so keys always land there.
        TmrBasicTextFocus.Enabled = True
        TmrBasicTextFocus.Interval = 1000
    End Sub


    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub
    Private Sub TmrBasicTextFocus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrBasicTextFocus.Tick
        txtBasicText.Focus()
    End Sub

    Private Sub Style2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        txtBasicText.Focus()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Typing stays off until Button4 underlines the first character of the new passage.
        txtBasicText.Enabled = False
        TmrBasicTextFocus.Enabled = False
        Button4.Visible = True
        RichTextBox2.Text = ""
        Nxt = 1
        ' Steps back and wraps around: passage 1 goes to 7, and passage 5 goes to 4.
        Select Case LiteratureNo
            Case Is < 2
                LiteratureNo = 7
            Case Else
                LiteratureNo = LiteratureNo - 1
        End Select
        Dim path As String = Application.StartupPath & "\literature" & LiteratureNo & ".rtf"
        RichTarget.LoadFile(path)
        RichTarget.RightToLeft = Windows.Forms.RightToLeft.Yes
        RichTextBox2.RightToLeft = Windows.Forms.RightToLeft.Yes

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Turns the controls and the focus timer back on after a passage change disabled them.
        RichTarget.Enabled = True
        RichTextBox2.Enabled = True
        TmrBasicTextFocus.Enabled = True
        txtBasicText.Enabled = True
        str = RichTarget.Text
        str = Mid(str, Nxt, 1)
        RichTarget.Focus()
        RichTarget.SelectionStart = Nxt - 1
        RichTarget.SelectionLength = 1
        RichTarget.SelectionFont = New Font("MB Lateefi", 15, FontStyle.Underline)
        ' A space or a line break would be invisible in the label, so each is shown as a word
        ' instead.
        Select Case RichTarget.SelectedText
            Case " "
                lblTarget.Text = "وٿي"
            Case txtReturnKey.Text
                lblTarget.Text = "انٽر"
            Case Else
                lblTarget.Text = RichTarget.SelectedText
        End Select
        Button4.Visible = False
       
    End Sub

    Private Sub txtBasicText_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBasicText.KeyUp
       
    End Sub

    Private Sub txtBasicText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBasicText.TextChanged

        ' Clearing the box after each key raises this event again with empty text, and this exit
        ' keeps that from counting as a wrong key.
        If txtBasicText.Text = "" Then
            Exit Sub
        End If

        ' The typed key is compared with the one underlined character selected in RichTarget.
        If txtBasicText.Text = RichTarget.SelectedText Then

            Nxt = Nxt + 1
            RichTarget.Focus()
            RichTarget.SelectionStart = 0
            ' Selects the correctly typed prefix. For example, after three correct keys Nxt is 4,
            ' so characters 0 to 2 are copied.
            RichTarget.SelectionLength = Nxt - 1
            RichTextBox2.Text = RichTarget.SelectedText
            RichTextBox2.Focus()
            RichTextBox2.SelectionStart = Len(RichTextBox2.Text) - 1
            RichTextBox2.SelectionLength = 1

            lblWrongCross.Visible = False
            lblWrongCross2.Visible = False
            lblWrongLtr.Visible = False
            lblTarget.Visible = True
            ' Stops the blinking, and the line above makes sure lblTarget is left visible.
            TmrBlnk.Enabled = False


        Else
            ' On a wrong key Nxt is left unchanged, so the same character stays the target.
            Select Case txtBasicText.Text
                Case " "
                    lblWrongLtr.Text = "وٿي"
                Case txtReturnKey.Text
                    lblWrongLtr.Text = "انٽر"
                Case Else
                    lblWrongLtr.Text = txtBasicText.Text
            End Select
            lblWrongCross.Visible = True
            lblWrongCross2.Visible = True
            lblWrongLtr.Visible = True
            TmrBlnk.Enabled = True

        End If

        ' Underlines the character at Nxt, which is the next one after a correct key or the same
        ' one after a wrong key.
        str = RichTarget.Text
        str = Mid(str, Nxt, 1)
        RichTarget.Focus()
        RichTarget.SelectionStart = Nxt - 1
        RichTarget.SelectionLength = 1
        RichTarget.SelectionFont = New Font("MB Lateefi", 15, FontStyle.Underline)


        txtBasicText.Focus()
        txtBasicText.Text = ""

        Select Case RichTarget.SelectedText
            Case " "
                lblTarget.Text = "وٿي"
            Case txtReturnKey.Text
                lblTarget.Text = "انٽر"
            Case Else
                lblTarget.Text = RichTarget.SelectedText
        End Select


        ' The passage is finished once the copied prefix is as long as the passage. For a
        ' 10-character text, ten correct keys make Nxt 11 and the copy 10 long.
        If Len(RichTextBox2.Text) >= Len(RichTarget.Text) Then
            MsgBox("You have worked")
            TmrBasicTextFocus.Enabled = False
            Label2.Visible = True
            
            Exit Sub
        End If

    End Sub
    
    Private Sub TmrBlnk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrBlnk.Tick
        ' Toggles on each tick, so the target flashes until a correct key stops the timer.
        If lblTarget.Visible = True Then
            lblTarget.Visible = False
        Else
            lblTarget.Visible = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        txtBasicText.Enabled = False
        TmrBasicTextFocus.Enabled = False
        Button4.Visible = True
        RichTextBox2.Text = ""
        Nxt = 1
        Select Case LiteratureNo
            ' Steps forward and wraps around: passage 7 goes to 1, and passage 3 goes to 4.
            Case Is > 6
                LiteratureNo = 1
            Case Else
                LiteratureNo = LiteratureNo + 1
        End Select
        Dim path As String = Application.StartupPath & "\literature" & LiteratureNo & ".rtf"
        RichTarget.LoadFile(path)
        RichTarget.RightToLeft = Windows.Forms.RightToLeft.Yes
        RichTextBox2.RightToLeft = Windows.Forms.RightToLeft.Yes
    End Sub

    Private Sub Style2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Holds a line break, the single character rich text keeps for one, so the Enter key can be
        ' named in the target and wrong-key labels.
        txtReturnKey.Text = ControlChars.Lf
        LiteratureNo = 1
        ' Passages are read from literature1.rtf to literature7.rtf in the startup folder.
        Dim path As String = Application.StartupPath & "\literature" & LiteratureNo & ".rtf"
        RichTarget.LoadFile(path)
        
        RichTarget.RightToLeft = Windows.Forms.RightToLeft.Yes
        RichTextBox2.RightToLeft = Windows.Forms.RightToLeft.Yes
        Nxt = 1

        txtBasicText.Focus()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shows the Home form again before this form is disposed.
        Home.Visible = True
        Me.Dispose()
    End Sub

End Class
