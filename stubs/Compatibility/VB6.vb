' Stand-in for the control arrays and helpers of Microsoft.VisualBasic.Compatibility.VB6, which
' has no implementation on Mono. Only the members the program calls are here.
Imports System.Collections.Generic
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' Controls of one type joined under one name: each has an index, and the array raises an
    ''' element's Click, DoubleClick, KeyPress and MouseMove with that element as sender.
    ''' </summary>
    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Elements As New Dictionary(Of Short, T)

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event MouseMove As MouseEventHandler

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub SetIndex(ByVal Element As T, ByVal Index As Short)
            Elements(Index) = Element
            AddHandler Element.Click, Sub(s, e) RaiseEvent Click(s, e)
            AddHandler Element.DoubleClick, Sub(s, e) RaiseEvent DoubleClick(s, e)
            AddHandler Element.KeyPress, Sub(s, e) RaiseEvent KeyPress(s, e)
            AddHandler Element.MouseMove, Sub(s, e) RaiseEvent MouseMove(s, e)
        End Sub

        Public Function GetIndex(ByVal Element As Object) As Short
            For Each Pair As KeyValuePair(Of Short, T) In Elements
                If Pair.Value Is Element Then Return Pair.Key
            Next
            Throw New ArgumentException("The control is not an element of this array.")
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Integer) As T
            Get
                Return Elements(CShort(Index))
            End Get
        End Property
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of Button)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits ControlArray(Of GroupBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class PanelArray
        Inherits ControlArray(Of Panel)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Module Support
        ''' <summary>Twips per pixel on a 96 pixels-per-inch screen (1440 twips an inch).</summary>
        Private Const TwipsPerPixel As Single = 1440.0F / 96.0F

        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Return Strings.Format(Expression, Style)
        End Function

        ''' <summary>
        ''' Unlike the library, which scales by the pixels per inch of the actual screen, this stub
        ''' always assumes 96, for both axes. For example, 10 pixels always give 150 twips here,
        ''' even on a high-density display.
        ''' </summary>
        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixel
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerPixel
        End Function
    End Module

End Namespace
