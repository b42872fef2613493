' Builds ten-number columns one per timer tick, up to a count the user enters, and appends each to
' a random-access list file. For each column, KolonUret decides how many slots each of ten groups
' gets, using min/max limits from frmArbitGrp capped by that group's remaining positive BWin
' entries. It then draws one entry per slot, sorts and displays the ten numbers. YenikolonKayitla
' stores them. Shared module state (Number, BWin, WMin, WMax, RNDCC, Kolon) carries data between
' these steps.
Option Strict Off
Option Explicit On

Friend Class frmKombin
	Inherits System.Windows.Forms.Form
	'Kapatılabilir
	
	Dim x As Short
	Dim y As Short
	Dim z As Short
	
	Dim TVALKS As Integer
	Dim E As Short
	Dim LstDosyaNo As Short
	Dim LstSonkayit As Integer
	
	Dim WinMax(9) As Short
	Dim StrNum(10) As String
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		TVALKS = Val(Text1.Text)
		
		' Accepts 1 to 999999 and stores it in RNDCC; TVALKS is then reused as the tick counter,
		' starting again from 0.
		If TVALKS > 0 And TVALKS < 1000000 Then
			RNDCC = TVALKS
			TVALKS = 0
			Me.Timer1.Enabled = True
			Command2.Text = "İptal"
		Else
			Beep()
			MsgBox("Toplam kombinasyon sayısı ( " & TVALKS & " ) geçersiz!" & Chr(13) & "(En az 1 en çok 999999 olabilir.)", MsgBoxStyle.Exclamation, "! HATA !")
		End If
	End Sub
	
	Private Function KolonUret() As Boolean
		Call ApplyLimits()
		
		z = 0
		frmArbitGrp.lblDraw.Text = ""
		
		For x = 0 To 9
			WinMax(x) = WMax(x)
		Next 
		
		' Fills the mandatory minimums in group order and stops at the first group that would
		' overflow ten. For example, minimums 3,3,3,2 stop at z=9, leaving the last slot to the
		' random fill.
		For x = 0 To 9
			
			y = WMin(x)
			If y > 0 Then
				If (z + y) > 10 Then Exit For
				For y = 1 To y
					z = z + 1
					Number(z) = x + 1
				Next 
			End If
		Next 
		
		If z < 10 Then
			' On each pass, every group still above its minimum adds one slot with a 50% chance. y
			' counts the eligible groups, so the loop ends at ten slots or when no group can grow.
			Do 
				y = 0
				For x = 0 To 9
					If WinMax(x) > WMin(x) Then
						y = y + 1
						If Rnd * 2 < 1 Then
							WinMax(x) = WinMax(x) - 1
							z = z + 1
							If z > 10 Then
								z = z - 1
								Exit For
							End If
							Number(z) = x + 1
						End If
					End If
				Next 
			Loop Until z >= 10 Or y <= 0
		End If
		
		If z <> 10 Then
			' Number holds group numbers here, not balls, so it is cleared and F7 saves nothing.
			For x = 1 To 10
				Number(x) = 0
			Next 
			KolonUret = False: Exit Function
		End If
		
		' For each slot, collects the group's positive BWin entries into CB (count in CB(0)) and
		' picks one at random. Negating the pick keeps later slots of the same group from drawing
		' it again.
		For x = 1 To 10
			y = Number(x)
			CB(0) = 0
			For z = 1 To 44
				If BWin(z, y) > 0 Then
					CB(0) = CB(0) + 1
					CB(CB(0)) = BWin(z, y)
				End If
			Next 
			If CB(0) > 0 Then
				Number(x) = CB(Int(CB(0) * Rnd) + 1)
				For z = 1 To 44
					If BWin(z, y) = Number(x) Then BWin(z, y) =  - BWin(z, y)
				Next 
			Else
				KolonUret = False: Exit Function
			End If
		Next 
		
		' Bubble sort into ascending order; ten passes over nine pairs are enough for ten items.
		For x = 1 To 10
			For y = 1 To 9
				If Number(y) > Number(y + 1) Then
					z = Number(y)
					Number(y) = Number(y + 1)
					Number(y + 1) = z
				End If
			Next 
		Next 
		
		' Pads single digits so that, for example, 7 shows as "07".
		For z = 1 To 10
			If Number(z) < 10 Then
				StrNum(z) = "0" & Number(z)
			Else
				StrNum(z) = Number(z)
			End If
		Next 
		
		frmArbitGrp.lblDraw.Text = StrNum(1) & " - " & StrNum(2) & " - " & StrNum(3) & " - " & StrNum(4) & " - " & StrNum(5) & Chr(13) & Chr(10) & StrNum(6) & " - " & StrNum(7) & " - " & StrNum(8) & " - " & StrNum(9) & " - " & StrNum(10)
		
		' Turns the drawn entries positive again so the next column sees the full table.
		For z = 1 To 44
			For y = 1 To 10
				If BWin(z, y) < 0 Then BWin(z, y) =  - BWin(z, y)
			Next 
		Next 
		
		KolonUret = True
	End Function
	
	Private Sub ApplyLimits()
		For x = 0 To 9
			WMax(x) = Val(frmArbitGrp.Combo2(x).Text)
			WMin(x) = Val(frmArbitGrp.Combo1(x).Text)
			' Clamps both limits to 0..10 and keeps the minimum at or below the maximum. Both are
			' then capped by GC, the group's count of positive entries. For example, GC=2 with a
			' minimum of 3 sets both limits to 2.
			If WMax(x) < 0 Then
				WMax(x) = 0
			ElseIf WMax(x) > 10 Then 
				WMax(x) = 10
			End If
			If WMin(x) < 0 Then
				WMin(x) = 0
			ElseIf WMin(x) > 10 Then 
				WMin(x) = 10
			End If
			If WMax(x) < WMin(x) Then WMin(x) = WMax(x)
			GC(x + 1) = 0
			For y = 1 To 44
				If BWin(y, x + 1) > 0 Then
					GC(x + 1) = GC(x + 1) + 1
				End If
			Next 
			If GC(x + 1) < WMin(x) Then
				WMin(x) = GC(x + 1)
				WMax(x) = WMin(x)
			ElseIf GC(x + 1) < WMax(x) Then 
				WMax(x) = GC(x + 1)
			End If
		Next 
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Beep()
		If Command2.Text = "İptal" Then
			Me.Timer1.Enabled = False
			frmArbitGrp.frameDraw.Text = "Kolon"
			Me.Text = "Kombinatör"
			Command2.Text = "Kapat"
		Else
			Me.Close()
		End If
	End Sub
	
	Private Sub frmKombin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Text1.Text = RNDCC
		Text1.SelectionStart = 0
		Text1.SelectionLength = 6
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		TVALKS = TVALKS + 1
		
		' Stops once the tick count passes RNDCC, or as soon as a column cannot be built.
		If TVALKS <= RNDCC Then
			frmArbitGrp.frameDraw.Text = "Kolon=" & TVALKS
			Me.Text = "Kolon= " & TVALKS
			If KolonUret() = False Then
				Me.Timer1.Enabled = False
				Command2.Text = "Kapat"
				frmArbitGrp.frameDraw.Text = "Kolon"
				Me.Text = "Kombinatör"
			Else
				Call YenikolonKayitla()
			End If
		Else
			Me.Timer1.Enabled = False
			Command2.Text = "Kapat"
			frmArbitGrp.frameDraw.Text = "Kolon"
			Me.Text = "Kombinatör"
		End If
	End Sub
	
	Private Sub YenikolonKayitla()
		LstDosyaNo = FreeFile
		FileOpen(LstDosyaNo, "ONNUMARA.LST", OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(Kolon))
		' The record count comes from the file length, so the new column goes in the next 1-based
		' record slot.
		LstSonkayit = FileLen("ONNUMARA.LST") / Len(Kolon)
		
		Kolon.Sayi(0) = 0
		For E = 1 To 10
			Kolon.Sayi(E) = Number(E)
		Next 
		
		FilePut(LstDosyaNo, Kolon, LstSonkayit + 1)
		
		FileClose(LstDosyaNo)
	End Sub
End Class
