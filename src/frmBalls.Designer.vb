<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmBalls
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents cmdBall As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.cmdBall = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		CType(Me.cmdBall, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdBall: ball buttons 1 to 80, ten to a row
		'
		For Ball As Short = 1 To 80
			Dim Button As New System.Windows.Forms.Button
			Me.cmdBall.SetIndex(Button, Ball)
			Button.Location = New System.Drawing.Point(8 + ((Ball - 1) Mod 10) * 27, 8 + ((Ball - 1) \ 10) * 27)
			Button.Name = "_cmdBall_" & Ball
			Button.Size = New System.Drawing.Size(25, 25)
			Button.TabIndex = Ball + 1
			Button.Text = Format(Ball, "00")
			Me.Controls.Add(Button)
		Next Ball
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(197, 232)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(81, 25)
		Me.Command2.TabIndex = 1
		Me.Command2.Text = "Kapat"
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(8, 232)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(81, 25)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "Kayıtla"
		'
		'frmBalls
		'
		Me.CancelButton = Me.Command2
		Me.ClientSize = New System.Drawing.Size(286, 265)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmBalls"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = " Torba"
		CType(Me.cmdBall, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
