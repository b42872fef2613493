' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library), which
' Mono does not have. It holds only the members that the ONNUMARA forms call.

Namespace VB6

    ''' <summary>
    ''' A VB6 control array: the designer gives each control its index with SetIndex, and the
    ''' array raises the controls' Click with the clicked control as sender.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Controls As New Dictionary(Of Short, T)

        Public Event Click As EventHandler

        Protected Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Overridable Sub SetIndex(ByVal Ctl As T, ByVal Index As Short)
            Controls(Index) = Ctl
            AddHandler Ctl.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub

        Public Function GetIndex(ByVal Ctl As T) As Short
            Return Controls.First(Function(p) p.Value Is Ctl).Key
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return Controls(Index)
            End Get
        End Property
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)

        Public Event TextChanged As EventHandler
        Public Event KeyPress As KeyPressEventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Public Overrides Sub SetIndex(ByVal Ctl As TextBox, ByVal Index As Short)
            MyBase.SetIndex(Ctl, Index)
            AddHandler Ctl.TextChanged, Sub(sender, e) RaiseEvent TextChanged(sender, e)
            AddHandler Ctl.KeyPress, Sub(sender, e) RaiseEvent KeyPress(sender, e)
        End Sub
    End Class

    ''' <summary>
    ''' The VB6 module functions; VB6 measures in twips, 15 of them a pixel.
    ''' </summary>
    Public Module Support
        Private Const TwipsPerPixel As Double = 15

        Public Function FontChangeBold(ByVal CurrentFont As Font, ByVal Bold As Boolean) As Font
            If Bold Then Return New Font(CurrentFont, CurrentFont.Style Or FontStyle.Bold)
            Return New Font(CurrentFont, CurrentFont.Style And Not FontStyle.Bold)
        End Function

        Public Function TwipsToPixelsX(ByVal Twips As Double) As Double
            Return Twips / TwipsPerPixel
        End Function

        Public Function TwipsToPixelsY(ByVal Twips As Double) As Double
            Return Twips / TwipsPerPixel
        End Function

        Public Function PixelsToTwipsX(ByVal Pixels As Double) As Double
            Return Pixels * TwipsPerPixel
        End Function
    End Module

    ''' <summary>
    ''' A string of fixed length: Value is padded with spaces or cut to that length.
    ''' </summary>
    Public Class FixedLengthString
        Private ReadOnly Length As Integer
        Private Text As String

        Public Sub New(ByVal Length As Integer)
            Me.Length = Length
            Value = ""
        End Sub

        Public Property Value As String
            Get
                Return Text
            End Get
            Set(ByVal NewValue As String)
                Text = Left(NewValue & Space(Length), Length)
            End Set
        End Property
    End Class

End Namespace
