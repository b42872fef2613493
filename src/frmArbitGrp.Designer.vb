Partial Class frmArbitGrp
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArbitGrp))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdHelp = New System.Windows.Forms.Button
		Me.cmdList = New System.Windows.Forms.Button
		Me.cmdSave = New System.Windows.Forms.Button
		Me.cmdLoad = New System.Windows.Forms.Button
		Me.cmdCombinate = New System.Windows.Forms.Button
		Me.cmdClose = New System.Windows.Forms.Button
		Me.cmdClear = New System.Windows.Forms.Button
		Me.cmdDraw = New System.Windows.Forms.Button
		Me.chkSort = New System.Windows.Forms.CheckBox
		Me.frameDraw = New System.Windows.Forms.GroupBox
		Me.lblDraw = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me._cmdBall_65 = New System.Windows.Forms.Button
		Me._cmdBall_66 = New System.Windows.Forms.Button
		Me._cmdBall_67 = New System.Windows.Forms.Button
		Me._cmdBall_68 = New System.Windows.Forms.Button
		Me._cmdBall_69 = New System.Windows.Forms.Button
		Me._cmdBall_70 = New System.Windows.Forms.Button
		Me._cmdBall_71 = New System.Windows.Forms.Button
		Me._cmdBall_72 = New System.Windows.Forms.Button
		Me._cmdBall_73 = New System.Windows.Forms.Button
		Me._cmdBall_74 = New System.Windows.Forms.Button
		Me._cmdBall_75 = New System.Windows.Forms.Button
		Me._cmdBall_76 = New System.Windows.Forms.Button
		Me._cmdBall_77 = New System.Windows.Forms.Button
		Me._cmdBall_78 = New System.Windows.Forms.Button
		Me._cmdBall_79 = New System.Windows.Forms.Button
		Me._cmdBall_80 = New System.Windows.Forms.Button
		Me._cmdBall_49 = New System.Windows.Forms.Button
		Me._cmdBall_50 = New System.Windows.Forms.Button
		Me._cmdBall_51 = New System.Windows.Forms.Button
		Me._cmdBall_52 = New System.Windows.Forms.Button
		Me._cmdBall_53 = New System.Windows.Forms.Button
		Me._cmdBall_54 = New System.Windows.Forms.Button
		Me._cmdBall_55 = New System.Windows.Forms.Button
		Me._cmdBall_56 = New System.Windows.Forms.Button
		Me._cmdBall_57 = New System.Windows.Forms.Button
		Me._cmdBall_58 = New System.Windows.Forms.Button
		Me._cmdBall_59 = New System.Windows.Forms.Button
		Me._cmdBall_60 = New System.Windows.Forms.Button
		Me._cmdBall_61 = New System.Windows.Forms.Button
		Me._cmdBall_62 = New System.Windows.Forms.Button
		Me._cmdBall_63 = New System.Windows.Forms.Button
		Me._cmdBall_64 = New System.Windows.Forms.Button
		Me._cmdBall_48 = New System.Windows.Forms.Button
		Me._cmdBall_47 = New System.Windows.Forms.Button
		Me._cmdBall_46 = New System.Windows.Forms.Button
		Me._cmdBall_45 = New System.Windows.Forms.Button
		Me._cmdBall_44 = New System.Windows.Forms.Button
		Me._cmdBall_43 = New System.Windows.Forms.Button
		Me._cmdBall_42 = New System.Windows.Forms.Button
		Me._cmdBall_41 = New System.Windows.Forms.Button
		Me._cmdBall_40 = New System.Windows.Forms.Button
		Me._cmdBall_39 = New System.Windows.Forms.Button
		Me._cmdBall_38 = New System.Windows.Forms.Button
		Me._cmdBall_37 = New System.Windows.Forms.Button
		Me._cmdBall_36 = New System.Windows.Forms.Button
		Me._cmdBall_35 = New System.Windows.Forms.Button
		Me._cmdBall_34 = New System.Windows.Forms.Button
		Me._cmdBall_33 = New System.Windows.Forms.Button
		Me._cmdBall_32 = New System.Windows.Forms.Button
		Me._cmdBall_31 = New System.Windows.Forms.Button
		Me._cmdBall_30 = New System.Windows.Forms.Button
		Me._cmdBall_29 = New System.Windows.Forms.Button
		Me._cmdBall_28 = New System.Windows.Forms.Button
		Me._cmdBall_27 = New System.Windows.Forms.Button
		Me._cmdBall_26 = New System.Windows.Forms.Button
		Me._cmdBall_25 = New System.Windows.Forms.Button
		Me._cmdBall_24 = New System.Windows.Forms.Button
		Me._cmdBall_23 = New System.Windows.Forms.Button
		Me._cmdBall_22 = New System.Windows.Forms.Button
		Me._cmdBall_21 = New System.Windows.Forms.Button
		Me._cmdBall_20 = New System.Windows.Forms.Button
		Me._cmdBall_19 = New System.Windows.Forms.Button
		Me._cmdBall_18 = New System.Windows.Forms.Button
		Me._cmdBall_17 = New System.Windows.Forms.Button
		Me._cmdBall_16 = New System.Windows.Forms.Button
		Me._cmdBall_15 = New System.Windows.Forms.Button
		Me._cmdBall_14 = New System.Windows.Forms.Button
		Me._cmdBall_13 = New System.Windows.Forms.Button
		Me._cmdBall_12 = New System.Windows.Forms.Button
		Me._cmdBall_11 = New System.Windows.Forms.Button
		Me._cmdBall_10 = New System.Windows.Forms.Button
		Me._cmdBall_9 = New System.Windows.Forms.Button
		Me._cmdBall_8 = New System.Windows.Forms.Button
		Me._cmdBall_7 = New System.Windows.Forms.Button
		Me._cmdBall_6 = New System.Windows.Forms.Button
		Me._cmdBall_5 = New System.Windows.Forms.Button
		Me._cmdBall_4 = New System.Windows.Forms.Button
		Me._cmdBall_3 = New System.Windows.Forms.Button
		Me._cmdBall_2 = New System.Windows.Forms.Button
		Me._cmdBall_1 = New System.Windows.Forms.Button
		Me._Combo1_0 = New System.Windows.Forms.ComboBox
		Me._Combo1_1 = New System.Windows.Forms.ComboBox
		Me._Combo1_2 = New System.Windows.Forms.ComboBox
		Me._Combo1_3 = New System.Windows.Forms.ComboBox
		Me._Combo1_4 = New System.Windows.Forms.ComboBox
		Me._Combo1_5 = New System.Windows.Forms.ComboBox
		Me._Combo1_6 = New System.Windows.Forms.ComboBox
		Me._Combo1_7 = New System.Windows.Forms.ComboBox
		Me._Combo1_8 = New System.Windows.Forms.ComboBox
		Me._Combo1_9 = New System.Windows.Forms.ComboBox
		Me._Combo2_9 = New System.Windows.Forms.ComboBox
		Me._Combo2_8 = New System.Windows.Forms.ComboBox
		Me._Combo2_7 = New System.Windows.Forms.ComboBox
		Me._Combo2_6 = New System.Windows.Forms.ComboBox
		Me._Combo2_5 = New System.Windows.Forms.ComboBox
		Me._Combo2_4 = New System.Windows.Forms.ComboBox
		Me._Combo2_3 = New System.Windows.Forms.ComboBox
		Me._Combo2_2 = New System.Windows.Forms.ComboBox
		Me._Combo2_1 = New System.Windows.Forms.ComboBox
		Me._Combo2_0 = New System.Windows.Forms.ComboBox
		Me._Option1_9 = New System.Windows.Forms.RadioButton
		Me._Option1_8 = New System.Windows.Forms.RadioButton
		Me._Option1_7 = New System.Windows.Forms.RadioButton
		Me._Option1_6 = New System.Windows.Forms.RadioButton
		Me._Option1_5 = New System.Windows.Forms.RadioButton
		Me._Option1_4 = New System.Windows.Forms.RadioButton
		Me._Option1_3 = New System.Windows.Forms.RadioButton
		Me._Option1_2 = New System.Windows.Forms.RadioButton
		Me._Option1_1 = New System.Windows.Forms.RadioButton
		Me._Option1_0 = New System.Windows.Forms.RadioButton
		Me.Shape1 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label2_4 = New System.Windows.Forms.Label
		Me._Label2_6 = New System.Windows.Forms.Label
		Me._Label2_8 = New System.Windows.Forms.Label
		Me._Label2_10 = New System.Windows.Forms.Label
		Me._Label2_12 = New System.Windows.Forms.Label
		Me._Label2_14 = New System.Windows.Forms.Label
		Me._Label2_16 = New System.Windows.Forms.Label
		Me._Label2_18 = New System.Windows.Forms.Label
		Me._Label2_19 = New System.Windows.Forms.Label
		Me._Label2_17 = New System.Windows.Forms.Label
		Me._Label2_15 = New System.Windows.Forms.Label
		Me._Label2_13 = New System.Windows.Forms.Label
		Me._Label2_11 = New System.Windows.Forms.Label
		Me._Label2_9 = New System.Windows.Forms.Label
		Me._Label2_7 = New System.Windows.Forms.Label
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._Label2_3 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._lblWindow_9 = New System.Windows.Forms.Label
		Me._lblWindow_8 = New System.Windows.Forms.Label
		Me._lblWindow_7 = New System.Windows.Forms.Label
		Me._lblWindow_6 = New System.Windows.Forms.Label
		Me._lblWindow_5 = New System.Windows.Forms.Label
		Me._lblWindow_4 = New System.Windows.Forms.Label
		Me._lblWindow_3 = New System.Windows.Forms.Label
		Me._lblWindow_2 = New System.Windows.Forms.Label
		Me._lblWindow_1 = New System.Windows.Forms.Label
		Me._lblWindow_0 = New System.Windows.Forms.Label
		Me.Combo1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Combo2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.cmdBall = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.lblWindow = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuCFGFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCFGLoad = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCFGSave = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLine = New System.Windows.Forms.ToolStripSeparator
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuDraw = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuNewDraw = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuDrawSaveRnd = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCombinate = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuNewLst = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuModifyLst = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuShowLst = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFKeys = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAGAbout = New System.Windows.Forms.ToolStripMenuItem
		Me.Label1 = New System.Windows.Forms.Label
		frameDraw.SuspendLayout()
		Frame1.SuspendLayout()
		CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdBall, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblWindow, System.ComponentModel.ISupportInitialize).BeginInit()
		MainMenu1.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdHelp
		'
		Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHelp.Location = New System.Drawing.Point(585, 506)
		Me.cmdHelp.Name = "cmdHelp"
		Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHelp.Size = New System.Drawing.Size(69, 25)
		Me.cmdHelp.TabIndex = 26
		Me.cmdHelp.Text = "Yardım"
		Me.ToolTip1.SetToolTip(Me.cmdHelp, "Yardım & Bilgi")
		Me.cmdHelp.UseCompatibleTextRendering = True
		Me.cmdHelp.UseVisualStyleBackColor = False
		'
		'cmdList
		'
		Me.cmdList.BackColor = System.Drawing.SystemColors.Control
		Me.cmdList.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdList.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdList.Location = New System.Drawing.Point(585, 474)
		Me.cmdList.Name = "cmdList"
		Me.cmdList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdList.Size = New System.Drawing.Size(69, 25)
		Me.cmdList.TabIndex = 25
		Me.cmdList.Text = "Liste"
		Me.ToolTip1.SetToolTip(Me.cmdList, "Kombinasyon Listesi")
		Me.cmdList.UseCompatibleTextRendering = True
		Me.cmdList.UseVisualStyleBackColor = False
		'
		'cmdSave
		'
		Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSave.Location = New System.Drawing.Point(660, 442)
		Me.cmdSave.Name = "cmdSave"
		Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSave.Size = New System.Drawing.Size(69, 25)
		Me.cmdSave.TabIndex = 22
		Me.cmdSave.Text = "Kayıtla"
		Me.ToolTip1.SetToolTip(Me.cmdSave, "Guruplamayı Kayıtla")
		Me.cmdSave.UseCompatibleTextRendering = True
		Me.cmdSave.UseVisualStyleBackColor = False
		'
		'cmdLoad
		'
		Me.cmdLoad.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLoad.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLoad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLoad.Location = New System.Drawing.Point(585, 442)
		Me.cmdLoad.Name = "cmdLoad"
		Me.cmdLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLoad.Size = New System.Drawing.Size(69, 25)
		Me.cmdLoad.TabIndex = 21
		Me.cmdLoad.Text = "Yükle"
		Me.ToolTip1.SetToolTip(Me.cmdLoad, "Guruplamayı Yükle")
		Me.cmdLoad.UseCompatibleTextRendering = True
		Me.cmdLoad.UseVisualStyleBackColor = False
		'
		'cmdCombinate
		'
		Me.cmdCombinate.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCombinate.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCombinate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCombinate.Location = New System.Drawing.Point(509, 474)
		Me.cmdCombinate.Name = "cmdCombinate"
		Me.cmdCombinate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCombinate.Size = New System.Drawing.Size(70, 25)
		Me.cmdCombinate.TabIndex = 24
		Me.cmdCombinate.Text = "Kombinatör"
		Me.ToolTip1.SetToolTip(Me.cmdCombinate, "On Numara Kombinatörü")
		Me.cmdCombinate.UseCompatibleTextRendering = True
		Me.cmdCombinate.UseVisualStyleBackColor = False
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Location = New System.Drawing.Point(660, 506)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(69, 25)
		Me.cmdClose.TabIndex = 27
		Me.cmdClose.Text = "Kapat"
		Me.ToolTip1.SetToolTip(Me.cmdClose, "Çıkış")
		Me.cmdClose.UseCompatibleTextRendering = True
		Me.cmdClose.UseVisualStyleBackColor = False
		'
		'cmdClear
		'
		Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClear.Location = New System.Drawing.Point(660, 474)
		Me.cmdClear.Name = "cmdClear"
		Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClear.Size = New System.Drawing.Size(69, 25)
		Me.cmdClear.TabIndex = 23
		Me.cmdClear.Text = "Boşalt"
		Me.ToolTip1.SetToolTip(Me.cmdClear, "Temizle")
		Me.cmdClear.UseCompatibleTextRendering = True
		Me.cmdClear.UseVisualStyleBackColor = False
		'
		'cmdDraw
		'
		Me.cmdDraw.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDraw.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDraw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDraw.Location = New System.Drawing.Point(509, 442)
		Me.cmdDraw.Name = "cmdDraw"
		Me.cmdDraw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDraw.Size = New System.Drawing.Size(70, 25)
		Me.cmdDraw.TabIndex = 20
		Me.cmdDraw.Text = "Kolon"
		Me.ToolTip1.SetToolTip(Me.cmdDraw, "Kolon (Rastgele)")
		Me.cmdDraw.UseCompatibleTextRendering = True
		Me.cmdDraw.UseVisualStyleBackColor = False
		'
		'chkSort
		'
		Me.chkSort.BackColor = System.Drawing.SystemColors.Control
		Me.chkSort.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSort.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSort.Location = New System.Drawing.Point(509, 510)
		Me.chkSort.Name = "chkSort"
		Me.chkSort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSort.Size = New System.Drawing.Size(57, 17)
		Me.chkSort.TabIndex = 151
		Me.chkSort.Text = "Sırala"
		Me.chkSort.UseCompatibleTextRendering = True
		Me.chkSort.UseVisualStyleBackColor = False
		'
		'frameDraw
		'
		Me.frameDraw.BackColor = System.Drawing.SystemColors.Control
		Me.frameDraw.Controls.Add(Me.lblDraw)
		Me.frameDraw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frameDraw.Location = New System.Drawing.Point(509, 360)
		Me.frameDraw.Name = "frameDraw"
		Me.frameDraw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frameDraw.Size = New System.Drawing.Size(220, 75)
		Me.frameDraw.TabIndex = 149
		Me.frameDraw.TabStop = False
		Me.frameDraw.Text = "Kolon"
		'
		'lblDraw
		'
		Me.lblDraw.BackColor = System.Drawing.Color.White
		Me.lblDraw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblDraw.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblDraw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDraw.Location = New System.Drawing.Point(9, 16)
		Me.lblDraw.Name = "lblDraw"
		Me.lblDraw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDraw.Size = New System.Drawing.Size(201, 48)
		Me.lblDraw.TabIndex = 150
		Me.lblDraw.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me._cmdBall_65)
		Me.Frame1.Controls.Add(Me._cmdBall_66)
		Me.Frame1.Controls.Add(Me._cmdBall_67)
		Me.Frame1.Controls.Add(Me._cmdBall_68)
		Me.Frame1.Controls.Add(Me._cmdBall_69)
		Me.Frame1.Controls.Add(Me._cmdBall_70)
		Me.Frame1.Controls.Add(Me._cmdBall_71)
		Me.Frame1.Controls.Add(Me._cmdBall_72)
		Me.Frame1.Controls.Add(Me._cmdBall_73)
		Me.Frame1.Controls.Add(Me._cmdBall_74)
		Me.Frame1.Controls.Add(Me._cmdBall_75)
		Me.Frame1.Controls.Add(Me._cmdBall_76)
		Me.Frame1.Controls.Add(Me._cmdBall_77)
		Me.Frame1.Controls.Add(Me._cmdBall_78)
		Me.Frame1.Controls.Add(Me._cmdBall_79)
		Me.Frame1.Controls.Add(Me._cmdBall_80)
		Me.Frame1.Controls.Add(Me._cmdBall_49)
		Me.Frame1.Controls.Add(Me._cmdBall_50)
		Me.Frame1.Controls.Add(Me._cmdBall_51)
		Me.Frame1.Controls.Add(Me._cmdBall_52)
		Me.Frame1.Controls.Add(Me._cmdBall_53)
		Me.Frame1.Controls.Add(Me._cmdBall_54)
		Me.Frame1.Controls.Add(Me._cmdBall_55)
		Me.Frame1.Controls.Add(Me._cmdBall_56)
		Me.Frame1.Controls.Add(Me._cmdBall_57)
		Me.Frame1.Controls.Add(Me._cmdBall_58)
		Me.Frame1.Controls.Add(Me._cmdBall_59)
		Me.Frame1.Controls.Add(Me._cmdBall_60)
		Me.Frame1.Controls.Add(Me._cmdBall_61)
		Me.Frame1.Controls.Add(Me._cmdBall_62)
		Me.Frame1.Controls.Add(Me._cmdBall_63)
		Me.Frame1.Controls.Add(Me._cmdBall_64)
		Me.Frame1.Controls.Add(Me._cmdBall_48)
		Me.Frame1.Controls.Add(Me._cmdBall_47)
		Me.Frame1.Controls.Add(Me._cmdBall_46)
		Me.Frame1.Controls.Add(Me._cmdBall_45)
		Me.Frame1.Controls.Add(Me._cmdBall_44)
		Me.Frame1.Controls.Add(Me._cmdBall_43)
		Me.Frame1.Controls.Add(Me._cmdBall_42)
		Me.Frame1.Controls.Add(Me._cmdBall_41)
		Me.Frame1.Controls.Add(Me._cmdBall_40)
		Me.Frame1.Controls.Add(Me._cmdBall_39)
		Me.Frame1.Controls.Add(Me._cmdBall_38)
		Me.Frame1.Controls.Add(Me._cmdBall_37)
		Me.Frame1.Controls.Add(Me._cmdBall_36)
		Me.Frame1.Controls.Add(Me._cmdBall_35)
		Me.Frame1.Controls.Add(Me._cmdBall_34)
		Me.Frame1.Controls.Add(Me._cmdBall_33)
		Me.Frame1.Controls.Add(Me._cmdBall_32)
		Me.Frame1.Controls.Add(Me._cmdBall_31)
		Me.Frame1.Controls.Add(Me._cmdBall_30)
		Me.Frame1.Controls.Add(Me._cmdBall_29)
		Me.Frame1.Controls.Add(Me._cmdBall_28)
		Me.Frame1.Controls.Add(Me._cmdBall_27)
		Me.Frame1.Controls.Add(Me._cmdBall_26)
		Me.Frame1.Controls.Add(Me._cmdBall_25)
		Me.Frame1.Controls.Add(Me._cmdBall_24)
		Me.Frame1.Controls.Add(Me._cmdBall_23)
		Me.Frame1.Controls.Add(Me._cmdBall_22)
		Me.Frame1.Controls.Add(Me._cmdBall_21)
		Me.Frame1.Controls.Add(Me._cmdBall_20)
		Me.Frame1.Controls.Add(Me._cmdBall_19)
		Me.Frame1.Controls.Add(Me._cmdBall_18)
		Me.Frame1.Controls.Add(Me._cmdBall_17)
		Me.Frame1.Controls.Add(Me._cmdBall_16)
		Me.Frame1.Controls.Add(Me._cmdBall_15)
		Me.Frame1.Controls.Add(Me._cmdBall_14)
		Me.Frame1.Controls.Add(Me._cmdBall_13)
		Me.Frame1.Controls.Add(Me._cmdBall_12)
		Me.Frame1.Controls.Add(Me._cmdBall_11)
		Me.Frame1.Controls.Add(Me._cmdBall_10)
		Me.Frame1.Controls.Add(Me._cmdBall_9)
		Me.Frame1.Controls.Add(Me._cmdBall_8)
		Me.Frame1.Controls.Add(Me._cmdBall_7)
		Me.Frame1.Controls.Add(Me._cmdBall_6)
		Me.Frame1.Controls.Add(Me._cmdBall_5)
		Me.Frame1.Controls.Add(Me._cmdBall_4)
		Me.Frame1.Controls.Add(Me._cmdBall_3)
		Me.Frame1.Controls.Add(Me._cmdBall_2)
		Me.Frame1.Controls.Add(Me._cmdBall_1)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(11, 359)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(492, 177)
		Me.Frame1.TabIndex = 68
		Me.Frame1.TabStop = False
		'
		'_cmdBall_65
		'
		Me._cmdBall_65.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_65.Enabled = False
		Me._cmdBall_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_65, CType(65, Short))
		Me._cmdBall_65.Location = New System.Drawing.Point(8, 143)
		Me._cmdBall_65.Name = "_cmdBall_65"
		Me._cmdBall_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_65.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_65.TabIndex = 133
		Me._cmdBall_65.Text = "65"
		Me._cmdBall_65.UseCompatibleTextRendering = True
		Me._cmdBall_65.UseVisualStyleBackColor = False
		'
		'_cmdBall_66
		'
		Me._cmdBall_66.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_66.Enabled = False
		Me._cmdBall_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_66, CType(66, Short))
		Me._cmdBall_66.Location = New System.Drawing.Point(38, 143)
		Me._cmdBall_66.Name = "_cmdBall_66"
		Me._cmdBall_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_66.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_66.TabIndex = 134
		Me._cmdBall_66.Text = "66"
		Me._cmdBall_66.UseCompatibleTextRendering = True
		Me._cmdBall_66.UseVisualStyleBackColor = False
		'
		'_cmdBall_67
		'
		Me._cmdBall_67.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_67.Enabled = False
		Me._cmdBall_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_67, CType(67, Short))
		Me._cmdBall_67.Location = New System.Drawing.Point(68, 143)
		Me._cmdBall_67.Name = "_cmdBall_67"
		Me._cmdBall_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_67.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_67.TabIndex = 135
		Me._cmdBall_67.Text = "67"
		Me._cmdBall_67.UseCompatibleTextRendering = True
		Me._cmdBall_67.UseVisualStyleBackColor = False
		'
		'_cmdBall_68
		'
		Me._cmdBall_68.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_68.Enabled = False
		Me._cmdBall_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_68, CType(68, Short))
		Me._cmdBall_68.Location = New System.Drawing.Point(98, 143)
		Me._cmdBall_68.Name = "_cmdBall_68"
		Me._cmdBall_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_68.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_68.TabIndex = 136
		Me._cmdBall_68.Text = "68"
		Me._cmdBall_68.UseCompatibleTextRendering = True
		Me._cmdBall_68.UseVisualStyleBackColor = False
		'
		'_cmdBall_69
		'
		Me._cmdBall_69.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_69.Enabled = False
		Me._cmdBall_69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_69, CType(69, Short))
		Me._cmdBall_69.Location = New System.Drawing.Point(128, 143)
		Me._cmdBall_69.Name = "_cmdBall_69"
		Me._cmdBall_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_69.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_69.TabIndex = 137
		Me._cmdBall_69.Text = "69"
		Me._cmdBall_69.UseCompatibleTextRendering = True
		Me._cmdBall_69.UseVisualStyleBackColor = False
		'
		'_cmdBall_70
		'
		Me._cmdBall_70.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_70.Enabled = False
		Me._cmdBall_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_70, CType(70, Short))
		Me._cmdBall_70.Location = New System.Drawing.Point(157, 143)
		Me._cmdBall_70.Name = "_cmdBall_70"
		Me._cmdBall_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_70.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_70.TabIndex = 138
		Me._cmdBall_70.Text = "70"
		Me._cmdBall_70.UseCompatibleTextRendering = True
		Me._cmdBall_70.UseVisualStyleBackColor = False
		'
		'_cmdBall_71
		'
		Me._cmdBall_71.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_71.Enabled = False
		Me._cmdBall_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_71, CType(71, Short))
		Me._cmdBall_71.Location = New System.Drawing.Point(188, 143)
		Me._cmdBall_71.Name = "_cmdBall_71"
		Me._cmdBall_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_71.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_71.TabIndex = 139
		Me._cmdBall_71.Text = "71"
		Me._cmdBall_71.UseCompatibleTextRendering = True
		Me._cmdBall_71.UseVisualStyleBackColor = False
		'
		'_cmdBall_72
		'
		Me._cmdBall_72.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_72.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_72.Enabled = False
		Me._cmdBall_72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_72, CType(72, Short))
		Me._cmdBall_72.Location = New System.Drawing.Point(218, 143)
		Me._cmdBall_72.Name = "_cmdBall_72"
		Me._cmdBall_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_72.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_72.TabIndex = 140
		Me._cmdBall_72.Text = "72"
		Me._cmdBall_72.UseCompatibleTextRendering = True
		Me._cmdBall_72.UseVisualStyleBackColor = False
		'
		'_cmdBall_73
		'
		Me._cmdBall_73.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_73.Enabled = False
		Me._cmdBall_73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_73, CType(73, Short))
		Me._cmdBall_73.Location = New System.Drawing.Point(248, 143)
		Me._cmdBall_73.Name = "_cmdBall_73"
		Me._cmdBall_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_73.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_73.TabIndex = 141
		Me._cmdBall_73.Text = "73"
		Me._cmdBall_73.UseCompatibleTextRendering = True
		Me._cmdBall_73.UseVisualStyleBackColor = False
		'
		'_cmdBall_74
		'
		Me._cmdBall_74.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_74.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_74.Enabled = False
		Me._cmdBall_74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_74, CType(74, Short))
		Me._cmdBall_74.Location = New System.Drawing.Point(278, 143)
		Me._cmdBall_74.Name = "_cmdBall_74"
		Me._cmdBall_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_74.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_74.TabIndex = 142
		Me._cmdBall_74.Text = "74"
		Me._cmdBall_74.UseCompatibleTextRendering = True
		Me._cmdBall_74.UseVisualStyleBackColor = False
		'
		'_cmdBall_75
		'
		Me._cmdBall_75.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_75.Enabled = False
		Me._cmdBall_75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_75, CType(75, Short))
		Me._cmdBall_75.Location = New System.Drawing.Point(308, 143)
		Me._cmdBall_75.Name = "_cmdBall_75"
		Me._cmdBall_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_75.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_75.TabIndex = 143
		Me._cmdBall_75.Text = "75"
		Me._cmdBall_75.UseCompatibleTextRendering = True
		Me._cmdBall_75.UseVisualStyleBackColor = False
		'
		'_cmdBall_76
		'
		Me._cmdBall_76.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_76.Enabled = False
		Me._cmdBall_76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_76, CType(76, Short))
		Me._cmdBall_76.Location = New System.Drawing.Point(338, 143)
		Me._cmdBall_76.Name = "_cmdBall_76"
		Me._cmdBall_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_76.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_76.TabIndex = 144
		Me._cmdBall_76.Text = "76"
		Me._cmdBall_76.UseCompatibleTextRendering = True
		Me._cmdBall_76.UseVisualStyleBackColor = False
		'
		'_cmdBall_77
		'
		Me._cmdBall_77.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_77.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_77.Enabled = False
		Me._cmdBall_77.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_77, CType(77, Short))
		Me._cmdBall_77.Location = New System.Drawing.Point(368, 143)
		Me._cmdBall_77.Name = "_cmdBall_77"
		Me._cmdBall_77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_77.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_77.TabIndex = 145
		Me._cmdBall_77.Text = "77"
		Me._cmdBall_77.UseCompatibleTextRendering = True
		Me._cmdBall_77.UseVisualStyleBackColor = False
		'
		'_cmdBall_78
		'
		Me._cmdBall_78.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_78.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_78.Enabled = False
		Me._cmdBall_78.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_78, CType(78, Short))
		Me._cmdBall_78.Location = New System.Drawing.Point(398, 143)
		Me._cmdBall_78.Name = "_cmdBall_78"
		Me._cmdBall_78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_78.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_78.TabIndex = 146
		Me._cmdBall_78.Text = "78"
		Me._cmdBall_78.UseCompatibleTextRendering = True
		Me._cmdBall_78.UseVisualStyleBackColor = False
		'
		'_cmdBall_79
		'
		Me._cmdBall_79.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_79.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_79.Enabled = False
		Me._cmdBall_79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_79, CType(79, Short))
		Me._cmdBall_79.Location = New System.Drawing.Point(428, 143)
		Me._cmdBall_79.Name = "_cmdBall_79"
		Me._cmdBall_79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_79.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_79.TabIndex = 147
		Me._cmdBall_79.Text = "79"
		Me._cmdBall_79.UseCompatibleTextRendering = True
		Me._cmdBall_79.UseVisualStyleBackColor = False
		'
		'_cmdBall_80
		'
		Me._cmdBall_80.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_80.Enabled = False
		Me._cmdBall_80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_80, CType(80, Short))
		Me._cmdBall_80.Location = New System.Drawing.Point(458, 143)
		Me._cmdBall_80.Name = "_cmdBall_80"
		Me._cmdBall_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_80.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_80.TabIndex = 148
		Me._cmdBall_80.Text = "80"
		Me._cmdBall_80.UseCompatibleTextRendering = True
		Me._cmdBall_80.UseVisualStyleBackColor = False
		'
		'_cmdBall_49
		'
		Me._cmdBall_49.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_49.Enabled = False
		Me._cmdBall_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_49, CType(49, Short))
		Me._cmdBall_49.Location = New System.Drawing.Point(8, 111)
		Me._cmdBall_49.Name = "_cmdBall_49"
		Me._cmdBall_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_49.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_49.TabIndex = 117
		Me._cmdBall_49.Text = "49"
		Me._cmdBall_49.UseCompatibleTextRendering = True
		Me._cmdBall_49.UseVisualStyleBackColor = False
		'
		'_cmdBall_50
		'
		Me._cmdBall_50.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_50.Enabled = False
		Me._cmdBall_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_50, CType(50, Short))
		Me._cmdBall_50.Location = New System.Drawing.Point(38, 111)
		Me._cmdBall_50.Name = "_cmdBall_50"
		Me._cmdBall_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_50.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_50.TabIndex = 118
		Me._cmdBall_50.Text = "50"
		Me._cmdBall_50.UseCompatibleTextRendering = True
		Me._cmdBall_50.UseVisualStyleBackColor = False
		'
		'_cmdBall_51
		'
		Me._cmdBall_51.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_51.Enabled = False
		Me._cmdBall_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_51, CType(51, Short))
		Me._cmdBall_51.Location = New System.Drawing.Point(68, 111)
		Me._cmdBall_51.Name = "_cmdBall_51"
		Me._cmdBall_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_51.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_51.TabIndex = 119
		Me._cmdBall_51.Text = "51"
		Me._cmdBall_51.UseCompatibleTextRendering = True
		Me._cmdBall_51.UseVisualStyleBackColor = False
		'
		'_cmdBall_52
		'
		Me._cmdBall_52.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_52.Enabled = False
		Me._cmdBall_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_52, CType(52, Short))
		Me._cmdBall_52.Location = New System.Drawing.Point(98, 111)
		Me._cmdBall_52.Name = "_cmdBall_52"
		Me._cmdBall_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_52.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_52.TabIndex = 120
		Me._cmdBall_52.Text = "52"
		Me._cmdBall_52.UseCompatibleTextRendering = True
		Me._cmdBall_52.UseVisualStyleBackColor = False
		'
		'_cmdBall_53
		'
		Me._cmdBall_53.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_53.Enabled = False
		Me._cmdBall_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_53, CType(53, Short))
		Me._cmdBall_53.Location = New System.Drawing.Point(128, 111)
		Me._cmdBall_53.Name = "_cmdBall_53"
		Me._cmdBall_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_53.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_53.TabIndex = 121
		Me._cmdBall_53.Text = "53"
		Me._cmdBall_53.UseCompatibleTextRendering = True
		Me._cmdBall_53.UseVisualStyleBackColor = False
		'
		'_cmdBall_54
		'
		Me._cmdBall_54.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_54.Enabled = False
		Me._cmdBall_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_54, CType(54, Short))
		Me._cmdBall_54.Location = New System.Drawing.Point(157, 111)
		Me._cmdBall_54.Name = "_cmdBall_54"
		Me._cmdBall_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_54.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_54.TabIndex = 122
		Me._cmdBall_54.Text = "54"
		Me._cmdBall_54.UseCompatibleTextRendering = True
		Me._cmdBall_54.UseVisualStyleBackColor = False
		'
		'_cmdBall_55
		'
		Me._cmdBall_55.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_55.Enabled = False
		Me._cmdBall_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_55, CType(55, Short))
		Me._cmdBall_55.Location = New System.Drawing.Point(188, 111)
		Me._cmdBall_55.Name = "_cmdBall_55"
		Me._cmdBall_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_55.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_55.TabIndex = 123
		Me._cmdBall_55.Text = "55"
		Me._cmdBall_55.UseCompatibleTextRendering = True
		Me._cmdBall_55.UseVisualStyleBackColor = False
		'
		'_cmdBall_56
		'
		Me._cmdBall_56.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_56.Enabled = False
		Me._cmdBall_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_56, CType(56, Short))
		Me._cmdBall_56.Location = New System.Drawing.Point(218, 111)
		Me._cmdBall_56.Name = "_cmdBall_56"
		Me._cmdBall_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_56.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_56.TabIndex = 124
		Me._cmdBall_56.Text = "56"
		Me._cmdBall_56.UseCompatibleTextRendering = True
		Me._cmdBall_56.UseVisualStyleBackColor = False
		'
		'_cmdBall_57
		'
		Me._cmdBall_57.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_57.Enabled = False
		Me._cmdBall_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_57, CType(57, Short))
		Me._cmdBall_57.Location = New System.Drawing.Point(248, 111)
		Me._cmdBall_57.Name = "_cmdBall_57"
		Me._cmdBall_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_57.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_57.TabIndex = 125
		Me._cmdBall_57.Text = "57"
		Me._cmdBall_57.UseCompatibleTextRendering = True
		Me._cmdBall_57.UseVisualStyleBackColor = False
		'
		'_cmdBall_58
		'
		Me._cmdBall_58.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_58.Enabled = False
		Me._cmdBall_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_58, CType(58, Short))
		Me._cmdBall_58.Location = New System.Drawing.Point(278, 111)
		Me._cmdBall_58.Name = "_cmdBall_58"
		Me._cmdBall_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_58.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_58.TabIndex = 126
		Me._cmdBall_58.Text = "58"
		Me._cmdBall_58.UseCompatibleTextRendering = True
		Me._cmdBall_58.UseVisualStyleBackColor = False
		'
		'_cmdBall_59
		'
		Me._cmdBall_59.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_59.Enabled = False
		Me._cmdBall_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_59, CType(59, Short))
		Me._cmdBall_59.Location = New System.Drawing.Point(308, 111)
		Me._cmdBall_59.Name = "_cmdBall_59"
		Me._cmdBall_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_59.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_59.TabIndex = 127
		Me._cmdBall_59.Text = "59"
		Me._cmdBall_59.UseCompatibleTextRendering = True
		Me._cmdBall_59.UseVisualStyleBackColor = False
		'
		'_cmdBall_60
		'
		Me._cmdBall_60.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_60.Enabled = False
		Me._cmdBall_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_60, CType(60, Short))
		Me._cmdBall_60.Location = New System.Drawing.Point(338, 111)
		Me._cmdBall_60.Name = "_cmdBall_60"
		Me._cmdBall_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_60.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_60.TabIndex = 128
		Me._cmdBall_60.Text = "60"
		Me._cmdBall_60.UseCompatibleTextRendering = True
		Me._cmdBall_60.UseVisualStyleBackColor = False
		'
		'_cmdBall_61
		'
		Me._cmdBall_61.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_61.Enabled = False
		Me._cmdBall_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_61, CType(61, Short))
		Me._cmdBall_61.Location = New System.Drawing.Point(368, 111)
		Me._cmdBall_61.Name = "_cmdBall_61"
		Me._cmdBall_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_61.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_61.TabIndex = 129
		Me._cmdBall_61.Text = "61"
		Me._cmdBall_61.UseCompatibleTextRendering = True
		Me._cmdBall_61.UseVisualStyleBackColor = False
		'
		'_cmdBall_62
		'
		Me._cmdBall_62.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_62.Enabled = False
		Me._cmdBall_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_62, CType(62, Short))
		Me._cmdBall_62.Location = New System.Drawing.Point(398, 111)
		Me._cmdBall_62.Name = "_cmdBall_62"
		Me._cmdBall_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_62.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_62.TabIndex = 130
		Me._cmdBall_62.Text = "62"
		Me._cmdBall_62.UseCompatibleTextRendering = True
		Me._cmdBall_62.UseVisualStyleBackColor = False
		'
		'_cmdBall_63
		'
		Me._cmdBall_63.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_63.Enabled = False
		Me._cmdBall_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_63, CType(63, Short))
		Me._cmdBall_63.Location = New System.Drawing.Point(428, 111)
		Me._cmdBall_63.Name = "_cmdBall_63"
		Me._cmdBall_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_63.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_63.TabIndex = 131
		Me._cmdBall_63.Text = "63"
		Me._cmdBall_63.UseCompatibleTextRendering = True
		Me._cmdBall_63.UseVisualStyleBackColor = False
		'
		'_cmdBall_64
		'
		Me._cmdBall_64.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_64.Enabled = False
		Me._cmdBall_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_64, CType(64, Short))
		Me._cmdBall_64.Location = New System.Drawing.Point(458, 111)
		Me._cmdBall_64.Name = "_cmdBall_64"
		Me._cmdBall_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_64.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_64.TabIndex = 132
		Me._cmdBall_64.Text = "64"
		Me._cmdBall_64.UseCompatibleTextRendering = True
		Me._cmdBall_64.UseVisualStyleBackColor = False
		'
		'_cmdBall_48
		'
		Me._cmdBall_48.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_48.Enabled = False
		Me._cmdBall_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_48, CType(48, Short))
		Me._cmdBall_48.Location = New System.Drawing.Point(458, 79)
		Me._cmdBall_48.Name = "_cmdBall_48"
		Me._cmdBall_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_48.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_48.TabIndex = 116
		Me._cmdBall_48.Text = "48"
		Me._cmdBall_48.UseCompatibleTextRendering = True
		Me._cmdBall_48.UseVisualStyleBackColor = False
		'
		'_cmdBall_47
		'
		Me._cmdBall_47.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_47.Enabled = False
		Me._cmdBall_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_47, CType(47, Short))
		Me._cmdBall_47.Location = New System.Drawing.Point(428, 79)
		Me._cmdBall_47.Name = "_cmdBall_47"
		Me._cmdBall_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_47.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_47.TabIndex = 115
		Me._cmdBall_47.Text = "47"
		Me._cmdBall_47.UseCompatibleTextRendering = True
		Me._cmdBall_47.UseVisualStyleBackColor = False
		'
		'_cmdBall_46
		'
		Me._cmdBall_46.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_46.Enabled = False
		Me._cmdBall_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_46, CType(46, Short))
		Me._cmdBall_46.Location = New System.Drawing.Point(398, 79)
		Me._cmdBall_46.Name = "_cmdBall_46"
		Me._cmdBall_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_46.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_46.TabIndex = 114
		Me._cmdBall_46.Text = "46"
		Me._cmdBall_46.UseCompatibleTextRendering = True
		Me._cmdBall_46.UseVisualStyleBackColor = False
		'
		'_cmdBall_45
		'
		Me._cmdBall_45.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_45.Enabled = False
		Me._cmdBall_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_45, CType(45, Short))
		Me._cmdBall_45.Location = New System.Drawing.Point(368, 79)
		Me._cmdBall_45.Name = "_cmdBall_45"
		Me._cmdBall_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_45.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_45.TabIndex = 113
		Me._cmdBall_45.Text = "45"
		Me._cmdBall_45.UseCompatibleTextRendering = True
		Me._cmdBall_45.UseVisualStyleBackColor = False
		'
		'_cmdBall_44
		'
		Me._cmdBall_44.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_44.Enabled = False
		Me._cmdBall_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_44, CType(44, Short))
		Me._cmdBall_44.Location = New System.Drawing.Point(338, 79)
		Me._cmdBall_44.Name = "_cmdBall_44"
		Me._cmdBall_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_44.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_44.TabIndex = 112
		Me._cmdBall_44.Text = "44"
		Me._cmdBall_44.UseCompatibleTextRendering = True
		Me._cmdBall_44.UseVisualStyleBackColor = False
		'
		'_cmdBall_43
		'
		Me._cmdBall_43.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_43.Enabled = False
		Me._cmdBall_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_43, CType(43, Short))
		Me._cmdBall_43.Location = New System.Drawing.Point(308, 79)
		Me._cmdBall_43.Name = "_cmdBall_43"
		Me._cmdBall_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_43.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_43.TabIndex = 111
		Me._cmdBall_43.Text = "43"
		Me._cmdBall_43.UseCompatibleTextRendering = True
		Me._cmdBall_43.UseVisualStyleBackColor = False
		'
		'_cmdBall_42
		'
		Me._cmdBall_42.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_42.Enabled = False
		Me._cmdBall_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_42, CType(42, Short))
		Me._cmdBall_42.Location = New System.Drawing.Point(278, 79)
		Me._cmdBall_42.Name = "_cmdBall_42"
		Me._cmdBall_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_42.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_42.TabIndex = 110
		Me._cmdBall_42.Text = "42"
		Me._cmdBall_42.UseCompatibleTextRendering = True
		Me._cmdBall_42.UseVisualStyleBackColor = False
		'
		'_cmdBall_41
		'
		Me._cmdBall_41.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_41.Enabled = False
		Me._cmdBall_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_41, CType(41, Short))
		Me._cmdBall_41.Location = New System.Drawing.Point(248, 79)
		Me._cmdBall_41.Name = "_cmdBall_41"
		Me._cmdBall_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_41.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_41.TabIndex = 109
		Me._cmdBall_41.Text = "41"
		Me._cmdBall_41.UseCompatibleTextRendering = True
		Me._cmdBall_41.UseVisualStyleBackColor = False
		'
		'_cmdBall_40
		'
		Me._cmdBall_40.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_40.Enabled = False
		Me._cmdBall_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_40, CType(40, Short))
		Me._cmdBall_40.Location = New System.Drawing.Point(218, 79)
		Me._cmdBall_40.Name = "_cmdBall_40"
		Me._cmdBall_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_40.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_40.TabIndex = 108
		Me._cmdBall_40.Text = "40"
		Me._cmdBall_40.UseCompatibleTextRendering = True
		Me._cmdBall_40.UseVisualStyleBackColor = False
		'
		'_cmdBall_39
		'
		Me._cmdBall_39.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_39.Enabled = False
		Me._cmdBall_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_39, CType(39, Short))
		Me._cmdBall_39.Location = New System.Drawing.Point(188, 79)
		Me._cmdBall_39.Name = "_cmdBall_39"
		Me._cmdBall_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_39.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_39.TabIndex = 107
		Me._cmdBall_39.Text = "39"
		Me._cmdBall_39.UseCompatibleTextRendering = True
		Me._cmdBall_39.UseVisualStyleBackColor = False
		'
		'_cmdBall_38
		'
		Me._cmdBall_38.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_38.Enabled = False
		Me._cmdBall_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_38, CType(38, Short))
		Me._cmdBall_38.Location = New System.Drawing.Point(157, 79)
		Me._cmdBall_38.Name = "_cmdBall_38"
		Me._cmdBall_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_38.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_38.TabIndex = 106
		Me._cmdBall_38.Text = "38"
		Me._cmdBall_38.UseCompatibleTextRendering = True
		Me._cmdBall_38.UseVisualStyleBackColor = False
		'
		'_cmdBall_37
		'
		Me._cmdBall_37.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_37.Enabled = False
		Me._cmdBall_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_37, CType(37, Short))
		Me._cmdBall_37.Location = New System.Drawing.Point(128, 79)
		Me._cmdBall_37.Name = "_cmdBall_37"
		Me._cmdBall_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_37.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_37.TabIndex = 105
		Me._cmdBall_37.Text = "37"
		Me._cmdBall_37.UseCompatibleTextRendering = True
		Me._cmdBall_37.UseVisualStyleBackColor = False
		'
		'_cmdBall_36
		'
		Me._cmdBall_36.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_36.Enabled = False
		Me._cmdBall_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_36, CType(36, Short))
		Me._cmdBall_36.Location = New System.Drawing.Point(98, 79)
		Me._cmdBall_36.Name = "_cmdBall_36"
		Me._cmdBall_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_36.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_36.TabIndex = 104
		Me._cmdBall_36.Text = "36"
		Me._cmdBall_36.UseCompatibleTextRendering = True
		Me._cmdBall_36.UseVisualStyleBackColor = False
		'
		'_cmdBall_35
		'
		Me._cmdBall_35.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_35.Enabled = False
		Me._cmdBall_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_35, CType(35, Short))
		Me._cmdBall_35.Location = New System.Drawing.Point(68, 79)
		Me._cmdBall_35.Name = "_cmdBall_35"
		Me._cmdBall_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_35.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_35.TabIndex = 103
		Me._cmdBall_35.Text = "35"
		Me._cmdBall_35.UseCompatibleTextRendering = True
		Me._cmdBall_35.UseVisualStyleBackColor = False
		'
		'_cmdBall_34
		'
		Me._cmdBall_34.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_34.Enabled = False
		Me._cmdBall_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_34, CType(34, Short))
		Me._cmdBall_34.Location = New System.Drawing.Point(38, 79)
		Me._cmdBall_34.Name = "_cmdBall_34"
		Me._cmdBall_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_34.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_34.TabIndex = 102
		Me._cmdBall_34.Text = "34"
		Me._cmdBall_34.UseCompatibleTextRendering = True
		Me._cmdBall_34.UseVisualStyleBackColor = False
		'
		'_cmdBall_33
		'
		Me._cmdBall_33.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_33.Enabled = False
		Me._cmdBall_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_33, CType(33, Short))
		Me._cmdBall_33.Location = New System.Drawing.Point(8, 79)
		Me._cmdBall_33.Name = "_cmdBall_33"
		Me._cmdBall_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_33.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_33.TabIndex = 101
		Me._cmdBall_33.Text = "33"
		Me._cmdBall_33.UseCompatibleTextRendering = True
		Me._cmdBall_33.UseVisualStyleBackColor = False
		'
		'_cmdBall_32
		'
		Me._cmdBall_32.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_32.Enabled = False
		Me._cmdBall_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_32, CType(32, Short))
		Me._cmdBall_32.Location = New System.Drawing.Point(458, 47)
		Me._cmdBall_32.Name = "_cmdBall_32"
		Me._cmdBall_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_32.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_32.TabIndex = 100
		Me._cmdBall_32.Text = "32"
		Me._cmdBall_32.UseCompatibleTextRendering = True
		Me._cmdBall_32.UseVisualStyleBackColor = False
		'
		'_cmdBall_31
		'
		Me._cmdBall_31.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_31.Enabled = False
		Me._cmdBall_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_31, CType(31, Short))
		Me._cmdBall_31.Location = New System.Drawing.Point(428, 47)
		Me._cmdBall_31.Name = "_cmdBall_31"
		Me._cmdBall_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_31.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_31.TabIndex = 99
		Me._cmdBall_31.Text = "31"
		Me._cmdBall_31.UseCompatibleTextRendering = True
		Me._cmdBall_31.UseVisualStyleBackColor = False
		'
		'_cmdBall_30
		'
		Me._cmdBall_30.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_30.Enabled = False
		Me._cmdBall_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_30, CType(30, Short))
		Me._cmdBall_30.Location = New System.Drawing.Point(398, 47)
		Me._cmdBall_30.Name = "_cmdBall_30"
		Me._cmdBall_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_30.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_30.TabIndex = 98
		Me._cmdBall_30.Text = "30"
		Me._cmdBall_30.UseCompatibleTextRendering = True
		Me._cmdBall_30.UseVisualStyleBackColor = False
		'
		'_cmdBall_29
		'
		Me._cmdBall_29.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_29.Enabled = False
		Me._cmdBall_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_29, CType(29, Short))
		Me._cmdBall_29.Location = New System.Drawing.Point(368, 47)
		Me._cmdBall_29.Name = "_cmdBall_29"
		Me._cmdBall_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_29.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_29.TabIndex = 97
		Me._cmdBall_29.Text = "29"
		Me._cmdBall_29.UseCompatibleTextRendering = True
		Me._cmdBall_29.UseVisualStyleBackColor = False
		'
		'_cmdBall_28
		'
		Me._cmdBall_28.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_28.Enabled = False
		Me._cmdBall_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_28, CType(28, Short))
		Me._cmdBall_28.Location = New System.Drawing.Point(338, 47)
		Me._cmdBall_28.Name = "_cmdBall_28"
		Me._cmdBall_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_28.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_28.TabIndex = 96
		Me._cmdBall_28.Text = "28"
		Me._cmdBall_28.UseCompatibleTextRendering = True
		Me._cmdBall_28.UseVisualStyleBackColor = False
		'
		'_cmdBall_27
		'
		Me._cmdBall_27.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_27.Enabled = False
		Me._cmdBall_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_27, CType(27, Short))
		Me._cmdBall_27.Location = New System.Drawing.Point(308, 47)
		Me._cmdBall_27.Name = "_cmdBall_27"
		Me._cmdBall_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_27.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_27.TabIndex = 95
		Me._cmdBall_27.Text = "27"
		Me._cmdBall_27.UseCompatibleTextRendering = True
		Me._cmdBall_27.UseVisualStyleBackColor = False
		'
		'_cmdBall_26
		'
		Me._cmdBall_26.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_26.Enabled = False
		Me._cmdBall_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_26, CType(26, Short))
		Me._cmdBall_26.Location = New System.Drawing.Point(278, 47)
		Me._cmdBall_26.Name = "_cmdBall_26"
		Me._cmdBall_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_26.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_26.TabIndex = 94
		Me._cmdBall_26.Text = "26"
		Me._cmdBall_26.UseCompatibleTextRendering = True
		Me._cmdBall_26.UseVisualStyleBackColor = False
		'
		'_cmdBall_25
		'
		Me._cmdBall_25.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_25.Enabled = False
		Me._cmdBall_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_25, CType(25, Short))
		Me._cmdBall_25.Location = New System.Drawing.Point(248, 47)
		Me._cmdBall_25.Name = "_cmdBall_25"
		Me._cmdBall_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_25.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_25.TabIndex = 93
		Me._cmdBall_25.Text = "25"
		Me._cmdBall_25.UseCompatibleTextRendering = True
		Me._cmdBall_25.UseVisualStyleBackColor = False
		'
		'_cmdBall_24
		'
		Me._cmdBall_24.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_24.Enabled = False
		Me._cmdBall_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_24, CType(24, Short))
		Me._cmdBall_24.Location = New System.Drawing.Point(218, 47)
		Me._cmdBall_24.Name = "_cmdBall_24"
		Me._cmdBall_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_24.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_24.TabIndex = 92
		Me._cmdBall_24.Text = "24"
		Me._cmdBall_24.UseCompatibleTextRendering = True
		Me._cmdBall_24.UseVisualStyleBackColor = False
		'
		'_cmdBall_23
		'
		Me._cmdBall_23.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_23.Enabled = False
		Me._cmdBall_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_23, CType(23, Short))
		Me._cmdBall_23.Location = New System.Drawing.Point(188, 47)
		Me._cmdBall_23.Name = "_cmdBall_23"
		Me._cmdBall_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_23.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_23.TabIndex = 91
		Me._cmdBall_23.Text = "23"
		Me._cmdBall_23.UseCompatibleTextRendering = True
		Me._cmdBall_23.UseVisualStyleBackColor = False
		'
		'_cmdBall_22
		'
		Me._cmdBall_22.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_22.Enabled = False
		Me._cmdBall_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_22, CType(22, Short))
		Me._cmdBall_22.Location = New System.Drawing.Point(157, 47)
		Me._cmdBall_22.Name = "_cmdBall_22"
		Me._cmdBall_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_22.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_22.TabIndex = 90
		Me._cmdBall_22.Text = "22"
		Me._cmdBall_22.UseCompatibleTextRendering = True
		Me._cmdBall_22.UseVisualStyleBackColor = False
		'
		'_cmdBall_21
		'
		Me._cmdBall_21.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_21.Enabled = False
		Me._cmdBall_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_21, CType(21, Short))
		Me._cmdBall_21.Location = New System.Drawing.Point(128, 47)
		Me._cmdBall_21.Name = "_cmdBall_21"
		Me._cmdBall_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_21.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_21.TabIndex = 89
		Me._cmdBall_21.Text = "21"
		Me._cmdBall_21.UseCompatibleTextRendering = True
		Me._cmdBall_21.UseVisualStyleBackColor = False
		'
		'_cmdBall_20
		'
		Me._cmdBall_20.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_20.Enabled = False
		Me._cmdBall_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_20, CType(20, Short))
		Me._cmdBall_20.Location = New System.Drawing.Point(98, 47)
		Me._cmdBall_20.Name = "_cmdBall_20"
		Me._cmdBall_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_20.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_20.TabIndex = 88
		Me._cmdBall_20.Text = "20"
		Me._cmdBall_20.UseCompatibleTextRendering = True
		Me._cmdBall_20.UseVisualStyleBackColor = False
		'
		'_cmdBall_19
		'
		Me._cmdBall_19.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_19.Enabled = False
		Me._cmdBall_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_19, CType(19, Short))
		Me._cmdBall_19.Location = New System.Drawing.Point(68, 47)
		Me._cmdBall_19.Name = "_cmdBall_19"
		Me._cmdBall_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_19.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_19.TabIndex = 87
		Me._cmdBall_19.Text = "19"
		Me._cmdBall_19.UseCompatibleTextRendering = True
		Me._cmdBall_19.UseVisualStyleBackColor = False
		'
		'_cmdBall_18
		'
		Me._cmdBall_18.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_18.Enabled = False
		Me._cmdBall_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_18, CType(18, Short))
		Me._cmdBall_18.Location = New System.Drawing.Point(38, 47)
		Me._cmdBall_18.Name = "_cmdBall_18"
		Me._cmdBall_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_18.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_18.TabIndex = 86
		Me._cmdBall_18.Text = "18"
		Me._cmdBall_18.UseCompatibleTextRendering = True
		Me._cmdBall_18.UseVisualStyleBackColor = False
		'
		'_cmdBall_17
		'
		Me._cmdBall_17.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_17.Enabled = False
		Me._cmdBall_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_17, CType(17, Short))
		Me._cmdBall_17.Location = New System.Drawing.Point(8, 47)
		Me._cmdBall_17.Name = "_cmdBall_17"
		Me._cmdBall_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_17.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_17.TabIndex = 85
		Me._cmdBall_17.Text = "17"
		Me._cmdBall_17.UseCompatibleTextRendering = True
		Me._cmdBall_17.UseVisualStyleBackColor = False
		'
		'_cmdBall_16
		'
		Me._cmdBall_16.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_16.Enabled = False
		Me._cmdBall_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_16, CType(16, Short))
		Me._cmdBall_16.Location = New System.Drawing.Point(458, 16)
		Me._cmdBall_16.Name = "_cmdBall_16"
		Me._cmdBall_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_16.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_16.TabIndex = 84
		Me._cmdBall_16.Text = "16"
		Me._cmdBall_16.UseCompatibleTextRendering = True
		Me._cmdBall_16.UseVisualStyleBackColor = False
		'
		'_cmdBall_15
		'
		Me._cmdBall_15.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_15.Enabled = False
		Me._cmdBall_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_15, CType(15, Short))
		Me._cmdBall_15.Location = New System.Drawing.Point(428, 16)
		Me._cmdBall_15.Name = "_cmdBall_15"
		Me._cmdBall_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_15.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_15.TabIndex = 83
		Me._cmdBall_15.Text = "15"
		Me._cmdBall_15.UseCompatibleTextRendering = True
		Me._cmdBall_15.UseVisualStyleBackColor = False
		'
		'_cmdBall_14
		'
		Me._cmdBall_14.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_14.Enabled = False
		Me._cmdBall_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_14, CType(14, Short))
		Me._cmdBall_14.Location = New System.Drawing.Point(398, 16)
		Me._cmdBall_14.Name = "_cmdBall_14"
		Me._cmdBall_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_14.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_14.TabIndex = 82
		Me._cmdBall_14.Text = "14"
		Me._cmdBall_14.UseCompatibleTextRendering = True
		Me._cmdBall_14.UseVisualStyleBackColor = False
		'
		'_cmdBall_13
		'
		Me._cmdBall_13.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_13.Enabled = False
		Me._cmdBall_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_13, CType(13, Short))
		Me._cmdBall_13.Location = New System.Drawing.Point(368, 16)
		Me._cmdBall_13.Name = "_cmdBall_13"
		Me._cmdBall_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_13.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_13.TabIndex = 81
		Me._cmdBall_13.Text = "13"
		Me._cmdBall_13.UseCompatibleTextRendering = True
		Me._cmdBall_13.UseVisualStyleBackColor = False
		'
		'_cmdBall_12
		'
		Me._cmdBall_12.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_12.Enabled = False
		Me._cmdBall_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_12, CType(12, Short))
		Me._cmdBall_12.Location = New System.Drawing.Point(338, 16)
		Me._cmdBall_12.Name = "_cmdBall_12"
		Me._cmdBall_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_12.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_12.TabIndex = 80
		Me._cmdBall_12.Text = "12"
		Me._cmdBall_12.UseCompatibleTextRendering = True
		Me._cmdBall_12.UseVisualStyleBackColor = False
		'
		'_cmdBall_11
		'
		Me._cmdBall_11.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_11.Enabled = False
		Me._cmdBall_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_11, CType(11, Short))
		Me._cmdBall_11.Location = New System.Drawing.Point(308, 16)
		Me._cmdBall_11.Name = "_cmdBall_11"
		Me._cmdBall_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_11.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_11.TabIndex = 79
		Me._cmdBall_11.Text = "11"
		Me._cmdBall_11.UseCompatibleTextRendering = True
		Me._cmdBall_11.UseVisualStyleBackColor = False
		'
		'_cmdBall_10
		'
		Me._cmdBall_10.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_10.Enabled = False
		Me._cmdBall_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_10, CType(10, Short))
		Me._cmdBall_10.Location = New System.Drawing.Point(278, 16)
		Me._cmdBall_10.Name = "_cmdBall_10"
		Me._cmdBall_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_10.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_10.TabIndex = 78
		Me._cmdBall_10.Text = "10"
		Me._cmdBall_10.UseCompatibleTextRendering = True
		Me._cmdBall_10.UseVisualStyleBackColor = False
		'
		'_cmdBall_9
		'
		Me._cmdBall_9.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_9.Enabled = False
		Me._cmdBall_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_9, CType(9, Short))
		Me._cmdBall_9.Location = New System.Drawing.Point(248, 16)
		Me._cmdBall_9.Name = "_cmdBall_9"
		Me._cmdBall_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_9.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_9.TabIndex = 77
		Me._cmdBall_9.Text = "09"
		Me._cmdBall_9.UseCompatibleTextRendering = True
		Me._cmdBall_9.UseVisualStyleBackColor = False
		'
		'_cmdBall_8
		'
		Me._cmdBall_8.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_8.Enabled = False
		Me._cmdBall_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_8, CType(8, Short))
		Me._cmdBall_8.Location = New System.Drawing.Point(218, 16)
		Me._cmdBall_8.Name = "_cmdBall_8"
		Me._cmdBall_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_8.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_8.TabIndex = 76
		Me._cmdBall_8.Text = "08"
		Me._cmdBall_8.UseCompatibleTextRendering = True
		Me._cmdBall_8.UseVisualStyleBackColor = False
		'
		'_cmdBall_7
		'
		Me._cmdBall_7.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_7.Enabled = False
		Me._cmdBall_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_7, CType(7, Short))
		Me._cmdBall_7.Location = New System.Drawing.Point(188, 16)
		Me._cmdBall_7.Name = "_cmdBall_7"
		Me._cmdBall_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_7.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_7.TabIndex = 75
		Me._cmdBall_7.Text = "07"
		Me._cmdBall_7.UseCompatibleTextRendering = True
		Me._cmdBall_7.UseVisualStyleBackColor = False
		'
		'_cmdBall_6
		'
		Me._cmdBall_6.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_6.Enabled = False
		Me._cmdBall_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_6, CType(6, Short))
		Me._cmdBall_6.Location = New System.Drawing.Point(158, 16)
		Me._cmdBall_6.Name = "_cmdBall_6"
		Me._cmdBall_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_6.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_6.TabIndex = 74
		Me._cmdBall_6.Text = "06"
		Me._cmdBall_6.UseCompatibleTextRendering = True
		Me._cmdBall_6.UseVisualStyleBackColor = False
		'
		'_cmdBall_5
		'
		Me._cmdBall_5.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_5.Enabled = False
		Me._cmdBall_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_5, CType(5, Short))
		Me._cmdBall_5.Location = New System.Drawing.Point(128, 16)
		Me._cmdBall_5.Name = "_cmdBall_5"
		Me._cmdBall_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_5.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_5.TabIndex = 73
		Me._cmdBall_5.Text = "05"
		Me._cmdBall_5.UseCompatibleTextRendering = True
		Me._cmdBall_5.UseVisualStyleBackColor = False
		'
		'_cmdBall_4
		'
		Me._cmdBall_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_4.Enabled = False
		Me._cmdBall_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_4, CType(4, Short))
		Me._cmdBall_4.Location = New System.Drawing.Point(98, 16)
		Me._cmdBall_4.Name = "_cmdBall_4"
		Me._cmdBall_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_4.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_4.TabIndex = 72
		Me._cmdBall_4.Text = "04"
		Me._cmdBall_4.UseCompatibleTextRendering = True
		Me._cmdBall_4.UseVisualStyleBackColor = False
		'
		'_cmdBall_3
		'
		Me._cmdBall_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_3.Enabled = False
		Me._cmdBall_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_3, CType(3, Short))
		Me._cmdBall_3.Location = New System.Drawing.Point(68, 16)
		Me._cmdBall_3.Name = "_cmdBall_3"
		Me._cmdBall_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_3.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_3.TabIndex = 71
		Me._cmdBall_3.Text = "03"
		Me._cmdBall_3.UseCompatibleTextRendering = True
		Me._cmdBall_3.UseVisualStyleBackColor = False
		'
		'_cmdBall_2
		'
		Me._cmdBall_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_2.Enabled = False
		Me._cmdBall_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_2, CType(2, Short))
		Me._cmdBall_2.Location = New System.Drawing.Point(38, 16)
		Me._cmdBall_2.Name = "_cmdBall_2"
		Me._cmdBall_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_2.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_2.TabIndex = 70
		Me._cmdBall_2.Text = "02"
		Me._cmdBall_2.UseCompatibleTextRendering = True
		Me._cmdBall_2.UseVisualStyleBackColor = False
		'
		'_cmdBall_1
		'
		Me._cmdBall_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdBall_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdBall_1.Enabled = False
		Me._cmdBall_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBall.SetIndex(Me._cmdBall_1, CType(1, Short))
		Me._cmdBall_1.Location = New System.Drawing.Point(8, 16)
		Me._cmdBall_1.Name = "_cmdBall_1"
		Me._cmdBall_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdBall_1.Size = New System.Drawing.Size(25, 25)
		Me._cmdBall_1.TabIndex = 69
		Me._cmdBall_1.Text = "01"
		Me._cmdBall_1.UseCompatibleTextRendering = True
		Me._cmdBall_1.UseVisualStyleBackColor = False
		'
		'_Combo1_0
		'
		Me._Combo1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_0, CType(0, Short))
		Me._Combo1_0.Location = New System.Drawing.Point(27, 50)
		Me._Combo1_0.Name = "_Combo1_0"
		Me._Combo1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_0.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_0.TabIndex = 57
		'
		'_Combo1_1
		'
		Me._Combo1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_1, CType(1, Short))
		Me._Combo1_1.Location = New System.Drawing.Point(99, 50)
		Me._Combo1_1.Name = "_Combo1_1"
		Me._Combo1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_1.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_1.TabIndex = 56
		'
		'_Combo1_2
		'
		Me._Combo1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_2, CType(2, Short))
		Me._Combo1_2.Location = New System.Drawing.Point(171, 50)
		Me._Combo1_2.Name = "_Combo1_2"
		Me._Combo1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_2.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_2.TabIndex = 55
		'
		'_Combo1_3
		'
		Me._Combo1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_3, CType(3, Short))
		Me._Combo1_3.Location = New System.Drawing.Point(243, 50)
		Me._Combo1_3.Name = "_Combo1_3"
		Me._Combo1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_3.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_3.TabIndex = 54
		'
		'_Combo1_4
		'
		Me._Combo1_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_4, CType(4, Short))
		Me._Combo1_4.Location = New System.Drawing.Point(315, 50)
		Me._Combo1_4.Name = "_Combo1_4"
		Me._Combo1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_4.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_4.TabIndex = 53
		'
		'_Combo1_5
		'
		Me._Combo1_5.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_5, CType(5, Short))
		Me._Combo1_5.Location = New System.Drawing.Point(387, 50)
		Me._Combo1_5.Name = "_Combo1_5"
		Me._Combo1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_5.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_5.TabIndex = 52
		'
		'_Combo1_6
		'
		Me._Combo1_6.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_6, CType(6, Short))
		Me._Combo1_6.Location = New System.Drawing.Point(459, 50)
		Me._Combo1_6.Name = "_Combo1_6"
		Me._Combo1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_6.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_6.TabIndex = 51
		'
		'_Combo1_7
		'
		Me._Combo1_7.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_7, CType(7, Short))
		Me._Combo1_7.Location = New System.Drawing.Point(531, 50)
		Me._Combo1_7.Name = "_Combo1_7"
		Me._Combo1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_7.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_7.TabIndex = 50
		'
		'_Combo1_8
		'
		Me._Combo1_8.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_8, CType(8, Short))
		Me._Combo1_8.Location = New System.Drawing.Point(603, 50)
		Me._Combo1_8.Name = "_Combo1_8"
		Me._Combo1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_8.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_8.TabIndex = 49
		'
		'_Combo1_9
		'
		Me._Combo1_9.BackColor = System.Drawing.SystemColors.Window
		Me._Combo1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo1_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.SetIndex(Me._Combo1_9, CType(9, Short))
		Me._Combo1_9.Location = New System.Drawing.Point(675, 50)
		Me._Combo1_9.Name = "_Combo1_9"
		Me._Combo1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo1_9.Size = New System.Drawing.Size(41, 21)
		Me._Combo1_9.TabIndex = 48
		'
		'_Combo2_9
		'
		Me._Combo2_9.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_9, CType(9, Short))
		Me._Combo2_9.Location = New System.Drawing.Point(675, 314)
		Me._Combo2_9.Name = "_Combo2_9"
		Me._Combo2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_9.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_9.TabIndex = 46
		'
		'_Combo2_8
		'
		Me._Combo2_8.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_8, CType(8, Short))
		Me._Combo2_8.Location = New System.Drawing.Point(603, 314)
		Me._Combo2_8.Name = "_Combo2_8"
		Me._Combo2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_8.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_8.TabIndex = 44
		'
		'_Combo2_7
		'
		Me._Combo2_7.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_7, CType(7, Short))
		Me._Combo2_7.Location = New System.Drawing.Point(531, 314)
		Me._Combo2_7.Name = "_Combo2_7"
		Me._Combo2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_7.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_7.TabIndex = 42
		'
		'_Combo2_6
		'
		Me._Combo2_6.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_6, CType(6, Short))
		Me._Combo2_6.Location = New System.Drawing.Point(459, 314)
		Me._Combo2_6.Name = "_Combo2_6"
		Me._Combo2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_6.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_6.TabIndex = 40
		'
		'_Combo2_5
		'
		Me._Combo2_5.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_5, CType(5, Short))
		Me._Combo2_5.Location = New System.Drawing.Point(387, 314)
		Me._Combo2_5.Name = "_Combo2_5"
		Me._Combo2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_5.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_5.TabIndex = 38
		'
		'_Combo2_4
		'
		Me._Combo2_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_4, CType(4, Short))
		Me._Combo2_4.Location = New System.Drawing.Point(315, 314)
		Me._Combo2_4.Name = "_Combo2_4"
		Me._Combo2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_4.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_4.TabIndex = 36
		'
		'_Combo2_3
		'
		Me._Combo2_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_3, CType(3, Short))
		Me._Combo2_3.Location = New System.Drawing.Point(243, 314)
		Me._Combo2_3.Name = "_Combo2_3"
		Me._Combo2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_3.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_3.TabIndex = 34
		'
		'_Combo2_2
		'
		Me._Combo2_2.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_2, CType(2, Short))
		Me._Combo2_2.Location = New System.Drawing.Point(171, 314)
		Me._Combo2_2.Name = "_Combo2_2"
		Me._Combo2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_2.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_2.TabIndex = 32
		'
		'_Combo2_1
		'
		Me._Combo2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_1, CType(1, Short))
		Me._Combo2_1.Location = New System.Drawing.Point(99, 314)
		Me._Combo2_1.Name = "_Combo2_1"
		Me._Combo2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_1.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_1.TabIndex = 30
		'
		'_Combo2_0
		'
		Me._Combo2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_0, CType(0, Short))
		Me._Combo2_0.Location = New System.Drawing.Point(27, 314)
		Me._Combo2_0.Name = "_Combo2_0"
		Me._Combo2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_0.Size = New System.Drawing.Size(41, 21)
		Me._Combo2_0.TabIndex = 28
		'
		'_Option1_9
		'
		Me._Option1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_9, CType(9, Short))
		Me._Option1_9.Location = New System.Drawing.Point(683, 74)
		Me._Option1_9.Name = "_Option1_9"
		Me._Option1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_9.Size = New System.Drawing.Size(41, 17)
		Me._Option1_9.TabIndex = 18
		Me._Option1_9.TabStop = True
		Me._Option1_9.Text = "10"
		Me._Option1_9.UseCompatibleTextRendering = True
		Me._Option1_9.UseVisualStyleBackColor = False
		'
		'_Option1_8
		'
		Me._Option1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_8, CType(8, Short))
		Me._Option1_8.Location = New System.Drawing.Point(611, 74)
		Me._Option1_8.Name = "_Option1_8"
		Me._Option1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_8.Size = New System.Drawing.Size(41, 17)
		Me._Option1_8.TabIndex = 16
		Me._Option1_8.TabStop = True
		Me._Option1_8.Text = "9"
		Me._Option1_8.UseCompatibleTextRendering = True
		Me._Option1_8.UseVisualStyleBackColor = False
		'
		'_Option1_7
		'
		Me._Option1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_7, CType(7, Short))
		Me._Option1_7.Location = New System.Drawing.Point(539, 74)
		Me._Option1_7.Name = "_Option1_7"
		Me._Option1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_7.Size = New System.Drawing.Size(41, 17)
		Me._Option1_7.TabIndex = 14
		Me._Option1_7.TabStop = True
		Me._Option1_7.Text = "8"
		Me._Option1_7.UseCompatibleTextRendering = True
		Me._Option1_7.UseVisualStyleBackColor = False
		'
		'_Option1_6
		'
		Me._Option1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_6, CType(6, Short))
		Me._Option1_6.Location = New System.Drawing.Point(467, 74)
		Me._Option1_6.Name = "_Option1_6"
		Me._Option1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_6.Size = New System.Drawing.Size(41, 17)
		Me._Option1_6.TabIndex = 12
		Me._Option1_6.TabStop = True
		Me._Option1_6.Text = "7"
		Me._Option1_6.UseCompatibleTextRendering = True
		Me._Option1_6.UseVisualStyleBackColor = False
		'
		'_Option1_5
		'
		Me._Option1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_5, CType(5, Short))
		Me._Option1_5.Location = New System.Drawing.Point(395, 74)
		Me._Option1_5.Name = "_Option1_5"
		Me._Option1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_5.Size = New System.Drawing.Size(41, 17)
		Me._Option1_5.TabIndex = 10
		Me._Option1_5.TabStop = True
		Me._Option1_5.Text = "6"
		Me._Option1_5.UseCompatibleTextRendering = True
		Me._Option1_5.UseVisualStyleBackColor = False
		'
		'_Option1_4
		'
		Me._Option1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_4, CType(4, Short))
		Me._Option1_4.Location = New System.Drawing.Point(323, 74)
		Me._Option1_4.Name = "_Option1_4"
		Me._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_4.Size = New System.Drawing.Size(41, 17)
		Me._Option1_4.TabIndex = 8
		Me._Option1_4.TabStop = True
		Me._Option1_4.Text = "5"
		Me._Option1_4.UseCompatibleTextRendering = True
		Me._Option1_4.UseVisualStyleBackColor = False
		'
		'_Option1_3
		'
		Me._Option1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_3, CType(3, Short))
		Me._Option1_3.Location = New System.Drawing.Point(251, 74)
		Me._Option1_3.Name = "_Option1_3"
		Me._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_3.Size = New System.Drawing.Size(41, 17)
		Me._Option1_3.TabIndex = 6
		Me._Option1_3.TabStop = True
		Me._Option1_3.Text = "4"
		Me._Option1_3.UseCompatibleTextRendering = True
		Me._Option1_3.UseVisualStyleBackColor = False
		'
		'_Option1_2
		'
		Me._Option1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
		Me._Option1_2.Location = New System.Drawing.Point(179, 74)
		Me._Option1_2.Name = "_Option1_2"
		Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_2.Size = New System.Drawing.Size(41, 17)
		Me._Option1_2.TabIndex = 4
		Me._Option1_2.TabStop = True
		Me._Option1_2.Text = "3"
		Me._Option1_2.UseCompatibleTextRendering = True
		Me._Option1_2.UseVisualStyleBackColor = False
		'
		'_Option1_1
		'
		Me._Option1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
		Me._Option1_1.Location = New System.Drawing.Point(107, 74)
		Me._Option1_1.Name = "_Option1_1"
		Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_1.Size = New System.Drawing.Size(41, 17)
		Me._Option1_1.TabIndex = 2
		Me._Option1_1.TabStop = True
		Me._Option1_1.Text = "2"
		Me._Option1_1.UseCompatibleTextRendering = True
		Me._Option1_1.UseVisualStyleBackColor = False
		'
		'_Option1_0
		'
		Me._Option1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
		Me._Option1_0.Location = New System.Drawing.Point(35, 74)
		Me._Option1_0.Name = "_Option1_0"
		Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_0.Size = New System.Drawing.Size(41, 17)
		Me._Option1_0.TabIndex = 0
		Me._Option1_0.TabStop = True
		Me._Option1_0.Text = "1"
		Me._Option1_0.UseCompatibleTextRendering = True
		Me._Option1_0.UseVisualStyleBackColor = False
		'
		'Shape1
		'
		Me.Shape1.BackColor = System.Drawing.Color.Transparent
		Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape1.Location = New System.Drawing.Point(11, 30)
		Me.Shape1.Name = "Shape1"
		Me.Shape1.Size = New System.Drawing.Size(73, 329)
		Me.Shape1.TabIndex = 152
		'
		'_Label2_0
		'
		Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
		Me._Label2_0.Location = New System.Drawing.Point(27, 34)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(41, 17)
		Me._Label2_0.TabIndex = 67
		Me._Label2_0.Text = "En Az"
		Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_0.UseCompatibleTextRendering = True
		'
		'_Label2_2
		'
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
		Me._Label2_2.Location = New System.Drawing.Point(99, 34)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(41, 17)
		Me._Label2_2.TabIndex = 66
		Me._Label2_2.Text = "En Az"
		Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_2.UseCompatibleTextRendering = True
		'
		'_Label2_4
		'
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(171, 34)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(41, 17)
		Me._Label2_4.TabIndex = 65
		Me._Label2_4.Text = "En Az"
		Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_4.UseCompatibleTextRendering = True
		'
		'_Label2_6
		'
		Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
		Me._Label2_6.Location = New System.Drawing.Point(243, 34)
		Me._Label2_6.Name = "_Label2_6"
		Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_6.Size = New System.Drawing.Size(41, 17)
		Me._Label2_6.TabIndex = 64
		Me._Label2_6.Text = "En Az"
		Me._Label2_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_6.UseCompatibleTextRendering = True
		'
		'_Label2_8
		'
		Me._Label2_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_8, CType(8, Short))
		Me._Label2_8.Location = New System.Drawing.Point(315, 34)
		Me._Label2_8.Name = "_Label2_8"
		Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_8.Size = New System.Drawing.Size(41, 17)
		Me._Label2_8.TabIndex = 63
		Me._Label2_8.Text = "En Az"
		Me._Label2_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_8.UseCompatibleTextRendering = True
		'
		'_Label2_10
		'
		Me._Label2_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_10, CType(10, Short))
		Me._Label2_10.Location = New System.Drawing.Point(387, 34)
		Me._Label2_10.Name = "_Label2_10"
		Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_10.Size = New System.Drawing.Size(41, 17)
		Me._Label2_10.TabIndex = 62
		Me._Label2_10.Text = "En Az"
		Me._Label2_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_10.UseCompatibleTextRendering = True
		'
		'_Label2_12
		'
		Me._Label2_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_12, CType(12, Short))
		Me._Label2_12.Location = New System.Drawing.Point(459, 34)
		Me._Label2_12.Name = "_Label2_12"
		Me._Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_12.Size = New System.Drawing.Size(41, 17)
		Me._Label2_12.TabIndex = 61
		Me._Label2_12.Text = "En Az"
		Me._Label2_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_12.UseCompatibleTextRendering = True
		'
		'_Label2_14
		'
		Me._Label2_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_14, CType(14, Short))
		Me._Label2_14.Location = New System.Drawing.Point(531, 34)
		Me._Label2_14.Name = "_Label2_14"
		Me._Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_14.Size = New System.Drawing.Size(41, 17)
		Me._Label2_14.TabIndex = 60
		Me._Label2_14.Text = "En Az"
		Me._Label2_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_14.UseCompatibleTextRendering = True
		'
		'_Label2_16
		'
		Me._Label2_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_16, CType(16, Short))
		Me._Label2_16.Location = New System.Drawing.Point(603, 34)
		Me._Label2_16.Name = "_Label2_16"
		Me._Label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_16.Size = New System.Drawing.Size(41, 17)
		Me._Label2_16.TabIndex = 59
		Me._Label2_16.Text = "En Az"
		Me._Label2_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_16.UseCompatibleTextRendering = True
		'
		'_Label2_18
		'
		Me._Label2_18.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_18, CType(18, Short))
		Me._Label2_18.Location = New System.Drawing.Point(675, 34)
		Me._Label2_18.Name = "_Label2_18"
		Me._Label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_18.Size = New System.Drawing.Size(41, 17)
		Me._Label2_18.TabIndex = 58
		Me._Label2_18.Text = "En Az"
		Me._Label2_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_18.UseCompatibleTextRendering = True
		'
		'_Label2_19
		'
		Me._Label2_19.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_19, CType(19, Short))
		Me._Label2_19.Location = New System.Drawing.Point(675, 338)
		Me._Label2_19.Name = "_Label2_19"
		Me._Label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_19.Size = New System.Drawing.Size(41, 17)
		Me._Label2_19.TabIndex = 47
		Me._Label2_19.Text = "En Çok"
		Me._Label2_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_19.UseCompatibleTextRendering = True
		'
		'_Label2_17
		'
		Me._Label2_17.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_17, CType(17, Short))
		Me._Label2_17.Location = New System.Drawing.Point(603, 338)
		Me._Label2_17.Name = "_Label2_17"
		Me._Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_17.Size = New System.Drawing.Size(41, 17)
		Me._Label2_17.TabIndex = 45
		Me._Label2_17.Text = "En Çok"
		Me._Label2_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_17.UseCompatibleTextRendering = True
		'
		'_Label2_15
		'
		Me._Label2_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_15, CType(15, Short))
		Me._Label2_15.Location = New System.Drawing.Point(531, 338)
		Me._Label2_15.Name = "_Label2_15"
		Me._Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_15.Size = New System.Drawing.Size(41, 17)
		Me._Label2_15.TabIndex = 43
		Me._Label2_15.Text = "En Çok"
		Me._Label2_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_15.UseCompatibleTextRendering = True
		'
		'_Label2_13
		'
		Me._Label2_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_13, CType(13, Short))
		Me._Label2_13.Location = New System.Drawing.Point(459, 338)
		Me._Label2_13.Name = "_Label2_13"
		Me._Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_13.Size = New System.Drawing.Size(41, 17)
		Me._Label2_13.TabIndex = 41
		Me._Label2_13.Text = "En Çok"
		Me._Label2_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_13.UseCompatibleTextRendering = True
		'
		'_Label2_11
		'
		Me._Label2_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_11, CType(11, Short))
		Me._Label2_11.Location = New System.Drawing.Point(387, 338)
		Me._Label2_11.Name = "_Label2_11"
		Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_11.Size = New System.Drawing.Size(41, 17)
		Me._Label2_11.TabIndex = 39
		Me._Label2_11.Text = "En Çok"
		Me._Label2_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_11.UseCompatibleTextRendering = True
		'
		'_Label2_9
		'
		Me._Label2_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_9, CType(9, Short))
		Me._Label2_9.Location = New System.Drawing.Point(315, 338)
		Me._Label2_9.Name = "_Label2_9"
		Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_9.Size = New System.Drawing.Size(41, 17)
		Me._Label2_9.TabIndex = 37
		Me._Label2_9.Text = "En Çok"
		Me._Label2_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_9.UseCompatibleTextRendering = True
		'
		'_Label2_7
		'
		Me._Label2_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
		Me._Label2_7.Location = New System.Drawing.Point(243, 338)
		Me._Label2_7.Name = "_Label2_7"
		Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_7.Size = New System.Drawing.Size(41, 17)
		Me._Label2_7.TabIndex = 35
		Me._Label2_7.Text = "En Çok"
		Me._Label2_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_7.UseCompatibleTextRendering = True
		'
		'_Label2_5
		'
		Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
		Me._Label2_5.Location = New System.Drawing.Point(171, 338)
		Me._Label2_5.Name = "_Label2_5"
		Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_5.Size = New System.Drawing.Size(41, 17)
		Me._Label2_5.TabIndex = 33
		Me._Label2_5.Text = "En Çok"
		Me._Label2_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_5.UseCompatibleTextRendering = True
		'
		'_Label2_3
		'
		Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
		Me._Label2_3.Location = New System.Drawing.Point(99, 338)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(41, 17)
		Me._Label2_3.TabIndex = 31
		Me._Label2_3.Text = "En Çok"
		Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_3.UseCompatibleTextRendering = True
		'
		'_Label2_1
		'
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
		Me._Label2_1.Location = New System.Drawing.Point(27, 338)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(41, 17)
		Me._Label2_1.TabIndex = 29
		Me._Label2_1.Text = "En Çok"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_1.UseCompatibleTextRendering = True
		'
		'_lblWindow_9
		'
		Me._lblWindow_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_9, CType(9, Short))
		Me._lblWindow_9.Location = New System.Drawing.Point(667, 98)
		Me._lblWindow_9.Name = "_lblWindow_9"
		Me._lblWindow_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_9.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_9.TabIndex = 19
		Me._lblWindow_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_8
		'
		Me._lblWindow_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_8, CType(8, Short))
		Me._lblWindow_8.Location = New System.Drawing.Point(595, 98)
		Me._lblWindow_8.Name = "_lblWindow_8"
		Me._lblWindow_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_8.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_8.TabIndex = 17
		Me._lblWindow_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_7
		'
		Me._lblWindow_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_7, CType(7, Short))
		Me._lblWindow_7.Location = New System.Drawing.Point(523, 98)
		Me._lblWindow_7.Name = "_lblWindow_7"
		Me._lblWindow_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_7.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_7.TabIndex = 15
		Me._lblWindow_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_6
		'
		Me._lblWindow_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_6, CType(6, Short))
		Me._lblWindow_6.Location = New System.Drawing.Point(451, 98)
		Me._lblWindow_6.Name = "_lblWindow_6"
		Me._lblWindow_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_6.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_6.TabIndex = 13
		Me._lblWindow_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_5
		'
		Me._lblWindow_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_5, CType(5, Short))
		Me._lblWindow_5.Location = New System.Drawing.Point(379, 98)
		Me._lblWindow_5.Name = "_lblWindow_5"
		Me._lblWindow_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_5.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_5.TabIndex = 11
		Me._lblWindow_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_4
		'
		Me._lblWindow_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_4, CType(4, Short))
		Me._lblWindow_4.Location = New System.Drawing.Point(307, 98)
		Me._lblWindow_4.Name = "_lblWindow_4"
		Me._lblWindow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_4.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_4.TabIndex = 9
		Me._lblWindow_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_3
		'
		Me._lblWindow_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_3, CType(3, Short))
		Me._lblWindow_3.Location = New System.Drawing.Point(235, 98)
		Me._lblWindow_3.Name = "_lblWindow_3"
		Me._lblWindow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_3.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_3.TabIndex = 7
		Me._lblWindow_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_2
		'
		Me._lblWindow_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_2, CType(2, Short))
		Me._lblWindow_2.Location = New System.Drawing.Point(163, 98)
		Me._lblWindow_2.Name = "_lblWindow_2"
		Me._lblWindow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_2.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_2.TabIndex = 5
		Me._lblWindow_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_1
		'
		Me._lblWindow_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_1, CType(1, Short))
		Me._lblWindow_1.Location = New System.Drawing.Point(91, 98)
		Me._lblWindow_1.Name = "_lblWindow_1"
		Me._lblWindow_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_1.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_1.TabIndex = 3
		Me._lblWindow_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblWindow_0
		'
		Me._lblWindow_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblWindow_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblWindow_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblWindow_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWindow.SetIndex(Me._lblWindow_0, CType(0, Short))
		Me._lblWindow_0.Location = New System.Drawing.Point(19, 98)
		Me._lblWindow_0.Name = "_lblWindow_0"
		Me._lblWindow_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblWindow_0.Size = New System.Drawing.Size(57, 201)
		Me._lblWindow_0.TabIndex = 1
		Me._lblWindow_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCFGFile, Me.mnuDraw, Me.mnuCombinate, Me.mnuHelp})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(744, 24)
		Me.MainMenu1.TabIndex = 153
		'
		'mnuCFGFile
		'
		Me.mnuCFGFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCFGLoad, Me.mnuCFGSave, Me.mnuLine, Me.mnuExit})
		Me.mnuCFGFile.Name = "mnuCFGFile"
		Me.mnuCFGFile.Size = New System.Drawing.Size(49, 20)
		Me.mnuCFGFile.Text = "Dosya"
		'
		'mnuCFGLoad
		'
		Me.mnuCFGLoad.Name = "mnuCFGLoad"
		Me.mnuCFGLoad.Size = New System.Drawing.Size(179, 22)
		Me.mnuCFGLoad.Text = "Guruplamayı Yükle"
		'
		'mnuCFGSave
		'
		Me.mnuCFGSave.Name = "mnuCFGSave"
		Me.mnuCFGSave.Size = New System.Drawing.Size(179, 22)
		Me.mnuCFGSave.Text = "Guruplamayı Kayıtla"
		'
		'mnuLine
		'
		Me.mnuLine.Name = "mnuLine"
		Me.mnuLine.Size = New System.Drawing.Size(176, 6)
		'
		'mnuExit
		'
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.Size = New System.Drawing.Size(179, 22)
		Me.mnuExit.Text = "Kapat"
		'
		'mnuDraw
		'
		Me.mnuDraw.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewDraw, Me.mnuDrawSaveRnd})
		Me.mnuDraw.Name = "mnuDraw"
		Me.mnuDraw.Size = New System.Drawing.Size(45, 20)
		Me.mnuDraw.Text = "Kolon"
		'
		'mnuNewDraw
		'
		Me.mnuNewDraw.Name = "mnuNewDraw"
		Me.mnuNewDraw.Size = New System.Drawing.Size(249, 22)
		Me.mnuNewDraw.Text = "Yeni Kolon"
		'
		'mnuDrawSaveRnd
		'
		Me.mnuDrawSaveRnd.Name = "mnuDrawSaveRnd"
		Me.mnuDrawSaveRnd.Size = New System.Drawing.Size(249, 22)
		Me.mnuDrawSaveRnd.Text = "Kolonu Kombinasyon Listesine Ekle"
		'
		'mnuCombinate
		'
		Me.mnuCombinate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewLst, Me.mnuModifyLst, Me.mnuShowLst})
		Me.mnuCombinate.Name = "mnuCombinate"
		Me.mnuCombinate.Size = New System.Drawing.Size(73, 20)
		Me.mnuCombinate.Text = "Kombinatör"
		'
		'mnuNewLst
		'
		Me.mnuNewLst.Name = "mnuNewLst"
		Me.mnuNewLst.Size = New System.Drawing.Size(262, 22)
		Me.mnuNewLst.Text = "Yeni Kombinasyon Listesi Yap"
		'
		'mnuModifyLst
		'
		Me.mnuModifyLst.Name = "mnuModifyLst"
		Me.mnuModifyLst.Size = New System.Drawing.Size(262, 22)
		Me.mnuModifyLst.Text = "Mevcut Listeyi Guruplamaya Göre Ele"
		'
		'mnuShowLst
		'
		Me.mnuShowLst.Name = "mnuShowLst"
		Me.mnuShowLst.Size = New System.Drawing.Size(262, 22)
		Me.mnuShowLst.Text = "Kombinasyon Listesini Göster"
		'
		'mnuHelp
		'
		Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFKeys, Me.mnuAGAbout})
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(51, 20)
		Me.mnuHelp.Text = "Yardım"
		'
		'mnuFKeys
		'
		Me.mnuFKeys.Name = "mnuFKeys"
		Me.mnuFKeys.Size = New System.Drawing.Size(167, 22)
		Me.mnuFKeys.Text = "Fonksiyon Tuşları"
		'
		'mnuAGAbout
		'
		Me.mnuAGAbout.Name = "mnuAGAbout"
		Me.mnuAGAbout.Size = New System.Drawing.Size(167, 22)
		Me.mnuAGAbout.Text = "Keyfi Guruplama"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(0, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(752, 1)
		Me.Label1.TabIndex = 154
		'
		'frmArbitGrp
		'
		Me.AcceptButton = Me.cmdDraw
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.cmdClose
		Me.ClientSize = New System.Drawing.Size(744, 555)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.chkSort)
		Me.Controls.Add(Me.frameDraw)
		Me.Controls.Add(Me.cmdHelp)
		Me.Controls.Add(Me.cmdList)
		Me.Controls.Add(Me.cmdSave)
		Me.Controls.Add(Me.cmdLoad)
		Me.Controls.Add(Me.cmdCombinate)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me._Combo1_0)
		Me.Controls.Add(Me._Combo1_1)
		Me.Controls.Add(Me._Combo1_2)
		Me.Controls.Add(Me._Combo1_3)
		Me.Controls.Add(Me._Combo1_4)
		Me.Controls.Add(Me._Combo1_5)
		Me.Controls.Add(Me._Combo1_6)
		Me.Controls.Add(Me._Combo1_7)
		Me.Controls.Add(Me._Combo1_8)
		Me.Controls.Add(Me._Combo1_9)
		Me.Controls.Add(Me._Combo2_9)
		Me.Controls.Add(Me._Combo2_8)
		Me.Controls.Add(Me._Combo2_7)
		Me.Controls.Add(Me._Combo2_6)
		Me.Controls.Add(Me._Combo2_5)
		Me.Controls.Add(Me._Combo2_4)
		Me.Controls.Add(Me._Combo2_3)
		Me.Controls.Add(Me._Combo2_2)
		Me.Controls.Add(Me._Combo2_1)
		Me.Controls.Add(Me._Combo2_0)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.cmdClear)
		Me.Controls.Add(Me.cmdDraw)
		Me.Controls.Add(Me._Option1_9)
		Me.Controls.Add(Me._Option1_8)
		Me.Controls.Add(Me._Option1_7)
		Me.Controls.Add(Me._Option1_6)
		Me.Controls.Add(Me._Option1_5)
		Me.Controls.Add(Me._Option1_4)
		Me.Controls.Add(Me._Option1_3)
		Me.Controls.Add(Me._Option1_2)
		Me.Controls.Add(Me._Option1_1)
		Me.Controls.Add(Me._Option1_0)
		Me.Controls.Add(Me._Label2_0)
		Me.Controls.Add(Me._Label2_2)
		Me.Controls.Add(Me._Label2_4)
		Me.Controls.Add(Me._Label2_6)
		Me.Controls.Add(Me._Label2_8)
		Me.Controls.Add(Me._Label2_10)
		Me.Controls.Add(Me._Label2_12)
		Me.Controls.Add(Me._Label2_14)
		Me.Controls.Add(Me._Label2_16)
		Me.Controls.Add(Me._Label2_18)
		Me.Controls.Add(Me._Label2_19)
		Me.Controls.Add(Me._Label2_17)
		Me.Controls.Add(Me._Label2_15)
		Me.Controls.Add(Me._Label2_13)
		Me.Controls.Add(Me._Label2_11)
		Me.Controls.Add(Me._Label2_9)
		Me.Controls.Add(Me._Label2_7)
		Me.Controls.Add(Me._Label2_5)
		Me.Controls.Add(Me._Label2_3)
		Me.Controls.Add(Me._Label2_1)
		Me.Controls.Add(Me._lblWindow_9)
		Me.Controls.Add(Me._lblWindow_8)
		Me.Controls.Add(Me._lblWindow_7)
		Me.Controls.Add(Me._lblWindow_6)
		Me.Controls.Add(Me._lblWindow_5)
		Me.Controls.Add(Me._lblWindow_4)
		Me.Controls.Add(Me._lblWindow_3)
		Me.Controls.Add(Me._lblWindow_2)
		Me.Controls.Add(Me._lblWindow_1)
		Me.Controls.Add(Me._lblWindow_0)
		Me.Controls.Add(Me.MainMenu1)
		Me.Controls.Add(Me.Shape1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(3, 41)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmArbitGrp"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = " ON NUMARA Uyarlama 3.0  [ KEYFİ GURUPLAMA ]"
		frameDraw.ResumeLayout(False)
		Frame1.ResumeLayout(False)
		CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmdBall, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblWindow, System.ComponentModel.ISupportInitialize).EndInit()
		MainMenu1.ResumeLayout(False)
		MainMenu1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
