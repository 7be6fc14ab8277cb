' Runs one typing lesson. It loads the current exercise's text rows from a Jet database and shows
' the next one- or two-character unit to type. Each key is checked against that unit while live
' counts and rates are kept for the session. A second table holds one user's running totals, bound
' to the labels ending in 2; Finalize_Score folds the session into those labels, writes them back
' and reloads them. Load order matters: the score row must be bound first, because its Stage value
' names the exercise table that load_ExerciseNum puts into STTSql before Load_Database runs. Nxt
' is the 1-based position in the target text shared by set_str, LenStr and the key handlers.
Partial Public Class Style1
    Inherits System.Windows.Forms.Form

#Region "load Database"
    ''' <summary>
    ''' Reads every row of the table named in STTSql into STTDt. STTSql must already be set by
    ''' load_ExerciseNum, or the adapter has no valid query.
    ''' </summary>
    Private Sub Load_Database()
        Pth = My.Application.Info.DirectoryPath
        STTConn.ConnectionString = "Provider=Microsoft.jet.oledb.4.0; Data Source=" + Pth + "\SindhiTypingTutor.mdb; User Id=admin; Password=;"
        STTDa = New OleDb.OleDbDataAdapter(STTSql, STTConn)
        STTDs = New DataSet
        STTDa.Fill(STTDs, "TypingTutorData")
        STTDt = STTDs.Tables("TypingTutorData")
        STTCmb = New OleDb.OleDbCommandBuilder(STTDa)
        ' Each label is bound only while the position points at the row it should show, then
        ' unbound. lblStart keeps row 0's OtherFld1 and lblEnd keeps row 1's, and later position
        ' changes no longer move them.
        Me.BindingContext(STTDt).Position = 0
        lblStart.DataBindings.Clear()
        lblStart.DataBindings.Add("text", STTDt, "OtherFld1")
        lblStart.DataBindings.Clear()
        Me.BindingContext(STTDt).Position = 1
        lblEnd.DataBindings.Clear()
        lblEnd.DataBindings.Add("text", STTDt, "OtherFld1")
        lblEnd.DataBindings.Clear()
        ' RichTarget stays bound, so moving the STTDt position later swaps in the next row's Words
        ' as the target line.
        Me.BindingContext(STTDt).Position = 0
        RichTarget.DataBindings.Clear()
        RichTarget.DataBindings.Add("text", STTDt, "Words")
        ' Mid is 1-based, so this needs Nxt of at least 1; LoadEx1_form sets it before calling
        ' here.
        str = RichTarget.Text
        str = Mid(str, Nxt, 1)
        lblTarget.Text = str
    End Sub
#End Region

#Region "load Score Database"
    ''' <summary>
    ''' Loads only the score rows whose AcName equals the user name label; the bound labels then
    ''' show the first such row.
    ''' </summary>
    Private Sub Load_Score_Database()
        Pth = My.Application.Info.DirectoryPath
        ScoreConn.ConnectionString = "Provider=Microsoft.jet.oledb.4.0; Data Source=" + Pth + "\SindhiTypingTutor.mdb; User Id=admin; Password=;"
        ScoreDa = New OleDb.OleDbDataAdapter(ScoreSql, ScoreConn)
        ' OleDb parameters are positional, so this value fills the single ? in ScoreSql.
        ScoreDa.SelectCommand.Parameters.AddWithValue("?", LblUserName3.Text)
        ScoreDs = New DataSet
        ScoreDa.Fill(ScoreDs, "ScoreDatabase")
        ScoreDt = ScoreDs.Tables("ScoreDatabase")
        ' The command builder gives ScoreDa the update command that UpdateDataBase later relies
        ' on.
        ScoreCmb = New OleDb.OleDbCommandBuilder(ScoreDa)
    End Sub
#End Region

    ''' <summary>
    ''' Returns the code of the pressed character as a Short.
    ''' </summary>
    Public Function KeyAscii(ByVal UserKeyArgument As System.Windows.Forms.KeyPressEventArgs) As Short
        Return Asc(UserKeyArgument.KeyChar)
    End Function

    ''' <summary>
    ''' Each Finger_ method moves PicPoint to one fixed pair of coordinates; a call overwrites
    ''' whatever position the previous call set.
    ''' </summary>
    Private Sub Finger_R_lt()

        PicPoint.Left = 544
        PicPoint.Top = 589
    End Sub
    Private Sub Finger_R_Rng()

        PicPoint.Left = 515
        PicPoint.Top = 544
    End Sub
    Private Sub Finger_R_mdl()

        PicPoint.Left = 485
        PicPoint.Top = 523
    End Sub
    Private Sub Finger_R_Pnt()

        PicPoint.Left = 445
        PicPoint.Top = 538
    End Sub
    Private Sub Finger_R_Tmb()

        PicPoint.Left = 378
        PicPoint.Top = 642
    End Sub
    Private Sub Finger_L_lt()

        PicPoint.Left = 99
        PicPoint.Top = 612
    End Sub
    Private Sub Finger_L_Rng()

        PicPoint.Left = 134
        PicPoint.Top = 549
    End Sub
    Private Sub Finger_L_mdl()

        PicPoint.Left = 165
        PicPoint.Top = 525
    End Sub
    Private Sub Finger_L_Pnt()

        PicPoint.Left = 214
        PicPoint.Top = 530
    End Sub
    Private Sub Finger_L_Tmb()

        PicPoint.Left = 283
        PicPoint.Top = 635
    End Sub
    ''' <summary>
    ''' Cycles RndTime upward and wraps it to 0 on reaching count - 1. With 10 rows it takes 1
    ''' through 8, then 0. With one row or none it resets on every tick.
    ''' </summary>
    Private Sub TmrRandom_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrRandom.Tick
        RndTime = RndTime + 1
        If RndTime < (Me.BindingContext(STTDt).Count - 1) Then
        Else
            RndTime = 0
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Finalize_Score()
        Application.Exit()
        ClearOldScoreBoard()
    End Sub

    ''' <summary>
    ''' Writes the edited score row back through the builder's commands. Any failure is caught and
    ''' reported with one fixed message, so the session values stay only in the labels.
    ''' </summary>
    Private Sub UpdateDataBase()
        Try
            Dim bindMgr As BindingManagerBase = Me.BindingContext(ScoreDt)
            ' Pushes pending edits from the bound labels into the row before Update sends them to
            ' the database. Each binding is written first: Mono's EndCurrentEdit alone leaves the
            ' row unchanged.
            For Each b As Binding In bindMgr.Bindings
                b.WriteValue()
            Next
            bindMgr.EndCurrentEdit()
            ScoreDa.Update(ScoreDs, "ScoreDatabase")
            ' Marks the rows unchanged after a successful write, so a later Update does not send
            ' the same edits again.
            ScoreDs.AcceptChanges()
        Catch ex As Exception
            MsgBox("Record Already Added")
        End Try
    End Sub
    ''' <summary>
    ''' Adds this session's time and stroke counts to the stored totals in the labels ending in 2,
    ''' then recomputes the stored rates from those totals. Example: stored 100 s, 400 strokes, 380
    ''' right, plus a session of 20 s, 50 strokes, 45 right, gives 120 s, 450, 425. LtrsPerSec is
    ''' 3.75, LtrsPerMin 225, BalLtrsPerMin 212.5, WordsPerMin 45, BalWordsPerMin 42.5.
    ''' </summary>
    Private Sub updateScore()

        Dim AllSec, tmpScrLettr, tmpScrWrdsPerMin, AllLettPerMin, tmpLetrPersecs As Double

        AllSec = lblAllSeconds.Text
        Dim TtlStrks As Double
        TtlStrks = lblTtlStrks.Text

        Dim Errstrks, RightStrks As Double
        Errstrks = lblWrngStrks.Text
        RightStrks = lblRghtStrks.Text

        tmpLetrPersecs = lblTtlLtrsSec.Text
        AllLettPerMin = lblTtlLtrsMin.Text
        tmpScrLettr = lblScrLtrsMin.Text

        Dim AllWrds As Double
        AllWrds = lblTtlWrdsMin.Text
        tmpScrWrdsPerMin = lblScrWrdsMin.Text
        Dim tmpTotalTime, tmpTtlStroke, tmpWrS, tmpSrS, tmpLP, tmpLS, tmpLB, tmpWP, tmpWB As Double


        tmpTotalTime = lblTotalTime2.Text
        tmpTtlStroke = LBLTotalStroke2.Text
        tmpWrS = LBLWrongStroke2.Text
        tmpSrS = LBLRightStroke2.Text
        tmpLP = LBLLtrsPerSec2.Text
        tmpLS = LBLLtrsPerMin2.Text
        tmpLB = LBLBalLtrsPerMin2.Text
        tmpWP = LBLWordsPerMin2.Text
        tmpWB = LBLBalWordsPerMin2.Text


        ' Only the raw counts are summed; rates are recomputed from the sums instead of averaging
        ' the per-session rates.
        tmpTotalTime = tmpTotalTime + AllSec
        tmpTtlStroke = tmpTtlStroke + TtlStrks
        tmpWrS = tmpWrS + Errstrks
        tmpSrS = tmpSrS + RightStrks

        ' With no time or no strokes yet, the stored rates stay as they are: 0 / 0 is NaN, which
        ' the database keeps as an empty value that cannot be read back as a number.
        If tmpTotalTime > 0 Then
            tmpLP = tmpTtlStroke / tmpTotalTime
            tmpLS = tmpTtlStroke / tmpTotalTime * 60
            tmpLB = tmpSrS / tmpTotalTime * 60
            tmpWP = tmpTtlStroke / 5 / tmpTotalTime * 60
            tmpWB = tmpSrS / 5 / tmpTotalTime * 60
        End If

        lblTotalTime2.Text = tmpTotalTime
        LBLTotalStroke2.Text = tmpTtlStroke
        LBLWrongStroke2.Text = tmpWrS
        LBLRightStroke2.Text = tmpSrS
        ' Accuracy uses the running totals, 425 / 450 * 100 ≈ 94.44 in the example above. It is
        ' skipped when there are no strokes, to avoid dividing by zero.
        If tmpTtlStroke > 0 Then LBLAccuracy2.Text = tmpSrS / tmpTtlStroke * 100
        LBLLtrsPerSec2.Text = tmpLP
        LBLLtrsPerMin2.Text = tmpLS
        LBLBalLtrsPerMin2.Text = tmpLB
        LBLWordsPerMin2.Text = tmpWP
        LBLBalWordsPerMin2.Text = tmpWB

    End Sub
    ''' <summary>
    ''' Resets only the session labels; the stored totals and the in-memory counters are left alone.
    ''' Finalize_Score zeroes those counters, so the two are called together.
    ''' </summary>
    Private Sub ClearOldScoreBoard()
        lblAllSeconds.Text = 0
        lblTtlStrks.Text = 0
        lblWrngStrks.Text = 0
        lblRghtStrks.Text = 0
        lblAccuracy.Text = 0

        lblTtlLtrsSec.Text = 0
        lblTtlLtrsMin.Text = 0
        lblScrLtrsMin.Text = 0

        lblTtlWrdsMin.Text = 0
        lblScrWrdsMin.Text = 0

        lblSeconds.Text = 0
        lblMinutes.Text = 0
        lblHrs.Text = 0

    End Sub

    Private Sub txtBasicText_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBasicText.KeyDown

    End Sub
    Private Sub txtBasicText_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBasicText.KeyPress


    End Sub

    ''' <summary>
    ''' Advances Nxt past the unit just typed: one character, or two when set_str picked a
    ''' two-character unit.
    ''' </summary>
    Private Sub LenStr()
        If Len(str) < 2 Then
            Nxt = Nxt + 1
        Else
            Nxt = Nxt + 2
        End If
    End Sub

    ''' <summary>
    ''' Runs after each key. It refreshes the target unit and key highlights, then moves to the next
    ''' text row on Enter once the line is complete. Otherwise it scores the typed unit as right or
    ''' wrong and clears the input box.
    ''' </summary>
    Private Sub txtBasicText_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBasicText.KeyUp
        Dim bindMgr As BindingManagerBase

        ' The label shows fixed text instead of a bare space, and different fixed text once the
        ' whole line has been typed.
        If str = " " Then lblTarget.Text = "وٿي"
        If RichTextBox2.Text = RichTarget.Text Then lblTarget.Text = "انٽر"
        set_str()
        lblTarget.Text = str

        Hide_TypedKeys()
        Hide_TargetKeys()
        Show_TargetKey()

        ' Enter on a completed line advances the STTDt position; RecNo counts the same moves, so
        ' seeRecNo can tell when the position stopped at the last row.
        If RichTextBox2.Text = RichTarget.Text Then
            If (e.KeyCode = Keys.Enter) Then
                bindMgr = Me.BindingContext(STTDt)
                bindMgr.Position = bindMgr.Position + 1
                lblRecNo.Text = Me.BindingContext(STTDt).Position
                RecNo = RecNo + 1
                Call seeRecNo()
                Nxt = 1
                set_str()
                lblTarget.Text = str
                RichTextBox2.Text = ""
                Hide_TypedKeys()
                Hide_TargetKeys()
                Show_TargetKey()
                Exit Sub
            End If
        End If
        ' An empty box means the key added no text, for example Enter or a key whose character the
        ' TextChanged handler trimmed away; it does not count as a stroke.
        If (txtBasicText.Text <> "") Then

            TtlStrks = TtlStrks + 1
            lblTtlStrks.Text = TtlStrks

            ' Every stroke restarts the timer and zeroes savetime, so elapsed time only grows
            ' while keys keep coming; tmrSpeed_Tick stops the timer after 5 idle ticks.
            tmrSpeed.Enabled = True
            savetime = 0
            lblWrongLtr.Text = txtBasicText.Text
            If txtBasicText.Text = " " Then lblWrongLtr.Text = "وٿي"
            ' A match appends the unit to the typed line and moves Nxt forward; a mismatch leaves
            ' Nxt where it is, so the same unit must be typed again.
            If txtBasicText.Text = str Then

                RichTextBox2.Text = RichTextBox2.Text & txtBasicText.Text
                Call LenStr()
                Call set_str()
                lblTarget.Text = str
                RghtStrks = RghtStrks + 1
                TmrBlnk.Enabled = False
                lblRghtStrks.Text = RghtStrks
                lblAccuracy.Text = (RghtStrks / TtlStrks) * 100
                lblWrongCross.Visible = False
                lblWrongCross2.Visible = False
                lblWrongLtr.Visible = False
                Hide_TypedKeys()
                Hide_TargetKeys()
                Show_TargetKey()
                lblTarget.Text = str

                ' When the appended unit completes the line, the target shows the end-of-line text
                ' and Enter moves to the next row.
                If RichTextBox2.Text = RichTarget.Text Then
                    lblTarget.Text = "انٽر"
                    If (e.KeyCode = Keys.Enter) Then
                        Nxt = 1

                        Call set_str()
                        RichTextBox2.Text = ""
                        bindMgr = Me.BindingContext(STTDt)
                        bindMgr.Position = bindMgr.Position + 1
                        lblRecNo.Text = Me.BindingContext(STTDt).Position
                        RecNo = RecNo + 1
                        Call seeRecNo()
                        Hide_TypedKeys()
                        Hide_TargetKeys()
                        Show_TargetKey()
                        Exit Sub
                    End If
                End If
            Else
                ' A wrong stroke starts TmrBlnk, which blinks the target until the next right
                ' stroke turns it off.
                WrngStrks = WrngStrks + 1
                TmrBlnk.Enabled = True
                lblWrngStrks.Text = WrngStrks

                lblAccuracy.Text = (RghtStrks / TtlStrks) * 100
                Hide_TypedKeys()
                Hide_TargetKeys()
                Show_TypedKey()
                Show_TargetKey()
                Show_TypedKey()
                lblTarget.Text = str

                lblWrongCross.Visible = True

                lblWrongCross2.Visible = True
                lblWrongLtr.Visible = True
            End If

            ' The box is emptied after each stroke, so it only ever holds the unit being typed.
            txtBasicText.Text = ""
        End If
        If str = " " Then lblTarget.Text = "وٿي"
        If RichTextBox2.Text = RichTarget.Text Then lblTarget.Text = "انٽر"
        lblTarget.Visible = True
    End Sub

    ''' <summary>
    ''' Wraps to the first row after the last one. Setting a binding position past the end leaves it
    ''' on the last row, so the position falls behind RecNo. With 3 rows, Enter at position 2 leaves
    ''' the position at 2 while RecNo becomes 3, so both go back to 0.
    ''' </summary>
    Private Sub seeRecNo()
        ' The label text is converted to a number for this comparison.
        If lblRecNo.Text < RecNo Then
            Me.BindingContext(STTDt).Position = 0
            RichTextBox2.Text = ""
            lblRecNo.Text = Me.BindingContext(STTDt).Position
            RecNo = 0
        Else
        End If
    End Sub
    Private Sub lblTarget_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Counts elapsed ticks into the progress bar, the total-seconds label and the
    ''' seconds/minutes/hours labels, and refreshes the live rates.
    ''' </summary>
    Private Sub tmrSpeed_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSpeed.Tick

        ProgressBar1.Value = ProgressBar1.Value + 1
        lblAllSeconds.Text = lblAllSeconds.Text + 1
        ' The session ends after 295 ticks. Input is switched off and the score is saved; the
        ' session is then cleared, as after next, so no later save adds it again.
        If ProgressBar1.Value >= 295 Then
            tmrSpeed.Enabled = False
            TmrRandom.Enabled = False
            TmrBasicTextFocus.Enabled = False
            txtBasicText.Enabled = False
            ScoreSql = "Select * from ScoreTable where AcName = ?"
            Load_Score_Database()
            Bind_ScoreDatabase()
            Call Finalize_Score()
            Call ClearOldScoreBoard()
            Label2.Visible = True
            txtBasicText.Focus()
            MsgBox("ok ")
            MsgBox("ok ")
            Exit Sub
        End If

        ' Both writes leave lblSeconds equal to the incremented seconds value; at 60 it rolls into
        ' lblMinutes, and 60 minutes roll into lblHrs.
        lblSeconds.Text = seconds
        seconds = seconds + 1
        lblSeconds.Text = lblSeconds.Text + 1
        If lblSeconds.Text >= 60 Then
            lblMinutes.Text = lblMinutes.Text + 1
            seconds = 0
            lblSeconds.Text = seconds
        End If
        If lblMinutes.Text >= 60 Then
            lblHrs.Text = lblHrs.Text + 1
            lblMinutes.Text = 0
            seconds = 0
            lblSeconds.Text = seconds
        End If
        ' After 5 ticks with no keystroke the timer stops, so idle time is not counted.
        savetime = savetime + 1
        If savetime >= 5 Then
            tmrSpeed.Enabled = False
        End If


        ' lblAllSeconds was incremented above, so the divisor is at least 1 after a reset to 0.
        ' Example: 50 strokes in 20 s gives 2.5 per second, 150 per minute and 30 words per minute
        ' at 5 letters per word.
        lblTtlLtrsSec.Text = lblTtlStrks.Text / lblAllSeconds.Text
        lblTtlLtrsMin.Text = lblTtlStrks.Text / lblAllSeconds.Text * 60
        lblTtlWrdsMin.Text = lblTtlStrks.Text / 5 / lblAllSeconds.Text * 60
        lblScrWrdsMin.Text = lblRghtStrks.Text / 5 / lblAllSeconds.Text * 60
        lblScrLtrsMin.Text = lblRghtStrks.Text / lblAllSeconds.Text * 60

    End Sub

    ''' <summary>
    ''' Keeps returning focus to the input box, so keys always reach the handlers above.
    ''' </summary>
    Private Sub TmrBasicTextFocus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrBasicTextFocus.Tick
        txtBasicText.Focus()
    End Sub

    ''' <summary>
    ''' Shows the Home form and disposes this one.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Home.Visible = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Order matters: the session is added into the score labels and written before the score row
    ''' is reloaded, because the reload rebinds those labels. Counters, timers and input are then
    ''' reset; LoadEx1_form enables input again.
    ''' </summary>
    Private Sub Finalize_Score()
        Call updateScore()
        Call UpdateDataBase()
        ScoreSql = "Select * from ScoreTable where AcName = ?"
        Load_Score_Database()
        Bind_ScoreDatabase()
        rndLtr = 0
        RndTime = 0
        TtlStrks = 0
        WrngStrks = 0
        RghtStrks = 0

        savetime = 0
        Nxt = 0
        sps = 0
        ProgressBar1.Value = 0
        TmrBasicTextFocus.Enabled = False
        TmrBlnk.Enabled = False
        TmrRandom.Enabled = False
        tmrSpeed.Enabled = False
        txtBasicText.Enabled = False
    End Sub

    ''' <summary>
    ''' Takes the unit at Nxt from the target line. It is normally one character; the six listed
    ''' pairs that start with one of the three checked letters are kept as two. Past the end of the
    ''' text Mid returns an empty string.
    ''' </summary>
    Private Sub set_str()
        str = RichTarget.Text
        str = Mid(str, Nxt, 1)
        ' Other pairs starting with these letters fall to Case Else and use only the first
        ' character.
        If str = "ء" Or str = "گ" Or str = "ج" Then
            str = RichTarget.Text
            str = Mid(str, Nxt, 2)
            Select Case str
                Case "ءِ"
                    str = RichTarget.Text
                    str = Mid(str, Nxt, 2)
                Case "ءَ"
                    str = RichTarget.Text
                    str = Mid(str, Nxt, 2)
                Case "ءُ"
                    str = RichTarget.Text
                    str = Mid(str, Nxt, 2)
                Case "ءٌ"
                    str = RichTarget.Text
                    str = Mid(str, Nxt, 2)
                Case "جھ"
                    str = RichTarget.Text
                    str = Mid(str, Nxt, 2)
                Case "گھ"
                    str = RichTarget.Text
                    str = Mid(str, Nxt, 2)


                Case Else
                    str = RichTarget.Text
                    str = Mid(str, Nxt, 1)
            End Select
        Else
        End If
        lblTarget.Text = str

    End Sub
    ''' <summary>
    ''' Limits the input box to the length of the current target unit, keeping the first one or two
    ''' characters typed.
    ''' </summary>
    Private Sub txtBasicText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBasicText.TextChanged
        Call seeRecNo()
        Call set_str()
        str2 = txtBasicText.Text
        str2 = Mid(str2, 1, 1)
        str3 = txtBasicText.Text
        str3 = Mid(str3, 1, 2)
        ' str was just refreshed by set_str, so its length is the length of the expected unit.
        If Len(str) < 2 Then
            If Len(txtBasicText.Text) > 1 Then txtBasicText.Text = str2
        Else
            If Len(txtBasicText.Text) > 2 Then txtBasicText.Text = str3
        End If

    End Sub

    ''' <summary>
    ''' Toggles the target's visibility on each tick, giving the blink started by a wrong stroke.
    ''' </summary>
    Private Sub tmrBlnk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrBlnk.Tick
        If lblTarget.Visible = False Then lblTarget.Visible = True Else lblTarget.Visible = False
    End Sub
    ''' <summary>
    ''' Starts or restarts an exercise at the first character and record, re-enables input, reloads
    ''' the exercise rows and resets the key and finger displays. load_ExerciseNum must run first.
    ''' </summary>
    Public Sub LoadEx1_form()
        Nxt = 1
        RecNo = 0
        lblRecNo.Text = 0
        txtBasicText.Enabled = True
        Load_Style1()
        Hide_TargetKeys()
        Hide_TypedKeys()
        Show_TargetKey()
        Load_Database()

        ' Each call overwrites PicPoint, so after this sequence it sits at the Finger_L_Tmb
        ' coordinates.
        Finger_R_lt()
        Finger_R_Rng()
        Finger_R_mdl()
        Finger_R_Pnt()
        Finger_R_Tmb()
        Finger_L_lt()
        Finger_L_Rng()
        Finger_L_mdl()
        Finger_L_Pnt()
        Finger_L_Tmb()
    End Sub
    ''' <summary>
    ''' Binds the score labels to the columns of the current score row. Clearing first avoids adding
    ''' a second binding to the same Text property when this runs again after a reload.
    ''' </summary>
    Private Sub Bind_ScoreDatabase()
        LblAcId2.DataBindings.Clear()
        LblAcId2.DataBindings.Add("text", ScoreDt, "acid")
        LblStage2.DataBindings.Clear()
        LblStage2.DataBindings.Add("text", ScoreDt, "Stage")
        LblAcName2.DataBindings.Clear()
        LblAcName2.DataBindings.Add("text", ScoreDt, "AcName")
        lblTotalTime2.DataBindings.Clear()
        lblTotalTime2.DataBindings.Add("text", ScoreDt, "TotalTime")
        LBLTotalStroke2.DataBindings.Clear()
        LBLTotalStroke2.DataBindings.Add("text", ScoreDt, "TotalStroke")
        LBLWrongStroke2.DataBindings.Clear()
        LBLWrongStroke2.DataBindings.Add("text", ScoreDt, "WrongStroke")
        LBLRightStroke2.DataBindings.Clear()
        LBLRightStroke2.DataBindings.Add("text", ScoreDt, "RightStroke")
        LBLAccuracy2.DataBindings.Clear()
        LBLAccuracy2.DataBindings.Add("text", ScoreDt, "Accuracy")
        LBLLtrsPerSec2.DataBindings.Clear()
        LBLLtrsPerSec2.DataBindings.Add("text", ScoreDt, "LtrsPerSec")
        LBLLtrsPerMin2.DataBindings.Clear()
        LBLLtrsPerMin2.DataBindings.Add("text", ScoreDt, "LtrsPerMin")
        LBLBalLtrsPerMin2.DataBindings.Clear()
        LBLBalLtrsPerMin2.DataBindings.Add("text", ScoreDt, "BalLtrsPerMin")
        LBLWordsPerMin2.DataBindings.Clear()
        LBLWordsPerMin2.DataBindings.Add("text", ScoreDt, "WordsPerMin")
        LBLBalWordsPerMin2.DataBindings.Clear()
        LBLBalWordsPerMin2.DataBindings.Add("text", ScoreDt, "BalWordsPerMin")
    End Sub
    ''' <summary>
    ''' Binds the user's score row first, because its Stage column supplies the exercise table name
    ''' used to build STTSql.
    ''' </summary>
    Private Sub Style1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RecNo = 0
        seconds = 0
        ScoreSql = "Select * from ScoreTable where AcName = ?"
        Load_Score_Database()
        Bind_ScoreDatabase()
        Call load_ExerciseNum()

        Call LoadEx1_form()

    End Sub

    ''' <summary>
    ''' The table name is the stage label text, so the query only works when that text names an
    ''' existing table.
    ''' </summary>
    Private Sub load_ExerciseNum()
        STTSql = "Select * from " + LblStage2.Text + " order By LTrID"
    End Sub
    ''' <summary>
    ''' Moves to the previous exercise after saving the current session.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ScoreSql = "Select * from ScoreTable where AcName = ?"
        Load_Score_Database()
        Bind_ScoreDatabase()
        ' The stage text is "Exercise" plus stage, underscore and part, so the number starts at
        ' character 9. "Exercise3_2" gives "3_2" (length 3, Case 0): stage 3, part 2.
        ' "Exercise12_3" gives "12_3" (length 4, Case 1): stage 12, part 3.
        Dim StageStr As String = Mid(LblStage2.Text, 9, 4)
        Dim StageNo, PartNo As Integer
        StageNo = 0
        PartNo = 0
        Select Case (Len(StageStr) - 3)
            Case 0
                StageNo = Mid(LblStage2.Text, 9, 1)
                PartNo = Mid(LblStage2.Text, 11, 1)
            Case 1
                StageNo = Mid(LblStage2.Text, 9, 2)
                PartNo = Mid(LblStage2.Text, 12, 1)
        End Select

        ' Steps back one part. Part 1 goes to part 3 of the previous stage, and Exercise1_1 wraps
        ' to Exercise26_3.
        If PartNo > 1 Then
            PartNo = PartNo - 1
        Else
            PartNo = 3
            If StageNo > 1 Then
                StageNo = StageNo - 1
            Else
                StageNo = 26
            End If
        End If
        LblStage2.Text = "Exercise" & StageNo & "_" & PartNo

        RichTextBox2.Text = ""
        Label2.Visible = False
        Call load_ExerciseNum()
        Call Finalize_Score()
        Call LoadEx1_form()
        Call ClearOldScoreBoard()
    End Sub
    ''' <summary>
    ''' Moves to the next exercise after saving the current session, parsing the stage text as in
    ''' Button6_Click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ScoreSql = "Select * from ScoreTable where AcName = ?"
        Load_Score_Database()
        Bind_ScoreDatabase()
        Dim StageStr As String = Mid(LblStage2.Text, 9, 4)
        Dim StageNo, PartNo As Integer
        StageNo = 0
        PartNo = 0
        Select Case (Len(StageStr) - 3)
            Case 0
                StageNo = Mid(LblStage2.Text, 9, 1)
                PartNo = Mid(LblStage2.Text, 11, 1)
            Case 1
                StageNo = Mid(LblStage2.Text, 9, 2)
                PartNo = Mid(LblStage2.Text, 12, 1)
        End Select

        ' Steps forward one part. Part 3 goes to part 1 of the next stage, and Exercise26_3 wraps
        ' to Exercise1_1.
        If PartNo < 3 Then
            PartNo = PartNo + 1
        Else
            PartNo = 1
            If StageNo < 26 Then
                StageNo = StageNo + 1
            Else
                StageNo = 1
            End If
        End If
        LblStage2.Text = "Exercise" & StageNo & "_" & PartNo
        RichTextBox2.Text = ""
        Label2.Visible = False
        Call load_ExerciseNum()
        Call Finalize_Score()
        Call LoadEx1_form()
        Call ClearOldScoreBoard()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LblAcName2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblAcName2.Click

    End Sub

    Private Sub richtarget_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Sets the same font size on the target and typed boxes: 18 points for lines of 34 characters
    ''' or more, 28 otherwise.
    ''' </summary>
    Private Sub RichTarget_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTarget.TextChanged
        Dim ff As Font
        ff = RichTarget.Font
        If Len(RichTarget.Text) >= 34 Then
            RichTarget.Font = New Font(ff.Name, 18)
            RichTextBox2.Font = New Font(ff.Name, 18)
        Else
            RichTarget.Font = New Font(ff.Name, 28)
            RichTextBox2.Font = New Font(ff.Name, 28)
        End If

    End Sub

End Class
