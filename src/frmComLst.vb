' Shows and edits the combination list kept in ONNUMARA.LST, a random-access file of fixed-length
' Kolon records whose Sayi(1) to Sayi(10) hold the ten numbers of one row. Function keys and menu
' items lead to the same private routines, and ShowPage turns the rows into a 25-row page in
' Label1. Routines that change the list first copy it to ONNUMARA.OLD. They then build the new
' list in a scratch file (.YLS or .TMP) and copy it back over ONNUMARA.LST. The routines share the
' file through form fields: SonKayit (row count), KayitNo (offset of the first row shown) and the
' KS flag array.
Option Strict Off
Option Explicit On
Friend Class frmComLst
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' SonKayit is the number of records in the list file; each routine recomputes it from the file
	''' length before relying on it.
	''' </summary>
	Dim SonKayit As Integer
	''' <summary>
	''' Set by ShowPage: SS is how many rows the current page shows (at most 25), and Sayfa is the
	''' page number written into the title.
	''' </summary>
	Dim Sayfa As Integer
	Dim SS As Integer
	Dim YeniDosyaNo As Short
	''' <summary>
	''' File number and write position used when a delete builds its scratch file; in the F5/F6
	''' filters YeniKayitNo instead counts the surviving rows.
	''' </summary>
	Dim YeniKayitNo As Integer
	''' <summary>
	''' Sum of the ten numbers of the row being drawn; it is shown in brackets after the row.
	''' </summary>
	Dim CSUM As Short
	''' <summary>
	''' 0-based offset of the first row on screen, so the page shows records KayitNo+1 to
	''' KayitNo+SS.
	''' </summary>
	Dim KayitNo As Integer
	''' <summary>
	''' Form-level counters shared by the parsing, drawing and similarity loops; each loop sets them
	''' itself.
	''' </summary>
	Dim x As Short
	Dim y As Short
	''' <summary>
	''' Outer (ZZ) and inner (YY) row counters of the similarity pass; ZZ also briefly holds the
	''' value typed in KismenBenzerleriSil.
	''' </summary>
	Dim YY As Integer
	Dim ZZ As Integer
	''' <summary>
	''' KS(n) is True when number n is selected: the typed numbers for F5/F6, or the numbers of the
	''' reference row in the similarity pass. Values read from Sayi index it, so they must lie in
	''' 0..80.
	''' </summary>
	Dim KS(80) As Boolean
	''' <summary>
	''' Scratch text: the padded row number or formatted row in ShowPage, and the typed number list
	''' in the F5/F6 filters.
	''' </summary>
	Dim Sayilar As String
    ''' <summary>
    ''' Navigation keys only move KayitNo; function keys run an action. The page is then redrawn,
    ''' which also pulls an offset past the end back in range.
    ''' </summary>
    Private Sub frmComLst_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
                Exit Sub
            Case System.Windows.Forms.Keys.Down   'Sonraki kayıt
                If KayitNo < SonKayit Then
                    KayitNo = KayitNo + 1
                End If
            Case System.Windows.Forms.Keys.Up     'Önceki kayıt
                If KayitNo > 0 Then
                    KayitNo = KayitNo - 1
                End If
            ' PageUp moves back 25 rows but not past the first: offset 30 becomes 5, offset 10
            ' becomes 0.
            Case System.Windows.Forms.Keys.PageUp
                If KayitNo > 24 Then
                    KayitNo = KayitNo - 25
                Else
                    KayitNo = 0
                End If
            ' End shows the last 25 rows; with fewer than 25 rows the offset is left as it is.
            Case System.Windows.Forms.Keys.End
                If SonKayit > 24 Then
                    KayitNo = SonKayit - 25
                End If
            Case System.Windows.Forms.Keys.Home
                KayitNo = 0
            ' Enter and Space act as PageDown, which moves only while more than 24 rows lie from
            ' the offset to the end. With 60 rows, offset 30 becomes 55 (rows 56 to 60) and then
            ' stays there.
            Case System.Windows.Forms.Keys.PageDown, System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.Space
                If SonKayit - KayitNo > 24 Then
                    KayitNo = KayitNo + 25
                End If
            Case System.Windows.Forms.Keys.F1        'fonksiyon tuşları
                WriteToTxtFile()
            Case System.Windows.Forms.Keys.F2
                SendToPrinter()
            Case System.Windows.Forms.Keys.F10
                FunctionKeys()
            Case System.Windows.Forms.Keys.F7
                KismenBenzerleriSil()
            Case System.Windows.Forms.Keys.F4
                KombinasyonListesiniSil()
            Case System.Windows.Forms.Keys.F3
                DeleteComListColumn()
            Case System.Windows.Forms.Keys.F5
                DeleteColumnsPositive()
            Case System.Windows.Forms.Keys.F6
                DeleteColumnsNegative()
            ' F9 and F11 only beep.
            Case System.Windows.Forms.Keys.F11
                Beep()
            Case System.Windows.Forms.Keys.F8
                AyniKolonlariSil()
            Case System.Windows.Forms.Keys.F9
                Beep()
            Case System.Windows.Forms.Keys.F12
                MsgBox("DERLEME= 2006.11.6" & vbCr & vbCr & "lorlatia@solrera.com", MsgBoxStyle.OkOnly, " ON NUMARA Uyarlama 3.0 RANDOMİZER")
        End Select
        ' Escape has already returned. When F4 or a filter has removed the list file, no redraw
        ' happens and Label1 keeps the old page.
        If Dir("ONNUMARA.LST", FileAttribute.Normal) = "ONNUMARA.LST" Then      'kombinasyon listesi varmı ??
            ShowPage()
        End If
    End Sub

	''' <summary>
	''' Reads at most 25 records from KayitNo on and writes each into Label1 as a zero-padded row
	''' number, the ten numbers as two digits each, and their sum.
	''' </summary>
	Private Sub ShowPage()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) <> "ONNUMARA.LST" Then Exit Sub
		DosyaNo = FreeFile()
		FileOpen(DosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
		SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
		' An empty list file is deleted and the form closes.
		If SonKayit < 1 Then
			FileClose(DosyaNo)
			Beep()
			MsgBox("Kombinasyon Listesi dosyası 'ONNUMARA.LST' boş!", MsgBoxStyle.Exclamation, "ON NUMARA Uyarlama 3.0")
			Kill("ONNUMARA.LST")
			Me.Close()
		Else
			' An offset at or past the end jumps to the last full page: with 60 rows, offset 75
			' becomes 35.
			If KayitNo >= SonKayit Then
				If SonKayit > 24 Then
					KayitNo = SonKayit - 25
				Else
					KayitNo = 0
				End If
			End If
			SS = SonKayit - KayitNo
			If SS > 25 Then SS = 25
			' With 60 rows and offset 50, SS is 10 and Sayfa is Int(84/25) = 3; offset 25 gives SS
			' 25 and Sayfa Int(74/25) = 2.
			Sayfa = Int((KayitNo + SS + 24) / 25)
			Me.Text = " Kombinasyon Listesi - Sayfa " & Sayfa
			Label1.Text = ""
			For x = 1 To SS
				Sayilar = CStr(KayitNo + x)
				' The row number is padded with zeros to the width of the row count, so with 120
				' rows row 7 shows as 007.
				y = Len(CStr(SonKayit)) - Len(Sayilar)
				If y > 0 Then
					For y = 1 To y
						Sayilar = "0" & Sayilar
					Next 
				End If
				' Random-access records are 1-based, so the x-th row on the page is record
				' KayitNo+x.
				FileGet(DosyaNo, Kolon, KayitNo + x)
				CSUM = Kolon.Sayi(1)
				For y = 2 To 10
					CSUM = CSUM + Kolon.Sayi(y)
				Next 
				Label1.Text = Label1.Text & "Kolon - " & Sayilar & " : "
				' Numbers below 10 get a leading zero, giving text such as " 07, 15, 42".
				If Kolon.Sayi(1) < 10 Then
                    Sayilar = " 0" & CStr(Kolon.Sayi(1))
				Else
                    Sayilar = " " & CStr(Kolon.Sayi(1))
				End If
				For y = 2 To 10
					If Kolon.Sayi(y) < 10 Then
                        Sayilar = Sayilar & ", 0" & CStr(Kolon.Sayi(y))
					Else
                        Sayilar = Sayilar & ", " & CStr(Kolon.Sayi(y))
					End If
				Next 
				Label1.Text = Label1.Text & Sayilar & "  [ " & CStr(CSUM) & " ]" & vbCr & vbLf
			Next 
			FileClose(DosyaNo)
		End If
	End Sub
	
	''' <summary>
	''' Deletes one row chosen by number. Every other row is copied in order into ONNUMARA.YLS,
	''' which then replaces the list.
	''' </summary>
	Private Sub DeleteComListColumn()
		Dim u As Integer
		Beep()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then
			SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
			If SonKayit > 0 Then
				' KayitNo briefly holds the 1-based row entered. The default 0, or any value
				' outside 1..SonKayit, leaves the file unchanged; a negative one shows the top.
				KayitNo = Val(InputBox("Silmek istediğiniz kolon numarasını girin.", "İstenmeyen Kolonun Silinmesi", "0"))
				If KayitNo < 0 Then KayitNo = 0
				If KayitNo > 0 And KayitNo <= SonKayit Then
					FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
					' When the only row is deleted, the whole list file is removed.
					If SonKayit = 1 And KayitNo = 1 Then
						Kill("ONNUMARA.LST")
					Else
						DosyaNo = FreeFile()
						FileOpen(DosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
						YeniDosyaNo = FreeFile()
						FileOpen(YeniDosyaNo, "ONNUMARA.YLS", OpenMode.Random, , , Len(Kolon))
						' After the first loop ends, YeniKayitNo equals KayitNo, the next free
						' slot; the Else sets that same value 1 when the first row is deleted.
						' With 5 rows and row 3 deleted, rows 1 and 2 stay in place and rows 4 and
						' 5 are written to slots 3 and 4.
						If KayitNo > 1 Then
							For YeniKayitNo = 1 To KayitNo - 1
								FileGet(DosyaNo, Kolon, YeniKayitNo)
								FilePut(YeniDosyaNo, Kolon, YeniKayitNo)
							Next 
						Else
							YeniKayitNo = 1
						End If
						If KayitNo < SonKayit Then
							For u = KayitNo + 1 To SonKayit
								FileGet(DosyaNo, Kolon, u)
								FilePut(YeniDosyaNo, Kolon, YeniKayitNo)
								YeniKayitNo = YeniKayitNo + 1
							Next 
						End If
						FileClose(DosyaNo)
						FileClose(YeniDosyaNo)
						' The rebuilt file replaces the list and is then removed; ONNUMARA.OLD
						' still holds the list as it was before the delete.
						FileCopy("ONNUMARA.YLS", "ONNUMARA.LST")
						Kill("ONNUMARA.YLS")
						' An offset of KayitNo-1 makes the next ShowPage start at the deleted
						' row's slot, which now holds the row that followed it.
						KayitNo = KayitNo - 1
					End If
				End If
			End If
		End If
	End Sub
	
	''' <summary>
	''' Removes every row containing any of the typed numbers. Pass 1 tags each record's Sayi(0) in
	''' place. Pass 2 copies the untagged records to ONNUMARA.TMP, which then replaces the list.
	''' </summary>
	Private Sub DeleteColumnsPositive()
		Dim i As Integer
		Dim RS As Short
		Beep()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then
			SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
			If SonKayit > 0 Then
				Sayilar = InputBox("İstemediğiniz sayıları (aralarına virgül koyarak) girin.", "Kolon ELEME", "")
				' Val stops at the first comma, so RS is the first typed number; if it is outside
				' 1..80, nothing is changed.
				RS = Val(Sayilar)
				If RS > 0 And RS <= 80 Then
					For x = 0 To 80
						KS(x) = False
					Next 
					KS(RS) = True
					' At each comma, Val reads the number that follows it: "5,12,80" flags 5, 12
					' and 80, and later numbers outside 1..80 are skipped. Raising x skips the
					' character after the comma.
					For x = 1 To Len(Sayilar)
						If Mid(Sayilar, x, 1) = "," Then
							RS = Len(Sayilar)
							If x < RS Then
								RS = Val(Mid(Sayilar, x + 1, RS - x))
								If RS > 0 And RS < 81 Then KS(RS) = True
								x = x + 1
							Else
								Exit For
							End If
						End If
					Next 
					' The flags are rebuilt into an ascending list without duplicates for the
					' question: "80,5,5" becomes "5,80".
					Sayilar = ""
					For x = 1 To 80
						If KS(x) = True Then Sayilar = Sayilar & CStr(x) & ","
					Next 
					' x is the length with the trailing comma. Since at least one number is
					' flagged, x is at least 2, and x < 4 means a single one- or two-digit number
					' ("5," or "12,"), which gets the singular wording.
					x = Len(Sayilar)
					If Strings.Right(Sayilar, 1) = "," Then Sayilar = Strings.Left(Sayilar, x - 1)
					If x > 1 Then
						Beep()
						If x < 4 Then
							If MsgBox("'" & Sayilar & "' numaralı topun yer aldığı kolonları silmek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then Exit Sub
						Else
							If MsgBox("'" & Sayilar & "' numaralı topların yer aldığı kolonları silmek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then Exit Sub
						End If
						FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
						DosyaNo = FreeFile()
						FileOpen(DosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
						SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
						If SonKayit > 0 Then
							' YeniKayitNo starts at the row count and drops once for each removed
							' row, ending as the number of survivors shown in the title.
							YeniKayitNo = SonKayit
							For i = 1 To SonKayit
								FileGet(DosyaNo, Kolon, i)
								' Each record is first written back with 417 in Sayi(0), and any
								' value other than -1 marks it as kept. A record holding a flagged
								' number is rewritten with -1.
								Kolon.Sayi(0) = 417
								FilePut(DosyaNo, Kolon, i)
								If KS(Kolon.Sayi(1)) Or KS(Kolon.Sayi(2)) Or KS(Kolon.Sayi(3)) Or KS(Kolon.Sayi(4)) Or KS(Kolon.Sayi(5)) Or KS(Kolon.Sayi(6)) Or KS(Kolon.Sayi(7)) Or KS(Kolon.Sayi(8)) Or KS(Kolon.Sayi(9)) Or KS(Kolon.Sayi(10)) Then
									Kolon.Sayi(0) = -1
									YeniKayitNo = YeniKayitNo - 1
									FilePut(DosyaNo, Kolon, i)
								End If
								Me.Text = " FAZ 1 - Kolon : " & CStr(YeniKayitNo) & " [ " & CStr(i) & " ]"
							Next 
						End If
						' i stays 0 only when pass 1 did not run; after the loop it is SonKayit+1.
						If i > 0 Then
							' When no row survives, the list file is deleted instead of rebuilt.
							If YeniKayitNo < 1 Then
								FileClose(DosyaNo)
								Kill("ONNUMARA.LST")
							Else
								' Any earlier ONNUMARA.TMP is removed first so the random file
								' starts empty and holds only this run's survivors.
								If Dir("ONNUMARA.TMP", FileAttribute.Normal) = "ONNUMARA.TMP" Then Kill("ONNUMARA.TMP")
								YeniDosyaNo = FreeFile()
								FileOpen(YeniDosyaNo, "ONNUMARA.TMP", OpenMode.Random, , , Len(Kolon))
								' KayitNo serves as the write position for the survivors, then is
								' reset to 0 so the first page is shown.
								KayitNo = 0
								For i = 1 To SonKayit
									FileGet(DosyaNo, Kolon, i)
									If Kolon.Sayi(0) <> -1 Then
										KayitNo = KayitNo + 1
										FilePut(YeniDosyaNo, Kolon, KayitNo)
									End If
									Me.Text = " Faz 2 - Kolon : " & CStr(KayitNo) & " [ " & CStr(YeniKayitNo) & " ]"
								Next 
								FileClose(DosyaNo)
								FileClose(YeniDosyaNo)
								FileCopy("ONNUMARA.TMP", "ONNUMARA.LST")
								Kill("ONNUMARA.TMP")
							End If
							KayitNo = 0
							ShowPage()
						Else
							FileClose(DosyaNo)
						End If
					End If
				End If
			End If
		End If
	End Sub
	
	''' <summary>
	''' Mirrors DeleteColumnsPositive but keeps only rows that contain at least one typed number.
	''' With "7,33", a row holding 7 stays and a row holding neither is removed.
	''' </summary>
	Private Sub DeleteColumnsNegative()
		Dim i As Integer
		Dim RS As Short
		Beep()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then
			SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
			If SonKayit > 0 Then
				Sayilar = InputBox("İstediğiniz sayıları (aralarına virgül koyarak) girin." & vbCr & "(Herhangi biri olan kolonlar seçilecek.)", "Kolon ELEME", "")
				RS = Val(Sayilar)
				If RS > 0 And RS <= 80 Then
					For x = 0 To 80
						KS(x) = False
					Next 
					KS(RS) = True
					For x = 1 To Len(Sayilar)
						If Mid(Sayilar, x, 1) = "," Then
							RS = Len(Sayilar)
							If x < RS Then
								RS = Val(Mid(Sayilar, x + 1, RS - x))
								If RS > 0 And RS < 81 Then KS(RS) = True
								x = x + 1
							Else
								Exit For
							End If
						End If
					Next 
					Sayilar = ""
					For x = 1 To 80
						If KS(x) = True Then Sayilar = Sayilar & CStr(x) & ","
					Next 
					x = Len(Sayilar)
					If Strings.Right(Sayilar, 1) = "," Then Sayilar = Strings.Left(Sayilar, x - 1)
					If x > 1 Then
						Beep()
						If x < 4 Then
							If MsgBox("'" & Sayilar & "' numaralı topun yer almadığı kolonları silmek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then Exit Sub
						Else
							If MsgBox("'" & Sayilar & "' numaralı topların hiç birinin yer almadığı kolonları silmek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then Exit Sub
						End If
						FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
						DosyaNo = FreeFile()
						FileOpen(DosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
						SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
						If SonKayit > 0 Then
							YeniKayitNo = SonKayit
							For i = 1 To SonKayit
								FileGet(DosyaNo, Kolon, i)
								' Here the tags are inverted: each record is first written with -1
								' and rewritten with 417 when it holds a flagged number, and
								' YeniKayitNo drops for every unmatched record.
								Kolon.Sayi(0) = -1
								FilePut(DosyaNo, Kolon, i)
								If KS(Kolon.Sayi(1)) Or KS(Kolon.Sayi(2)) Or KS(Kolon.Sayi(3)) Or KS(Kolon.Sayi(4)) Or KS(Kolon.Sayi(5)) Or KS(Kolon.Sayi(6)) Or KS(Kolon.Sayi(7)) Or KS(Kolon.Sayi(8)) Or KS(Kolon.Sayi(9)) Or KS(Kolon.Sayi(10)) Then
									Kolon.Sayi(0) = 417
									FilePut(DosyaNo, Kolon, i)
								Else
									YeniKayitNo = YeniKayitNo - 1
								End If
								Me.Text = " FAZ 1 - Kolon : " & CStr(YeniKayitNo) & " [ " & CStr(i) & " ]"
							Next 
						End If
						If i > 0 Then
							If YeniKayitNo < 1 Then
								FileClose(DosyaNo)
								Kill("ONNUMARA.LST")
							Else
								If Dir("ONNUMARA.TMP", FileAttribute.Normal) = "ONNUMARA.TMP" Then Kill("ONNUMARA.TMP")
								YeniDosyaNo = FreeFile()
								FileOpen(YeniDosyaNo, "ONNUMARA.TMP", OpenMode.Random, , , Len(Kolon))
								KayitNo = 0
								For i = 1 To SonKayit
									FileGet(DosyaNo, Kolon, i)
									If Kolon.Sayi(0) <> -1 Then
										KayitNo = KayitNo + 1
										FilePut(YeniDosyaNo, Kolon, KayitNo)
									End If
									Me.Text = " FAZ 2 - Kolon : " & CStr(KayitNo) & " [ " & CStr(YeniKayitNo) & " ]"
								Next 
								FileClose(DosyaNo)
								FileClose(YeniDosyaNo)
								FileCopy("ONNUMARA.TMP", "ONNUMARA.LST")
								Kill("ONNUMARA.TMP")
							End If
							KayitNo = 0
							ShowPage()
						Else
							FileClose(DosyaNo)
						End If
					End If
				End If
			End If
		End If
	End Sub

    ''' <summary>
    ''' Removes each row that shares at least Benzerlik numbers with an earlier row still kept. A
    ''' removed row gets Sayi(1) = 0 in the working file and is then skipped both as a reference and
    ''' as a candidate.
    ''' </summary>
    Private Sub BenzerKolonlariSil(ByVal Benzerlik As Short)
        If MsgBox("Kendisinden önceki bir kolonla " & CStr(Benzerlik) & " benzer olan kolonları silmek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Benzer Kolonların Silinmesi") = MsgBoxResult.Yes Then
            FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
            FileCopy("ONNUMARA.LST", "ONNUMARA.TMP")
            DosyaNo = FreeFile()
            ' ONNUMARA.TMP is the working file: removed rows are tagged in it, then the survivors
            ' are written to a fresh ONNUMARA.LST. ONNUMARA.OLD keeps the list as it was.
            FileOpen(DosyaNo, "ONNUMARA.TMP", OpenMode.Random, , , Len(Kolon))
            SonKayit = FileLen("ONNUMARA.TMP") / Len(Kolon)
            If SonKayit > 1 Then
                ' For each live reference row ZZ, its ten numbers are flagged in KS and every
                ' later live row YY counts its flagged numbers. With Benzerlik 8, if row 4 shares
                ' 8 numbers with row 1, row 4 is marked and never serves as a reference.
                For ZZ = 1 To SonKayit - 1
                    ' Progress is ZZ over the reference count: with 200 rows, ZZ = 50 shows
                    ' Int(5000/199) = 25 %.
                    Me.Text = " FAZ 1 - % " & CStr(Int(100 * ZZ / (SonKayit - 1)))
                    FileGet(DosyaNo, Kolon, ZZ)
                    If Kolon.Sayi(1) > 0 Then
                        For y = 1 To 80
                            KS(y) = False
                        Next y
                        For x = 1 To 10
                            KS(Kolon.Sayi(x)) = True
                        Next x
                        For YY = ZZ + 1 To SonKayit
                            FileGet(DosyaNo, Kolon, YY)
                            If Kolon.Sayi(1) > 0 Then
                                y = 0
                                For x = 1 To 10
                                    If KS(Kolon.Sayi(x)) Then
                                        y = y + 1
                                    End If
                                Next x
                                ' With Benzerlik 10, a row is removed only when each of its ten
                                ' numbers appears in the reference row.
                                If y >= Benzerlik Then
                                    Kolon.Sayi(1) = 0
                                    FilePut(DosyaNo, Kolon, YY)
                                End If
                            End If
                        Next YY
                    End If
                Next ZZ
                ' The list is rebuilt from the working file. Record 1 is copied unconditionally
                ' because only rows after a reference can be marked.
                Kill("ONNUMARA.LST")
                YeniDosyaNo = FreeFile()
                FileOpen(YeniDosyaNo, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
                FileGet(DosyaNo, Kolon, 1)
                FilePut(YeniDosyaNo, Kolon, 1)
                Me.Text = " FAZ 2 - % " & CStr(Int(100 / SonKayit))
                YY = 1
                For ZZ = 2 To SonKayit
                    FileGet(DosyaNo, Kolon, ZZ)
                    If Kolon.Sayi(1) > 0 Then
                        YY = YY + 1
                        FilePut(YeniDosyaNo, Kolon, YY)
                        Me.Text = " FAZ 2 - % " & CStr(Int(100 * ZZ / SonKayit))
                    End If
                Next ZZ
                FileClose(DosyaNo)
                FileClose(YeniDosyaNo)
                Kill("ONNUMARA.TMP")
                KayitNo = 0
                ShowPage()
            End If
        End If
    End Sub
	''' <summary>
	''' The form stays open only when the list file exists and holds at least one record; otherwise
	''' it warns and closes, and it starts on the first page.
	''' </summary>
	Private Sub frmComLst_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then      'kombinasyon listesi varmı ??
            If FileLen("ONNUMARA.LST") / Len(Kolon) < 1 Then
                Beep()
                MsgBox("Kombinasyon Listesi dosyası 'ONNUMARA.LST' boş! (Silinecek...)", MsgBoxStyle.Exclamation, "ON NUMARA Uyarlama 3.0")
                Me.Close()
            Else
                KayitNo = 0
                ShowPage()
            End If
        Else
            Beep()
            MsgBox("Kombinasyon Listesi dosyası 'ONNUMARA.LST' bulunamadı!", MsgBoxStyle.Exclamation, "ON NUMARA Uyarlama 3.0")
            Me.Close()
        End If
	End Sub
	
	Private Sub mnuAboutClist_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAboutClist.Click
		MsgBox("ON NUMARA Kombinasyon Listesi 1'den 80'e kadar sayılar arasından seçilerek, kupona yazılacak her biri 10 adet sayıdan oluşan On Numara kombinasyonlarının (kolonlarının) listesidir; rastgele veya formüllü olarak ON NUMARA programı tarafından üretilir. Kombinasyon listesindeki kolonlarda yer alacak topların kümesi 'torba' olarak adlandırılır. Her bir kombinasyonda mutlaka yer alacak toplar 'banko' olarak adlandırılır. Program torba veya bankodan veya (opsiyon/seçim öyle ise) gurup koşullarından, filtrelere uygun kombinasyonlar üretir ve listeler. Sonra, bu kombinasyonlar doğrudan (elle) veya otomatik filtrelerle elenebilir. Melvivik Tan tarafından geliştirilmiş olan ON NUMARA programının ana web sayfası 'http://www.solrera.org/download/onnumara.html' web sayfasıdır. Tüm ON NUMARA uyarlamalarını (versiyonlarını) ve yeni gelişmeleri bu web sayfasından görebilir ve bilgiyarınıza indirebilirsiniz.", MsgBoxStyle.OkOnly, " ON NUMARA Uyarlama 3.0 RANDOMİZER  © Melvivik Tan [ Kasım 2006 ]")
	End Sub
	
	Private Sub WriteToTxtFile()
		Beep()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then
			If FileLen("ONNUMARA.LST") < Len(Kolon) Then Exit Sub
			' KLTDY is True on the text-file path and False on the printer path (SendToPrinter)
			' before frmCLPrint is shown; both paths need at least one full record.
			KLTDY = True
			frmCLPrint.Show()
		End If
	End Sub
	
	Private Sub SendToPrinter()
		Beep()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then
			If FileLen("ONNUMARA.LST") < Len(Kolon) Then Exit Sub
			KLTDY = False
			frmCLPrint.Show()
		End If
	End Sub
	
	Private Sub FunctionKeys()
        ' The help text lists the keys handled in frmComLst_KeyDown.
        MsgBox("F1= Kombinasyon Listesi'ni ONNUMARA.TXT dosyasına yazdır" & vbCr & "F2= " & "Kombinasyon Listesi'ni Printer'e yazdır" & vbCr & "F3= " & "Bir kolon sil" & vbCr & "F4= " & "Kombinasyon Listesi'ni sil" & vbCr & "F5= " & "Kombinasyon Listesi'ni istenmeyen sayılar girişine göre ele" & vbCr & "F6= " & "Kombinasyon Listesi'ni istenen sayılar girişine göre ele" & vbCr & "F7= " & "Kombinasyon Listesi'ni benzerlik değerine göre ele" & vbCr & "F8= " & "Aynı olan kolonları ele" & vbCr & vbCr & "F10= " & "Fonksiyon Tuşları (Yardım)" & vbCr & vbCr & "HOME= " & "İlk Sayfa" & vbCr & "END= " & "Son Sayfa" & vbCr & "PAGEDOWN= " & "Sonraki Sayfa" & vbCr & "PAGEUP= " & "Önceki Sayfa" & vbCr & vbCr & "ESC= " & "Kapat/Çık", MsgBoxStyle.OkOnly, " FONKSİYON TUŞLARI")
	End Sub
	
	Private Sub KismenBenzerleriSil()
		Beep()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then
			SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
			If SonKayit > 1 Then
				' Needs at least two rows and accepts only 1 to 10 (default 10). ZZ is passed
				' ByVal, so the similarity pass can reuse ZZ as its loop counter.
				ZZ = Val(InputBox("Kolonları birbiriyle olan benzerliklerini sınırlayarak elemek için, benzerlik silme değerini girin." & vbCr & "(Bu değerden daha az benzer olan kolonlar silinmeyecek.)", "Benzer KolonLarın Silinmesi", "10"))
				If ZZ > 0 And ZZ <= 10 Then
					Beep()
                    BenzerKolonlariSil(ZZ)
				End If
			End If
		End If
	End Sub
	
	Private Sub KombinasyonListesiniSil()
		Beep()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then
			If MsgBox("'ONNUMARA.LST' dosyasını silmek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") = MsgBoxResult.Yes Then
				' The list is copied to ONNUMARA.OLD before deletion.
				FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
				Kill("ONNUMARA.LST")
				MsgBox("'ONNUMARA.LST' silindi...", MsgBoxStyle.OkOnly, "ON NUMARA Uyarlama 3.0")
			End If
		End If
	End Sub
	
	Private Sub AyniKolonlariSil()
		Beep()
		If UCase(Dir("ONNUMARA.LST", FileAttribute.Normal)) = "ONNUMARA.LST" Then
			SonKayit = FileLen("ONNUMARA.LST") / Len(Kolon)
			' Threshold 10 removes each row whose ten numbers all appear in an earlier kept row.
			If SonKayit > 1 Then BenzerKolonlariSil(10)
		End If
	End Sub
	
	''' <summary>
	''' Unlike the key handler, the menu handlers do not call ShowPage afterwards; only the routines
	''' that redraw on their own do so.
	''' </summary>
	Private Sub mnuTxtYap_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTxtYap.Click
		WriteToTxtFile()
	End Sub
	
	Private Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click
		SendToPrinter()
	End Sub
	
	Private Sub mnuDeleteOne_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDeleteOne.Click
		DeleteComListColumn()
	End Sub
	
	Private Sub mnuDeleteList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDeleteList.Click
		KombinasyonListesiniSil()
	End Sub
	
	Private Sub ÇıkışESCToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ÇıkışESCToolStripMenuItem.Click
		Me.Close()
	End Sub
	
	Private Sub mnuDelPositive_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelPositive.Click
		DeleteColumnsPositive()
	End Sub
	
	Private Sub mnuDelNegative_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelNegative.Click
		DeleteColumnsNegative()
	End Sub
	
	Private Sub mnuDelSimilar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelSimilar.Click
		KismenBenzerleriSil()
	End Sub
	
	Private Sub mnuDelDuplications_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelDuplications.Click
		AyniKolonlariSil()
	End Sub
	
	Private Sub mnuFkeys_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFkeys.Click
		FunctionKeys()
	End Sub
	
	Private Sub Label1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label1.Click
        ' A click moves on one page; past the end, ShowPage pulls the offset back, so with 60 rows
        ' offset 50 becomes 75 and then 35.
        KayitNo = KayitNo + 25
        ShowPage()
    End Sub
End Class
