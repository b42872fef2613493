<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmLoto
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
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents RandomColumn As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRandomBall As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Sort As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSaveColumn As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuL1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Column As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents LoadBalls As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents OpenBag As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Balls As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents LoadBankoBalls As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents OpenBankoWindow As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents BankoBalls As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ListRnd As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowCombList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents List As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoto))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.Column = New System.Windows.Forms.ToolStripMenuItem
        Me.RandomColumn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRandomBall = New System.Windows.Forms.ToolStripMenuItem
        Me.Sort = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveColumn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.Balls = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadBalls = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenBag = New System.Windows.Forms.ToolStripMenuItem
        Me.BankoBalls = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadBankoBalls = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenBankoWindow = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGuruplar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGuruplariYukle = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGurupFormuAc = New System.Windows.Forms.ToolStripMenuItem
        Me.List = New System.Windows.Forms.ToolStripMenuItem
        Me.ListRnd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowCombList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.BilgiF10MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(10, 118)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(223, 26)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "ON NUMARA Uyarlama 3.0 Randomizer"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label11, "ON NUMARA Uyarlama 3.0 RANDOMİZER")
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(243, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(164, 26)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "© Mert Kaya  2002-2006"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label15, "ON NUMARA Uyarlama 3.0 RANDOMİZER")
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 20
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.SystemColors.Control
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Column, Me.Balls, Me.BankoBalls, Me.mnuGuruplar, Me.List, Me.mnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(418, 24)
        Me.MainMenu1.TabIndex = 11
        '
        'Column
        '
        Me.Column.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RandomColumn, Me.mnuRandomBall, Me.Sort, Me.mnuSaveColumn, Me.mnuL1, Me.mnuExit})
        Me.Column.Name = "Column"
        Me.Column.Size = New System.Drawing.Size(45, 20)
        Me.Column.Text = "Kolon"
        '
        'RandomColumn
        '
        Me.RandomColumn.Name = "RandomColumn"
        Me.RandomColumn.Size = New System.Drawing.Size(249, 22)
        Me.RandomColumn.Text = "Rastgele Kolon Göster"
        '
        'mnuRandomBall
        '
        Me.mnuRandomBall.Name = "mnuRandomBall"
        Me.mnuRandomBall.Size = New System.Drawing.Size(249, 22)
        Me.mnuRandomBall.Text = "Rastgele Top Göster"
        '
        'Sort
        '
        Me.Sort.Name = "Sort"
        Me.Sort.Size = New System.Drawing.Size(249, 22)
        Me.Sort.Text = "Topları Sırala"
        '
        'mnuSaveColumn
        '
        Me.mnuSaveColumn.Name = "mnuSaveColumn"
        Me.mnuSaveColumn.Size = New System.Drawing.Size(249, 22)
        Me.mnuSaveColumn.Text = "Kolonu Kombinasyon Listesine Ekle"
        '
        'mnuL1
        '
        Me.mnuL1.Name = "mnuL1"
        Me.mnuL1.Size = New System.Drawing.Size(246, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(249, 22)
        Me.mnuExit.Text = "Çıkış"
        '
        'Balls
        '
        Me.Balls.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadBalls, Me.OpenBag})
        Me.Balls.Name = "Balls"
        Me.Balls.Size = New System.Drawing.Size(47, 20)
        Me.Balls.Text = "Torba"
        '
        'LoadBalls
        '
        Me.LoadBalls.Name = "LoadBalls"
        Me.LoadBalls.Size = New System.Drawing.Size(197, 22)
        Me.LoadBalls.Text = "Topları Dosyadan Yükle"
        '
        'OpenBag
        '
        Me.OpenBag.Name = "OpenBag"
        Me.OpenBag.Size = New System.Drawing.Size(197, 22)
        Me.OpenBag.Text = "Top Seçme Formunu Aç"
        '
        'BankoBalls
        '
        Me.BankoBalls.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadBankoBalls, Me.OpenBankoWindow})
        Me.BankoBalls.Name = "BankoBalls"
        Me.BankoBalls.Size = New System.Drawing.Size(48, 20)
        Me.BankoBalls.Text = "Banko"
        '
        'LoadBankoBalls
        '
        Me.LoadBankoBalls.Name = "LoadBankoBalls"
        Me.LoadBankoBalls.Size = New System.Drawing.Size(208, 22)
        Me.LoadBankoBalls.Text = "Bankoyu Dosyadan Yükle"
        '
        'OpenBankoWindow
        '
        Me.OpenBankoWindow.Name = "OpenBankoWindow"
        Me.OpenBankoWindow.Size = New System.Drawing.Size(208, 22)
        Me.OpenBankoWindow.Text = "Banko Seçme Formunu Aç"
        '
        'mnuGuruplar
        '
        Me.mnuGuruplar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGuruplariYukle, Me.mnuGurupFormuAc})
        Me.mnuGuruplar.Name = "mnuGuruplar"
        Me.mnuGuruplar.Size = New System.Drawing.Size(60, 20)
        Me.mnuGuruplar.Text = "Guruplar"
        '
        'mnuGuruplariYukle
        '
        Me.mnuGuruplariYukle.Name = "mnuGuruplariYukle"
        Me.mnuGuruplariYukle.Size = New System.Drawing.Size(210, 22)
        Me.mnuGuruplariYukle.Text = "Gurupları Dosyadan Yükle "
        '
        'mnuGurupFormuAc
        '
        Me.mnuGurupFormuAc.Name = "mnuGurupFormuAc"
        Me.mnuGurupFormuAc.Size = New System.Drawing.Size(210, 22)
        Me.mnuGurupFormuAc.Text = "Guruplama Formunu Aç"
        '
        'List
        '
        Me.List.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListRnd, Me.mnuShowCombList})
        Me.List.Name = "List"
        Me.List.Size = New System.Drawing.Size(41, 20)
        Me.List.Text = "Liste"
        '
        'ListRnd
        '
        Me.ListRnd.Name = "ListRnd"
        Me.ListRnd.Size = New System.Drawing.Size(246, 22)
        Me.ListRnd.Text = "Rastgele Kombinasyon Listesi Yap"
        '
        'mnuShowCombList
        '
        Me.mnuShowCombList.Name = "mnuShowCombList"
        Me.mnuShowCombList.Size = New System.Drawing.Size(246, 22)
        Me.mnuShowCombList.Text = "Kombinasyon Listesini Göster"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BilgiF10MenuItem, Me.ProgramMenuItem})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(51, 20)
        Me.mnuHelp.Text = "Yardım"
        '
        'BilgiF10MenuItem
        '
        Me.BilgiF10MenuItem.Name = "BilgiF10MenuItem"
        Me.BilgiF10MenuItem.Size = New System.Drawing.Size(203, 22)
        Me.BilgiF10MenuItem.Text = "Fonksiyon Tuşları ve Bilgi"
        '
        'ProgramMenuItem
        '
        Me.ProgramMenuItem.Name = "ProgramMenuItem"
        Me.ProgramMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ProgramMenuItem.Text = "Program Hakkında"
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(82, 85)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(60, 23)
        Me.Command3.TabIndex = 22
        Me.Command3.Text = "Sırala"
        Me.Command3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(344, 85)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(60, 23)
        Me.Command2.TabIndex = 23
        Me.Command2.Text = "Çıkış"
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(12, 85)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(60, 23)
        Me.Command1.TabIndex = 21
        Me.Command1.Text = "Kolon"
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(0, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(426, 3)
        Me.Label12.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(0, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(426, 1)
        Me.Label13.TabIndex = 29
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(212, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(33, 27)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(172, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(33, 27)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "0"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(132, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(33, 27)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(92, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(33, 27)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(52, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(33, 27)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(33, 27)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(252, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(33, 27)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(292, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(33, 27)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(332, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(33, 27)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(372, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(33, 27)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "0"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(0, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(426, 3)
        Me.Label14.TabIndex = 30
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(270, 88)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton2.TabIndex = 35
        Me.RadioButton2.Text = "Guruplar"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(158, 88)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton1.TabIndex = 34
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Torba ve Banko"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'frmLoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(418, 143)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.Label13)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(120, 189)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoto"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " ON NUMARA Uyarlama 3.0  RANDOMİZER"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BilgiF10MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents mnuGuruplar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGuruplariYukle As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuGurupFormuAc As System.Windows.Forms.ToolStripMenuItem
#End Region
End Class
