' Stand-in for the part of Microsoft.VisualBasic.Compatibility.VB6 (the VB6 compatibility library, not to be
' had here) that AnyBase's MainForm uses: RadioButtonArray and the twips/pixels conversions.

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' A control array of radio buttons: each member is kept under its index, and a member's
    ''' CheckedChanged is raised again by the array with that member as sender.
    ''' </summary>
    Public Class RadioButtonArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly members As New Dictionary(Of Short, RadioButton)

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As RadioButton
            Get
                Return members(index)
            End Get
        End Property

        Public Sub SetIndex(ByVal button As RadioButton, ByVal index As Short)
            members(index) = button
            AddHandler button.CheckedChanged, AddressOf Member_CheckedChanged
        End Sub

        Private Sub Member_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Twips and pixels at the screen's own resolution, 1440 twips an inch.</summary>
    Public Module Support

        Private Const TwipsPerInch As Double = 1440

        Public Function PixelsToTwipsX(ByVal x As Double) As Double
            Return x * TwipsPerInch / ScreenDpi().Width
        End Function

        Public Function PixelsToTwipsY(ByVal y As Double) As Double
            Return y * TwipsPerInch / ScreenDpi().Height
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Return x * ScreenDpi().Width / TwipsPerInch
        End Function

        Public Function TwipsToPixelsY(ByVal y As Double) As Double
            Return y * ScreenDpi().Height / TwipsPerInch
        End Function

        Private Function ScreenDpi() As SizeF
            Using screen As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return New SizeF(screen.DpiX, screen.DpiY)
            End Using
        End Function

    End Module

End Namespace
