' Shows saved typing scores from an Access database. On load, LoadScoreBase fills a DataTable from
' ScoreTable, highest balanced words per minute first, and ScoreBindings attaches the grid and
' every detail label to that one table. Because they share the table's currency position,
' selecting a grid row updates the labels. The button hides this form and shows Home instead of
' closing it.
Imports System.Data.OleDb
Public Class ScoreBoard
    Dim Pth As String
    Dim ScoreConn As New OleDbConnection
    Dim ScoreDs As New DataSet
    Dim ScoreDa As OleDbDataAdapter
    Dim ScoreCmb As New OleDbCommandBuilder
    Dim ScoreDt As New DataTable
    Dim ScoreSql, NewName As String
    Private Sub LoadScoreBase()
        ' Jet SQL ignores identifier case, so this mixed-case name matches the BalWordsPerMin
        ' column and sorts by it descending.
        ScoreSql = "Select * from ScoreTable Order By bALwORDSpERmIN DESC"
        Pth = My.Application.Info.DirectoryPath
        ' The .mdb file must sit in the application's own directory; it opens as admin with an
        ' empty password.
        ScoreConn.ConnectionString = "Provider=Microsoft.jet.oledb.4.0; Data Source=" + Pth + "\SindhiTypingTutor.mdb; User Id=admin; Password=;"
        ScoreDa = New OleDbDataAdapter(ScoreSql, ScoreConn)
        ScoreDs = New DataSet
        ' Fill opens and closes the connection itself and names the resulting table
        ' "ScoreDatabase", which the next line looks up.
        ScoreDa.Fill(ScoreDs, "ScoreDatabase")
        ScoreDt = ScoreDs.Tables("ScoreDatabase")
        ScoreCmb = New OleDbCommandBuilder(ScoreDa)

    End Sub
    Private Sub ScoreBindings()
        DataGridView1.DataSource = ScoreDt
        ' Each Clear comes before Add because adding a second binding to the same label's Text
        ' property throws.
        lblStage.DataBindings.Clear()
        lblStage.DataBindings.Add("text", ScoreDt, "Stage")
        LblAcId2.DataBindings.Clear()
        LblAcId2.DataBindings.Add("text", ScoreDt, "acid")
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

    Private Sub ScoreBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ScoreBindings must follow LoadScoreBase, since it binds to the ScoreDt that step fills.
        LoadScoreBase()
        ScoreBindings()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Load runs only once per form instance, so a hidden form shown again keeps the scores
        ' loaded earlier.
        Me.Visible = False
        Home.Visible = True
    End Sub
End Class
