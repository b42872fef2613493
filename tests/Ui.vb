''' <summary>
''' Drives the program's forms as a user would: pumps their message loop, presses keys, and
''' answers the modal dialogs (MsgBox, InputBox, the print dialog) that an action opens.
''' </summary>
Friend Module Ui
    Sub WaitFor(ByVal Condition As Func(Of Boolean))
        Dim Deadline = Now.AddSeconds(30)
        Do Until Condition()
            If Now > Deadline Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' The key goes first to the form's KeyDown (KeyPreview), then, unless handled, to its dialog
    ''' keys (Esc for the CancelButton).
    ''' </summary>
    Sub Press(ByVal Window As Form, ByVal Key As Keys)
        Dim Args As New KeyEventArgs(Key)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Window, {Args})
        If Not Args.Handled Then GetType(Form).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Window, {Key})
    End Sub

    ''' <summary>
    ''' Raises a control's event as the user or the window manager would, through its protected
    ''' On... method: "OnClick" for a click on a label, "OnActivated" for a window brought to the
    ''' front (under Xvfb no window manager activates windows).
    ''' </summary>
    Sub Raise(ByVal Target As Control, ByVal Handler As String)
        Target.GetType().GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs Action and answers each dialog that it opens with the next answer: typed and accepted
    ''' in a box with a text field, else the caption of the button to click. A dialog with no answer
    ''' left is cancelled. Returns the dialogs' messages (an InputBox gives its title).
    ''' </summary>
    Function Answer(ByVal Action As Action, ParamArray Answers() As String) As List(Of String)
        Dim Messages As New List(Of String)
        Dim Pending As New Queue(Of String)(Answers)
        Dim Answered As New HashSet(Of Form)
        Dim Tick As New Timer With {.Interval = 20}
        AddHandler Tick.Tick,
            Sub()
                Dim Dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso Not Answered.Contains(f))
                If Dialog Is Nothing Then Return
                Answered.Add(Dialog)
                Dim Message = Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(Message Is Nothing, Dialog.Text, CStr(Message.GetValue(Dialog))))
                Dim Reply = If(Pending.Count > 0, Pending.Dequeue(), "")
                Dim Field = Dialog.Controls.OfType(Of TextBox).FirstOrDefault()
                Dim Choice = Dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = Reply)
                If Field IsNot Nothing Then
                    Field.Text = Reply
                    Choice = Dialog.AcceptButton
                End If
                If Choice Is Nothing Then Dialog.DialogResult = DialogResult.Cancel Else Choice.PerformClick()
            End Sub
        Tick.Start()
        Try
            Action()
        Finally
            Tick.Dispose()
        End Try
        Assert.Empty(Pending)
        Return Messages
    End Function
End Module

''' <summary>
''' Each test starts the program's main window in a new working folder, with the program's shared
''' state as at start, and closes every window when it ends.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Friend ReadOnly Loto As frmLoto

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
        For Each Values As Array In {Torba, Banko, Numara, BWin, WMin, WMax}
            Array.Clear(Values, 0, Values.Length)
        Next
        ONNConfig = New ONN_Config_Structure
        Loto = Global.ONNUMARA.My.MyProject.Forms.frmLoto
        Loto.Show()
        WaitFor(Function() Not Loto.Timer1.Enabled)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Window In Application.OpenForms.Cast(Of Form).ToList()
            Window.Close()
        Next
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>The open window of that kind.</summary>
    Friend Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Puts the balls into the bag through the bag window (F2).</summary>
    Friend Sub ChooseBag(ParamArray Balls() As Short)
        Press(Loto, Keys.F2)
        Dim Window = Opened(Of frmBalls)()
        For Each Ball In Balls
            Window.cmdBall(Ball).PerformClick()
        Next
        Window.Close()
    End Sub

    ''' <summary>Makes the balls the bankers through the banker window (F3): count, boxes, apply.</summary>
    Friend Sub ChooseBankers(ParamArray Balls() As Short)
        Press(Loto, Keys.F3)
        Dim Window = Opened(Of frmBanko)()
        Press(Window, Keys.F4 + Balls.Length)
        For i = 0 To Balls.Length - 1
            Window.Text1(i).Text = Balls(i)
        Next
        Press(Window, Keys.F1)
        Window.Close()
    End Sub

    Friend Shared Function BallsFrom(ByVal First As Short, ByVal Last As Short) As Short()
        Return Enumerable.Range(First, Last - First + 1).Select(Function(Ball) CShort(Ball)).ToArray()
    End Function

    ''' <summary>Writes ONNUMARA.LST in the program's record layout.</summary>
    Friend Shared Sub WriteList(ParamArray Columns As Short()())
        Dim Record As New OnNumaraKolonu
        Record.Initialize()
        Dim File = FreeFile()
        FileOpen(File, "ONNUMARA.LST", OpenMode.Random, , , Len(Record))
        For i = 0 To Columns.Length - 1
            Array.Copy(Columns(i), 0, Record.Sayi, 1, 10)
            FilePut(File, Record, i + 1)
        Next
        FileClose(File)
    End Sub

    Friend Shared Function ReadList() As List(Of Short())
        Dim Columns As New List(Of Short())
        Dim Record As New OnNumaraKolonu
        Record.Initialize()
        Dim File = FreeFile()
        FileOpen(File, "ONNUMARA.LST", OpenMode.Random, , , Len(Record))
        For i = 1 To FileLen("ONNUMARA.LST") \ Len(Record)
            FileGet(File, Record, i)
            Columns.Add(Record.Sayi.Skip(1).ToArray())
        Next
        FileClose(File)
        Return Columns
    End Function

    ''' <summary>The ten numbers that the main window shows.</summary>
    Friend Function Shown() As Short()
        Return {Loto.Label1, Loto.Label2, Loto.Label3, Loto.Label4, Loto.Label5, Loto.Label6, Loto.Label7, Loto.Label8, Loto.Label9, Loto.Label10}.Select(Function(l) CShort(l.Text)).ToArray()
    End Function
End Class
