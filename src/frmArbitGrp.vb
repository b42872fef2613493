Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmArbitGrp
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' DebuggerNonUserCode makes the debugger step over this designer code instead of stopping in
	''' it.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		' MyBase.New has to come first so that the Form exists before InitializeComponent adds its
		' controls.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' components can be Nothing when no designer component needed a container, so it is
            ' checked before Dispose is called on it.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether Disposing is True or False, so the form's own resources are
        ' released on both the explicit Dispose path and the finalizer path.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' ToolTip1 is declared without WithEvents, so no handler in this class can attach to it with a
    ''' Handles clause.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents chkSort As System.Windows.Forms.CheckBox
    Public WithEvents lblDraw As System.Windows.Forms.Label
    Public WithEvents frameDraw As System.Windows.Forms.GroupBox
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdList As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents cmdLoad As System.Windows.Forms.Button
    Public WithEvents cmdCombinate As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
#End Region 
	''' <summary>
	''' These are Windows virtual-key codes, and System.Windows.Forms.Keys uses the same values, so
	''' they compare directly with KeyEventArgs.KeyCode. For example, F1 is &amp;H70, which is 112,
	''' and F12 is &amp;H7B, which is 123, so F1 through F12 form one consecutive run.
	''' </summary>
	Const KEY_UP As Short = &H26s
	Const KEY_DOWN As Short = &H28s
	''' <summary>
	''' Following the Windows virtual-key names, KEY_PRIOR is the Page Up key and KEY_NEXT is the
	''' Page Down key.
	''' </summary>
	Const KEY_PRIOR As Short = &H21s
	Const KEY_NEXT As Short = &H22s
	Const KEY_HOME As Short = &H24s
	Const KEY_END As Short = &H23s
	Const KEY_F1 As Short = &H70s
	Const KEY_F2 As Short = &H71s
	Const KEY_F3 As Short = &H72s
	Const KEY_F4 As Short = &H73s
	Const KEY_F5 As Short = &H74s
	Const KEY_F6 As Short = &H75s
	Const KEY_F7 As Short = &H76s
	Const KEY_F8 As Short = &H77s
	Const KEY_F9 As Short = &H78s
	Const KEY_F10 As Short = &H79s
	Const KEY_F11 As Short = &H7As
	Const KEY_F12 As Short = &H7Bs
	Const KEY_ESCAPE As Short = 1
	Dim AktifPencere As Short
	Dim Index As Short
    ''' <summary>
    ''' Under VB array bounds, WinMax(9) holds ten entries, indices 0 through 9. That matches the
    ''' ten Option1, Combo1, Combo2 and lblWindow controls of the form.
    ''' </summary>
    Dim WinMax(9) As Short
	Dim x As Short
	Dim y As Short
	Dim z As Short
End Class
