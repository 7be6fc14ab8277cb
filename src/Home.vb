''' <summary>
''' The hub: one button per screen. It hides itself while a screen is open; the screens bring it
''' back with Home.Visible = True.
''' </summary>
Public Class Home

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Style1, Game1 and Game2 read the user's row by LblUserName3 as they load.
        Style1.LblUserName3.Text = LblUserName.Text
        Style1.Show()
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Style2.Show()
        Me.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Game1.LblUserName3.Text = LblUserName.Text
        Game1.Show()
        Me.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Game2.LblUserName3.Text = LblUserName.Text
        Game2.Show()
        Me.Visible = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ScoreBoard.Show()
        Me.Visible = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Certificate_Load filters the score table on LblAcName2.
        Certificate.LblAcName2.Text = LblUserName.Text
        Certificate.Show()
        Me.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The about box only closes, so Home stays open behind it.
        AboutBox1.ShowDialog()
    End Sub

    ' Closing Home with its close box ends the program, as the exit button does.
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click, Me.FormClosed
        Application.Exit()
    End Sub
End Class
