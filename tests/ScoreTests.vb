Imports System.Reflection

<TestFixture>
Public Class ScoreTests
    Inherits FormTest

    ''' <summary>A lesson session of one right stroke, saved by going on to the next exercise.</summary>
    Private Function SaveSession(ByVal seconds As Integer) As String
        ' Each call makes a new account and saves one session for it: the first target character
        ' is typed as a right stroke, the seconds label is set by hand, and the next-exercise
        ' button saves. The saved stage therefore becomes Exercise1_2, with one stroke over the
        ' given seconds.
        Dim name As String = NewName()
        Dim lessons As Style1 = OpenLessons(name)
        Type(lessons.txtBasicText, Left(lessons.RichTarget.Text, 1))
        lessons.lblAllSeconds.Text = seconds
        lessons.Button5.PerformClick()
        CloseForms()
        Return name
    End Function

    <Test>
    Public Sub ScoreBoardListsTheHighestFirstAndItsLabelsFollowTheRow()
        ' One stroke in 60 seconds rates lower than one stroke in 1 second, so the fast account
        ' must be listed before the slow one.
        Dim slow As String = SaveSession(60)
        Dim fast As String = SaveSession(1)
        SignIn(NewName()).Button5.PerformClick()
        Dim f As ScoreBoard = Forms.ScoreBoard

        Dim grid As DataGridView = f.DataGridView1
        Dim names = grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("AcName").Value)).ToList()
        Dim rates = grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CDbl(r.Cells("BalWordsPerMin").Value)).ToList()
        ' Every row of ScoreTable must be listed, and the grid's empty new row is left out of the
        ' count.
        Assert.AreEqual(Query("Select acid from ScoreTable").Rows.Count, names.Count)
        Assert.That(rates, Iz.Ordered.Descending)
        Assert.That(names.IndexOf(fast), Iz.LessThan(names.IndexOf(slow)))

        ' Selecting a cell in the slow account's row must fill the detail labels from that row.
        ' One stroke in 60 seconds is 1 letter a minute, shown as 0.2, a fifth of it.
        grid.CurrentCell = grid.Rows(names.IndexOf(slow)).Cells(0)
        Assert.AreEqual(slow, f.LblAcName2.Text)
        Assert.AreEqual("Exercise1_2", f.lblStage.Text)
        Assert.AreEqual("0.2", f.LBLBalWordsPerMin2.Text)
        f.Button1.PerformClick()
        Assert.IsTrue(Forms.Home.Visible)
    End Sub

    <Test>
    Public Sub CertificateShowsTheUsersFigures()
        Dim name As String = SaveSession(1)
        SignIn(name).Button6.PerformClick()
        Dim f As Certificate = Forms.Certificate
        Assert.AreEqual(name, f.LblAcName2.Text)
        Assert.AreEqual("Exercise1_2", f.LblStage2.Text)
        Assert.AreEqual("1", f.LBLTotalStroke2.Text)
        ' One stroke in 1 second is 60 letters a minute, and a fifth of that gives 12.
        Assert.AreEqual("12", f.LBLBalWordsPerMin2.Text)
        Assert.AreEqual("12", f.Label14.Text)
    End Sub

    <Test>
    Public Sub PrintingTheCertificateMakesAPdf()
        Dim pdfs As New IO.DirectoryInfo(IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF"))
        ' The count is taken first, as 0 if the folder does not exist, so only a newly written
        ' file passes the final check.
        Dim before As Integer = If(pdfs.Exists, pdfs.GetFiles("*.pdf").Length, 0)
        SignIn(NewName()).Button6.PerformClick()
        ' Printed from a folder that cannot be written to.
        Dim folder As String = Environment.CurrentDirectory
        ' The finally block puts the working folder back even if the click throws, so later tests
        ' do not run from /proc.
        Environment.CurrentDirectory = "/proc"
        Try
            Forms.Certificate.PrintButton.PerformClick()
        Finally
            Environment.CurrentDirectory = folder
        End Try
        ' The file may appear after the click returns, so the folder is polled up to 60 times,
        ' half a second apart, about 30 seconds in all.
        For i As Integer = 1 To 60
            pdfs.Refresh()
            If pdfs.Exists AndAlso pdfs.GetFiles("*.pdf").Length > before Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.That(pdfs.GetFiles("*.pdf").Length, Iz.GreaterThan(before))
    End Sub

    <Test>
    Public Sub AboutBoxShowsTheAssemblysValues()
        Dim shown As String() = Nothing
        Dim closer As New Timer With {.Interval = 200}
        ' The values are read and OK is pressed from a timer, because the about box is open while
        ' the click that shows it is still running.
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    Dim about As AboutBox1 = Forms.AboutBox1
                                    shown = {about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text, about.LabelCompanyName.Text, about.TextBoxDescription.Text}
                                    about.OKButton.PerformClick()
                                End Sub
        closer.Start()
        SignIn(NewName()).Button7.PerformClick()

        Dim program As Assembly = GetType(AboutBox1).Assembly
        Assert.AreEqual({"About " & program.GetCustomAttribute(Of AssemblyTitleAttribute).Title,
                         program.GetCustomAttribute(Of AssemblyProductAttribute).Product,
                         "Version " & program.GetName().Version.ToString(),
                         program.GetCustomAttribute(Of AssemblyCopyrightAttribute).Copyright,
                         program.GetCustomAttribute(Of AssemblyCompanyAttribute).Company,
                         program.GetCustomAttribute(Of AssemblyDescriptionAttribute).Description}, shown)
        Assert.IsTrue(Forms.Home.Visible)
    End Sub
End Class
