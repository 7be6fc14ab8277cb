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
        Dim passage As String = f.rICHtARGET.Text
        Assert.That(passage, Does.EndWith("."))
        f.Button4.PerformClick()
        Assert.AreEqual(Left(passage, 1), f.lblTarget.Text)

        f.txtBasictext.Text = Left(passage, 1)
        Assert.AreEqual(Left(passage, 1), f.RichTextBox2.Text)
        Assert.AreEqual(Mid(passage, 2, 1), f.rICHtARGET.SelectedText)
        Assert.IsFalse(f.lblWrongCross.Visible)

        f.txtBasictext.Text = "ڪ"
        Assert.IsTrue(f.lblWrongCross.Visible)
        Assert.AreEqual("ڪ", f.lblWrongLtr.Text)
        Assert.IsTrue(f.TmrBlnk.Enabled)
        Assert.AreEqual(Left(passage, 1), f.RichTextBox2.Text)
        ' Enter, the single line break rich text keeps, is named.
        f.txtBasictext.Text = vbLf
        Assert.AreEqual("انٽر", f.lblWrongLtr.Text)

        ' A space is named in the target.
        For Each c As Char In Mid(passage, 2, passage.IndexOf(" "c) - 1)
            f.txtBasictext.Text = c
        Next
        Assert.AreEqual("وٿي", f.lblTarget.Text)
    End Sub

    <Test>
    Public Sub PassagesWrapBetweenSevenAndOne()
        Dim f As Style2 = OpenLiterature()
        Dim first As String = f.rICHtARGET.Text
        f.Button6.PerformClick()
        Dim seventh As String = f.rICHtARGET.Text
        Assert.AreNotEqual(first, seventh)
        f.Button5.PerformClick()
        Assert.AreEqual(first, f.rICHtARGET.Text)
        For i As Integer = 1 To 6
            f.Button5.PerformClick()
        Next
        Assert.AreEqual(seventh, f.rICHtARGET.Text)
        Assert.IsTrue(f.Button4.Visible)
    End Sub
End Class
