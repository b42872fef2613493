' Lets the user choose a range of record numbers from the random-access file ONNUMARA.LST and
' output each record's ten numbers, plus their sum, either to the text file ONNUMARA.TXT or to a
' printer, depending on the KLTDY flag. Command1_Click checks the range against the record count,
' opens the list file on the shared handle DosyaNo, and then either calls WriteCombinationList or
' starts PrintDocument1. Each PrintPage event takes one formatted line per record from
' CombinationLineStr. The print cursor (KayitNo, count, sayfa, LenPSN) lives in form fields so
' that it survives between PrintPage calls, which is why Command1_Click must set these fields
' before Print(). Command1_Click closes the list file after either kind of output.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Friend Class frmCLPrint
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' These fields are shared across handlers. KayitNo is the next record to output, count is the
    ''' current line on the page, sayfa is the page number, and LenPSN is the digit width that
    ''' record numbers are zero-padded to.
    ''' </summary>
    Dim KayitNo, PrintStartNum, PrintStopNum, SonKayit, CSUM As Short
	Dim LenPSN, Q, count, sayfa As Short
	Dim StrKayitNo As String
	''' <summary>
	''' Index 0 holds the padded sum and indexes 1 to 10 hold the padded numbers of the current
	''' record.
	''' </summary>
	Dim StrSayi(10) As String
	Dim txtDocument, CDIR As String
	
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        PrintStartNum = VB.Val(Text1.Text)
        PrintStopNum = VB.Val(Text2.Text)
		
		' Writes the parsed values back so the user sees what will be used, for example "12abc"
		' becomes 12 and empty text becomes 0.
		Text1.Text = CStr(PrintStartNum)
		Text2.Text = CStr(PrintStopNum)
		
		Beep()
		If KLTDY Then
			If MsgBox("Kombinasyon Listesi'ni ONNUMARA.TXT dosyasına yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then
				GoTo L1
			End If
		Else
			If MsgBox("Kombinasyon Listesi'ni printere bastırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then
				GoTo L1
			End If
		End If
		
        ' The record count is the file length divided by the record length, for example 600 bytes
        ' with 60-byte records gives 10.
        SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
		
		' An invalid start only shows a message and falls through to L1, before any file is
		' opened.
		If PrintStartNum < 1 Or PrintStartNum > SonKayit Then
			VB.Beep()
			MsgBox("Başlangıç numarası GEÇERSİZ !", MsgBoxStyle.Exclamation, "! HATA !")
		Else
			If PrintStopNum < PrintStartNum Or PrintStopNum > SonKayit Then
				VB.Beep()
				MsgBox("Bitiş Numarası GEÇERSİZ !", MsgBoxStyle.Exclamation, "! HATA !")
				' An invalid stop returns focus to the stop box and leaves before the file is
				' opened.
				Text2.Focus()
				Exit Sub
			End If
			
			CDIR = CurDir()
			DosyaNo = FreeFile()
			FileOpen(DosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
			
			If KLTDY Then
				WriteCombinationList()
			Else
				' This error handler is set only on the printer path. L2 reports the error, and
				' Resume Next continues with the statement after the one that failed.
				On Error GoTo L2
				Me.Text = " Yazmaya hazırlanıyor..."
				If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
					Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
				Else
					' Cancelling the dialog skips printing but still reaches L0, so the list file
					' is closed.
					GoTo L0
				End If
				Me.Text = " Yazıcıya gönderiliyor..."
				' Record numbers are padded to the width of the stop number, so a stop of 250
				' gives a width of 3.
				LenPSN = Len(CStr(PrintStopNum))
				KayitNo = PrintStartNum
				count = 0
				sayfa = 1
				' Print raises PrintPage once per page until a handler sets HasMorePages to False,
				' and it returns only after that.
				PrintDocument1.Print()
			End If
L0: 
			ChDir(CDIR)
			FileClose(DosyaNo)
			Me.Text = " ON NUMARA Uyarlama 3.0 RANDOMİZER"
		End If
L1: 
		Text1.Focus()
		Exit Sub
L2: 
		VB.Beep()
        MsgBox("Printer hazır değil !", MsgBoxStyle.OkOnly, "! HATA !")
        Resume Next
	End Sub
	
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub frmCLPrint_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
            Case System.Windows.Forms.Keys.F1
                Command1_Click(Command1, New System.EventArgs())
            Case System.Windows.Forms.Keys.F10
                Beep()
                MsgBox("F1= Yazdır/Bastır" & Chr(13) & Chr(13) & "ESC= Kapat", MsgBoxStyle.OkOnly, " FONKSİYON TUŞLARI")
        End Select
    End Sub

    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            Text2.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            Command1.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
	''' <summary>
	''' Writes the output one byte at a time at explicit 1-based file positions. ByteVal counts the
	''' bytes already written, so each new string lands at ByteVal+1 through ByteVal+its length.
	''' </summary>
	Private Sub WriteCombinationList()
		Dim PrtVL As New VB6.FixedLengthString(1)
		Dim NF As Short
		' The old file is deleted first because Binary writes overwrite in place, so a longer
		' earlier file would keep its old trailing bytes.
		If Dir("ONNUMARA.TXT") = "ONNUMARA.TXT" Then Kill("ONNUMARA.TXT")
		LenPSN = Len(CStr(PrintStopNum))
		NF = FreeFile()
		FileOpen(NF, "ONNUMARA.TXT", OpenMode.Binary, , , 1)
		txtDocument = "< ON NUMARA Uyarlama 3.0 >" & Chr(13) & Chr(10) & "Kombinasyon Listesi [ " & Now & " ]" & Chr(13) & Chr(10) & Chr(13) & Chr(10)
		Dim ByteVal, L As Integer
		ByteVal = Len(txtDocument)
		Me.Text = " Dosyaya yazılıyor..."
		For Q = 1 To Len(txtDocument)
			PrtVL.Value = Mid(txtDocument, Q, 1)
			FilePut(NF, PrtVL.Value, Q)
			Me.Text = " BYTE= " & CStr(Q)
		Next Q
		For KayitNo = PrintStartNum To PrintStopNum
			StrKayitNo = CStr(KayitNo)
			Q = LenPSN - Len(StrKayitNo)
			If Q > 0 Then
				' The limit Q is evaluated once before Q is reassigned, so the loop runs the
				' original gap count. For example, record 7 with width 3 gives a gap of 2 and the
				' result "007".
				For Q = 1 To Q
					StrKayitNo = "0" & StrKayitNo
				Next Q
			End If
			FileGet(DosyaNo, Kolon, KayitNo)
			' The sum is padded to at least three digits, so 95 becomes "095", while a four-digit
			' sum is written unchanged.
			CSUM = Kolon.Sayi(1) + Kolon.Sayi(2) + Kolon.Sayi(3) + Kolon.Sayi(4) + Kolon.Sayi(5) + Kolon.Sayi(6) + Kolon.Sayi(7) + Kolon.Sayi(8) + Kolon.Sayi(9) + Kolon.Sayi(10)
			StrSayi(0) = CStr(CSUM)
			If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" & StrSayi(0)
			StrSayi(1) = CStr(Kolon.Sayi(1))
			StrSayi(2) = CStr(Kolon.Sayi(2))
			StrSayi(3) = CStr(Kolon.Sayi(3))
			StrSayi(4) = CStr(Kolon.Sayi(4))
			StrSayi(5) = CStr(Kolon.Sayi(5))
			StrSayi(6) = CStr(Kolon.Sayi(6))
			StrSayi(7) = CStr(Kolon.Sayi(7))
			StrSayi(8) = CStr(Kolon.Sayi(8))
			StrSayi(9) = CStr(Kolon.Sayi(9))
			StrSayi(10) = CStr(Kolon.Sayi(10))
			For Q = 1 To 10
				' Single-digit numbers get a leading zero, so 5 becomes "05" and the columns line
				' up.
				If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" & StrSayi(Q)
			Next Q
			txtDocument = "Kolon " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & ", " & StrSayi(7) & ", " & StrSayi(8) & ", " & StrSayi(9) & ", " & StrSayi(10) & "  [" & StrSayi(0) & "]" & Chr(13) & Chr(10)
			
			For L = ByteVal + 1 To ByteVal + Len(txtDocument)
				PrtVL.Value = Mid(txtDocument, L - ByteVal, 1)
				FilePut(NF, PrtVL.Value, L)
			Next L
			Me.Text = " BYTE= " & CStr(L)
			ByteVal = ByteVal + Len(txtDocument)
		Next KayitNo
		
		' The footer counts the records in the inclusive range, so 5 to 9 gives 5.
		txtDocument = Chr(13) & Chr(10) & "< Toplam " & CStr(1 + PrintStopNum - PrintStartNum) & " kolon. >" & Chr(13) & Chr(10)
		For L = ByteVal + 1 To ByteVal + Len(txtDocument)
			PrtVL.Value = Mid(txtDocument, L - ByteVal, 1)
			FilePut(NF, PrtVL.Value, L)
			Me.Text = " BYTE= " & CStr(L)
		Next L
		FileClose(NF)
		Me.Text = " ON NUMARA Uyarlama 3.0 RANDOMİZER"
		
		ByteVal = FileLen("ONNUMARA.TXT")
		
		Beep()
		MsgBox(Str(ByteVal) & " byte ""ONNUMARA.TXT"" dosyasına yazıldı.", MsgBoxStyle.OkOnly, "ON NUMARA Uyarlama 3.0")
	End Sub
	
	Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		Dim YPos As Single = 0
		Dim PrintData As String
		Dim LeftMargin As Single = e.MarginBounds.Left
		Dim TopMargin As Single = e.MarginBounds.Top
		Dim linecount As Single = 0
		Dim PrintFont As New System.Drawing.Font("Microsoft Sans Serif", 11)
		linecount = e.MarginBounds.Height / PrintFont.GetHeight(e.Graphics)
		If sayfa = 1 Then
			PrintData = "< ON NUMARA Uyarlama 3.0 RANDOMİZER >"
			' Calculate the position that should be set next.
			YPos = TopMargin
			e.Graphics.DrawString(PrintData, PrintFont, System.Drawing.Brushes.Black, LeftMargin, YPos, New StringFormat)
			PrintData = "Kombinasyon Listesi [ " & System.DateTime.Now.ToShortDateString & " ]  Sayfa 1"
			' Calculate the position that should be set next.
			YPos = TopMargin + (2 * PrintFont.GetHeight(e.Graphics))
			count = 4
		Else
			PrintData = "Kombinasyon Listesi [ " & System.DateTime.Now.ToShortDateString & " ]  Sayfa " & CStr(sayfa)
			' Calculate the position that should be set next.
			YPos = TopMargin
			count = 2
		End If
		e.Graphics.DrawString(PrintData, PrintFont, System.Drawing.Brushes.Black, LeftMargin, YPos, New StringFormat)
		' countinue printing as here to the end of the page.
		Do While count < linecount
			PrintData = CombinationLineStr(KayitNo)
			' Calculate the position that should be set next.
			YPos = TopMargin + (count * PrintFont.GetHeight(e.Graphics))
			' Print the text
			e.Graphics.DrawString(PrintData, PrintFont, System.Drawing.Brushes.Black, LeftMargin, YPos, New StringFormat)
			' Next iteration
			count = count + 1
			' After the last record, one line is skipped before the total is drawn, and printing
			' ends.
			If KayitNo < PrintStopNum Then
				KayitNo = KayitNo + 1
			Else
				count = count + 1
				PrintData = "< Toplam " & CStr(1 + PrintStopNum - PrintStartNum) & " kombinasyon. >"
				YPos = TopMargin + (count * PrintFont.GetHeight(e.Graphics))
				e.Graphics.DrawString(PrintData, PrintFont, System.Drawing.Brushes.Black, LeftMargin, YPos, New StringFormat)
				e.HasMorePages = False
				PrintFont.Dispose()
				Exit Sub
			End If
		Loop 
		
		' The page filled before the range ran out, so another page is requested. KayitNo already
		' points at the next record.
		e.HasMorePages = True
		sayfa = sayfa + 1
		PrintFont.Dispose()
	End Sub
	
    ''' <summary>
    ''' Builds the printer line for record C in the same way as the file output: padded record
    ''' number, ten two-digit numbers and a sum of at least three digits, with wider spacing and no
    ''' commas. It reads through DosyaNo, so that file must already be open.
    ''' </summary>
    Private Function CombinationLineStr(ByVal C As Short) As String
        StrKayitNo = CStr(C)
        Q = LenPSN - Len(StrKayitNo)
        If Q > 0 Then
            For Q = 1 To Q
                StrKayitNo = "0" & StrKayitNo
            Next Q
        End If
        FileGet(DosyaNo, Kolon, C)
        CSUM = Kolon.Sayi(1) + Kolon.Sayi(2) + Kolon.Sayi(3) + Kolon.Sayi(4) + Kolon.Sayi(5) + Kolon.Sayi(6) + Kolon.Sayi(7) + Kolon.Sayi(8) + Kolon.Sayi(9) + Kolon.Sayi(10)
        StrSayi(0) = CStr(CSUM)
        If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" & StrSayi(0)
        StrSayi(1) = CStr(Kolon.Sayi(1))
        StrSayi(2) = CStr(Kolon.Sayi(2))
        StrSayi(3) = CStr(Kolon.Sayi(3))
        StrSayi(4) = CStr(Kolon.Sayi(4))
        StrSayi(5) = CStr(Kolon.Sayi(5))
        StrSayi(6) = CStr(Kolon.Sayi(6))
        StrSayi(7) = CStr(Kolon.Sayi(7))
        StrSayi(8) = CStr(Kolon.Sayi(8))
        StrSayi(9) = CStr(Kolon.Sayi(9))
        StrSayi(10) = CStr(Kolon.Sayi(10))
        For Q = 1 To 10
            If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" & StrSayi(Q)
        Next Q
        CombinationLineStr = "Kolon " & StrKayitNo & "  -  " & StrSayi(1) & "   " & StrSayi(2) & "   " & StrSayi(3) & "   " & _
                             StrSayi(4) & "   " & StrSayi(5) & "   " & StrSayi(6) & "   " & StrSayi(7) & "   " & StrSayi(8) & "   " & _
                             StrSayi(9) & "   " & StrSayi(10) & "   [ " & StrSayi(0) & " ]"
    End Function
	
    ''' <summary>
    ''' The range defaults to the whole file, from record 1 to the record count.
    ''' </summary>
    Private Sub frmCLPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text1.Text = "1"
        Text2.Text = CStr(FileLen("ONNUMARA.LST") / Len(Kolon))
    End Sub
End Class
