Option Strict Off
Option Explicit On

''' <summary>
''' Shows a help dialog that fills a label with the program's function-key list when it loads,
''' beeping as it opens. Clicking Command1, double-clicking the form or pressing Escape closes it.
''' F10 shows an information message box and leaves the form open.
''' </summary>
Friend Class frmHelp
	Inherits System.Windows.Forms.Form
	
	Dim Kayma As Short
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
	
	Private Sub frmHelp_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.DoubleClick
		Me.Close()
	End Sub
	
	''' <summary>
	''' KeyPreview is on, so these keys reach the form even while the OK button has focus.
	''' </summary>
	Private Sub frmHelp_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		' KeyCode leaves out modifier bits, so Shift+F10 still matches F10 below. Option Strict
		' Off lets the Keys value narrow to Short without a cast.
		Dim KeyCode As Short = eventArgs.KeyCode
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Escape
				Me.Close()
			' The message box is modal and does not close the help form afterwards.
			Case System.Windows.Forms.Keys.F10
				MsgBox("Uyarlama 3.0 DERLEME: 2006.11.6" & Chr(13) & Chr(13) & "deniz@dkaya.example", MsgBoxStyle.OkOnly, "ON NUMARA Uyarlama 3.0 RANDOMİZER")
		End Select
	End Sub
	
	Private Sub frmHelp_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Beep()
        ' Each Chr(13) & Chr(10) pair starts a new line in the label.
        Label5.Text = "FONKSİYON TUŞLARI : " & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "F1=  Yeni Kolon" & Chr(13) & Chr(10) & "F2=  Torba (Kolonlarda yer alacak toplar)" & Chr(13) & Chr(10) & "F3=  Banko Toplar (Her kolonda yer alacak toplar)" & Chr(13) & Chr(10) & "F4=  Keyfi Guruplama Penceresini Aç" & Chr(13) & Chr(10) & "F5=  Sırala (Numara sırası)" & Chr(13) & Chr(10) & "F6=  Kolonu Kombinasyon Listesine Ekle" & Chr(13) & Chr(10) & "F9=  Kombinasyon Listesini Göster" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "F10= Bilgi" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "ESC= Çıkış/Kapat"
    End Sub
End Class
