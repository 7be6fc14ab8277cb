' Runs one stage of a typing game on a form. Seventeen labels in three groups (nine slow, four
' fast, four high) rise up the form on their own timers, and the player types the letter shown on
' one of them to clear it. Game1_Load reads the user's stage from ScoreTable, sets the starting
' letters with loadltrs, then fills the Game_exN letter table, whose current row feeds lblLetter.
' Every refill of a label moves that table to a random row and copies lblLetter.Text. The counts
' of correct, wrong and missed letters, the score and the clock are kept in label texts and parsed
' with CDbl on each change, while Basictmr1 raises the speeds and ends the game at fixed limits.
Option Explicit On
Option Strict On
Imports System
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Public Class Game1
    ''' <summary>
    ''' Counts Basictmr1 ticks since Label3 was last raised; it runs 0 to 2 and is reset on the
    ''' third tick.
    ''' </summary>
    Dim sec As Integer
    ''' <summary>
    ''' Pixels each moving group climbs per tick of its timer; Game1_Load sets 4, 7 and 10, and
    ''' every level-up in Basictmr1_Tick adds 1, 2 and 3.
    ''' </summary>
    Dim slow As Integer
    Dim fast As Integer
    Dim high As Integer

    Dim Pth As String
    ''' <summary>
    ''' Connection, adapter and table for the stage's letter table. STTSql must be set before
    ''' Load_Database builds the adapter from it, and STTDt's current row drives lblSNo and
    ''' lblLetter.
    ''' </summary>
    Dim STTConn As New OleDbConnection
    Dim STTDs As New DataSet
    Dim STTDa As OleDbDataAdapter
    Dim STTCmb As New OleDbCommandBuilder
    Dim STTDt As New DataTable
    Dim STTSql As String

    ''' <summary>
    ''' The same set for the user's ScoreTable rows, used here only to read the stage into
    ''' LblStage2.
    ''' </summary>
    Dim ScoreConn As New OleDbConnection
    Dim ScoreDs As New DataSet
    Dim ScoreDa As OleDbDataAdapter
    Dim ScoreCmb As New OleDbCommandBuilder
    Dim ScoreDt As New DataTable
    Dim ScoreSql As String
    ''' <summary>
    ''' Opens the Access file beside the executable through Jet, fills STTDt with the whole letter
    ''' table and binds lblSNo and lblLetter to its LtrID and Words columns. Both bindings share one
    ''' CurrencyManager for STTDt, so setting its Position changes both labels at once; the tick and
    ''' key handlers rely on this to read a new letter from lblLetter.Text.
    ''' </summary>
    Private Sub Load_Database()
        Pth = My.Application.Info.DirectoryPath
        STTConn.ConnectionString = "Provider=Microsoft.jet.oledb.4.0; Data Source=" & Pth & "\SindhiTypingTutor.mdb; User Id=admin; Password=;"
        STTDa = New OleDbDataAdapter(STTSql, STTConn)
        STTDs = New DataSet
        STTDa.Fill(STTDs, "DisplayCenterData")
        STTDt = STTDs.Tables("DisplayCenterData")
        STTCmb = New OleDbCommandBuilder(STTDa)

        ' Clearing first means a second call does not add a second binding to the same Text
        ' property, which Windows Forms rejects.
        lblSNo.DataBindings.Clear()
        lblSNo.DataBindings.Add("text", STTDt, "LtrID")

        lblLetter.DataBindings.Clear()
        lblLetter.DataBindings.Add("text", STTDt, "Words")

    End Sub

    Dim rndLtr As Integer
    ''' <summary>
    ''' Exclusive upper bound for randObj.Next when picking a letter row. tmrRandom_Tick walks it
    ''' upward and wraps it, and while it is 0 or 1 every draw returns row 0.
    ''' </summary>
    Dim RndTime As Integer

    ''' <summary>
    ''' Runs the level-up clock and the end-of-game check. Focus is put back on txtfocus on every
    ''' tick so typed keys keep reaching the box that txtfocus_KeyUp reads.
    ''' </summary>
    Private Sub Basictmr1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Basictmr1.Tick
        txtfocus.Focus()
        sec = sec + 1

        ' Label3 rises once per three ticks, and it is reset at 30, so a level-up comes every 90
        ' ticks.
        If sec >= 3 Then
            Label3.Text = CStr(CDbl(Label3.Text) + 1)
            sec = 0
        End If

        If CDbl(Label3.Text) >= 30 Then
            ' Each level-up shortens the intervals by 2 ms down to a floor and raises the pixel
            ' steps. Example: a tmrslow interval of 11 becomes 9, 7, 5, 3 and stays at 3, since 3
            ' is not above 3; tmrfast and tmrhigh stop shrinking once they are at 5 or below.
            If tmrslow.Interval > 3 Then tmrslow.Interval = tmrslow.Interval - 2
            If tmrfast.Interval > 5 Then tmrfast.Interval = tmrfast.Interval - 2
            If tmrhigh.Interval > 5 Then tmrhigh.Interval = tmrhigh.Interval - 2
            slow = slow + 1
            fast = fast + 2
            high = high + 3
            Label3.Text = "0"
        End If

        ' The game ends at 500 correct, 30 wrong or 20 missed letters. The summary panel is filled
        ' from the live labels, and the five timers that move letters and count time are stopped;
        ' tmrRandom keeps running. Because Basictmr1 itself stops, this block runs once.
        If CDbl(lblCorrect.Text) >= 500 Or CDbl(lblWrong.Text) >= 30 Or CDbl(lblMiss.Text) >= 20 Then
            PnlScore.Visible = True
            lblCorrect2.Text = " توهان " & lblCorrect.Text & " اکر درست لکيا"
            lblWrong2.Text = " توهان " & lblWrong.Text & " اکر غلط لکيا"
            lblMiss2.Text = " توهان " & lblMiss.Text & " اکر گسايا"
            lblTotalTime2.Text = " وقت؛ " & lblMins.Text & " منٽن ۽ " & lblSecs.Text & " سيڪنڊن ۾ ؛"
            lblScore2.Text = " ٽوٽل اسڪور  " & lblscore.Text
            tmrslow.Enabled = False : tmrfast.Enabled = False : tmrhigh.Enabled = False : Basictmr1.Enabled = False : TimingTimer.Enabled = False


            ' The three checks run in order, so when more than one limit is met the later message
            ' replaces the earlier one: a miss limit wins over wrong, and wrong wins over correct.
            If CDbl(lblCorrect.Text) >= 500 Then lblReason.Text = "درست اکرن جي حد پوري"
            If CDbl(lblWrong.Text) >= 30 Then lblReason.Text = "غلط اکرن جي حد پوري"
            If CDbl(lblMiss.Text) >= 20 Then lblReason.Text = "گٿل  اکرن جي حد پوري"
        End If
    End Sub


    Dim StageNo As String
    Dim Nxt As Integer
    ''' <summary>
    ''' The order matters. ScoreSql must exist before Load_Score_Database, and the Stage binding
    ''' must be in place before StageNo is read from LblStage2. StageNo must be known before
    ''' loadltrs and STTSql, and STTSql before Load_Database. The timers are switched on before the
    ''' letter table is filled, but their Tick events are raised on this UI thread, so none runs
    ''' until Load returns with STTDt ready.
    ''' </summary>
    Private Sub Game1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ScoreSql = "Select * from ScoreTable where AcName = ?"
        Load_Score_Database()
        Bind_ScoreDatabase()

        StageNo = LblStage2.Text
        ' A 12-character stage text gives a two-character stage from position 9. Any other length
        ' gives one character. If the 9th and 10th characters are "12", StageNo is "12". The same
        ' value picks the preset in loadltrs and the table name Game_exN.
        If Len(StageNo) = 12 Then
            StageNo = Microsoft.VisualBasic.Mid(StageNo, 9, 2)
        Else
            StageNo = Microsoft.VisualBasic.Mid(StageNo, 9, 1)
        End If

        loadltrs()

        ' The table name is built from StageNo, so stage 3 reads Game_ex3 ordered by LTrID.
        STTSql = "Select * from Game_ex" & StageNo & " order By LTrID"

        txtfocus.Focus()
        Basictmr1.Enabled = True
        tmrslow.Enabled = True
        tmrfast.Enabled = True
        tmrhigh.Enabled = True
        TimingTimer.Enabled = True
        tmrRandom.Enabled = True

        ' Starting speeds are 4, 7 and 10 pixels per tick for the slow, fast and high groups.
        sec = 0
        slow = 4
        fast = 7
        high = 10
        Panel1.Height = 138
        Panel1.Top = 620
        Load_Database()
    End Sub
    ''' <summary>
    ''' Sets the starting letter of every moving label for stages "1" to "7"; any other StageNo
    ''' leaves the designer texts. These letters last only until a label is typed or escapes, after
    ''' which it takes a letter from the Game_exN table. Stages 4 and 5 set the same letters.
    ''' </summary>
    Private Sub loadltrs()
        Select Case StageNo
            Case "1"
                lbl_s1.Text = "ا"
                lbl_s2.Text = "س"
                lbl_s3.Text = "د"
                lbl_s4.Text = "ف"

                lbl_s5.Text = "ک"
                lbl_s6.Text = "ل"
                lbl_s7.Text = "ڪ"
                lbl_s8.Text = "ج"

                lbl_s9.Text = "ج"

                lbl_f1.Text = "ا"
                lbl_f2.Text = "س"
                lbl_f3.Text = "د"
                lbl_f4.Text = "ف"

                lbl_h1.Text = "ا"
                lbl_h2.Text = "س"
                lbl_h3.Text = "د"
                lbl_h4.Text = "ف"
            Case "2"
                lbl_s1.Text = "ف"
                lbl_s2.Text = "گ"
                lbl_s3.Text = "د"
                lbl_s4.Text = "ف"

                lbl_s5.Text = "ه"
                lbl_s6.Text = "ج"
                lbl_s7.Text = "ڪ"
                lbl_s8.Text = "گ"

                lbl_s9.Text = "ه"

                lbl_f1.Text = "ف"
                lbl_f2.Text = "ج"
                lbl_f3.Text = "گ"
                lbl_f4.Text = "ه"

                lbl_h1.Text = "ف"
                lbl_h2.Text = "ج"
                lbl_h3.Text = "گ"
                lbl_h4.Text = "ه"
            Case "3"
                lbl_s1.Text = "ل"
                lbl_s2.Text = "ڱ"
                lbl_s3.Text = "ڱ"
                lbl_s4.Text = "ک"

                lbl_s5.Text = "ه"
                lbl_s6.Text = "ج"
                lbl_s7.Text = "ڪ"
                lbl_s8.Text = "گ"

                lbl_s9.Text = "ه"

                lbl_f1.Text = "ڱ"
                lbl_f2.Text = "ج"
                lbl_f3.Text = "گ"
                lbl_f4.Text = "ه"

                lbl_h1.Text = "ف"
                lbl_h2.Text = "ڱ"
                lbl_h3.Text = "گ"
                lbl_h4.Text = "ڱ"
            Case "4"
                lbl_s1.Text = "آ"
                lbl_s2.Text = "ڱ"
                lbl_s3.Text = "ا"
                lbl_s4.Text = "ش"

                lbl_s5.Text = "ه"
                lbl_s6.Text = "ڊ"
                lbl_s7.Text = "ڦ"
                lbl_s8.Text = "گ"

                lbl_s9.Text = "ڱ"

                lbl_f1.Text = "ـ"
                lbl_f2.Text = "جھ"
                lbl_f3.Text = "گھ"
                lbl_f4.Text = "ح"

                lbl_h1.Text = "ۡ"
                lbl_h2.Text = ":"
                lbl_h3.Text = "؛"
                lbl_h4.Text = "ح"
            Case "5"
                lbl_s1.Text = "آ"
                lbl_s2.Text = "ڱ"
                lbl_s3.Text = "ا"
                lbl_s4.Text = "ش"

                lbl_s5.Text = "ه"
                lbl_s6.Text = "ڊ"
                lbl_s7.Text = "ڦ"
                lbl_s8.Text = "گ"

                lbl_s9.Text = "ڱ"

                lbl_f1.Text = "ـ"
                lbl_f2.Text = "جھ"
                lbl_f3.Text = "گھ"
                lbl_f4.Text = "ح"

                lbl_h1.Text = "ۡ"
                lbl_h2.Text = ":"
                lbl_h3.Text = "؛"
                lbl_h4.Text = "ح"
            Case "6"
                lbl_s1.Text = "آ"
                lbl_s2.Text = "ڊ"
                lbl_s3.Text = "ي"
                lbl_s4.Text = "ي"

                lbl_s5.Text = "د"
                lbl_s6.Text = "ف"
                lbl_s7.Text = "ڪ"
                lbl_s8.Text = "ڳ"

                lbl_s9.Text = "ڱ"

                lbl_f1.Text = "ـ"
                lbl_f2.Text = "ڳ"
                lbl_f3.Text = "گھ"
                lbl_f4.Text = "ح"

                lbl_h1.Text = "ۡ"
                lbl_h2.Text = "ڳ"
                lbl_h3.Text = "؛"
                lbl_h4.Text = "ڳ"

            Case "7"
                lbl_s1.Text = "ق"
                lbl_s2.Text = "ص"
                lbl_s3.Text = "ي"
                lbl_s4.Text = "ر"

                lbl_s5.Text = "ع"
                lbl_s6.Text = "ڳ"
                lbl_s7.Text = "و"
                lbl_s8.Text = "پ"

                lbl_s9.Text = "ۡ"

                lbl_f1.Text = "ص"
                lbl_f2.Text = "ع"
                lbl_f3.Text = "گھ"
                lbl_f4.Text = "ح"

                lbl_h1.Text = "ۡ"
                lbl_h2.Text = "ڳ"
                lbl_h3.Text = "؛"
                lbl_h4.Text = "ڱ"
        End Select
    End Sub

    ''' <summary>
    ''' Shows the Stage column of ScoreDt's current row, the first row after a fill, in LblStage2.
    ''' Game1_Load then reads the stage back from that label.
    ''' </summary>
    Private Sub Bind_ScoreDatabase()
        LblStage2.DataBindings.Clear()
        LblStage2.DataBindings.Add("text", ScoreDt, "Stage")
    End Sub

    Private Sub Load_Score_Database()
        Pth = My.Application.Info.DirectoryPath
        ScoreConn.ConnectionString = "Provider=Microsoft.jet.oledb.4.0; Data Source=" & Pth & "\SindhiTypingTutor.mdb; User Id=admin; Password=;"
        ScoreDa = New OleDbDataAdapter(ScoreSql, ScoreConn)
        ScoreDa.SelectCommand.Parameters.AddWithValue("@AcName", LblUserName3.Text)
        ScoreDs = New DataSet
        ScoreDa.Fill(ScoreDs, "ScoreDatabase")
        ScoreDt = ScoreDs.Tables("ScoreDatabase")
        ScoreCmb = New OleDbCommandBuilder(ScoreDa)
    End Sub

#Region " Slow Moving Timer "
    ''' <summary>
    ''' Moves each of the nine slow labels up by slow pixels. A label whose Top reaches -50 has left
    ''' the form unanswered: it restarts at 600, lblMiss rises by 1 and the score falls by 1. The
    ''' letter table then moves to a random row below RndTime, and the label takes lblLetter's new
    ''' text.
    ''' </summary>
    Private Sub tmrslow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrslow.Tick
        lbl_s1.Top = lbl_s1.Top - slow
        lbl_s2.Top = lbl_s2.Top - slow
        lbl_s3.Top = lbl_s3.Top - slow
        lbl_s4.Top = lbl_s4.Top - slow
        lbl_s5.Top = lbl_s5.Top - slow
        lbl_s6.Top = lbl_s6.Top - slow
        lbl_s7.Top = lbl_s7.Top - slow
        lbl_s8.Top = lbl_s8.Top - slow
        lbl_s9.Top = lbl_s9.Top - slow
        ' Example: with slow = 4, a label at 600 climbs to -48 after 162 ticks and escapes on the
        ' 163rd, at -52.
        If lbl_s1.Top <= -50 Then lbl_s1.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s1.Text = lblLetter.Text

        If lbl_s2.Top <= -50 Then lbl_s2.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s2.Text = lblLetter.Text

        If lbl_s3.Top <= -50 Then lbl_s3.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s3.Text = lblLetter.Text

        If lbl_s4.Top <= -50 Then lbl_s4.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s4.Text = lblLetter.Text
        If lbl_s5.Top <= -50 Then lbl_s5.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s5.Text = lblLetter.Text
        If lbl_s6.Top <= -50 Then lbl_s6.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s6.Text = lblLetter.Text
        If lbl_s7.Top <= -50 Then lbl_s7.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s7.Text = lblLetter.Text
        If lbl_s8.Top <= -50 Then lbl_s8.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s8.Text = lblLetter.Text
        If lbl_s9.Top <= -50 Then lbl_s9.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 1) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s9.Text = lblLetter.Text

    End Sub

#End Region

#Region " Fast Moving Timer "

    ''' <summary>
    ''' Runs the same cycle for the four fast labels, stepping fast pixels and costing 2 points per
    ''' escape.
    ''' </summary>
    Private Sub tmrfast_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrfast.Tick
        lbl_f1.Top = lbl_f1.Top - fast
        lbl_f2.Top = lbl_f2.Top - fast
        lbl_f3.Top = lbl_f3.Top - fast
        lbl_f4.Top = lbl_f4.Top - fast
        If lbl_f1.Top <= -50 Then lbl_f1.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 2) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_f1.Text = lblLetter.Text

        If lbl_f2.Top <= -50 Then lbl_f2.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 2) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_f2.Text = lblLetter.Text

        If lbl_f3.Top <= -50 Then lbl_f3.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 2) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_f3.Text = lblLetter.Text

        If lbl_f4.Top <= -50 Then lbl_f4.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 2) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_f4.Text = lblLetter.Text

    End Sub
#End Region

#Region " High Moving Timer "

    ''' <summary>
    ''' Runs the same cycle for the four high labels, stepping high pixels and costing 3 points per
    ''' escape.
    ''' </summary>
    Private Sub tmrhigh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrhigh.Tick
        lbl_h1.Top = lbl_h1.Top - high
        lbl_h2.Top = lbl_h2.Top - high
        lbl_h3.Top = lbl_h3.Top - high
        lbl_h4.Top = lbl_h4.Top - high
        If lbl_h1.Top <= -50 Then lbl_h1.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 3) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_h1.Text = lblLetter.Text

        If lbl_h2.Top <= -50 Then lbl_h2.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 3) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_h2.Text = lblLetter.Text

        If lbl_h3.Top <= -50 Then lbl_h3.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 3) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_h3.Text = lblLetter.Text

        If lbl_h4.Top <= -50 Then lbl_h4.Top = 600 : lblMiss.Text = CStr(CDbl(lblMiss.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) - 3) : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_h4.Text = lblLetter.Text
    End Sub

#End Region


    ''' <summary>
    ''' Ends the whole application, not only this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Compares the whole text in txtfocus with each label in turn: high group first, then fast,
    ''' then slow. Only a label whose Top is 550 or less can match. The first match counts a correct
    ''' letter, scores 3, 2 or 1, clears the box and loads a new letter; a label holding two
    ''' characters matches only when both are in the box at key-up. An empty box does nothing, and
    ''' any other text counts as wrong, costs a point and is cleared.
    ''' </summary>
    Private Sub txtfocus_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfocus.KeyUp

        If Not txtfocus.Text = "" Then
            If txtfocus.Text = lbl_h1.Text And lbl_h1.Top <= 550 Then
                ' A cleared label is parked below the form, each label at its own depth, much
                ' lower than the 600 used after a miss, so the labels come back within reach at
                ' different times.
                lbl_h1.Top = 2000 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 3) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_h1.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_h2.Text And lbl_h2.Top <= 550 Then
                lbl_h2.Top = 2100 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 3) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_h2.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_h3.Text And lbl_h3.Top <= 550 Then
                lbl_h3.Top = 2200 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 3) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_h3.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_h4.Text And lbl_h4.Top <= 550 Then
                lbl_h4.Top = 2300 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 3) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_h4.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_f1.Text And lbl_f1.Top <= 550 Then
                ' Exit Sub ends the handler at the same point the ElseIf chain would.
                lbl_f1.Top = 1600 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 2) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_f1.Text = lblLetter.Text : Exit Sub
            ElseIf txtfocus.Text = lbl_f2.Text And lbl_f2.Top <= 550 Then
                lbl_f2.Top = 1700 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 2) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_f2.Text = lblLetter.Text : Exit Sub
            ElseIf txtfocus.Text = lbl_f3.Text And lbl_f3.Top <= 550 Then
                lbl_f3.Top = 1800 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 2) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_f3.Text = lblLetter.Text : Exit Sub
            ElseIf txtfocus.Text = lbl_f4.Text And lbl_f4.Top <= 550 Then
                lbl_f4.Top = 1900 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 2) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_f4.Text = lblLetter.Text : Exit Sub

            ElseIf txtfocus.Text = lbl_s1.Text And lbl_s1.Top <= 550 Then
                ' Example: lbl_s1 parked at 700 with slow = 4 reaches 548, inside the 550 limit,
                ' after 38 ticks.
                lbl_s1.Top = 700 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s1.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_s2.Text And lbl_s2.Top <= 550 Then
                lbl_s2.Top = 800 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s2.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_s3.Text And lbl_s3.Top <= 550 Then
                lbl_s3.Top = 900 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s3.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_s4.Text And lbl_s4.Top <= 550 Then
                lbl_s4.Top = 1000 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s4.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_s5.Text And lbl_s5.Top <= 550 Then
                lbl_s5.Top = 1100 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s5.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_s6.Text And lbl_s6.Top <= 550 Then
                lbl_s6.Top = 1200 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s6.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_s7.Text And lbl_s7.Top <= 550 Then
                lbl_s7.Top = 1300 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s7.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_s8.Text And lbl_s8.Top <= 550 Then
                lbl_s8.Top = 1400 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s8.Text = lblLetter.Text

            ElseIf txtfocus.Text = lbl_s9.Text And lbl_s9.Top <= 550 Then
                lbl_s9.Top = 1500 : lblCorrect.Text = CStr(CDbl(lblCorrect.Text) + 1) : lblscore.Text = CStr(CDbl(lblscore.Text) + 1) : txtfocus.Text = "" : Me.BindingContext.Item(STTDt).Position = randObj.Next(0, RndTime) : lbl_s9.Text = lblLetter.Text


            Else
                ' The text matched no reachable label, so it is dropped, counted as wrong and
                ' costs one point.
                txtfocus.Text = ""
                lblWrong.Text = CStr(CDbl(lblWrong.Text) + 1)
                lblscore.Text = CStr(CDbl(lblscore.Text) - 1)
            End If
        End If
    End Sub

    Private Sub txtfocus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfocus.TextChanged
    End Sub

    ''' <summary>
    ''' Counts game time, one per tick, in lblTotalSecs and in a minutes-and-seconds pair. At 60,
    ''' lblMins rises and lblSecs is written as "00", which CDbl reads back as 0.
    ''' </summary>
    Private Sub TimingTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimingTimer.Tick
        lblTotalSecs.Text = CStr(CDbl(lblTotalSecs.Text) + 1)
        lblSecs.Text = CStr(CDbl(lblSecs.Text) + 1)
        If CDbl(lblSecs.Text) >= 60 Then

            lblMins.Text = CStr(CDbl(lblMins.Text) + 1)
            lblSecs.Text = "00"
        End If
    End Sub

    ''' <summary>
    ''' Walks RndTime up by one per tick and sets it back to 0 when it reaches the row count minus
    ''' 1. Example: with 10 rows it runs 1 to 8, then 0, so randObj.Next(0, RndTime) picks rows 0 to
    ''' 7 at most. With one row or none it stays at 0.
    ''' </summary>
    Private Sub tmrRandom_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRandom.Tick
        RndTime = RndTime + 1

        If RndTime >= Me.BindingContext.Item(STTDt).Count - 1 Then
            RndTime = 0
        End If
    End Sub

    ''' <summary>
    ''' Seeded from the clock when the form is built, so each game draws its own letters, from the
    ''' rows below the moving upper bound RndTime passed to Next.
    ''' </summary>
    Dim randObj As New Random()

    ''' <summary>
    ''' Stops all six timers, disposes this form and shows Home again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        tmrfast.Enabled = False : tmrhigh.Enabled = False : tmrRandom.Enabled = False : tmrslow.Enabled = False : Basictmr1.Enabled = False : TimingTimer.Enabled = False
        Me.Dispose()
        Home.Visible = True
    End Sub

End Class
