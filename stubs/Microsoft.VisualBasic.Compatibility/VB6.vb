' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which cannot
' be had here. It holds only the members that the program calls: twip and pixel conversion,
' Format, FixedLengthString and ButtonArray.
Namespace VB6

    <HideModuleName()> Public Module Support

        ''' <summary>
        ''' The screen's resolution, read once: the banner's timer converts on every tick.
        ''' </summary>
        Private ReadOnly ScreenDpi As PointF = ReadScreenDpi()

        Private Function ReadScreenDpi() As PointF
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return New PointF(g.DpiX, g.DpiY)
            End Using
        End Function

        ''' <summary>
        ''' Twips per pixel at the screen's resolution: 1440 twips make an inch.
        ''' </summary>
        Private Function TwipsPerPixel(ByVal Horizontal As Boolean) As Double
            Return 1440.0 / If(Horizontal, ScreenDpi.X, ScreenDpi.Y)
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixel(True)
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerPixel(False)
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X / TwipsPerPixel(True)
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y / TwipsPerPixel(False)
        End Function

        Public Function Format(ByVal Expression As Object) As String
            Return Strings.Format(Expression)
        End Function

    End Module

    ''' <summary>
    ''' A string that always holds Length characters: a shorter value is padded with spaces, a
    ''' longer one is cut.
    ''' </summary>
    Public Class FixedLengthString
        Private ReadOnly Length As Integer
        Private Text As String

        Public Sub New(ByVal Length As Integer)
            Me.Length = Length
            Text = New String(" "c, Length)
        End Sub

        Public Property Value() As String
            Get
                Return Text
            End Get
            Set(ByVal NewValue As String)
                Text = Left(NewValue & New String(" "c, Length), Length)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The designer's holder of a button control array. The program adds no button to it.
    ''' </summary>
    Public Class ButtonArray
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
