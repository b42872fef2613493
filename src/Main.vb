Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Module Main
	
	Public Const KEY_UP As Short = 38s
	Public Const KEY_DOWN As Short = 40s
	Public Const KEY_PRIOR As Short = 33s
	Public Const KEY_NEXT As Short = 34s
	Public Const KEY_HOME As Short = 36s
	Public Const KEY_END As Short = 35s
	Public Const KEY_F1 As Short = 112s
	Public Const KEY_F2 As Short = 113s
	Public Const KEY_F3 As Short = 114s
	Public Const KEY_F4 As Short = 115s
	Public Const KEY_F5 As Short = 116s
	Public Const KEY_F6 As Short = 117s
	Public Const KEY_F7 As Short = 118s
	Public Const KEY_F8 As Short = 119s
	Public Const KEY_F9 As Short = 120s
	Public Const KEY_F10 As Short = 121s
	Public Const KEY_F11 As Short = 122s
	Public Const KEY_F12 As Short = 123s
	Public Const KEY_ESCAPE As Short = 27s
	
	
	Public Structure OnNumaraKolonu
		''' <summary>
		''' VBFixedArray(10) gives indexes 0 to 10, a fixed length for Random-mode records; balls
		''' are read from Sayi(1) to Sayi(10).
		''' </summary>
		<VBFixedArray(10)> Public Sayi() As Short
		Public Sub Initialize()
			ReDim Sayi(10)
		End Sub
	End Structure
	Public Kolon As OnNumaraKolonu
	'ONN 3.0 BAŞLANGIÇ=====
	Public Structure ONN_Config_Structure
		''' <summary>
		''' The record length must equal the ONNUMARA.CFG file length for loading, so changing any
		''' field size stops existing files from loading.
		''' </summary>
		<VBFixedString(10)> Public Version As String '10 characters
		<VBFixedArray(44, 10)> Public Ballwin(,) As Short
		<VBFixedArray(9)> Public WinMin() As Short
		<VBFixedArray(9)> Public WinMax() As Short
		Public Sub Initialize()
			ReDim Ballwin(44, 10)
			ReDim WinMin(9)
			ReDim WinMax(9)
		End Sub
	End Structure
	Public ONNConfig As ONN_Config_Structure
	'ONN 3.0 BİTİŞ=====
	
	Public DosyaNo As Short 'numeric file number for ONNUMARA.*
	Public Baslama As Short
	Public Bitis As Short 'seçim aralığı
	Public MinRep As Short 'minimum tekrarlayan numara sayısı
	Public RSelect As Short
	Public PrnGun As String
	Public PrnTarih As String
	Public KLTDY As Boolean
	Public RNDCC As Integer = 1 'number of columns that frmKombin makes
	
	''' <summary>
	''' In Torba, Banko and GRSBTorba, index 0 holds the count and the balls start at index 1.
	''' </summary>
	Public Torba(80) As Short 'kolon seçilecek Torba
	Public Banko(5) As Short 'kesinlikle geçecek numaralar
	Public Numara(10) As Short 'üretilen Kolon
	Public GRSBTorba(80) As Short 'Geri Sürüm Banko Torba
	Public TorbaTop(80) As Boolean 'Torbadaki top kartları açık/kapalı
	Public BWin(44, 10) As Short
	Public WMin(9) As Short
	Public WMax(9) As Short
	Public Number(10) As Short
	Public CB(80) As Short
	Public GC(10) As Short
	
	Public Function GetRandomSelectedBalls(ByRef BallCell As Short) As Short
		Dim i As Short
		Dim GRSMax As Short
		Dim GRSNumara As Short
		
		If BallCell = 0 Then
			'Array de bir kart varsa ilk defa değil demektir. (index=0=kart sayısı)
			If Torba(0) = 0 And Banko(0) = 0 Then 'İlk defa giriş
				' On first entry, with no pool and no bankers, all 80 balls are open.
				TorbaTop(0) = True
				For i = 1 To 80
					GRSMax = GRSMax + 1
					TorbaTop(i) = True 'top kartını aç
					GRSBTorba(0) = GRSMax 'kart sayısı
					GRSBTorba(GRSMax) = i
				Next 
			Else 'Önceki kartlar listelendi
				For i = 0 To 80
					TorbaTop(i) = False 'top kartını kapat
				Next 
				For i = 1 To Torba(0)
					If Torba(i) > 0 Then
						TorbaTop(Torba(i)) = True 'Torba dizisindeki kartları aç
					End If
				Next 
				If Banko(0) > 0 Then
					For i = 1 To Banko(0)
						' Banker balls are removed from the pool so they cannot also be drawn at
						' random.
						TorbaTop(Banko(i)) = False 'Banko kartlarınma açık olmasını engelle
					Next 
				End If
				
				GRSBTorba(0) = 0
				For i = 1 To 80
					If TorbaTop(i) Then
						GRSMax = GRSMax + 1
						GRSBTorba(0) = GRSMax 'aktarılacak kart sayısı
						GRSBTorba(GRSMax) = i
					End If 'Kartı İşaretlenmemiş
				Next 
			End If
			
			' With BallCell = 0 the result is the number of balls available: pool balls plus
			' banker balls.
			GRSNumara = GRSBTorba(0) + Banko(0)
		ElseIf Banko(0) >= BallCell 
			GRSNumara = Banko(BallCell)
		Else
			' Int(count * Rnd) + 1 gives a slot from 1 to count; with 70 balls left and Rnd = 0.5
			' it picks slot 36.
			GRSMax = Int(GRSBTorba(0) * Rnd) + 1
			GRSNumara = GRSBTorba(GRSMax)
			TorbaTop(GRSNumara) = False
			'Kapatılan kartın torbadan çekildiğini belirt (array den çıkarılacak)
			GRSMax = 0 'tekar endexlemeye başla
			' Rebuild the list after each draw so slots 1..count hold only balls still in the pool
			' and no ball is drawn twice.
			For i = 1 To 80
				If TorbaTop(i) Then
					GRSMax = GRSMax + 1
					GRSBTorba(0) = GRSMax 'aktarılacak kart sayısı
					GRSBTorba(GRSMax) = i
				End If
			Next 
		End If
		
		GetRandomSelectedBalls = GRSNumara
		
	End Function
	Public Sub Gun()
		' With Sunday as the first day, 1 is Sunday and 7 is Saturday.
		Select Case Weekday(Now, FirstDayOfWeek.Sunday)
			Case 1
				PrnGun = "Pazar"
			Case 2
				PrnGun = "Pazartesi"
			Case 3
				PrnGun = "Salı"
			Case 4
				PrnGun = "Çarşamba"
			Case 5
				PrnGun = "Perşembe"
			Case 6
				PrnGun = "Cuma"
			Case Else
				PrnGun = "Cumartesi"
		End Select
	End Sub
	Public Sub Tarih()
		Dim Ay As String
		Select Case Month(Now)
			Case 1
				Ay = "Ocak"
			Case 2
				Ay = "Şubat"
			Case 3
				Ay = "Mart"
			Case 4
				Ay = "Nisan"
			Case 5
				Ay = "Mayıs"
			Case 6
				Ay = "Haziran"
			Case 7
				Ay = "Temmuz"
			Case 8
				Ay = "Ağustos"
			Case 9
				Ay = "Eylül"
			Case 10
				Ay = "Ekim"
			Case 11
				Ay = "Kasım"
			Case Else
				Ay = "Aralık"
		End Select
		PrnTarih = CStr(VB.Day(Now)) & " " & Ay & " " & CStr(VB.Year(Now)) & "  "
	End Sub
End Module
