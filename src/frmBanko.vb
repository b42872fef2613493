' Lets the user pick up to five banko ball numbers from 1 to 80, keeps them in the shared Banko
' array, removes them from the shared Torba array, and saves or loads them in ONNUMARA.DAT.
' Banko(0) holds the count and Banko(1..count) holds the numbers; Torba uses the same
' count-in-slot-0 layout. The option buttons set how many entry boxes are shown. ApplyBanko turns
' the visible boxes into a packed Banko list with no repeats, then calls BankoGoster, which
' selects the matching option and writes the numbers back into the boxes. Buttons, menu items and
' function keys all lead into the same few handlers.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmBanko
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' x and y are scratch values shared by all methods: loop counters, a file length and the
    ''' read/write buffer in turn, so they carry no meaning between calls. Index holds the
    ''' control-array position of the text box whose event is being handled.
    ''' </summary>
    Private x, y, Index As Short

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' The F1 key and the Uygula menu item both reach this same path.
        ApplyBanko()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        Beep()
        ' Dir returns the bare file name only when the file exists in the current directory.
        ' Loading is silently skipped when the file is absent or shorter than 164 bytes, which is
        ' records 1 to 82 at two bytes each.
        If Dir("ONNUMARA.DAT") = "ONNUMARA.DAT" Then
            x = FileLen("ONNUMARA.DAT")
            If x > 163 Then
                If MsgBox("Banko topları ONNUMARA.DAT dosyasından yüklemek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") = MsgBoxResult.Yes Then
                    DosyaNo = FreeFile()
                    ' Random mode with record length 2 makes each record one Short. Records 1 to
                    ' 81 are filler, record 82 is the banko count and records 83 onward are the
                    ' numbers.
                    FileOpen(DosyaNo, "ONNUMARA.DAT", OpenMode.Random, , , 2)
                    FileGet(DosyaNo, y, 82)
                    ' The file must reach the last record the count claims. A count of 3 needs (3
                    ' + 82) * 2 = 170 bytes, so a 168-byte file is rejected.
                    If x < (y + 82) * 2 Then
                        Beep()
                        MsgBox("'ONNUMARA.DAT' dosyası bozuk !", MsgBoxStyle.Exclamation, "! HATA !")
                    Else
                        ' A stored count outside 1..5 loads as an empty selection instead of
                        ' failing.
                        If y < 6 And y > 0 Then
                            Banko(0) = y
                            ' The loop bound is fixed when the loop starts, so reusing y as the
                            ' read buffer inside the loop does not change how many records are
                            ' read.
                            For x = 1 To y
                                FileGet(DosyaNo, y, 82 + x)
                                Banko(x) = y
                            Next x
                        Else
                            Banko(0) = 0
                        End If
                        ' The boxes are cleared before BankoGoster so that boxes beyond the new
                        ' count do not keep old numbers.
                        For y = 0 To 4
                            Text1(y).Text = ""
                        Next y
                        BankoGoster()
                    End If
                    FileClose(DosyaNo)
                    ' This is the same Torba pruning as at the end of ApplyBanko: matching entries
                    ' are marked -1, the positive ones are packed to the front, and the count is
                    ' rewritten.
                    If Torba(0) > 0 And Banko(0) > 0 Then
                        For x = 1 To Torba(0)
                            For y = 1 To Banko(0)
                                If Torba(x) = Banko(y) Then Torba(x) = -1
                            Next y
                        Next x
                        y = 0
                        For x = 1 To Torba(0)
                            If Torba(x) > 0 Then y = y + 1 : Torba(y) = Torba(x)
                        Next x
                        Torba(0) = y
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        Beep()
        If MsgBox("Banko topları (topu) ONNUMARA.DAT dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") = MsgBoxResult.Yes Then
            ' ApplyBanko runs first, so what is saved is the current box contents after duplicate
            ' removal. It also prunes Torba as a side effect.
            ApplyBanko()
            DosyaNo = FreeFile()
            FileOpen(DosyaNo, "ONNUMARA.DAT", OpenMode.Random, , , 2)
            ' For a new or empty file, records 1 to 81 are written as zero. This puts the count at
            ' record 82 and lets the file pass the 164-byte check when it is loaded.
            If FileLen("ONNUMARA.DAT") < 2 Then
                y = 0
                For x = 1 To 81
                    FilePut(DosyaNo, y, x)
                Next x
            End If
            ' Writes the count at record 82 and the numbers after it. When fewer numbers are saved
            ' than before, older records past the end stay in the file, but the stored count keeps
            ' them from being loaded.
            For x = 0 To Banko(0)
                y = Banko(x)
                FilePut(DosyaNo, y, 82 + x)
            Next x
            FileClose(DosyaNo)
            MsgBox("Seçilen toplar ONNUMARA.DAT dosyasına kayıtlandı...", MsgBoxStyle.OkOnly, "ON NUMARA Uyarlama 3.0")
        End If
    End Sub

    Private Sub frmBanko_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        If KeyCode = System.Windows.Forms.Keys.Escape Then Me.Close()
        ' The function keys call the same handlers as the buttons and menu items.
        If KeyCode = System.Windows.Forms.Keys.F1 Then Command1_Click(Command1, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F2 Then Command3_Click(Command3, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F3 Then Command4_Click(Command4, New System.EventArgs())
        ' Setting Checked raises CheckedChanged only when the value actually changes. The handler
        ' is therefore also called directly, so layout and focus are reapplied even when that
        ' option was already selected.
        If KeyCode = System.Windows.Forms.Keys.F4 Then Option1.Checked = True : Option1_CheckedChanged(Option1, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F5 Then Option2.Checked = True : Option2_CheckedChanged(Option2, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F6 Then Option3.Checked = True : Option3_CheckedChanged(Option3, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F7 Then Option4.Checked = True : Option4_CheckedChanged(Option4, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F8 Then Option5.Checked = True : Option5_CheckedChanged(Option5, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F9 Then Option6.Checked = True : Option6_CheckedChanged(Option6, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F10 Then mnuFunctionKeys_Click(mnuFunctionKeys, New System.EventArgs())
        If KeyCode = System.Windows.Forms.Keys.F11 Then mnuBankoNedir_Click(mnuBankoNedir, New System.EventArgs())
    End Sub

    Public Sub mnuBankoNedir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuBankoNedir.Click
        MsgBox("'BANKO TOP' ifadesi tüm kombinasyonlarda mutlaka yer alacak topları belirtir...", MsgBoxStyle.OkOnly, " ON NUMARA Uyarlama 3.0  [ BANKO'NUN İŞLEVİ ]")
    End Sub

    Public Sub mnuFunctionKeys_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFunctionKeys.Click
        MsgBox("FONKSİYON TUŞLARI : " & Chr(13) & Chr(13) & "F1=  Uygula (İstenen topu/topları banko top yap)" & Chr(13) & "F2=  Banko seçimini 'ONNUMARA.DAT' dosyasından yükle" & Chr(13) & "F3=  Banko seçimini 'ONNUMARA.DAT' dosyasına kayıtla" & Chr(13) & Chr(13) & "F4-F9= Banko top sayısı seçimi" & Chr(13) & Chr(13) & "F10= Yardım" & Chr(13) & "F11= 'Banko Nedir ve Niçin Kullanılır' Açıklaması" & Chr(13) & Chr(13) & "ESC= Kapat", MsgBoxStyle.OkOnly, " ON NUMARA Uyarlama 3.0")
    End Sub

    Public Sub mnuKapat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuKapat.Click
        Me.Close()
    End Sub

    Public Sub mnuKayitla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuKayitla.Click
        ' Each menu item hands off to the matching button or shared handler.
        Command4_Click(Command4, New System.EventArgs())
    End Sub

    Public Sub mnuSil_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSil.Click
        ' Only the count is reset; BankoGoster then selects the no-banko option, which hides the
        ' boxes. Balls already removed from Torba stay removed.
        Banko(0) = 0
        BankoGoster()
    End Sub

    Public Sub mnuUygula_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUygula.Click
        Command1_Click(Command1, New System.EventArgs())
    End Sub

    Public Sub mnuYukle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuYukle.Click
        Command3_Click(Command3, New System.EventArgs())
    End Sub

    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the one being set. The
        ' Checked test lets only the newly selected option lay out the form; this one hides all
        ' five label and box pairs.
        If eventSender.Checked Then
            Label2_0.Visible = False
            Text1(0).Visible = False
            Label2_1.Visible = False
            Text1(1).Visible = False
            Label2_2.Visible = False
            Text1(2).Visible = False
            Label2_3.Visible = False
            Text1(3).Visible = False
            Label2_4.Visible = False
            Text1(4).Visible = False
            Me.Height = 176
            Command1.Focus()
        End If
    End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        ' Each later option shows one more label and box pair, sets a taller form height to fit
        ' them, and puts focus in the first box.
        If eventSender.Checked Then
            Label2_0.Visible = True
            Text1(0).Visible = True
            Label2_1.Visible = False
            Text1(1).Visible = False
            Label2_2.Visible = False
            Text1(2).Visible = False
            Label2_3.Visible = False
            Text1(3).Visible = False
            Label2_4.Visible = False
            Text1(4).Visible = False
            ' This option converts a height given in twips to pixels, while the other options
            ' assign pixel heights directly.
            Me.Height = VB6.TwipsToPixelsY(2800)
            Text1(0).Focus()
        End If
    End Sub

    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
        If eventSender.Checked Then
            Label2_0.Visible = True
            Text1(0).Visible = True
            Label2_1.Visible = True
            Text1(1).Visible = True
            Label2_2.Visible = False
            Text1(2).Visible = False
            Label2_3.Visible = False
            Text1(3).Visible = False
            Label2_4.Visible = False
            Text1(4).Visible = False
            Me.Height = 176
            Text1(0).Focus()
        End If
    End Sub

    Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
        If eventSender.Checked Then
            Label2_0.Visible = True
            Text1(0).Visible = True
            Label2_1.Visible = True
            Text1(1).Visible = True
            Label2_2.Visible = True
            Text1(2).Visible = True
            Label2_3.Visible = False
            Text1(3).Visible = False
            Label2_4.Visible = False
            Text1(4).Visible = False
            Me.Height = 212
            Text1(0).Focus()
        End If
    End Sub

    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        If eventSender.Checked Then
            Label2_0.Visible = True
            Text1(0).Visible = True
            Label2_1.Visible = True
            Text1(1).Visible = True
            Label2_2.Visible = True
            Text1(2).Visible = True
            Label2_3.Visible = True
            Text1(3).Visible = True
            Label2_4.Visible = False
            Text1(4).Visible = False
            Me.Height = 248
            Text1(0).Focus()
        End If
    End Sub

    Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If eventSender.Checked Then
            Label2_0.Visible = True
            Text1(0).Visible = True
            Label2_1.Visible = True
            Text1(1).Visible = True
            Label2_2.Visible = True
            Text1(2).Visible = True
            Label2_3.Visible = True
            Text1(3).Visible = True
            Label2_4.Visible = True
            Text1(4).Visible = True
            Me.Height = 286
            Text1(0).Focus()
        End If
    End Sub

    Private Sub Text1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        Index = Text1.GetIndex(sender)
        ' Val reads the leading number and gives 0 for empty or non-numeric text. Anything outside
        ' 1..80 therefore clears the box, and text like "12a" is rewritten as "12".
        Dim ys As Short = Val(Text1(Index).Text)
        If ys < 1 Or ys > 80 Then Text1(Index).Text = "" Else Text1(Index).Text = CStr(ys)
    End Sub

    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        ' Enter moves to the next box only when that box is visible. With three boxes shown, Enter
        ' in the third box goes to the apply button.
        If e.KeyChar = ChrW(13) Then
            Index = Text1.GetIndex(sender)
            If Index < 4 Then
                If Text1(Index + 1).Visible Then
                    Text1(Index + 1).Focus()
                Else
                    Command1.Focus()
                End If
            Else
                Command1.Focus()
            End If
        End If
    End Sub
    Private Sub BankoGoster()
        ' The count picks the option with that many boxes, and the boxes are filled from
        ' Banko(1..count); a count above 5 or below 0 falls back to no banko. Each handler is
        ' called directly after setting Checked, for the same reason as in the key handler.
        Select Case Banko(0)
            Case 0
                Option1.Checked = True : Option1_CheckedChanged(Option1, New System.EventArgs())
            Case 1
                Option2.Checked = True : Option2_CheckedChanged(Option2, New System.EventArgs())
                Text1(0).Text = CStr(Banko(1))
            Case 2
                Option3.Checked = True : Option3_CheckedChanged(Option3, New System.EventArgs())
                Text1(0).Text = CStr(Banko(1))
                Text1(1).Text = CStr(Banko(2))
            Case 3
                Option4.Checked = True : Option4_CheckedChanged(Option4, New System.EventArgs())
                Text1(0).Text = CStr(Banko(1))
                Text1(1).Text = CStr(Banko(2))
                Text1(2).Text = CStr(Banko(3))
            Case 4
                Option5.Checked = True : Option5_CheckedChanged(Option5, New System.EventArgs())
                Text1(0).Text = CStr(Banko(1))
                Text1(1).Text = CStr(Banko(2))
                Text1(2).Text = CStr(Banko(3))
                Text1(3).Text = CStr(Banko(4))
            Case 5
                Option6.Checked = True : Option6_CheckedChanged(Option6, New System.EventArgs())
                Text1(0).Text = CStr(Banko(1))
                Text1(1).Text = CStr(Banko(2))
                Text1(2).Text = CStr(Banko(3))
                Text1(3).Text = CStr(Banko(4))
                Text1(4).Text = CStr(Banko(5))
            Case Else
                Option1.Checked = True : Option1_CheckedChanged(Option1, New System.EventArgs())
        End Select
    End Sub
    Private Sub frmBanko_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The display is built from whatever Banko already holds when the form opens.
        BankoGoster()
    End Sub

    Private Sub ApplyBanko()
        ' Builds Banko from the visible boxes. A nonzero value at each position is counted, and
        ' later positions holding the same value are zeroed, so each number is kept once at its
        ' first position. Gaps left by empty or repeated boxes are then closed, so that
        ' Banko(1..count) is packed.
        Beep()
        If Option2.Checked Then
            Banko(1) = Val(Text1(0).Text)
            If Banko(1) = 0 Then
                Banko(0) = 0
            Else
                Banko(0) = 1
            End If
        ElseIf Option3.Checked Then
            Banko(1) = Val(Text1(0).Text)
            Banko(2) = Val(Text1(1).Text)
            ' Example: boxes 7 and 7 give count 1. Boxes 0 and 5 move 5 into Banko(1), and the
            ' later check on Banko(2) raises the count to 1.
            If Banko(1) > 0 Then
                Banko(0) = 1
                If Banko(2) = Banko(1) Then Banko(2) = 0
            Else
                Banko(0) = 0
                Banko(1) = Banko(2)
            End If
            If Banko(2) > 0 Then
                Banko(0) = Banko(0) + 1
            End If
        ElseIf Option4.Checked Then
            Banko(0) = 0
            Banko(1) = Val(Text1(0).Text)
            Banko(2) = Val(Text1(1).Text)
            Banko(3) = Val(Text1(2).Text)
            If Banko(1) > 0 Then
                Banko(0) = 1
                If Banko(2) = Banko(1) Then Banko(2) = 0
                If Banko(3) = Banko(1) Then Banko(3) = 0
            End If
            If Banko(2) > 0 Then
                Banko(0) = Banko(0) + 1
                If Banko(3) = Banko(2) Then Banko(3) = 0
            End If
            If Banko(3) > 0 Then
                Banko(0) = Banko(0) + 1
            End If
            ' With a count of 1 or 2, the gaps are closed by hand. Boxes 0, 4, 4 become Banko(1) =
            ' 4 with count 1, and boxes 3, 0, 6 become 3 and 6 with count 2.
            If Banko(0) <> 3 And Banko(0) > 0 Then
                If Banko(1) = 0 Then
                    If Banko(2) > 0 Then
                        Banko(1) = Banko(2)
                        Banko(2) = Banko(3)
                    Else
                        Banko(1) = Banko(3)
                    End If
                ElseIf Banko(2) = 0 Then
                    Banko(2) = Banko(3)
                End If
            End If
        ElseIf Option5.Checked Then
            Banko(0) = 0
            Banko(1) = Val(Text1(0).Text)
            Banko(2) = Val(Text1(1).Text)
            Banko(3) = Val(Text1(2).Text)
            Banko(4) = Val(Text1(3).Text)
            If Banko(1) > 0 Then
                Banko(0) = Banko(0) + 1
                If Banko(2) = Banko(1) Then Banko(2) = 0
                If Banko(3) = Banko(1) Then Banko(3) = 0
                If Banko(4) = Banko(1) Then Banko(4) = 0
            End If
            If Banko(2) > 0 Then
                Banko(0) = Banko(0) + 1
                If Banko(3) = Banko(2) Then Banko(3) = 0
                If Banko(4) = Banko(2) Then Banko(4) = 0
            End If
            If Banko(3) > 0 Then
                Banko(0) = Banko(0) + 1
                If Banko(4) = Banko(3) Then Banko(4) = 0
            End If
            If Banko(4) > 0 Then
                Banko(0) = Banko(0) + 1
            End If
            ' The packing loop writes at y, which never passes x, so no unread entry is
            ' overwritten. The loop is skipped when there are no gaps or no numbers at all.
            If Banko(0) < 4 And Banko(0) > 0 Then
                y = 0
                For x = 1 To 4
                    If Banko(x) > 0 Then
                        y = y + 1
                        Banko(y) = Banko(x)
                    End If
                Next x
            End If
        ElseIf Option6.Checked Then
            Banko(0) = 0
            Banko(1) = Val(Text1(0).Text)
            Banko(2) = Val(Text1(1).Text)
            Banko(3) = Val(Text1(2).Text)
            Banko(4) = Val(Text1(3).Text)
            Banko(5) = Val(Text1(4).Text)
            If Banko(1) > 0 Then
                Banko(0) = Banko(0) + 1
                If Banko(2) = Banko(1) Then Banko(2) = 0
                If Banko(3) = Banko(1) Then Banko(3) = 0
                If Banko(4) = Banko(1) Then Banko(4) = 0
                If Banko(5) = Banko(1) Then Banko(5) = 0
            End If
            If Banko(2) > 0 Then
                Banko(0) = Banko(0) + 1
                If Banko(3) = Banko(2) Then Banko(3) = 0
                If Banko(4) = Banko(2) Then Banko(4) = 0
                If Banko(5) = Banko(2) Then Banko(5) = 0
            End If
            If Banko(3) > 0 Then
                Banko(0) = Banko(0) + 1
                If Banko(4) = Banko(3) Then Banko(4) = 0
                If Banko(5) = Banko(3) Then Banko(5) = 0
            End If
            If Banko(4) > 0 Then
                Banko(0) = Banko(0) + 1
                If Banko(5) = Banko(4) Then Banko(5) = 0
            End If
            If Banko(5) > 0 Then
                Banko(0) = Banko(0) + 1
            End If
            ' Example: boxes 5, 0, 5, 9, 0 leave 5 and 9 after duplicate removal, with count 2,
            ' packed as Banko(1) = 5 and Banko(2) = 9. Slots past the count keep leftover values,
            ' but this form reads Banko only up to the count.
            If Banko(0) < 5 And Banko(0) > 0 Then
                y = 0
                For x = 1 To 5
                    If Banko(x) > 0 Then
                        y = y + 1
                        Banko(y) = Banko(x)
                    End If
                Next x
            End If
        Else
            ' When no box option is checked, or the no-banko option is, the selection is empty.
            Banko(0) = 0
        End If
        ' The boxes are emptied so BankoGoster refills only the positions that survived duplicate
        ' removal.
        For y = 0 To 4
            Text1(y).Text = ""
        Next y
        ' Each banko number is taken out of Torba. With Torba holding 3, 8, 12, 20 and Banko
        ' holding 8 and 20, the matches become -1 and packing leaves 3 and 12 with Torba(0) = 2.
        ' Entries that are zero or negative are dropped as well, and nothing here adds values back
        ' to Torba.
        If Torba(0) > 0 And Banko(0) > 0 Then
            For x = 1 To Torba(0)
                For y = 1 To Banko(0)
                    If Torba(x) = Banko(y) Then Torba(x) = -1
                Next y
            Next x
            y = 0
            For x = 1 To Torba(0)
                If Torba(x) > 0 Then y = y + 1 : Torba(y) = Torba(x)
            Next x
            Torba(0) = y
        End If
        BankoGoster()
    End Sub

End Class
