''' <summary>
''' Drives the Style1 lesson screen through typed keys and its buttons, and checks both its labels
''' and the ScoreTable row each save writes. Right keys echo into the typed box and move the target,
''' wrong keys are counted and show the crosses, and Enter moves to the next line. The next and
''' previous buttons, exit and the 295th timer tick each save the session, adding it to the stored
''' totals. Exercises run from Exercise1_1 to Exercise26_3 and wrap at both ends.
''' </summary>
<TestFixture>
Public Class Style1Tests
    Inherits FormTest

    <Test>
    Public Sub OpensTheUsersExerciseAtItsFirstTarget()
        Dim f As Style1 = OpenLessons(NewName())
        Assert.AreEqual("Exercise1_1", f.LblStage2.Text)
        Assert.AreEqual(Query("Select Words from Exercise1_1 order By LtrID").Rows(0)(0), f.RichTarget.Text)
        Assert.AreEqual(Left(f.RichTarget.Text, 1), f.lblTarget.Text)
    End Sub

    <Test>
    Public Sub RightKeyMovesOnAndWrongKeyShowsTheCrosses()
        Dim f As Style1 = OpenLessons(NewName())
        Dim line As String = f.RichTarget.Text

        Type(f.txtBasicText, Mid(line, 1, 1))
        Assert.AreEqual(Mid(line, 1, 1), f.RichTextBox2.Text)
        ' The same label text that Style2Tests expects before a space shows here for the line's
        ' second character.
        Assert.AreEqual("وٿي", f.lblTarget.Text)
        Assert.AreEqual("1", f.lblRghtStrks.Text)
        Assert.IsFalse(f.lblWrongCross.Visible)

        ' A wrong key leaves the target in place and counts 1 wrong of 2 strokes, so accuracy is 1
        ' / 2 = 50 percent.
        Type(f.txtBasicText, "ڪ")
        Assert.AreEqual("1", f.lblWrngStrks.Text)
        Assert.AreEqual("2", f.lblTtlStrks.Text)
        Assert.AreEqual("50", f.lblAccuracy.Text)
        Assert.AreEqual("وٿي", f.lblTarget.Text)
        Assert.IsTrue(f.lblWrongCross.Visible)
        Assert.AreEqual("ڪ", f.lblWrongLtr.Text)
        Assert.IsTrue(f.TmrBlnk.Enabled)
    End Sub

    <Test>
    Public Sub EnterAfterALineMovesToTheNextAndTheLastWrapsToTheFirst()
        Dim f As Style1 = OpenLessons(NewName())
        Dim lines As DataTable = Query("Select Words from Exercise1_1 order By LtrID")
        ' There is one pass per line, so the last Enter must wrap. With 3 lines, i = 3 gives 3 Mod
        ' 3 = 0, which is the first line.
        For i As Integer = 1 To lines.Rows.Count
            For Each c As Char In f.RichTarget.Text
                Type(f.txtBasicText, c)
            Next
            Assert.AreEqual("انٽر", f.lblTarget.Text)
            ' Enter is sent as a key with no text, and the typed box must be empty afterwards.
            Type(f.txtBasicText, "", Keys.Enter)
            Assert.AreEqual(lines.Rows(i Mod lines.Rows.Count)(0), f.RichTarget.Text)
            Assert.AreEqual("", f.RichTextBox2.Text)
        Next
    End Sub

    <Test>
    Public Sub NextExerciseSavesTheSessionAndLoadsItsTable()
        Dim name As String = NewName()
        Dim f As Style1 = OpenLessons(name)
        Type(f.txtBasicText, Left(f.RichTarget.Text, 1))
        Type(f.txtBasicText, "ڪ")
        ' Elapsed time is set through the label, and the save reads it, so TotalTime is exactly 4.
        f.lblAllSeconds.Text = "4"

        f.Button5.PerformClick()
        Dim row As DataRow = ScoreRow(name)
        Assert.AreEqual("Exercise1_2", row("Stage"))
        Assert.AreEqual(2, row("TotalStroke"))
        Assert.AreEqual(1, row("RightStroke"))
        Assert.AreEqual(1, row("WrongStroke"))
        Assert.AreEqual(4, row("TotalTime"))
        ' Two strokes over 4 seconds is 2 * 60 / 4 = 30 letters a minute.
        Assert.AreEqual(30, row("LtrsPerMin"))
        Assert.AreEqual(Query("Select Words from Exercise1_2 order By LtrID").Rows(0)(0), f.RichTarget.Text)

        ' The next session is added to the saved totals.
        Type(f.txtBasicText, Left(f.RichTarget.Text, 1))
        f.lblAllSeconds.Text = "2"
        ' The previous-exercise button also saves, adding to the stored row: 2 + 1 = 3 strokes
        ' over 4 + 2 = 6 seconds, which is still 3 * 60 / 6 = 30.
        f.Button6.PerformClick()
        row = ScoreRow(name)
        Assert.AreEqual("Exercise1_1", row("Stage"))
        Assert.AreEqual(3, row("TotalStroke"))
        Assert.AreEqual(6, row("TotalTime"))
        Assert.AreEqual(30, row("LtrsPerMin"))
    End Sub

    <Test>
    Public Sub ExercisesWrapBetweenTheLastAndTheFirst()
        Dim name As String = NewName()
        Dim f As Style1 = OpenLessons(name)
        ' Going back from the first exercise wraps to the last, Exercise26_3, and going on from
        ' there wraps back to the first.
        f.Button6.PerformClick()
        Assert.AreEqual("Exercise26_3", ScoreRow(name)("Stage"))
        Assert.AreEqual(Query("Select Words from Exercise26_3 order By LtrID").Rows(0)(0), f.RichTarget.Text)
        f.Button5.PerformClick()
        Assert.AreEqual("Exercise1_1", ScoreRow(name)("Stage"))
    End Sub

    <Test>
    Public Sub ExitSavesTheSessionAndEndsTheProgram()
        Dim name As String = NewName()
        Dim f As Style1 = OpenLessons(name)
        Type(f.txtBasicText, Left(f.RichTarget.Text, 1))
        Type(f.txtBasicText, "ڪ")
        ' One tick counts one second, which gives TotalTime 1.
        Tick(f.tmrSpeed)

        f.Button1.PerformClick()
        Dim row As DataRow = ScoreRow(name)
        Assert.AreEqual({2, 1, 1, 1}, {row("TotalStroke"), row("RightStroke"), row("WrongStroke"), row("TotalTime")})
        Assert.AreEqual(0, Application.OpenForms.Count)
    End Sub

    <Test>
    Public Sub The295thSecondEndsTheSessionAndSavesIt()
        Dim name As String = NewName()
        Dim f As Style1 = OpenLessons(name)
        Type(f.txtBasicText, "ڪ")
        Dim boxes As Integer = 0
        ' Modal boxes opened during the ticks are closed and counted from this timer, which still
        ' fires while they are open.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Modal).ToList()
                                        box.Close()
                                        boxes += 1
                                    Next
                                End Sub
        closer.Start()
        For i As Integer = 1 To 295
            Tick(f.tmrSpeed)
        Next
        closer.Stop()

        Assert.AreEqual(2, boxes)
        ' After the 295th tick typing is disabled and Label2 shows, and the row holds only the one
        ' wrong stroke and 295 seconds.
        Assert.IsFalse(f.txtBasicText.Enabled)
        Assert.IsTrue(f.Label2.Visible)
        Dim row As DataRow = ScoreRow(name)
        Assert.AreEqual({1, 1, 295}, {row("TotalStroke"), row("WrongStroke"), row("TotalTime")})

        ' Going on to the next exercise, as the message asks, does not save the session again.
        f.Button5.PerformClick()
        row = ScoreRow(name)
        Assert.AreEqual({1, 295}, {row("TotalStroke"), row("TotalTime")})
    End Sub
End Class
