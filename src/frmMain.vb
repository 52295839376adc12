' Holds the designer side of the main form: shared constants, fixed-size public arrays and
' settings fields that other code reads and fills, plus menu items declared WithEvents. The
' constructor only runs InitializeComponent, and Dispose releases the designer's component
' container before disposing the base form.
Imports Microsoft.VisualBasic.FileIO.FileSystem

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Const RECENTYEAR As Int16 = 2009
    Public Const SEPARATESTARTYEAR As Int16 = 2008
    Public Const LAST156STARTYEAR As Int16 = 2007
    ''' <summary>
    ''' FULL equals MAXRED plus MAXGREEN plus MAXBLUE, since 17 + 16 + 16 = 49.
    ''' </summary>
    Public Const FULL As Byte = 49 '49
    Public Const MAXRED As Byte = 17 '17
    Public Const MAXGREEN As Byte = 16 '16
    Public Const MAXBLUE As Byte = 16 '16
    Private Const TICKETSPERPAGE As Integer = 1000
    ''' <summary>
    ''' VB array bounds are inclusive, so this is 158 rows by 9 columns, and its rows line up with
    ''' the 158 entries of ResultPassDateArray and the 158 rows of PassPrizeArray.
    ''' </summary>
    Public ResultPassArray(157, 8) As Short
    Public ResultPassDateArray(157) As String
    Public PassPrizeArray(157, 15) As String
    Public numberDraw As Short
    Public programPath As String
    Private updateNews As String
    Private chatCount As Integer
    Public enableProxyValue As String = "n"
    Public proxyHostValue As String = ""
    Public proxyPortValue As UInt16 = 0
    Public imageButtonOn As ImageList
    Public imageButtonOff As ImageList
    ''' <summary>
    ''' With inclusive bounds this holds 8 rows by 9 columns of Byte values.
    ''' </summary>
    Public lastDrawArray(7, 8) As Byte
    Private lastestRecords As String
    Public nextDrawMonth As Short = 0
    Public nextDrawDay As Short = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, handlers attach through Handles clauses, and assigning
    ''' a new item to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents 計算聰明組合SToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 攪珠結果及派彩RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 下期推測AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 統計圖表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自選20期走勢圖ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 同期開出次數表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 相隔期數統計表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 各號碼開獎次數ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
