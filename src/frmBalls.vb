Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
''' <summary>
''' Chooses the bag, Torba: the balls that columns and random lists are drawn from.
''' </summary>
Friend Class frmBalls
    Inherits System.Windows.Forms.Form
    Private x, y, Index As Short

    Private Sub cmdBall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBall.Click
        Index = cmdBall.GetIndex(sender)
        ' A banker ball never goes into the bag.
        For x = 1 To Banko(0)
            If Banko(x) = Index Then Beep() : Exit Sub
        Next x
        ' The clicked ball is left out as the bag is packed again; when it was not there, it is
        ' added at the end.
        y = 0
        For x = 1 To Torba(0)
            If Torba(x) <> Index Then y = y + 1 : Torba(y) = Torba(x)
        Next x
        If y = Torba(0) Then y = y + 1 : Torba(y) = Index
        Torba(0) = y
        TorbaGoster()
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Beep()
        If MsgBox("Torbadaki topları ONNUMARA.DAT dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ON NUMARA Uyarlama 3.0") = MsgBoxResult.Yes Then
            DosyaNo = FreeFile()
            FileOpen(DosyaNo, "ONNUMARA.DAT", OpenMode.Random, , , 2)
            ' Record 1 gets the count and records 2 on the balls, as frmLoto's LoadBag reads them.
            ' The banker block from record 82 on is left as it is.
            For x = 0 To Torba(0)
                FilePut(DosyaNo, Torba(x), x + 1)
            Next x
            FileClose(DosyaNo)
            MsgBox("Seçilen toplar ONNUMARA.DAT dosyasına kayıtlandı...", MsgBoxStyle.OkOnly, "ON NUMARA Uyarlama 3.0")
        End If
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub frmBalls_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TorbaGoster()
    End Sub

    ''' <summary>
    ''' The balls in the bag are shown bold.
    ''' </summary>
    Private Sub TorbaGoster()
        For x = 1 To 80
            cmdBall(x).Font = VB6.FontChangeBold(cmdBall(x).Font, False)
        Next x
        For x = 1 To Torba(0)
            cmdBall(Torba(x)).Font = VB6.FontChangeBold(cmdBall(Torba(x)).Font, True)
        Next x
        Me.Text = " Torba [ " & Torba(0) & " top ]"
    End Sub

End Class
