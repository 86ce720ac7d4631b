' Stand-in for the vendor's symbol-control library: a symbol control that keeps the properties
' Form1's designer sets and draws a placeholder (Drawing.vb) instead of the vendor's symbol art.
Namespace SymbolFactoryDotNet
    Partial Public Class StandardControl
        Inherits SymbolControl

        Private analogValue As Double

        Public ReadOnly Property BandsCollection As BandCollection

        Public Sub New()
            BandsCollection = New BandCollection(Me)
        End Sub

        Public Property AnalogValue1 As Double
            Get
                Return analogValue
            End Get
            Set(value As Double)
                analogValue = value
                Invalidate()
            End Set
        End Property

        ' The whole-number view of AnalogValue1.
        Public Property AnalogIntValue1 As Short
            Get
                Return CShort(analogValue)
            End Get
            Set(value As Short)
                AnalogValue1 = value
            End Set
        End Property

        Public Property Band1Style As BandStyleOptions
        Public Property Band2Style As BandStyleOptions
        Public Property Band3Style As BandStyleOptions
        Public Property Band4Style As BandStyleOptions
        Public Property Band5Style As BandStyleOptions
        Public Property Category As String
        Public Property DebugData As DebugClass
        Public Property Flip As FlipOptions
        Public Property Stretch As Boolean
        Public Property SymbolHandle As Long
    End Class
End Namespace
