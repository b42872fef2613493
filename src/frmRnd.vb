' Generates random combinations of 10 numbers from 1 to 80 and writes them as fixed-length records
' to the random-access file ONNUMARA.LST, either replacing the file or appending to it. Load
' counts the existing records, Activated and the option handlers prefill the count box from that
' count, and Command1 validates it, seeds the generator and calls YeniListeYap or
' MevcutListeyeEkle. Both copy the file to ONNUMARA.OLD first; then frmComLst is shown and this
' form closes.
Option Strict Off
Option Explicit On
Friend Class frmRnd
	Inherits System.Windows.Forms.Form
	Dim RndDosyaNo As Short
	''' <summary>
	''' Number of records already in ONNUMARA.LST, computed as file length divided by record length.
	''' </summary>
	Dim RndSonKayit As Integer
	'En son kayıt nosu RndSonKayit da kayıtlanır.
	Dim RndKayitNo As Short
	Dim KS As Integer
	''' <summary>
	''' SY(1..10) hold the combination; SY(0) is reused as the count of fixed numbers, then as a
	''' random pool index, then as a fill counter while sorting.
	''' </summary>
	Dim SY(10) As Short
	Dim x, y, z, t As Short
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		KS = Val(Text1.Text)
		
		If Option1.Checked Then
			If (KS > 32767) Or (KS < 1) Then
				Beep()
				MsgBox("En az 1 ve en çok 32767 kolon kayıtlayabilirsiniz!", MsgBoxStyle.Exclamation, "! DİKKAT !")
				Text1.Focus()
				Exit Sub
			End If
			
			If RndSonKayit > 0 Then
				If MsgBox("Mevcut kombinasyon listesini yenisi ile değiştirmek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then Exit Sub
			End If
			
			Randomize(DateAndTime.Timer)
			YeniListeYap()
			frmComLst.Show()
			Close()
		Else
			
			' Keeps the total within 32767 records; with 30000 existing, at most 2767 can be
			' added.
			If (KS + RndSonKayit) > 32767 Then
				Beep()
				MsgBox("En çok " & 32767 - RndSonKayit & " kolon ekleyebilirsiniz!", MsgBoxStyle.Exclamation, "! DİKKAT !")
				Text1.Focus()
				Exit Sub
			End If
			
			If KS < 1 Then
				Beep()
				Text1.Focus()
				Exit Sub
			End If
			
			Randomize(DateAndTime.Timer)
			MevcutListeyeEkle()
			frmComLst.Show()
			Close()
			
		End If
		Exit Sub
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Close()
	End Sub
	
	Private Sub frmRnd_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' Appending is offered only when records exist and the cap is not reached; the box is
		' prefilled with the remaining room, so 1000 existing gives 31767.
		If (RndSonKayit > 0) And (RndSonKayit < 32767) Then
			Option2.Enabled = True
			Text1.Text = 32767 - RndSonKayit
			Option2.Checked = True
		Else
			Option2.Enabled = False
		End If
	End Sub
	
	Private Sub frmRnd_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		If KeyCode = System.Windows.Forms.Keys.Escape Then
			Close()
		ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then 
			Command1_Click(Command1, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then 
			MsgBox("F1= Oluştur" & vbCr & vbCr & "ESC= İptal/Kapat", MsgBoxStyle.OkOnly, " FONKSİYON TUŞLARI")
		End If
	End Sub
	
	Private Sub frmRnd_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		If UCase(Dir("ONNUMARA.LST")) = "ONNUMARA.LST" Then
			RndSonKayit = FileLen("ONNUMARA.LST") / Len(Main.Kolon)
		Else
			RndSonKayit = 0
		End If
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If eventSender.Checked Then
			If RndSonKayit > 0 Then
				Text1.Text = RndSonKayit
			ElseIf Val(Text1.Text) < 8 Then 
				Text1.Text = 32767
			End If
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			Text1.Text = 32767 - RndSonKayit
		End If
	End Sub
	
	Private Sub YeniListeYap()
		Dim Havuz(80) As Short
		If UCase(Dir("ONNUMARA.LST")) = "ONNUMARA.LST" Then
			' The old list is deleted after backup so numbering restarts at record 1.
			FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
			Kill("ONNUMARA.LST")
		End If
		
		RndDosyaNo = FreeFile
		FileOpen(RndDosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
		
		RndKayitNo = 0
LOOP1: 
		Text = "KOLON= " & RndKayitNo + 1
		
		' Havuz is indexed by number: a nonzero slot means that number may be drawn, from Torba or
		' else all 80.
		If Torba(0) > 0 Then
			For x = 1 To 80
				Havuz(x) = 0
			Next x
			For x = 1 To Torba(0)
				Havuz(Torba(x)) = Torba(x)
			Next x
		Else
			For x = 1 To 80
				Havuz(x) = x
			Next x
		End If
		
		If Banko(0) > 0 Then
			SY(0) = Banko(0)
			For x = 1 To Banko(0)
				SY(x) = Banko(x)
				' Banko numbers go into SY first and leave the pool so they are not drawn twice.
				Havuz(SY(x)) = 0
			Next x
		Else
			SY(0) = 0
		End If
		
		'Havuz(0) temp kayıt noyu tutar.
		'Havuz(1 to 80) Rakam array
		Havuz(0) = 0
		' Packs the allowed numbers into Havuz(1..Havuz(0)) in ascending order; in place works
		' because the write position never passes the read position.
		For x = 1 To 80
			If Havuz(x) > 0 Then
				Havuz(0) = Havuz(0) + 1
				Havuz(Havuz(0)) = x
			End If
		Next x
		
		For x = SY(0) + 1 To 10
			' Int(Rnd()*n+1) gives an index from 1 to n, e.g. n=70 and Rnd 0.5 give 36.
			SY(0) = Int(Rnd() * Havuz(0) + 1)
			SY(x) = Havuz(SY(0))
			Havuz(SY(0)) = 0
			t = 0
			' The bound is fixed at loop start, so every old entry is visited while survivors
			' shift down over the zeroed slot and Havuz(0) ends one smaller.
			For y = 1 To Havuz(0)
				z = Havuz(y)
				If z < 1 Then
					Havuz(0) = t
				Else
					t = t + 1
					Havuz(0) = t
					Havuz(t) = z
				End If
			Next y
		Next x
		
		' Sorts the ten numbers by marking them by value and reading them back from 1 to 80.
		For x = 1 To 80
			Havuz(x) = 0
		Next x
		
		For x = 1 To 10
			Havuz(SY(x)) = SY(x)
		Next x
		
		SY(0) = 0
		For x = 1 To 80
			If Havuz(x) > 0 Then
				SY(0) = SY(0) + 1
				SY(SY(0)) = x
			End If
		Next x
		RndKayitNo = RndKayitNo + 1
		' Sayi(0) holds the record's own number, Sayi(1..10) the sorted combination.
		Kolon.Sayi(0) = RndKayitNo
		For x = 1 To 10
			Kolon.Sayi(x) = SY(x)
		Next x
		
		FilePut(RndDosyaNo, Kolon, RndKayitNo)
		
		If RndKayitNo < KS Then GoTo LOOP1
		FileClose(RndDosyaNo)
		MsgBox(RndKayitNo & " kolon 'ONNUMARA.LST' dosyasına kayıtlandı.", , " ON NUMARA Uyarlama 3.0")
		Me.Text = "10/80 Rastgele Kolon Listesi"
		
	End Sub
	
	Private Sub MevcutListeyeEkle()
		Dim Havuz(80) As Short
		If UCase(Dir("ONNUMARA.LST")) = "ONNUMARA.LST" Then
			' The file is kept, so new records follow the existing ones.
			FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
		End If
		
		RndDosyaNo = FreeFile
		FileOpen(RndDosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
		
		RndSonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
		RndKayitNo = RndSonKayit
LOOP1: 
		' Title shows the overall record number and, in brackets, the position within this batch.
		Text = "KOLON= " & RndKayitNo + 1 & "  [" & RndKayitNo - RndSonKayit + 1 & "]"
		
		If Torba(0) > 0 Then
			For x = 1 To 80
				Havuz(x) = 0
			Next x
			For x = 1 To Torba(0)
				Havuz(Torba(x)) = Torba(x)
			Next x
		Else
			For x = 1 To 80
				Havuz(x) = x
			Next x
		End If
		
		If Banko(0) > 0 Then
			SY(0) = Banko(0)
			For x = 1 To Banko(0)
				SY(x) = Banko(x)
				Havuz(SY(x)) = 0
			Next x
		Else
			SY(0) = 0
		End If
		
		'Havuz(0) temp kayıt noyu tutar.
		'Havuz(1 to 80) Rakam array
		Havuz(0) = 0
		For x = 1 To 80
			If Havuz(x) > 0 Then
				Havuz(0) = Havuz(0) + 1
				Havuz(Havuz(0)) = x
			End If
		Next x
		
		For x = SY(0) + 1 To 10
			SY(0) = Int(Rnd() * Havuz(0) + 1)
			SY(x) = Havuz(SY(0))
			Havuz(SY(0)) = 0
			t = 0
			For y = 1 To Havuz(0)
				z = Havuz(y)
				If z < 1 Then
					Havuz(0) = t
				Else
					t = t + 1
					Havuz(0) = t
					Havuz(t) = z
				End If
			Next y
		Next x
		
		For x = 1 To 80
			Havuz(x) = 0
		Next x
		
		For x = 1 To 10
			Havuz(SY(x)) = SY(x)
		Next x
		
		SY(0) = 0
		For x = 1 To 80
			If Havuz(x) > 0 Then
				SY(0) = SY(0) + 1
				SY(SY(0)) = x
			End If
		Next x
		RndKayitNo = RndKayitNo + 1
		Kolon.Sayi(0) = RndKayitNo
		For x = 1 To 10
			Kolon.Sayi(x) = SY(x)
		Next x
		
		FilePut(RndDosyaNo, Kolon, RndKayitNo)
		
		' Stops once KS records have been added after the RndSonKayit that existed.
		If RndKayitNo < RndSonKayit + KS Then GoTo LOOP1
		FileClose(RndDosyaNo)
		MsgBox(RndKayitNo - RndSonKayit & " kolon 'ONNUMARA.LST' dosyasına eklendi.", , " ON NUMARA Uyarlama 3.0")
		Me.Text = "10/80 Rastgele Kolon Listesi"
		
	End Sub
End Class
