' Runs a falling-word typing round. The player's ScoreTable row supplies the stage, which picks an
' ExerciseN_2 table whose Words column is bound to TxtFullTarget, and moving the BindingContext
' position over that table is how the current word changes. TmrFlow drops the active one of ten
' RichTextBoxes 25 px per tick; a word that reaches its floor is grayed, costs 10 points and hands
' play to the next box, until the tenth ends the round. TxtBasicText_KeyUp checks each key against
' the character at nxt, builds the typed prefix in TextBox1, and on a full match sends the same
' box back to the top for the next word with 5 points. TmrSpeed shortens the fall interval while
' each miss lengthens it.
Imports System.Data.OleDb

Public Class Game2
    ''' <summary>
    ''' Current expected character, recomputed as Mid(TxtFullTarget.Text, nxt, 1) before it is shown
    ''' or compared.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' 1-based index into the current word of the next character to type; Mid returns an empty
    ''' string once it passes the word's end.
    ''' </summary>
    Dim nxt As Integer
    ''' <summary>
    ''' Which of Rich1 to Rich10 is falling now; it advances only on a miss, so completed words
    ''' reuse the same box.
    ''' </summary>
    Dim RichNo As Integer

    ''' <summary>
    ''' Exercise words: the adapter fills STTDt, whose Words column is bound to TxtFullTarget, so
    ''' the table's binding position decides the current word.
    ''' </summary>
    Dim STTConn As New OleDbConnection
    Dim STTDs As New DataSet
    Dim STTDa As OleDbDataAdapter
    Dim STTCmb As New OleDbCommandBuilder
    Dim STTDt As New DataTable
    Dim STTSql As String

    ''' <summary>
    ''' The player's ScoreTable rows, used here only to read the Stage column into LblStage2.
    ''' </summary>
    Dim ScoreConn As New OleDbConnection
    Dim ScoreDs As New DataSet
    Dim ScoreDa As OleDbDataAdapter
    Dim ScoreCmb As New OleDbCommandBuilder
    Dim ScoreDt As New DataTable
    Dim ScoreSql As String
    ''' <summary>
    ''' Stage number as text, cut out of LblStage2 and spliced into the exercise table name.
    ''' </summary>
    Dim StageNo As String
    Dim rndLtr As Integer
    Dim RndTime As Integer
    Dim randObj As New Random()
    Dim pth As String
   
    Private Sub Game2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OleDb matches ? placeholders by position, not by name, so the @AcName value added in
        ' Load_Score_Database fills this one slot.
        ScoreSql = "Select * from ScoreTable where AcName = ?"

        ' Score must load and bind first: LblStage2 holds the stage only after its binding to
        ' ScoreDt, and StageNo is read from it next.
        Load_Score_Database()
        Bind_ScoreDatabase()
        StageNo = LblStage2.Text
        ' A 12-character label gives two characters starting at position 9; any other length gives
        ' only the character at position 9.
        If Len(StageNo) = 12 Then
            StageNo = Mid(StageNo, 9, 2)

        Else
            StageNo = Mid(StageNo, 9, 1)

        End If

        ' With StageNo "3" this reads table Exercise3_2; ordering by LTrID fixes the sequence the
        ' binding position walks through.
        STTSql = "Select * from Exercise" + StageNo + "_2 order By LTrID"
        Load_Database()
        ' Play starts on box 1 with the first character of the first bound word, and both timers
        ' run from here.
        RichNo = 1

        nxt = 1

        TmrFlow.Enabled = True
        TmrSpeed.Enabled = True
        str = TxtFullTarget.Text
        str = Mid(str, nxt, 1)
        lblTarget.Text = str

    End Sub
    Private Sub Bind_ScoreDatabase()
       
        LblStage2.DataBindings.Clear()
        ' Binding the Text property makes the label show the Stage of the current, first, ScoreDt
        ' row.
        LblStage2.DataBindings.Add("text", ScoreDt, "Stage")

    End Sub
    Private Sub Load_Score_Database()


        pth = My.Application.Info.DirectoryPath
        ' Jet 4.0 opens the Access file beside the executable, so the .mdb has to sit in the
        ' application folder.
        ScoreConn.ConnectionString = "Provider=Microsoft.jet.oledb.4.0; Data Source=" + pth + "\SindhiTypingTutor.mdb; User Id=admin; Password=;"
        ScoreDa = New OleDbDataAdapter(ScoreSql, ScoreConn)
        ' The account name is taken from LblUserName3 as it stands when the form loads.
        ScoreDa.SelectCommand.Parameters.AddWithValue("@AcName", LblUserName3.Text)
        ScoreDs = New DataSet
        ScoreDa.Fill(ScoreDs, "ScoreDatabase")
        ScoreDt = ScoreDs.Tables("ScoreDatabase")
        ScoreCmb = New OleDbCommandBuilder(ScoreDa)

    End Sub
    Private Sub Load_Database()

        pth = My.Application.Info.DirectoryPath
        STTConn.ConnectionString = "Provider=Microsoft.jet.oledb.4.0; Data Source=" + pth + "\SindhiTypingTutor.mdb; User Id=admin; Password=;"
        STTDa = New OleDbDataAdapter(STTSql, STTConn)
        STTDs = New DataSet
        STTDa.Fill(STTDs, "DisplayCenterData")
        STTDt = STTDs.Tables("DisplayCenterData")
        STTCmb = New OleDbCommandBuilder(STTDa)
        TxtFullTarget.DataBindings.Clear()
        ' Clearing first avoids adding a second Text binding, which throws; after this the TextBox
        ' shows the Words of whatever row BindingContext(STTDt) points at.
        TxtFullTarget.DataBindings.Add("text", STTDt, "Words")

    End Sub

    Private Sub TmrFlow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrFlow.Tick
        str = TxtFullTarget.Text
        str = Mid(str, nxt, 1)
        lblTarget.Text = str

        ' Box N stops falling at Top 400 - 25*(N-1), so missed boxes pile up from 400 down to 175.
        ' From Top 35, box 1 moves 15 times, ending at 410 after passing 385, and the 16th tick,
        ' seeing 410 is not below 400, counts the miss.
        Select Case RichNo
            Case 1
                ' Re-copying the word every tick keeps the box in step after a completed word
                ' changes the binding position.
                Rich1.Text = TxtFullTarget.Text
                If Rich1.Top < 400 Then
                    Rich1.Top = Rich1.Top + 25
                Else
                    Rich1.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    ' Moving the position rebinds TxtFullTarget to the next row, which fires
                    ' TxtFullTarget_TextChanged and so endData.
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    ' Each miss slows the fall by 25 ms, offsetting TmrSpeed's speed-ups.
                    TmrFlow.Interval = TmrFlow.Interval + 25

                    ' The subtraction relies on VB's implicit string-to-number conversion, so
                    ' lblscore must hold a number.
                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    ' Clearing the typed prefix makes the next word start from scratch.
                    TextBox1.Text = ""

                End If
            Case 2
                Rich2.Text = TxtFullTarget.Text
                If Rich2.Top < 375 Then
                    Rich2.Top = Rich2.Top + 25
                Else
                    Rich2.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    TmrFlow.Interval = TmrFlow.Interval + 25
                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""
                End If
            Case 3
                Rich3.Text = TxtFullTarget.Text
                If Rich3.Top < 350 Then
                    Rich3.Top = Rich3.Top + 25
                Else
                    Rich3.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    TmrFlow.Interval = TmrFlow.Interval + 25
                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""
                End If
            Case 4
                Rich4.Text = TxtFullTarget.Text
                If Rich4.Top < 325 Then
                    Rich4.Top = Rich4.Top + 25
                Else
                    Rich4.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    TmrFlow.Interval = TmrFlow.Interval + 25
                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""
                End If
            Case 5
                Rich5.Text = TxtFullTarget.Text
                If Rich5.Top < 300 Then
                    Rich5.Top = Rich5.Top + 25
                Else
                    Rich5.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    TmrFlow.Interval = TmrFlow.Interval + 25
                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""
                End If
            Case 6
                Rich6.Text = TxtFullTarget.Text
                If Rich6.Top < 275 Then
                    Rich6.Top = Rich6.Top + 25
                Else
                    Rich6.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    TmrFlow.Interval = TmrFlow.Interval + 25
                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""

                End If
            Case 7
                Rich7.Text = TxtFullTarget.Text
                If Rich7.Top < 250 Then
                    Rich7.Top = Rich7.Top + 25
                Else
                    Rich7.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    TmrFlow.Interval = TmrFlow.Interval + 25
                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""
                End If
            Case 8
                Rich8.Text = TxtFullTarget.Text
                If Rich8.Top < 225 Then
                    Rich8.Top = Rich8.Top + 25
                Else
                    Rich8.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    TmrFlow.Interval = TmrFlow.Interval + 25

                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""
                End If
            Case 9
                Rich9.Text = TxtFullTarget.Text
                If Rich9.Top < 200 Then
                    Rich9.Top = Rich9.Top + 25
                Else
                    Rich9.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                    Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

                    nxt = 1
                    TmrFlow.Interval = TmrFlow.Interval + 25
                    lblscore.Text = lblscore.Text - 10
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""

                End If
            Case 10
                Rich10.Text = TxtFullTarget.Text
                If Rich10.Top < 175 Then
                    Rich10.Top = Rich10.Top + 25
                Else
                    ' The tenth miss ends the round: no new word is fetched, TextBox2 becomes
                    ' visible, which also makes KeyUp ignore keys, and both timers stop.
                    Rich10.ForeColor = Color.Gray
                    RichNo = RichNo + 1
                   
                    lblscore.Text = lblscore.Text - 10
                    TextBox2.Visible = True
                    TmrFlow.Enabled = False
                    TmrSpeed.Enabled = False
                    str = TxtFullTarget.Text
                    str = Mid(str, nxt, 1)
                    lblTarget.Text = str
                    TextBox1.Text = ""

                End If
        End Select
        ' Focus returns to the input box each tick so key presses keep reaching
        ' TxtBasicText_KeyUp.
        TxtBasicText.Focus()
        str = TxtFullTarget.Text
        str = Mid(str, nxt, 1)
        lblTarget.Text = str
    End Sub
    ''' <summary>
    ''' Runs whenever the bound word changes; once the position lands on the final row it jumps back
    ''' to row 0 and restarts the character index, so the word list repeats. With 5 rows, advancing
    ''' to position 4 sends it straight to 0.
    ''' </summary>
    Private Sub endData()
        If Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Count - 1 Then
            Me.BindingContext(STTDt).Position = 0
            nxt = 1
        End If

    End Sub
    ''' <summary>
    ''' TxtBasicText is emptied at the end of every key-up, so it holds only what was typed since
    ''' the previous release and is compared whole against the single expected character.
    ''' </summary>
    Private Sub TxtBasicText_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBasicText.KeyUp
        ' Once the round-over box is shown, keys no longer count.
        If TextBox2.Visible Then Exit Sub
        str = TxtFullTarget.Text
        str = Mid(str, nxt, 1)
        lblTarget.Text = str
        If TxtBasicText.Text = str Then
            TextBox1.Text = TextBox1.Text + str
            nxt = nxt + 1
        ElseIf TxtBasicText.Text <> "" Then
            lblscore.Text = lblscore.Text - 2
        End If
        ' TextBox1 grows one matched character at a time; a 3-letter word matches at nxt 1, 2 and
        ' 3 and equals the word once nxt is 4.
        If TextBox1.Text = TxtFullTarget.Text Then
            TextBox1.Text = ""
            nxt = 1
            ' A completed word sends the current box back to Top 35 without changing RichNo, so
            ' the same box carries the next word.
            Select Case RichNo
                Case 1
                    Rich1.Top = 35
                Case 2
                    Rich2.Top = 35
                Case 3
                    Rich3.Top = 35
                Case 4
                    Rich4.Top = 35
                Case 5
                    Rich5.Top = 35
                Case 6
                    Rich6.Top = 35
                Case 7
                    Rich7.Top = 35
                Case 8
                    Rich8.Top = 35
                Case 9
                    Rich9.Top = 35
                Case 10
                    Rich10.Top = 35
            End Select
            ' Advancing the row fetches the next word, wrapping through endData, before the 5
            ' points are added.
            Me.BindingContext(STTDt).Position = Me.BindingContext(STTDt).Position + 1

            lblscore.Text = lblscore.Text + 5
            str = TxtFullTarget.Text
            str = Mid(str, nxt, 1)
            lblTarget.Text = str
        End If
        ' Clearing here is what keeps each comparison to one key's input.
        TxtBasicText.Text = ""
        str = TxtFullTarget.Text
        str = Mid(str, nxt, 1)
        lblTarget.Text = str
    End Sub
    Private Sub TxtBasicText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtBasicText.TextChanged

    End Sub

    Private Sub TmrSpeed_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrSpeed.Tick
        ' lblspeed doubles as the tick counter, and Label12 displays the current fall interval.
        lblspeed.Text = lblspeed.Text + 1
        Label12.Text = TmrFlow.Interval
        ' Every 15 one-second ticks the fall speeds up by 25 ms, down to 25 ms, so the interval
        ' stays positive. From 350 ms with no misses, it reaches 250 ms after 60 s.
        If lblspeed.Text >= 15 Then
            If TmrFlow.Interval > 25 Then TmrFlow.Interval = TmrFlow.Interval - 25
            lblspeed.Text = 0
        End If
    End Sub

    Private Sub TxtFullTarget_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFullTarget.TextChanged
        endData()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Disposing closes this round before Home is shown again.
        Me.Dispose()
        Home.Visible = True

    End Sub

    

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Ends the whole application, not just this form.
        Application.Exit()
    End Sub
End Class
