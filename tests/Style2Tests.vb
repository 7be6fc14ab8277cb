''' <summary>
''' Opens the Style2 literature screen from Home for a new account and checks its typing and passage
''' buttons. Characters are fed by setting the input box's text directly. A right one echoes and
''' selects the next passage character, while a wrong one shows the crosses without echoing. The
''' next and previous buttons step through the passages, wrapping between seven and one.
''' </summary>
<TestFixture>
Public Class Style2Tests
    Inherits FormTest

    Private Function OpenLiterature() As Style2
        SignIn(NewName()).Button2.PerformClick()
        Return Forms.Style2
    End Function

    <Test>
    Public Sub StartThenARightAndAWrongCharacter()
        Dim f As Style2 = OpenLiterature()
        Dim passage As String = f.RichTarget.Text
        Assert.That(passage, Does.EndWith("."))
        f.Button4.PerformClick()
        Assert.AreEqual(Left(passage, 1), f.lblTarget.Text)

        f.txtBasicText.Text = Left(passage, 1)
        Assert.AreEqual(Left(passage, 1), f.RichTextBox2.Text)
        Assert.AreEqual(Mid(passage, 2, 1), f.RichTarget.SelectedText)
        Assert.IsFalse(f.lblWrongCross.Visible)

        f.txtBasicText.Text = "ڪ"
        Assert.IsTrue(f.lblWrongCross.Visible)
        Assert.AreEqual("ڪ", f.lblWrongLtr.Text)
        Assert.IsTrue(f.TmrBlnk.Enabled)
        Assert.AreEqual(Left(passage, 1), f.RichTextBox2.Text)
        ' Enter, the single line break rich text keeps, is named.
        f.txtBasicText.Text = vbLf
        Assert.AreEqual("انٽر", f.lblWrongLtr.Text)

        ' A space is named in the target.
        For Each c As Char In Mid(passage, 2, passage.IndexOf(" "c) - 1)
            f.txtBasicText.Text = c
        Next
        ' The loop typed positions 2 up to the one before the first space, because Mid's length is
        ' the space's zero-based index less one. In "ab c" that is only "b", and the target now
        ' names the space.
        Assert.AreEqual("وٿي", f.lblTarget.Text)
    End Sub

    <Test>
    Public Sub PassagesWrapBetweenSevenAndOne()
        Dim f As Style2 = OpenLiterature()
        Dim first As String = f.RichTarget.Text
        f.Button6.PerformClick()
        Dim seventh As String = f.RichTarget.Text
        Assert.AreNotEqual(first, seventh)
        f.Button5.PerformClick()
        Assert.AreEqual(first, f.RichTarget.Text)
        For i As Integer = 1 To 6
            f.Button5.PerformClick()
        Next
        Assert.AreEqual(seventh, f.RichTarget.Text)
        Assert.IsTrue(f.Button4.Visible)
    End Sub
End Class
