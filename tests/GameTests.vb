''' <summary>
''' Drives the two typing games through the FormTest helpers. Each test signs in a fresh user,
''' clicks a Home button to open Game1 or Game2, fakes keystrokes with Type and moves the game on by
''' calling a timer's OnTick directly. No message loop runs, so a game only advances when a test
''' ticks a timer, and the order of ticks decides what the form sees. CloseForms runs after each
''' test, and the letter draw test also calls it between its two games.
''' </summary>
<TestFixture>
Public Class GameTests
    Inherits FormTest

    ''' <summary>
    ''' Button3 on Home opens the letter game, and a new name keeps the test apart from users of
    ''' earlier runs.
    ''' </summary>
    Private Function OpenLetterGame() As Game1
        SignIn(NewName()).Button3.PerformClick()
        Return Forms.Game1
    End Function

    Private Function OpenWordGame() As Game2
        SignIn(NewName()).Button4.PerformClick()
        Return Forms.Game2
    End Function

    <Test>
    Public Sub LetterGameCatchesTheHighestRisenLetterAndCountsAWrongOne()
        Dim f As Game1 = OpenLetterGame()
        ' Stage 1 starts with ا in a slow, a fast and a high label.
        Assert.AreEqual("ا", f.lbl_h1.Text)
        Type(f.txtfocus, "ز")
        Assert.AreEqual("1", f.lblWrong.Text)
        Assert.AreEqual("-1", f.lblscore.Text)

        ' All three motion timers tick together until lbl_s1's Top is 550 or less, so a label has
        ' risen before ا is typed.
        While f.lbl_s1.Top > 550
            Tick(f.tmrslow) : Tick(f.tmrfast) : Tick(f.tmrhigh)
        End While
        Type(f.txtfocus, "ا")
        Assert.AreEqual("1", f.lblCorrect.Text)
        Assert.AreEqual("2", f.lblscore.Text)
        Assert.AreEqual(2000, f.lbl_h1.Top)
    End Sub

    <Test>
    Public Sub LetterGameEndsAtTwentyMissedLetters()
        Dim f As Game1 = OpenLetterGame()
        While CDbl(f.lblMiss.Text) < 20
            Tick(f.tmrslow)
        End While
        Assert.AreEqual(-CDbl(f.lblMiss.Text), CDbl(f.lblscore.Text))
        Assert.IsFalse(f.PnlScore.Visible)
        ' The score panel only appears after Basictmr1 ticks, so the end of the game shows on that
        ' timer's next tick, not at the twentieth miss itself.
        Tick(f.Basictmr1)
        Assert.IsTrue(f.PnlScore.Visible)
        Assert.AreEqual("گٿل  اکرن جي حد پوري", f.lblReason.Text)
        Assert.IsFalse(f.tmrslow.Enabled)
    End Sub

    <Test>
    Public Sub EachLetterGameDrawsItsOwnLetters()
        Dim drawn As New List(Of String)
        For game As Integer = 1 To 2
            Dim f As Game1 = OpenLetterGame()
            For i As Integer = 1 To 6
                Tick(f.tmrRandom)
            Next
            Dim letters As String = ""
            While CDbl(f.lblMiss.Text) < 20
                Dim missed As String = f.lblMiss.Text
                Tick(f.tmrslow)
                ' A letter is recorded only on ticks where lblMiss changed, so letters holds the
                ' sequence of missed letters.
                If f.lblMiss.Text <> missed Then letters &= f.lblLetter.Text
            End While
            drawn.Add(letters)
            CloseForms()
        Next
        Assert.AreNotEqual(drawn(0), drawn(1))
    End Sub

    <Test>
    Public Sub WordGameScoresAWholeWordAndChargesAWrongKey()
        Dim f As Game2 = OpenWordGame()
        Dim words As DataTable = Query("Select Words from Exercise1_2 order By LtrID")
        Assert.AreEqual(words.Rows(0)(0), f.TxtFullTarget.Text)
        Dim top As Integer = f.Rich1.Top
        Tick(f.TmrFlow)
        Assert.AreEqual(top + 25, f.Rich1.Top)

        Type(f.TxtBasicText, "ز")
        Assert.AreEqual("-2", f.lblscore.Text)
        ' Type replaces the box text with one character each time rather than appending, and the
        ' score goes from -2 to 3 over the whole word.
        For Each c As Char In f.TxtFullTarget.Text
            Type(f.TxtBasicText, c)
        Next
        Assert.AreEqual("3", f.lblscore.Text)
        Assert.AreEqual(35, f.Rich1.Top)
        Assert.AreEqual(words.Rows(1)(0), f.TxtFullTarget.Text)
        Assert.AreEqual(Left(f.TxtFullTarget.Text, 1), f.lblTarget.Text)
    End Sub

    <Test>
    Public Sub WordGameMissGreysTheLabelAndHandsOnToTheNext()
        Dim f As Game2 = OpenWordGame()
        Dim first As String = f.TxtFullTarget.Text
        ' Gray marks a missed word; the next tick moves it into Rich1 and shows the next word in
        ' Rich2.
        While f.Rich1.ForeColor <> Color.Gray
            Tick(f.TmrFlow)
        End While
        Assert.AreEqual("-10", f.lblscore.Text)
        Assert.AreEqual(375, f.TmrFlow.Interval)
        Tick(f.TmrFlow)
        Assert.AreNotEqual(first, f.Rich2.Text)
        Assert.AreEqual(f.TxtFullTarget.Text, f.Rich2.Text)
        Assert.AreEqual(first, f.Rich1.Text)
    End Sub

    <Test>
    Public Sub WordGameSpeedsUpEveryFifteenSecondsDownTo25Milliseconds()
        Dim f As Game2 = OpenWordGame()
        ' Fifteen ticks stand for fifteen seconds, so 15 * 14 ticks make fourteen more speed-ups,
        ' and the interval must stop at 25.
        For i As Integer = 1 To 15
            Tick(f.TmrSpeed)
        Next
        Assert.AreEqual(325, f.TmrFlow.Interval)
        ' Fourteen more speed-ups would take it to 0 and below.
        For i As Integer = 1 To 15 * 14
            Tick(f.TmrSpeed)
        Next
        Assert.AreEqual(25, f.TmrFlow.Interval)
    End Sub
End Class
