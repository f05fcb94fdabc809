' Declares the controls, menu items, file dialogs and data fields of a Windows Forms form; the
' constructor calls InitializeComponent, and the Dispose override releases the designer's
' component container before handing off to the base form's cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form5
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    ''' <summary>
    ''' Declaring the menu items WithEvents lets event handlers elsewhere in the class attach to
    ''' them through Handles clauses.
    ''' </summary>
    Public WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents Text140 As System.Windows.Forms.TextBox
    Public WithEvents Text65 As System.Windows.Forms.TextBox
    Public WithEvents Text8 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Text116 As System.Windows.Forms.TextBox
    Friend WithEvents Text122 As System.Windows.Forms.TextBox
    Friend WithEvents Text135 As System.Windows.Forms.TextBox
    Friend WithEvents Text133 As System.Windows.Forms.TextBox
    Friend WithEvents Text130 As System.Windows.Forms.TextBox
    Friend WithEvents Text125 As System.Windows.Forms.TextBox
    Friend WithEvents Text124 As System.Windows.Forms.TextBox
    Friend WithEvents Text139 As System.Windows.Forms.TextBox
    Friend WithEvents Text138 As System.Windows.Forms.TextBox
    Friend WithEvents Text137 As System.Windows.Forms.TextBox
    Friend WithEvents Text136 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Text141 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    Public PathName As String                   'テキストファイル パス
    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 22 rows by 8 columns (0..21, 0..7), 176
    ''' strings in all, each Nothing until assigned.
    ''' </summary>
    Dim DataTable(21, 7) As String              'データの配列を宣言
    ''' <summary>
    ''' As a Short field this starts at 0 until set, and can hold values up to 32767.
    ''' </summary>
    Dim TargetRec As Short                      '機関データベースのテーブル
    Dim MaxRec As Short                         '機器データベースのテーブル
    Const dataFile As String = "Institute.txt"  '機関一覧データベースのパス
    ''' <summary>
    ''' The filter is one description and pattern pair split by "|", so a dialog given it lists only
    ''' *.txt files.
    ''' </summary>
    Const FileFilter As String = "テキストファイル(*.txt)|*.txt"

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this designer code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームが Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from the finalizer, where other managed objects must not
        ' be touched; components can be Nothing when no container was created.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs unconditionally so the base form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub
End Class
