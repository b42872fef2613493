<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComLst
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Form Windows Form Denetleyicisi Tarafından is gerekli
    Private components As System.ComponentModel.IContainer

	Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mnuDosya As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEleme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuYardim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTxtYap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeperatorLine As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÇıkışESCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDelPositive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDelNegative As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDelSimilar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDelDuplications As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFkeys As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAboutClist As System.Windows.Forms.ToolStripMenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComLst))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuDosya = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTxtYap = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteOne = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSeperatorLine = New System.Windows.Forms.ToolStripSeparator()
        Me.ÇıkışESCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEleme = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelPositive = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelNegative = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelSimilar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelDuplications = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuYardim = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFkeys = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAboutClist = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(385, 373)
        Me.Label1.TabIndex = 0
        Me.Label1.UseCompatibleTextRendering = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDosya, Me.mnuEleme, Me.mnuYardim})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(382, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuDosya
        '
        Me.mnuDosya.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTxtYap, Me.mnuPrint, Me.mnuDeleteOne, Me.mnuDeleteList, Me.mnuSeperatorLine, Me.ÇıkışESCToolStripMenuItem})
        Me.mnuDosya.Name = "mnuDosya"
        Me.mnuDosya.Size = New System.Drawing.Size(49, 20)
        Me.mnuDosya.Text = "Dosya"
        '
        'mnuTxtYap
        '
        Me.mnuTxtYap.Name = "mnuTxtYap"
        Me.mnuTxtYap.Size = New System.Drawing.Size(271, 22)
        Me.mnuTxtYap.Text = "ONNUMARA.TXT dosyasına yazdır (F1)"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(271, 22)
        Me.mnuPrint.Text = "Yazıcıya gönder (F2)"
        '
        'mnuDeleteOne
        '
        Me.mnuDeleteOne.Name = "mnuDeleteOne"
        Me.mnuDeleteOne.Size = New System.Drawing.Size(271, 22)
        Me.mnuDeleteOne.Text = "Bir kolon sil (F3)"
        '
        'mnuDeleteList
        '
        Me.mnuDeleteList.Name = "mnuDeleteList"
        Me.mnuDeleteList.Size = New System.Drawing.Size(271, 22)
        Me.mnuDeleteList.Text = "Listeyi sil (F4)"
        '
        'mnuSeperatorLine
        '
        Me.mnuSeperatorLine.Name = "mnuSeperatorLine"
        Me.mnuSeperatorLine.Size = New System.Drawing.Size(268, 6)
        '
        'ÇıkışESCToolStripMenuItem
        '
        Me.ÇıkışESCToolStripMenuItem.Name = "ÇıkışESCToolStripMenuItem"
        Me.ÇıkışESCToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ÇıkışESCToolStripMenuItem.Text = "Çıkış (ESC)"
        '
        'mnuEleme
        '
        Me.mnuEleme.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDelPositive, Me.mnuDelNegative, Me.mnuDelSimilar, Me.mnuDelDuplications})
        Me.mnuEleme.Name = "mnuEleme"
        Me.mnuEleme.Size = New System.Drawing.Size(47, 20)
        Me.mnuEleme.Text = "Eleme"
        '
        'mnuDelPositive
        '
        Me.mnuDelPositive.Name = "mnuDelPositive"
        Me.mnuDelPositive.Size = New System.Drawing.Size(277, 22)
        Me.mnuDelPositive.Text = "İstenmeyen sayılar girişine göre ele (F5)"
        '
        'mnuDelNegative
        '
        Me.mnuDelNegative.Name = "mnuDelNegative"
        Me.mnuDelNegative.Size = New System.Drawing.Size(277, 22)
        Me.mnuDelNegative.Text = "İstenen sayılar girişine göre ele (F6)"
        '
        'mnuDelSimilar
        '
        Me.mnuDelSimilar.Name = "mnuDelSimilar"
        Me.mnuDelSimilar.Size = New System.Drawing.Size(277, 22)
        Me.mnuDelSimilar.Text = "Benzerlik değerlerine göre ele (F7)"
        '
        'mnuDelDuplications
        '
        Me.mnuDelDuplications.Name = "mnuDelDuplications"
        Me.mnuDelDuplications.Size = New System.Drawing.Size(277, 22)
        Me.mnuDelDuplications.Text = "Aynı olanları ele (F8)"
        '
        'mnuYardim
        '
        Me.mnuYardim.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFkeys, Me.mnuAboutClist})
        Me.mnuYardim.Name = "mnuYardim"
        Me.mnuYardim.Size = New System.Drawing.Size(51, 20)
        Me.mnuYardim.Text = "Yardım"
        '
        'mnuFkeys
        '
        Me.mnuFkeys.Name = "mnuFkeys"
        Me.mnuFkeys.Size = New System.Drawing.Size(225, 22)
        Me.mnuFkeys.Text = "Fonksiyon tuşları (F10)"
        '
        'mnuAboutClist
        '
        Me.mnuAboutClist.Name = "mnuAboutClist"
        Me.mnuAboutClist.Size = New System.Drawing.Size(225, 22)
        Me.mnuAboutClist.Text = "Kombinasyon listesi hakkında "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(0, 410)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(390, 25)
        Me.Label2.TabIndex = 2
        '
        'frmComLst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(382, 433)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmComLst"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " KOMBİNASYON LİSTESİ"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
