' Stand-in for the vendor's symbol-control library: a cutaway that keeps the properties Form1's
' designer sets and draws its Level (Drawing.vb) instead of the vendor's symbol art.
Imports System.Drawing

Namespace SymbolFactoryDotNet
    Partial Public Class CutawayControl
        Inherits SymbolControl

        Private levelValue As Integer

        ' The filled part, 0 to 100 percent.
        Public Property Level As Integer
            Get
                Return levelValue
            End Get
            Set(value As Integer)
                levelValue = value
                Invalidate()
            End Set
        End Property

        Public Property Band1Style As CutawayBandStyleOptions
        Public Property Band2Style As CutawayBandStyleOptions
        Public Property Band4Style As CutawayBandStyleOptions
        Public Property Band5Style As CutawayBandStyleOptions
        Public Property EmptyColor As Color
    End Class
End Namespace
