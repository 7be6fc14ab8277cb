' Shows one account's typing score as a certificate and prints it. On load, labels are placed over
' the img2 picture, and the account's rows are read from the Access file beside the executable,
' filtered by the text LblAcName2 holds at that moment. The labels are then bound to the columns
' of the resulting table. Printing hides both buttons, captures the client area into img, and
' prints it from the PrintPage handler. The print button then closes the application, while
' Button1 returns to Home.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Public Class Certificate


    Dim Pth As String
    Dim ScoreConn As New System.Data.OleDb.OleDbConnection
    Dim ScoreDs As New DataSet
    Dim ScoreDa As OleDbDataAdapter
    Dim ScoreCmb As New System.Data.OleDb.OleDbCommandBuilder
    Dim ScoreDt As New DataTable
    Dim ScoreSql As String
    ''' <summary>
    ''' Copies a pixel block from one device context to another; the Integer raster code receives
    ''' CopyPixelOperation.SourceCopy, a plain copy.
    ''' </summary>
    Private Declare Unicode Function BitBlt Lib "gdi32.DLL" (ByVal hdcDest As IntPtr, _
            ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, _
            ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, _
            ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    Dim img As Bitmap
    ''' <summary>
    ''' Builds a bitmap the size of the client area, blits the form's on-screen pixels into it,
    ''' keeps a copy in the temp folder, and returns it.
    ''' </summary>
    Public Function CaptureForm() As Bitmap
        Dim ScreenGraphics As Graphics
        Dim FormGraphics As Graphics
        Dim FormDC As IntPtr
        Dim ScreenDC As IntPtr
        ScreenGraphics = Me.CreateGraphics()
        Dim FormImage As New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, ScreenGraphics)
        FormGraphics = Graphics.FromImage(FormImage)
        ' Both device contexts stay locked until ReleaseHdc, which must come before each Graphics
        ' is disposed.
        ScreenDC = ScreenGraphics.GetHdc
        FormDC = FormGraphics.GetHdc
        BitBlt(FormDC, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, ScreenDC, 0, 0, CopyPixelOperation.SourceCopy)
        ScreenGraphics.ReleaseHdc(ScreenDC)
        FormGraphics.ReleaseHdc(FormDC)
        ScreenGraphics.Dispose()
        FormGraphics.Dispose()
        ' Uses a fixed file name, so each capture overwrites the previous one.
        FormImage.Save(IO.Path.Combine(IO.Path.GetTempPath(), "Certificate.bmp"))
        Return FormImage
    End Function


    Private WithEvents pd As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Draws img at the top-left of the page margins and ends the job after one page, so img must
    ''' be set before Print is called.
    ''' </summary>
    Public Sub pd_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        e.Graphics.DrawImage(img, e.MarginBounds.X, e.MarginBounds.Y)
        e.HasMorePages = False
    End Sub

    Private Sub Load_Score_Database()
        Pth = My.Application.Info.DirectoryPath
        ' OleDb matches the ? placeholder by position, so the parameter name added below has no
        ' effect.
        ScoreSql = "Select * from ScoreTable where AcName = ?"
        ScoreConn.ConnectionString = "Provider=Microsoft.jet.oledb.4.0; Data Source=" & Pth & "\SindhiTypingTutor.mdb; User Id=admin; Password=;"
        ScoreDa = New OleDb.OleDbDataAdapter(ScoreSql, ScoreConn)
        ScoreDa.SelectCommand.Parameters.AddWithValue("@AcName", LblAcName2.Text)
        ScoreDs = New DataSet
        ScoreDa.Fill(ScoreDs, "ScoreDatabase")
        ScoreDt = ScoreDs.Tables("ScoreDatabase")
        ' The builder derives insert, update and delete commands from the adapter's single-table
        ' select.
        ScoreCmb = New OleDb.OleDbCommandBuilder(ScoreDa)
        Call Bind_ScoreDatabase()
    End Sub
    Private Sub Bind_ScoreDatabase()
        LblStage2.DataBindings.Clear()
        ' Bound labels show the table's current row, the first one after Fill.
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

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        ' Hidden before the capture so the buttons do not appear in the printed image.
        PrintButton.Visible = False
        Button1.Visible = False
        img = CaptureForm()
        pd = New PrintDocument

        pd.Print()
        ' Ends the whole application once the print call returns, not just this form.
        Application.Exit()
    End Sub
    Private Sub Certificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A transparent label takes its background from its parent, so each label is moved onto
        ' img2 to show the picture behind it.
        LblAcName2.Parent = img2
        LblAcName2.BackColor = Color.Transparent
        LblStage2.Parent = img2
        LblStage2.BackColor = Color.Transparent
        Label13.Parent = img2
        Label13.BackColor = Color.Transparent
        Label14.Parent = img2
        Label14.BackColor = Color.Transparent
        Call Load_Score_Database()
    End Sub

    Private Sub LBLBalWordsPerMin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBLBalWordsPerMin2.Click

    End Sub

    Private Sub LBLBalWordsPerMin2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBLBalWordsPerMin2.TextChanged
        ' Because the bound label fires TextChanged when its value arrives, Label14 mirrors the
        ' balanced words per minute.
        Label14.Text = LBLBalWordsPerMin2.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides this form rather than closing it, so its loaded data and bindings remain.
        Home.Visible = True
        Me.Visible = False
    End Sub

    Private Sub LblAcName2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblAcName2.Click

    End Sub
End Class
