' Declares a Windows form that lays out labels, buttons, a panel and a target text box, and holds
' the state its code shares: two parallel sets of OleDb connection, dataset, adapter, command
' builder, table and SQL text, plus integer counters for strokes, time and records. The
' constructor calls InitializeComponent before anything else, and Dispose releases the component
' container before the base form.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Style1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws, and the
        ' container is disposed only on an explicit Dispose call, not during finalization.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach automatically whenever one of these
    ''' fields is assigned a control.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblUserName3 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblStage2 As System.Windows.Forms.Label
    Friend WithEvents LblAcId2 As System.Windows.Forms.Label
    Friend WithEvents LBLWordsGame2 As System.Windows.Forms.Label
    Friend WithEvents LBLLtrsGame2 As System.Windows.Forms.Label
    Friend WithEvents LBLBalWordsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents LBLWordsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents LBLBalLtrsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents LBLLtrsPerSec2 As System.Windows.Forms.Label
    Friend WithEvents LBLLtrsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents LBLAccuracy2 As System.Windows.Forms.Label
    Friend WithEvents LBLRightStroke2 As System.Windows.Forms.Label
    Friend WithEvents LblAcName2 As System.Windows.Forms.Label
    Friend WithEvents LBLWrongStroke2 As System.Windows.Forms.Label
    Friend WithEvents LBLTotalStroke2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblTotalTime2 As System.Windows.Forms.Label
    Friend WithEvents lblRecNo As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents RichTarget As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label

    Dim Pth As String
    ''' <summary>
    ''' The connection, dataset, command builder and table are created with the form, but STTDa and
    ''' ScoreDa stay Nothing until assigned, and neither builder has an adapter attached yet.
    ''' </summary>
    Dim STTConn As OleDbConnection = New OleDbConnection
    Dim STTDs As DataSet = New DataSet
    Dim STTDa As OleDbDataAdapter
    Dim STTCmb As OleDbCommandBuilder = New OleDbCommandBuilder
    Dim STTDt As DataTable = New DataTable
    Dim STTSql As String
    Dim ScoreConn As OleDbConnection = New OleDbConnection
    Dim ScoreDs As DataSet = New DataSet
    Dim ScoreDa As OleDbDataAdapter
    Dim ScoreCmb As OleDbCommandBuilder = New OleDbCommandBuilder
    Dim ScoreDt As DataTable = New DataTable
    Dim ScoreSql As String
    ''' <summary>
    ''' These integers start at zero for each new form.
    ''' </summary>
    Dim rndLtr As Integer
    Dim RndTime As Integer
    Dim seconds As Integer
    ''' <summary>
    ''' Seeded from the clock when the form object is built, so each form draws its own sequence.
    ''' </summary>
    Dim randObj As New Random()
    Dim TtlStrks As Integer
    Dim WrngStrks As Integer
    Dim RghtStrks As Integer
    Dim savetime As Integer
    ''' <summary>
    ''' One Dim makes str, str2 and str3 all Strings, each starting as Nothing.
    ''' </summary>
    Dim str, str2, str3 As String
    ''' <summary>
    ''' Nxt and sps are both Integer.
    ''' </summary>
    Dim Nxt As Integer, sps As Integer
    Dim ExNo As Integer
    Dim RecNo As Integer

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
