' Handles the arbitrary-grouping form. The user picks an active group window, clicks ball buttons
' to put up to 44 balls into each of ten groups, and sets a minimum and a maximum per group in two
' combo arrays. Group contents live in the shared BWin table: row 0 holds the count, rows 1 to 44
' hold the balls, and there is one column per group, 1 to 10. The active group is kept in
' AktifPencere, and ActivateOptions redraws every control from that state. A draw fills ten slots
' with group numbers within the limits, then swaps each for a random unused ball of that group in
' Number, which F7 appends to ONNUMARA.LST; other handlers save the grouping to ONNUMARA.CFG or
' pass the grouping to the list building and elimination routines.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmArbitGrp
	Inherits System.Windows.Forms.Form
	
    
    ''' <summary>
    ''' Empties only the active group: its window and limit combos are blanked, its balls lose bold,
    ''' and every used row plus the count in row 0 is set to zero. Zeroing the rows matters because
    ''' cmdDraw scans all 44 rows of a column for positive entries, not just up to the count. WMin
    ''' and WMax themselves are left unchanged.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
		Beep()
		lblWindow.Item(AktifPencere - 1).Text = ""
		Combo1.Item(AktifPencere - 1).Text = ""
		Combo2.Item(AktifPencere - 1).Text = ""
		If BWin(0, AktifPencere) > 0 Then
			For x = 1 To BWin(0, AktifPencere)
				cmdBall.Item(BWin(x, AktifPencere)).Font = VB6.FontChangeBold(cmdBall.Item(BWin(x, AktifPencere)).Font, False)
				BWin(x, AktifPencere) = 0
			Next x
			BWin(0, AktifPencere) = 0
		End If
	End Sub
	
	''' <summary>
	''' Index is the ball number taken from the button array, addressed 1 to 80 as in
	''' ActivateOptions.
	''' </summary>
	Private Sub cmdBall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall.Click
		Index = cmdBall.GetIndex(sender)
		' A ball already in a group, or a full group, takes no more.
		For x = 1 To 10
			For y = 1 To BWin(0, x)
				If BWin(y, x) = Index Then
					Beep()
					Exit Sub
				End If
			Next y
		Next x
		' 44 is the number of ball rows in BWin, so the count stays within 0 to 44.
		If BWin(0, AktifPencere) >= 44 Then
			Beep()
			Exit Sub
		End If
		' The count is raised first and then used as the row, so a group holding 3 balls stores
		' the fourth in row 4.
		BWin(0, AktifPencere) = BWin(0, AktifPencere) + 1
		BWin(BWin(0, AktifPencere), AktifPencere) = Index
		cmdBall.Item(Index).Font = VB6.FontChangeBold(cmdBall.Item(Index).Font, True)
		' The window text grows by two-digit numbers plus a space, so ball 7 adds "07 ".
		lblWindow.Item(AktifPencere - 1).Text = lblWindow.Item(AktifPencere - 1).Text & Format(Index, "00") & " "
	End Sub
	
	''' <summary>
	''' Shows BWin, WMin and WMax: each group's balls in its window, its limits in its combos and
	''' grouped balls in bold. The first group is made active when none is.
	''' </summary>
	Private Sub ActivateOptions()
		' Every button is unbolded first so a ball that no group holds any more does not keep its
		' bold.
		For x = 1 To 80
			cmdBall.Item(x).Font = VB6.FontChangeBold(cmdBall.Item(x).Font, False)
		Next x
		For x = 1 To 10
			lblWindow.Item(x - 1).Text = ""
			' Combo index x - 1 pairs with BWin column x, while WMin and WMax are zero based.
			Combo1.Item(x - 1).Text = CStr(WMin(x - 1))
			Combo2.Item(x - 1).Text = CStr(WMax(x - 1))
			For y = 1 To BWin(0, x)
				cmdBall.Item(BWin(y, x)).Font = VB6.FontChangeBold(cmdBall.Item(BWin(y, x)).Font, True)
				lblWindow.Item(x - 1).Text = lblWindow.Item(x - 1).Text & Format(BWin(y, x), "00") & " "
			Next y
		Next x
		' An AktifPencere of 0 means no group is chosen yet, so group 1 and its option button are
		' selected to give later clicks a valid column.
		If AktifPencere = 0 Then
			Option1.Item(0).Checked = True
			AktifPencere = 1
		End If
	End Sub
	
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub
	
    ''' <summary>
    ''' At least 22 balls must be grouped in total. When ONNUMARA.LST exists, declining replacement
    ''' leads to an offer to eliminate the existing list by the shown grouping instead; accepting
    ''' copies the file to ONNUMARA.OLD and deletes it before frmKombin is shown. ApplyLimits always
    ''' runs before frmKombin or the elimination.
    ''' </summary>
    Private Sub cmdCombinate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCombinate.Click
		' y is reused as a running total of group counts; groups of 10, 8 and 5 balls give 23,
		' which is enough to go on.
		y = 0
		For x = 1 To 10
			If BWin(0, x) > 0 Then
				y = y + BWin(0, x)
			End If
		Next x
		Beep()
		If y < 22 Then
			MsgBox("Kombinatörün çalışması için en az 22 topun guruplanmış olması gerekir!", MsgBoxStyle.Exclamation, "! DİKKAT !")
		Else
			If UCase(Dir("ONNUMARA.LST")) = "ONNUMARA.LST" Then
				If MsgBox("Mevcut kombinasyon listesini (ONNUMARA.LST) görünen guruplamaya uygun yeni liste ile değiştirmek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then
					Beep()
					If UCase(Dir("ONNUMARA.LST")) = "ONNUMARA.LST" Then
						' The division is floating point, so any non-empty file passes, even one
						' shorter than a single record.
						If FileLen("ONNUMARA.LST") / Len(Kolon) > 0 Then
							If MsgBox("Mevcut kombinasyon listesini görünen guruplamaya göre elemek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") = MsgBoxResult.Yes Then
								ApplyLimits()
								EliminateCombinationList()
							End If
						End If
					End If
					Exit Sub
				Else
					FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
					Kill("ONNUMARA.LST")
				End If
			Else
				If MsgBox("Görünen guruplamaya uyan yeni kombinasyon listesi oluşturmak ve ONNUMARA.LST dosyasına kayıtlamak istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then
					Exit Sub
				End If
			End If
			lblDraw.Text = ""
			ApplyLimits()
			frmKombin.Show()
		End If
    End Sub
	
    ''' <summary>
    ''' Makes one random ten-ball draw; Cekilis is used from index 1 to 10.
    ''' </summary>
    Private Sub cmdDraw_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDraw.Click
		Dim Cekilis(10) As String
		ApplyLimits()
		lblDraw.Text = ""
		' WinMax is a working copy of each maximum that the second pass counts down, so WMax stays
		' untouched.
		For x = 0 To 9
			WinMax(x) = WMax(x)
		Next x
		z = 0
		' First pass reserves each group's minimum: with WMin of 3 and 2 for groups 1 and 2,
		' Number(1) to Number(5) become 1, 1, 1, 2, 2 and z is 5. A minimum that would pass ten
		' slots ends the pass.
		For x = 0 To 9
			y = WMin(x)
			If y > 0 Then
				If z + y > 10 Then
					Exit For
				End If
				' The loop bound is read from y once at the start, so reusing y as the counter
				' does not change the number of steps.
				For y = 1 To y
					z = z + 1
					Number(z) = x + 1
				Next y
			End If
		Next x
		If z < 10 Then
			' Second pass: each round, every group whose countdown is still above its minimum gets
			' an extra slot with even chance and its countdown drops by one, so no group ends with
			' more than its WMax slots. y counts the groups still eligible; the loop ends at ten
			' slots or when none can take more.
			Do
				y = 0
				For x = 0 To 9
					If WinMax(x) > WMin(x) Then
						y = y + 1
						If Rnd() * 2 < 1 Then
							WinMax(x) = WinMax(x) - 1
							z = z + 1
							' Ten slots can be reached partway through a round; the eleventh is
							' taken back and the round is left.
							If z > 10 Then
								z = z - 1
								Exit For
							End If
							Number(z) = x + 1
						End If
					End If
				Next x
			Loop While (z < 10 And y > 0)
		End If
		If z <> 10 Then
			Beep()
			MsgBox("Görünen guruplama koşullarına uygun kombinasyon yok!", MsgBoxStyle.Exclamation, " ON NUMARA Uyarlama 3.0")
			' Number holds group numbers here, not balls, so it is cleared and F7 saves nothing.
			For x = 1 To 10
				Number(x) = 0
			Next x
		Else
			' Each slot's group number becomes a ball: CB gathers the group's balls that are still
			' positive, with their count in CB(0).
			For x = 1 To 10
				y = Number(x)
				CB(0) = 0
				For z = 1 To 44
					' Balls already drawn have been negated, so they are skipped and no ball
					' repeats within one draw.
					If BWin(z, y) > 0 Then
						CB(0) = CB(0) + 1
						CB(CB(0)) = BWin(z, y)
					End If
				Next z
				If CB(0) > 0 Then
					' Rnd is below 1, so the index runs from 1 to CB(0); with 4 candidates and Rnd
					' 0.8, Int(3.2) + 1 picks the fourth.
					Number(x) = CB(Int(CB(0) * Rnd()) + 1)
					For z = 1 To 44
						If BWin(z, y) = Number(x) Then
							BWin(z, y) = -BWin(z, y)
						End If
					Next z
				Else
					' A group given more slots than it has balls leaves a 0 here, and
					' mnuDrawSaveRnd then refuses to save.
					Number(x) = 0
				End If
			Next x
			If chkSort.CheckState = CheckState.Checked Then
				' Bubble sort; ten passes of adjacent swaps are enough to order ten values.
				For x = 1 To 10
					For y = 1 To 9
						If Number(y) > Number(y + 1) Then
							z = Number(y)
							Number(y) = Number(y + 1)
							Number(y + 1) = z
						End If
					Next y
				Next x
			End If
			' Numbers are padded to two digits, so a 0 slot shows as "00".
			For z = 1 To 10
				If Number(z) < 10 Then
					Cekilis(z) = "0" & CStr(Number(z))
				Else
					Cekilis(z) = CStr(Number(z))
				End If
			Next z
			lblDraw.Text = Cekilis(1) & " - " & Cekilis(2) & " - " & Cekilis(3) & " - " & Cekilis(4) & " - " & Cekilis(5) & vbCrLf & Cekilis(6) & " - " & Cekilis(7) & " - " & Cekilis(8) & " - " & Cekilis(9) & " - " & Cekilis(10)
		End If
		' Negated balls are restored after either outcome, because BWin is shared with the ball
		' clicks, the redraw and the save, and leaving them negative would break the groups.
		For z = 1 To 44
			For y = 1 To 10
				If BWin(z, y) < 0 Then
					BWin(z, y) = -BWin(z, y)
				End If
			Next y
		Next z
    End Sub
	
    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        CommandKeys()
    End Sub
	
	Private Sub cmdList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdList.Click
		frmComLst.Show()
	End Sub
	
    Private Sub frmArbitGrp_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Select Case True runs the first Case whose test is true.
        Select Case True
            Case KeyCode = System.Windows.Forms.Keys.LButton
                Me.Close()
            ' Navigation keys, Enter and Space only beep.
            Case KeyCode = System.Windows.Forms.Keys.Down
                Beep()
            Case KeyCode = System.Windows.Forms.Keys.Up
                Beep()
            Case KeyCode = System.Windows.Forms.Keys.PageUp
                Beep()
            Case KeyCode = System.Windows.Forms.Keys.End
                Beep()
            Case KeyCode = System.Windows.Forms.Keys.Home
                Beep()
            Case KeyCode = System.Windows.Forms.Keys.PageDown Or KeyCode = System.Windows.Forms.Keys.Enter Or KeyCode = System.Windows.Forms.Keys.Space
                Beep()
            ' Function keys call the same handlers as the buttons and menus with a fresh
            ' EventArgs, and Return ends the handler.
            Case KeyCode = System.Windows.Forms.Keys.F1
                cmdDraw_Click(cmdDraw, New System.EventArgs())
                Return
            Case KeyCode = System.Windows.Forms.Keys.F2
                cmdLoad_Click(cmdLoad, New System.EventArgs())
                Return
            Case KeyCode = System.Windows.Forms.Keys.F10
                CommandKeys()
                Return
            Case KeyCode = System.Windows.Forms.Keys.F5
                cmdCombinate_Click(cmdCombinate, New System.EventArgs())
                Return
            Case KeyCode = System.Windows.Forms.Keys.F3
                cmdSave_Click(cmdSave, New System.EventArgs())
                Return
            ' F9 flips the checkbox that cmdDraw reads to decide on sorting.
            Case KeyCode = System.Windows.Forms.Keys.F9
                Beep()
                If chkSort.CheckState = CheckState.Unchecked Then
                    chkSort.CheckState = CheckState.Checked
                Else
                    chkSort.CheckState = CheckState.Unchecked
                End If
                Return
            Case KeyCode = System.Windows.Forms.Keys.F6
                cmdList_Click(cmdList, New System.EventArgs())
                Return
            Case KeyCode = System.Windows.Forms.Keys.F7
                mnuDrawSaveRnd_Click(mnuDrawSaveRnd, New System.EventArgs())
                Return
            Case KeyCode = System.Windows.Forms.Keys.F8
                mnuModifyLst_Click(mnuModifyLst, New System.EventArgs())
                Return
            Case KeyCode = System.Windows.Forms.Keys.F4
                cmdClear_Click(cmdClear, New System.EventArgs())
                Return
            Case KeyCode = System.Windows.Forms.Keys.F11
                WhatIsArbitraryGrouping()
                Return
            Case KeyCode = System.Windows.Forms.Keys.F12
                MsgBox("ON NUMARA Uyarlama 3.0 RANDOMİZER" & vbCr & "DERLEME= 2006.11.6" & vbCr & "destek@example.com", MsgBoxStyle.OkOnly, "© Ahmet Yılmaz [ Kasım 2006 ]")
                Return
        End Select
    End Sub
	
	''' <summary>
	''' Makes the clicked window the active group: its option button is checked, Shape1 moves to 120
	''' twips left of the window, and AktifPencere becomes Index + 1 because the controls are zero
	''' based but BWin columns start at 1.
	''' </summary>
	Private Sub lblWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWindow.Click
		Index = lblWindow.GetIndex(sender)
		
		Option1(Index).Checked = True
		' Left is in pixels, so it is converted to twips to subtract 120 and then converted back.
		Shape1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(lblWindow(Index).Left) - 120)
		
		AktifPencere = Index + 1
	End Sub
	
    Private Sub frmArbitGrp_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Seeding from the timer gives a different random sequence each session.
		Randomize(DateAndTime.Timer)
		' Each of the twenty limit combos gets the choices 0 to 10.
		For x = 0 To 10
			Combo1.Item(0).Items.Add(CStr(x))
			Combo1.Item(1).Items.Add(CStr(x))
			Combo1.Item(2).Items.Add(CStr(x))
			Combo1.Item(3).Items.Add(CStr(x))
			Combo1.Item(4).Items.Add(CStr(x))
			Combo1.Item(5).Items.Add(CStr(x))
			Combo1.Item(6).Items.Add(CStr(x))
			Combo1.Item(7).Items.Add(CStr(x))
			Combo1.Item(8).Items.Add(CStr(x))
			Combo1.Item(9).Items.Add(CStr(x))
			Combo2.Item(0).Items.Add(CStr(x))
			Combo2.Item(1).Items.Add(CStr(x))
			Combo2.Item(2).Items.Add(CStr(x))
			Combo2.Item(3).Items.Add(CStr(x))
			Combo2.Item(4).Items.Add(CStr(x))
			Combo2.Item(5).Items.Add(CStr(x))
			Combo2.Item(6).Items.Add(CStr(x))
			Combo2.Item(7).Items.Add(CStr(x))
			Combo2.Item(8).Items.Add(CStr(x))
			Combo2.Item(9).Items.Add(CStr(x))
		Next x
		ONNConfig.Initialize()
		' TorbaTop flags 0 to 80 are cleared, then set again, with the button enabled, for each
		' ball listed in Torba and in Banko, whose element 0 holds the count.
		For x = 0 To 80
			TorbaTop(x) = False
		Next x
		If Torba(0) > 0 Then
			For x = 1 To Torba(0)
				TorbaTop(Torba(x)) = True
				cmdBall.Item(Torba(x)).Enabled = True
			Next x
		End If
		If Banko(0) > 0 Then
			For x = 1 To Banko(0)
				TorbaTop(Banko(x)) = True
				cmdBall.Item(Banko(x)).Enabled = True
			Next x
		End If
		' Runs last so the controls show the state prepared above.
		ActivateOptions()
	End Sub
	
    Public Sub mnuAGAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAGAbout.Click
        WhatIsArbitraryGrouping()
    End Sub
	
	Public Sub mnuCFGLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCFGLoad.Click
		cmdLoad_Click(cmdLoad, New System.EventArgs())
	End Sub
	
	Public Sub mnuCFGSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCFGSave.Click
		cmdSave_Click(cmdSave, New System.EventArgs())
	End Sub
	
    ''' <summary>
    ''' Appends the current draw as one record, and exits unless all ten Number slots hold a ball,
    ''' so a failed or incomplete draw is never saved.
    ''' </summary>
    Public Sub mnuDrawSaveRnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDrawSaveRnd.Click
		Dim IOFile As Short
		Dim FileRecNo As Short
		Beep()
		For x = 1 To 10
			If Number(x) < 1 Then
				Exit Sub
			End If
		Next x
		If MsgBox("Görünen kolonu ONNUMARA.LST dosyasına kayıtlamak istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0 [ Keyfi Guruplama ]") <> MsgBoxResult.Yes Then
			Exit Sub
		Else
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
			' Always sorts ascending, whatever chkSort says, and changes Number in place.
			For x = 1 To 10
				For y = 1 To 9
					If Number(y) > Number(y + 1) Then
						z = Number(y)
						Number(y) = Number(y + 1)
						Number(y + 1) = z
					End If
				Next y
			Next x
			IOFile = FreeFile
			FileOpen(IOFile, "ONNUMARA.LST", OpenMode.Random, , , Len(Kolon))
			' The record count is the file length over the record length, and the next number
			' appends; a file of 5 records gives record 6.
			FileRecNo = FileLen("ONNUMARA.LST") / Len(Kolon)
			FileRecNo = FileRecNo + 1
			' Element 0 is written as 0; the ten balls go to elements 1 to 10.
			Kolon.Sayi(0) = 0
			Kolon.Sayi(1) = Number(1)
			Kolon.Sayi(2) = Number(2)
			Kolon.Sayi(3) = Number(3)
			Kolon.Sayi(4) = Number(4)
			Kolon.Sayi(5) = Number(5)
			Kolon.Sayi(6) = Number(6)
			Kolon.Sayi(7) = Number(7)
			Kolon.Sayi(8) = Number(8)
			Kolon.Sayi(9) = Number(9)
			Kolon.Sayi(10) = Number(10)
			FilePut(IOFile, Kolon, FileRecNo)
			FileClose(IOFile)
			Me.Cursor = System.Windows.Forms.Cursors.Default
			Beep()
			MsgBox("Aktif kolon/kombinasyon ONNUMARA.LST dosyasına kayıtlandı." & vbCr & vbCr & "Kayıt Numarası= " & FileRecNo, MsgBoxStyle.OkOnly, " ON NUMARA Uyarlama 3.0")
		End If
    End Sub
	
    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
	
    Public Sub mnuFKeys_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFKeys.Click
        CommandKeys()
    End Sub
	
	''' <summary>
	''' Elimination only: the same 22-ball rule, then, if the list exists with data and the user
	''' agrees, ApplyLimits followed by EliminateCombinationList.
	''' </summary>
	Public Sub mnuModifyLst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuModifyLst.Click
		y = 0
		For x = 1 To 10
			If BWin(0, x) > 0 Then
				y = y + BWin(0, x)
			End If
		Next x
		Beep()
		If y < 22 Then
			MsgBox("Kombinatörün çalışması için en az 22 topun guruplanmış olması gerekir!", MsgBoxStyle.Exclamation, "! DİKKAT !")
		Else
			If UCase(Dir("ONNUMARA.LST")) = "ONNUMARA.LST" Then
				If FileLen("ONNUMARA.LST") / Len(Kolon) > 0 Then
					If MsgBox("Mevcut kombinasyon listesini görünen guruplamaya göre elemek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") = MsgBoxResult.Yes Then
						ApplyLimits()
						EliminateCombinationList()
					End If
				End If
			End If
		End If
	End Sub
	
    Public Sub mnuNewDraw_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNewDraw.Click
		cmdDraw_Click(cmdDraw, New System.EventArgs())
	End Sub
	
    ''' <summary>
    ''' Same flow as cmdCombinate, but without the elimination fallback when replacement is
    ''' declined.
    ''' </summary>
    Public Sub mnuNewLst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNewLst.Click
		y = 0
		For x = 1 To 10
			If BWin(0, x) > 0 Then
				y = y + BWin(0, x)
			End If
		Next x
		Beep()
		If y < 22 Then
			MsgBox("Kombinatörün çalışması için en az 22 topun guruplanmış olması gerekir!", MsgBoxStyle.Exclamation, "! DİKKAT !")
		Else
			If UCase(Dir("ONNUMARA.LST")) = "ONNUMARA.LST" Then
				If MsgBox("Mevcut kombinasyon listesini (ONNUMARA.LST) görünen guruplamaya uygun yeni liste ile değiştirmek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then
					Exit Sub
				Else
					FileCopy("ONNUMARA.LST", "ONNUMARA.OLD")
					Kill("ONNUMARA.LST")
				End If
			Else
				If MsgBox("Görünen guruplamaya uyan yeni kombinasyon listesi oluşturmak ve ONNUMARA.LST dosyasına kayıtlamak istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") <> MsgBoxResult.Yes Then
					Exit Sub
				End If
			End If
			lblDraw.Text = ""
			ApplyLimits()
			frmKombin.Show()
		End If
	End Sub
	
    Public Sub mnuShowLst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowLst.Click
		frmComLst.Show()
	End Sub
	
	''' <summary>
	''' Same as lblWindow_Click, except that the click itself has already checked the button.
	''' </summary>
	Private Sub Option1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option1.Click
		Index = Option1.GetIndex(sender)
		
		Shape1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(lblWindow(Index).Left) - 120)
		
		AktifPencere = Index + 1
	End Sub
	
    ''' <summary>
    ''' Writes the grouping and its limits to record 1 of ONNUMARA.CFG, overwriting whatever an
    ''' earlier save put there.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
		Dim IOFile As Short
		Beep()
		If MsgBox("Görünen gurupları ve gurup koşullarını ONNUMARA.CFG dosyasına kayıtlamak istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0 [ Keyfi Guruplama ]") <> MsgBoxResult.Yes Then
			Exit Sub
		Else
			' Val turns blank or non-numeric combo text into 0. WMin is overwritten from the
			' combos, while the maxima go into WinMax, the array saved below.
			For x = 0 To 9
				WinMax(x) = Val(Combo2.Item(x).Text)
				WMin(x) = Val(Combo1.Item(x).Text)
			Next x
			IOFile = FreeFile
			FileOpen(IOFile, "ONNUMARA.CFG", OpenMode.Random, , , Len(ONNConfig))
			ONNConfig.Version = "ONNCFG 1.0"
			' The whole table is copied, including the row 0 counts and column 0.
			For x = 0 To 44
				For y = 0 To 10
					ONNConfig.Ballwin(x, y) = BWin(x, y)
				Next y
			Next x
			For x = 0 To 9
				ONNConfig.WinMin(x) = WMin(x)
				ONNConfig.WinMax(x) = WinMax(x)
			Next x
			FilePut(IOFile, ONNConfig, 1)
			FileClose(IOFile)
			MsgBox("Görünen koşullar/guruplama ONNUMARA.CFG dosyasına kayıtlandı.",  , "ON NUMARA Uyarlama 3.0 [ Keyfi Guruplama ]")
		End If
    End Sub
End Class
