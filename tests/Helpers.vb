Imports System.Reflection
Imports Mono.Data.Sqlite
<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Drives the program's forms as a user would: sign in through SplashScreen1, open screens from
''' Home, type into a box, let a timer tick. Every form is thrown away after each test.
''' </summary>
Public MustInherit Class FormTest

    <TearDown>
    Public Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' Takes off any quit message left by Application.Exit, which would end the next test's
        ' message boxes at once.
        Application.DoEvents()
    End Sub

    Friend Shared ReadOnly Property Forms As SindhiTypingTutor.My.MyProject.MyForms
        Get
            Return SindhiTypingTutor.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A user name no earlier run has used.</summary>
    Protected Shared Function NewName() As String
        Return "t" & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    ''' <summary>Signs in through SplashScreen1 and returns Home.</summary>
    Protected Shared Function SignIn(ByVal name As String) As Home
        Forms.SplashScreen1.Show()
        Forms.SplashScreen1.txtUserName.Text = name
        Forms.SplashScreen1.Button1.PerformClick()
        Return Forms.Home
    End Function

    ''' <summary>Signs a user in and opens the lessons from Home.</summary>
    Protected Shared Function OpenLessons(ByVal name As String) As Style1
        SignIn(name).Button1.PerformClick()
        Return Forms.Style1
    End Function

    ''' <summary>Types text into a box: the text changes, then the key comes up.</summary>
    Protected Shared Sub Type(ByVal box As Control, ByVal text As String, Optional ByVal key As Keys = Keys.A)
        box.Text = text
        Raise(box, "OnKeyUp", New KeyEventArgs(key))
    End Sub

    Protected Shared Sub Tick(ByVal timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>Runs SQL on the program's database, the file beside the program.</summary>
    Protected Shared Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(Application.StartupPath, "SindhiTypingTutor.mdb"))
            Dim cmd As New SqliteCommand(sql, conn)
            For Each v In values
                cmd.Parameters.AddWithValue(Nothing, v)
            Next
            Dim table As New DataTable
            conn.Open()
            table.Load(cmd.ExecuteReader())
            Return table
        End Using
    End Function

    Protected Shared Function ScoreRow(ByVal name As String) As DataRow
        Return Query("Select * from ScoreTable where AcName = ?", name).Rows(0)
    End Function
End Class
