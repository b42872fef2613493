Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmArbitGrp
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLoad.Click
		Dim FileNumber As Short
		
		Beep()
		
		'If file exists
		If UCase(Dir("ONNUMARA.CFG")) = "ONNUMARA.CFG" Then
			'If records are of correct length
			If FileLen("ONNUMARA.CFG") <> Len(ONNConfig) Then Exit Sub
		Else
			Exit Sub
		End If
		
		If MsgBox("Gurupları ve gurup koşullarını ONNUMARA.CFG dosyasından yüklemek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0 [ Keyfi Guruplama ]") <> MsgBoxResult.Yes Then
			Exit Sub
		End If
		
		FileNumber = FreeFile
		FileOpen(FileNumber, "ONNUMARA.CFG", OpenMode.Random, , , Len(ONNConfig))
		'If filelen of balncfg is equal to length of balncfg_structure then read
		If FileLen("ONNUMARA.CFG") = Len(ONNConfig) Then
			FileGet(FileNumber, ONNConfig, 1)
			If ONNConfig.Version <> "ONNCFG 1.0" Then
				FileClose(FileNumber)
				Exit Sub
			End If
            For x = 0 To 44
                For y = 0 To 10
                    BWin(x, y) = ONNConfig.Ballwin(x, y)
                Next y
            Next x
            For x = 0 To 9
                WMin(x) = ONNConfig.WinMin(x)
                WMax(x) = ONNConfig.WinMax(x)
            Next x
		End If
		FileClose(FileNumber)
		Beep()
		
		ActivateOptions()
		
	End Sub
	Private Sub ApplyLimits()
		
		For x = 0 To 9
			'Read and Store winning limit boundaries from screen
			WMax(x) = Val(Combo2(x).Text)
			WMin(x) = Val(Combo1(x).Text)
			
			'Apply Limits of number of balls that could be selected from each group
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
			
			'Apply Limits - If minimum > maximum then make minimum=maximum
			If WMax(x) < WMin(x) Then WMin(x) = WMax(x)
			
			'Apply Limits that would cancel the group if total numbers
			'in that group is less than minimum limit required
			'Count total balls in this group
			GC(x + 1) = 0
			For y = 1 To 44
                If BWin(y, x + 1) > 0 Then
                    GC(x + 1) = GC(x + 1) + 1
                End If
			Next y
			
			If GC(x + 1) < WMin(x) Then 
				WMin(x) = GC(x + 1) 'total members
				WMax(x) = WMin(x)
			ElseIf GC(x + 1) < WMax(x) 
				WMax(x) = GC(x + 1)
			End If
		Next x
		
	End Sub
	Private Sub WhatIsArbitraryGrouping()
		
		Call MsgBox("Keyfi Guruplama İlkesi:" & vbCr & vbCr & "Toplar her bir gurubun kombinasyonlarda yer alabilecek en az ve en çok top sayısına göre elenir ve koşullara uygun olanları kombinasyon listesi dosyasına kayıtlanır. Guruplama en çok 10 adet olabilir ve (10 top tamamlanıncaya kadar) guruplar gurup numara sırasına göre önceliklidir." & vbCr & vbCr & "Keyfi Guruplama ilkesi Kanada'dan Ayşe Demir tarafından 2003 yılında önerilmiştir ve Mehmet Kaya tarafından programlanmıştır.", MsgBoxStyle.OkOnly, "© Mehmet Kaya - 2006  [ http://www.onnumara.example/download/onnumara.html ]")
		
	End Sub
	Private Sub CommandKeys()
		
		Call MsgBox("F1= Yeni Kolon/Kombinasyon" & vbCr & "F2= Gurup Koşullarını Yükle" & vbCr & "F3= Gurup Koşullarını Kayıtla" & vbCr & "F4= Aktif Gurup Penceresini Boşalt" & vbCr & vbCr & "F5= Yeni Kombinasyon Listesi Yap" & vbCr & "F6= Kombinasyon Listesini Göster" & vbCr & "F7= Kolonu Kombinasyon Listesine Ekle" & vbCr & "F8= Kombinasyon Listesini Ele" & vbCr & vbCr & "F9= Numara Sırası ETKİN/DEĞİL" & vbCr & vbCr & "F10= Fonksiyon Tuşları (Yardım)" & vbCr & "F11= Keyfi Guruplama Hakkında" & vbCr & vbCr & "ESC= Kapat/Çıkış", MsgBoxStyle.OkOnly, " FONKSİYON TUŞLARI")
		
	End Sub
	Private Sub EliminateCombinationList()
		
		Dim i As Integer
		Dim CBB As Short
		Dim OFS As Integer
		Dim FNew As Short
		Dim OK As Boolean
		Dim TBH As Short
		Dim NewCount As Integer
		Dim j As Short
		
		
		NewCount = 0
		OK = True
		lblDraw.Text = ""
		'Delete any temporary file left
		If Dir("ONNUMARA.TMP") = "ONNUMARA.TMP" Then Kill("ONNUMARA.TMP")
		
		OFS = FileLen("ONNUMARA.LST") / Len(Kolon)
		If OFS <= 0 Then Exit Sub
		Me.Text = " Kombinasyonlar eleniyor...  Lütfen bekleyin... "
		
		'Make a copy of ONNUMARA.LST File
		FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
		
		'Prepare format for new file to be created
		FNew = FreeFile
		FileOpen(FNew, "ONNUMARA.TMP", OpenMode.Random, , , Len(Kolon))
		
		'Open ONNUMARA.LST to read
		DosyaNo = FreeFile
		FileOpen(DosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
		
		'Read and Process all Combinations
		i = 1
		Do
			'Read a kolon from ONNUMARA.LST
			FileGet(DosyaNo, Kolon, i)
			z = 0
			
			'Assign winning conditions from each group
			For x = 0 To 9
				y = WMin(x)
				If y > 0 Then
					z = z + y
					
					'If a combination has more than 10 balls then skip
					If z > 10 Then Exit For
					TBH = BWin(0, x + 1)
					If TBH > 0 Then
						For j = 0 To 80
							CB(j) = 0
						Next j
						For j = 1 To TBH
							CB(0) = CB(0) + 1
							CBB = BWin(j, x + 1)
							CB(CBB) = CBB
						Next j
						
						'Process each group for max, min conditions for each group
						CBB = 0
						For j = 1 To 10
							If CB(Kolon.Sayi(j)) > 0 Then CBB = CBB + 1
						Next j
						If CBB < y Then 'We have found fewer balls than expected
							OK = False
							Exit For
						Else
							y = WMax(x)
							If CBB > y Then 'We have found too many balls than expected
								OK = False
								Exit For
							End If
						End If
					End If
				End If
			Next x
			
			'Store if gets into category
            If OK Then
                NewCount = NewCount + 1
                'Write kolon to the combination list file
                FilePut(FNew, Kolon, NewCount)
            Else
                OK = True
            End If
			
			If i >= OFS Then Exit Do
			i = i + 1
		Loop
		
		'Close the Files
        FileClose(DosyaNo)
		FileClose(FNew)
		Me.Text = "ON NUMARA Uyarlama 3.0  [ KEYFİ GURUPLAMA ]"
		
		'Use the new (eliminated) file from now on
		If NewCount > 0 Then
			FileCopy("ONNUMARA.TMP", "ONNUMARA.LST")
			Call MsgBox(CStr(NewCount) & " uygun kolon 'ONNUMARA.LST' dosyasına kayıtlandı...", MsgBoxStyle.OkOnly, " ON NUMARA Uyarlama 3.0 RANDOMİZER")
		Else
			Kill("ONNUMARA.LST")
			Call MsgBox("Hiç bir uygun kolon olmadığından, 'ONNUMARA.LST' dosyası silindi...", MsgBoxStyle.OkOnly, " ON NUMARA Uyarlama 3.0 RANDOMİZER")
		End If
		Kill("ONNUMARA.TMP")
		
	End Sub
End Class
