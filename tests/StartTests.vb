''' <summary>
''' Checks signing in: a new name gets one ScoreTable row at Exercise1_1 with zero strokes, the
''' splash screen hides, and Home shows the name. Signing in again with a known name adds no second
''' row. Each of Home's six buttons is pressed in turn and must show its screen and hide Home. The
''' lesson, game and certificate screens must then show the signed-in name.
''' </summary>
<TestFixture>
Public Class StartTests
    Inherits FormTest

    <Test>
    Public Sub NewNameAddsItsRowAtTheFirstLessonAndShowsHome()
        Dim name As String = NewName()
        Dim home As Home = SignIn(name)

        Dim rows As DataTable = Query("Select * from ScoreTable where AcName = ?", name)
        Assert.AreEqual(1, rows.Rows.Count)
        Assert.AreEqual("Exercise1_1", rows.Rows(0)("Stage"))
        Assert.AreEqual(0, rows.Rows(0)("TotalStroke"))
        Assert.IsTrue(home.Visible)
        Assert.IsFalse(Forms.SplashScreen1.Visible)
        Assert.AreEqual(name, home.LblUserName.Text)
    End Sub

    <Test>
    Public Sub KnownNameAddsNoRow()
        Dim name As String = NewName()
        SignIn(name)
        CloseForms()
        SignIn(name)
        Assert.AreEqual(1, Query("Select * from ScoreTable where AcName = ?", name).Rows.Count)
    End Sub

    <Test>
    Public Sub HomeOpensEachScreenForTheUserAndHidesItself()
        Dim name As String = NewName()
        Dim home As Home = SignIn(name)
        Dim screens As New Dictionary(Of Button, Func(Of Form)) From {
            {home.Button1, Function() Forms.Style1}, {home.Button2, Function() Forms.Style2},
            {home.Button3, Function() Forms.Game1}, {home.Button4, Function() Forms.Game2},
            {home.Button5, Function() Forms.ScoreBoard}, {home.Button6, Function() Forms.Certificate}}
        For Each screen In screens
            ' Home is shown again before each click, because the previous click hid it and the
            ' hidden check would otherwise prove nothing.
            home.Visible = True
            screen.Key.PerformClick()
            Assert.IsTrue(screen.Value.Invoke().Visible, screen.Value.Invoke().Name)
            Assert.IsFalse(home.Visible)
        Next
        Assert.AreEqual(name, Forms.Style1.LblUserName3.Text)
        Assert.AreEqual(name, Forms.Game1.LblUserName3.Text)
        Assert.AreEqual(name, Forms.Game2.LblUserName3.Text)
        Assert.AreEqual(name, Forms.Certificate.LblAcName2.Text)
    End Sub
End Class
