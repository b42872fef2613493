' Main lottery window: it builds a ten-number column, shows it in Label1–Label10, and keeps it in
' Main.Numara. A column comes either from an animated random draw driven by Timer1 or from group
' rules (WMin, WMax, BWin) in RandomGroupCombination. Ball and banko selections load from
' ONNUMARA.DAT into Main.Torba and Main.Banko, and any banko ball is removed from the bag. Group
' rules load from ONNUMARA.CFG. A finished column is sorted and appended to ONNUMARA.LST. The
' fields x, y and z are shared loop indices and read buffers, so a method that calls another
' method may find them overwritten.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmLoto
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Tick counter for Timer2; the date and time label is refreshed each time it reaches 20.
	''' </summary>
	Private TZ As Short
	''' <summary>
	''' Counts Timer1 ticks in the current animated draw; it is reset to 0 when the draw stops.
	''' </summary>
	Private Zaman As Short
	Private x As Short ' for,if  ileri indisler icin
	Private y As Short ' for,if  ileri indisler icin
	Private z As Short ' for,if  ileri indisler icin
	''' <summary>
	''' Working copy of Main.WMax for one RandomGroupCombination run, decremented as extra group
	''' slots are handed out, so Main.WMax itself stays unchanged.
	''' </summary>
	Private WinMax(9) As Short

	''' <summary>
	''' The first radio button picks the animated random draw; otherwise a column is built from the
	''' group rules. RandomColumn_Click and the F1 key use the same branching.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        If RadioButton1.Checked Then
            VBMath.Randomize()
            Timer1.Enabled = True
        Else
            RandomGroupCombination()
        End If
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click, mnuExit.Click
		End
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Call AscendingSort()
	End Sub

	Private Sub frmLoto_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Modifier flags sit above the low 16 bits of KeyData, so Shift is 0 only when no Shift,
		' Ctrl or Alt is held; keys pressed with modifiers are ignored.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If Shift = 0 Then
			Select Case KeyCode
				Case System.Windows.Forms.Keys.Escape '  ESCAPE	- Proqramdan Cix
					End
				Case System.Windows.Forms.Keys.F1
					If RadioButton1.Checked Then
						VBMath.Randomize()
						Timer1.Enabled = True
					Else
						RandomGroupCombination()
					End If
				Case System.Windows.Forms.Keys.F2
					frmBalls.Show()
				Case System.Windows.Forms.Keys.F3
					frmBanko.Show()
				Case System.Windows.Forms.Keys.F4
					frmArbitGrp.Show()
				Case System.Windows.Forms.Keys.F5
					AscendingSort()
				Case System.Windows.Forms.Keys.F6
					mnuSaveColumn_Click(mnuSaveColumn, New System.EventArgs())
				Case System.Windows.Forms.Keys.F7
					VB.Beep()
				Case System.Windows.Forms.Keys.F8
					VB.Beep()
				Case System.Windows.Forms.Keys.F9
					mnuShowCombList_Click(mnuShowCombList, New System.EventArgs())
				Case System.Windows.Forms.Keys.F10 '  F10												- YARDIM MENUSU.
					frmHelp.Show()
			End Select
		End If
	End Sub

	Private Sub frmLoto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Seeds Rnd from the seconds since midnight so each run gives a different sequence.
		VBMath.Randomize(VB.DateAndTime.Timer)

		' Kolon is prepared here, before mnuSaveColumn_Click uses Len(Kolon) as the record length
		' of ONNUMARA.LST.
		Call Kolon.Initialize()

	End Sub

	Public Sub ListRnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListRnd.Click
		' The bag and the banko balls together must hold at least 10 balls; for example, 7 bag
		' balls plus 2 bankos is 9 and is refused.
		If Main.Torba(0) + Main.Banko(0) < 10 Then
			VB.Beep()
			MsgBox("En az 10 top seçmeniz gerekir !" & Chr(13) & Chr(13) & "Top seçme menüsüne geçmek için F2 tuşuna basın...", MsgBoxStyle.Exclamation, "! ON NUMARA Uyarlama 3.0 !")
			Exit Sub
		End If
        frmRnd.Show()

	End Sub

	Public Sub LoadBalls_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadBalls.Click
		VB.Beep()

		If Dir("ONNUMARA.DAT", FileAttribute.Normal) = "ONNUMARA.DAT" Then
			If MsgBox("Topları ONNUMARA.DAT dosyasından yüklemek istiyormusunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ON NUMARA Uyarlama 3.0") = MsgBoxResult.Yes Then LoadBag()
		End If

    End Sub

    Public Sub LoadBankoBalls_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadBankoBalls.Click
        VB.Beep()

        If Dir("ONNUMARA.DAT", FileAttribute.Normal) = "ONNUMARA.DAT" Then
            ' With 2-byte records, more than 163 bytes means the file reaches record 82, which
            ' LoadBanko reads as the banko count.
            x = FileLen("ONNUMARA.DAT")
            If x > 163 Then
                If MsgBox("Banko seçimini ONNUMARA.DAT dosyasından yüklemek istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ON NUMARA Uyarlama 3.0") = MsgBoxResult.Yes Then LoadBanko()
            End If
        End If
    End Sub

	Public Sub mnuRandomBall_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRandomBall.Click
		VB.Beep()

		' Rnd is in [0,1), so 80*Rnd truncated plus 1 gives 1 to 80; the same value fills all ten
		' labels, and mnuSaveColumn_Click detects this by comparing Label1 with Label2.
		x = VB.Int(80 * Rnd()) + 1
		Label1.Text = x : Label2.Text = x : Label3.Text = x : Label4.Text = x : Label5.Text = x
		Label6.Text = x : Label7.Text = x : Label8.Text = x : Label9.Text = x : Label10.Text = x
	End Sub

	Public Sub mnuSaveColumn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveColumn.Click

		Dim FileNo As Short ' dosya numarasi
		Dim Count As Short ' toplam kayit sayisi
		Dim a As Short

		VB.Beep()

		' Any unset slot (value below 1) cancels the save without a message.
		For x = 1 To 10
			If Main.Numara(x) < 1 Then Exit Sub
		Next 

		' Equal first labels mean mnuRandomBall_Click last filled the display, so the stored
		' column is shown again before the user is asked to save it.
		If Label1.Text = Label2.Text Then
			Label1.Text = Main.Numara(1)
			Label2.Text = Main.Numara(2)
			Label3.Text = Main.Numara(3)
			Label4.Text = Main.Numara(4)
			Label5.Text = Main.Numara(5)
			Label6.Text = Main.Numara(6)
			Label7.Text = Main.Numara(7)
			Label8.Text = Main.Numara(8)
			Label9.Text = Main.Numara(9)
			Label10.Text = Main.Numara(10)
		End If

		If MsgBox("Görünen kolonu ONNUMARA.LST dosyasına kayıtlamak istiyormusunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, " ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then Exit Sub

		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

		' Bubble sort: ten passes over the nine adjacent pairs, enough to put ten values in
		' ascending order.
		For x = 1 To 10
			For y = 1 To 9
				If Main.Numara(y) > Main.Numara(y + 1) Then
					a = Main.Numara(y)
					Main.Numara(y) = Main.Numara(y + 1)
					Main.Numara(y + 1) = a
				End If
			Next 
		Next 

		FileNo = FreeFile()
		FileOpen(FileNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))

		' The record number is the count of whole records already in the file plus one, so each
		' save appends; for example, a file holding 3 records gets the new column as record 4.
		Count = FileLen("ONNUMARA.LST") / Len(Kolon)
		Count = Count + 1

		Kolon.Sayi(0) = 0
		Kolon.Sayi(1) = Main.Numara(1)
		Kolon.Sayi(2) = Main.Numara(2)
		Kolon.Sayi(3) = Main.Numara(3)
		Kolon.Sayi(4) = Main.Numara(4)
		Kolon.Sayi(5) = Main.Numara(5)
		Kolon.Sayi(6) = Main.Numara(6)
		Kolon.Sayi(7) = Main.Numara(7)
		Kolon.Sayi(8) = Main.Numara(8)
		Kolon.Sayi(9) = Main.Numara(9)
		Kolon.Sayi(10) = Main.Numara(10)

		FilePut(FileNo, Kolon, Count)

		FileClose(FileNo)

		Me.Cursor = System.Windows.Forms.Cursors.Default

		VB.Beep()
		MsgBox("Görünen kolon ONNUMARA.LST dosyasına kayıtlandı." & Chr(13) & Chr(13) & "Kayıt Numarası= " & Count, MsgBoxStyle.OkOnly, " ON NUMARA Uyarlama 3.0")
	End Sub

	Public Sub mnuShowCombList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowCombList.Click
		VB.Beep()
		frmComLst.Show()
	End Sub

	Public Sub OpenBag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpenBag.Click
		frmBalls.Show()
	End Sub

	Public Sub OpenBankoWindow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpenBankoWindow.Click
		frmBanko.Show()
	End Sub

	Public Sub RandomColumn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RandomColumn.Click
        If RadioButton1.Checked Then
            VBMath.Randomize()
            Timer1.Enabled = True
        Else
            RandomGroupCombination()
        End If
    End Sub

	Public Sub Sort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sort.Click
		AscendingSort()
    End Sub

	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		' The value for index 0 is checked against 10 on every tick; when it is below 10 the
		' animation stops with a warning.
		If Main.GetRandomSelectedBalls(0) < 10 Then
			MsgBox("En az 10 top seçmeniz gerekir !" & Chr(13) & Chr(13) & "Top seçme formunu açmak için F2 tuşuna basın...", MsgBoxStyle.Exclamation, "! ON NUMARA Uyarlama 3.0 !")
			Timer1.Enabled = False
			Exit Sub
		End If

		Label1.Text = Main.GetRandomSelectedBalls(1)
		Label2.Text = Main.GetRandomSelectedBalls(2)
		Label3.Text = Main.GetRandomSelectedBalls(3)
		Label4.Text = Main.GetRandomSelectedBalls(4)
		Label5.Text = Main.GetRandomSelectedBalls(5)
		Label6.Text = Main.GetRandomSelectedBalls(6)
		Label7.Text = Main.GetRandomSelectedBalls(7)
		Label8.Text = Main.GetRandomSelectedBalls(8)
		Label9.Text = Main.GetRandomSelectedBalls(9)
		Label10.Text = Main.GetRandomSelectedBalls(10)

		Zaman = Zaman + 1

		' A new threshold from 1 to 24 is drawn on each tick, so the draw runs a random number of
		' ticks; for example, with Zaman at 5 and Rnd giving 0.1, Int(2.4)+1 is 3 and 5 > 3 stops
		' it.
		If Zaman > (VB.Int(24 * Rnd()) + 1) Then
			Zaman = 0
			Timer1.Enabled = False
			VB.Beep()
            ' The frame still on screen when the draw stops becomes the stored column.
            Main.Numara(1) = Label1.Text : Main.Numara(2) = Label2.Text
            Main.Numara(3) = Label3.Text : Main.Numara(4) = Label4.Text
            Main.Numara(5) = Label5.Text : Main.Numara(6) = Label6.Text
            Main.Numara(7) = Label7.Text : Main.Numara(8) = Label8.Text
            Main.Numara(9) = Label9.Text : Main.Numara(10) = Label10.Text
		End If

	End Sub

	''' <summary>
	''' Flag-based sort: each ball in Main.Numara sets its TorbaTop flag, and slots 1..80 are then
	''' read back in order. Duplicate balls yield a single entry, so fewer than ten slots are
	''' rewritten and the rest keep their old values.
	''' </summary>
	Private Sub AscendingSort()
		For x = 0 To 80
			Main.TorbaTop(x) = False
		Next 

		For x = 1 To 10
			Main.TorbaTop(Main.Numara(x)) = True
		Next 

		y = 0
		For x = 1 To 80
			If Main.TorbaTop(x) = True Then y = y + 1 : Main.Numara(y) = x
		Next 

		VB.Beep()
        Label1.Text = Main.Numara(1)
        Label2.Text = Main.Numara(2)
        Label3.Text = Main.Numara(3)
        Label4.Text = Main.Numara(4)
        Label5.Text = Main.Numara(5)
        Label6.Text = Main.Numara(6)
        Label7.Text = Main.Numara(7)
        Label8.Text = Main.Numara(8)
        Label9.Text = Main.Numara(9)
        Label10.Text = Main.Numara(10)
	End Sub

	Private Sub LoadBag()
		Main.DosyaNo = FreeFile()

		' ONNUMARA.DAT is read as 2-byte records: record 1 holds the bag count, and records 2 to
		' count+1 hold the balls.
		FileOpen(Main.DosyaNo, "ONNUMARA.DAT", OpenMode.Random, , , 2)

		y = FileLen("ONNUMARA.DAT")

		If y > 2 Then
			FileGet(Main.DosyaNo, x, 1)
			' The file must be longer than 2*count bytes, and the count must be positive, before
			' any ball is read.
			If y > (2 * x) And x > 0 Then
				VB.Beep()

				If x < 81 Then
					Main.Torba(0) = x

					For x = 1 To Main.Torba(0)
						FileGet(Main.DosyaNo, y, x + 1)

						' The first ball outside 1..80 cuts the bag count to the balls read before
						' it.
						If y < 1 Or y > 80 Then
							Main.Torba(0) = x - 1
							Exit For
						End If

						Main.Torba(x) = y

					Next x

					' Bag balls that are also bankos are marked -1, then the positive entries are
					' compacted to the front; for example, bag 5,12,7 with banko 12 becomes
					' 5,-1,7, then 5,7 with count 2.
					If Main.Banko(0) > 0 Then

						For x = 1 To Main.Torba(0)
							For y = 1 To Main.Banko(0)
								If Main.Torba(x) = Main.Banko(y) Then Main.Torba(x) = -1
							Next 
						Next 

						y = 0
						For x = 1 To Main.Torba(0)
							If Main.Torba(x) > 0 Then
								y = y + 1
								Main.Torba(y) = Main.Torba(x)
							End If
						Next 

						Main.Torba(0) = y
					End If

				Else

					Main.Torba(0) = 0

				End If
			End If
		End If

		FileClose(Main.DosyaNo)
    End Sub

	Private Sub LoadBanko()
		Main.DosyaNo = FreeFile()

		FileOpen(Main.DosyaNo, "ONNUMARA.DAT", OpenMode.Random, , , 2)

		x = FileLen("ONNUMARA.DAT")

		If x > 163 Then
			' Record 82 holds the banko count; the file must reach record 82+count, that is
			' 2*(82+count) bytes.
			FileGet(Main.DosyaNo, y, 82)

			If x >= (2 * (y + 82)) Then
				' Only 1 to 5 bankos are accepted; any other stored count clears the banko list.
				If y < 6 And y > 0 Then
					Main.Banko(0) = y

					For x = 1 To y
						FileGet(Main.DosyaNo, y, 82 + x)
						Main.Banko(x) = y
					Next 

				Else

					Main.Banko(0) = 0

				End If
			End If
		End If

		FileClose(Main.DosyaNo)

		' Same mark-and-compact pass as in LoadBag, so the bag never repeats a banko ball once
		' both are loaded.
		If Main.Torba(0) > 0 And Main.Banko(0) > 0 Then
			For x = 1 To Main.Torba(0)

				For y = 1 To Main.Banko(0)
					If Main.Torba(x) = Main.Banko(y) Then Main.Torba(x) = -1
				Next 
			Next 

			y = 0
			For x = 1 To Main.Torba(0)
				If Main.Torba(x) > 0 Then
					y = y + 1
					Main.Torba(y) = Main.Torba(x)
				End If
			Next 

			Main.Torba(0) = y
		End If

		VB.Beep()
	End Sub

	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
		TZ = TZ + 1

		' The first refresh comes on the 20th tick; since TZ restarts at 1, later refreshes come
		' every 19 ticks.
		If TZ = 20 Then
			Call Tarih()
			Call Gun()
			Label11.Text = PrnTarih & PrnGun & "  Saat: " & TimeString
			TZ = 1
		End If
	End Sub

	Private Sub ProgramMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramMenuItem.Click

		MsgBox("Milli Piyango'nun düzenlediği ON NUMARA oyununda, 1'den 80'e kadar 80 sayı (top) arasından 22'si seçilir. On Numara oyunu her hafta yapılan çekilişlerde çıkacak 22 sayı (top) içinden 10 tanesini doğru bilmek kuralına göre oynanır. Kupona yazılan her bir 10 sayılık kombinasyona ve yazıldığı/işaretlendiği yere kolon adı verilir. Her bir kolon ayrı bir şans oluşturur. 10 tutturan büyük ikramiye alır; 9,8,7,6 ve 0 tutturanlar da tutturma oranına göre azalan küçük ikramiyeler kazanırlar." & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Mert Kaya'nın ilk olarak 2002'de geliştirdiği ve 3. uyarlaması olan bu ON NUMARA programı, çekilişlerin (sonuçların) sayı dağılımı ve benzerlik analizlerine dayanan filtreleme sistemiyle rastgele ve formüllü kombinasyonlar ve kombinasyon listeleri üreterek, ON NUMARA oynayana yardımcı olur." & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Kullanmakta olduğunuz bu ON NUMARA Randomizer uyarlaması top seçimlerine bağlı rastgele kombinasyonlar ve kombinasyon listesi üretir. Formüllü kombinasyon listesi üretmek için, 'KOMBİNATÖR' uyarlamasını kullanmanız gerekir. Tüm ON NUMARA uyarlamalarını ve diğer formüllü LOTO programlarını 'http://www.author.example/download/index.html' web sayfasından indirebilirsiniz.", MsgBoxStyle.OkOnly, "http://www.author.example/download/onnumara.html")
	End Sub


	Private Sub BilgiF10MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BilgiF10MenuItem.Click

		frmHelp.Show()

	End Sub

	''' <summary>
	''' Works in three phases. It first fills Main.Numara with group numbers 1 to 10, placing each
	''' group's minimum count and then extra slots up to its maximum. It then replaces each group
	''' number with a ball drawn at random from that group's positive BWin entries. Finally it
	''' restores every BWin sign, so the used-ball marks last only for this run.
	''' </summary>
	Private Sub RandomGroupCombination()
		VB.Beep()
		z = 0
		Label1.Text = ""
		Label2.Text = ""
		Label3.Text = ""
		Label4.Text = ""
		Label5.Text = ""
		Label6.Text = ""
		Label7.Text = ""
		Label8.Text = ""
		Label9.Text = ""
		Label10.Text = ""

		For x = 0 To 9
			WinMax(x) = Main.WMax(x)
		Next 

		' Phase one: group x contributes WMin(x) copies of x+1; for example, WMin(0)=2 and
		' WMin(4)=3 give 1,1,5,5,5 with z=5. The loop stops at the first group whose minimum would
		' push the total past 10.
		For x = 0 To 9
			y = Main.WMin(x)
			If y > 0 Then
				If z + y > 10 Then Exit For
				For y = 1 To y
					z = z + 1
					Main.Numara(z) = x + 1
				Next 
			End If
		Next 

		If z < 10 Then
			' Phase two: each pass gives every group still below its maximum a 50% chance of one
			' more slot; y counts those groups, so the loop ends when ten slots are filled or no
			' group has room left.
			Do 
				y = 0
				For x = 0 To 9
					If WinMax(x) > Main.WMin(x) Then
						y = y + 1
						If VB.Rnd() * 2 < 1.0# Then
							WinMax(x) = WinMax(x) - 1
							z = z + 1
							If z > 10 Then z = z - 1 : Exit For
							Main.Numara(z) = x + 1
						End If
					End If
				Next 
			Loop While z < 10 And y > 0
		End If

		If z <> 10 Then
			VB.Beep()
			MsgBox("Guruplama koşullarına uygun kombinasyon yok!" & Chr(13) & Chr(13) & "(Gurup koşullarını dosyadan yükleyin veya yeni sayı gurupları oluşturun.)", MsgBoxStyle.Exclamation, " ON NUMARA Uyarlama 3.0   © Mert Kaya 2006")
			' Main.Numara holds group numbers here, not balls, so it is cleared and nothing is saved.
			For x = 1 To 10
				Main.Numara(x) = 0
			Next 
		Else
			For x = 1 To 10
				y = Main.Numara(x)
				Main.CB(0) = 0
				' Collects group y's positive BWin entries (rows 1 to 44) into CB; CB(0) holds how
				' many were found.
				For z = 1 To 44
					If Main.BWin(z, y) > 0 Then Main.CB(0) = Main.CB(0) + 1 : Main.CB(Main.CB(0)) = Main.BWin(z, y)
				Next 

				If Main.CB(0) > 0 Then
					Main.Numara(x) = Main.CB(VB.Int(Main.CB(0) * Rnd()) + 1)
					' The chosen ball is negated in the group, so later slots of the same group
					' cannot draw it again; a group with no positive entry left gives 0.
					For z = 1 To 44
						If Main.BWin(z, y) = Main.Numara(x) Then Main.BWin(z, y) = -Main.BWin(z, y)
					Next 
				Else
					Main.Numara(x) = 0
				End If
			Next 
            Label1.Text = Main.Numara(1)
            Label2.Text = Main.Numara(2)
            Label3.Text = Main.Numara(3)
            Label4.Text = Main.Numara(4)
            Label5.Text = Main.Numara(5)
            Label6.Text = Main.Numara(6)
            Label7.Text = Main.Numara(7)
            Label8.Text = Main.Numara(8)
            Label9.Text = Main.Numara(9)
            Label10.Text = Main.Numara(10)

		End If

		' Turns every negated entry positive again, so the next run sees the full groups.
		For z = 1 To 44
			For y = 1 To 10
				If Main.BWin(z, y) < 0 Then Main.BWin(z, y) = -Main.BWin(z, y)
			Next 
		Next 
	End Sub

	Private Sub LoadGroupConditions()
		Dim DosyaNo As Short

		VB.Beep()

		If UCase(Dir("ONNUMARA.CFG", FileAttribute.Normal)) = "ONNUMARA.CFG" Then 'if exist "ONNUMARA.CFG" then file exist
			' The file must be exactly one ONNConfig record long; otherwise nothing is asked or
			' loaded.
			If FileLen("ONNUMARA.CFG") <> Len(Main.ONNConfig) Then Exit Sub
		Else
			Exit Sub
		End If

		If MsgBox("Gurupları ve gurup koşullarını ONNUMARA.CFG dosyasından yüklemek istiyormusunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ON NUMARA Uyarlama 3.0 [ Keyfi Guruplama ]") <> MsgBoxResult.Yes Then Exit Sub 'sor

		DosyaNo = FreeFile()
		FileOpen(DosyaNo, "ONNUMARA.CFG", OpenMode.Random, , , Len(Main.ONNConfig))

		If FileLen("ONNUMARA.CFG") = Len(Main.ONNConfig) Then
			FileGet(DosyaNo, Main.ONNConfig, 1)

			' A record with a different version text is ignored, and BWin, WMin and WMax keep
			' their current values.
			If Main.ONNConfig.Version <> "ONNCFG 1.0" Then FileClose(DosyaNo) : Exit Sub

			VB.Beep()

			' Copies the whole stored table, indices 0 to 44 by 0 to 10, followed by the per-group
			' minimum and maximum counts used by RandomGroupCombination.
			For x = 0 To 44
				For y = 0 To 10
					Main.BWin(x, y) = Main.ONNConfig.Ballwin(x, y)
				Next 
			Next 

			For x = 0 To 9
				Main.WMin(x) = Main.ONNConfig.WinMin(x)
				Main.WMax(x) = Main.ONNConfig.WinMax(x)
			Next 

		End If

		FileClose(DosyaNo)
	End Sub

	Private Sub mnuGuruplariYukle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGuruplariYukle.Click

		LoadGroupConditions()

    End Sub

    Private Sub mnuGurupFormuAc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGurupFormuAc.Click
        frmArbitGrp.Show()
    End Sub
End Class
