' Stand-in for the vendor's symbol-control library: what its standard and cutaway controls share
' of the properties Form1's designer sets, kept as plain values.
Imports System.Drawing
Imports System.Windows.Forms

Namespace SymbolFactoryDotNet
    ''' <summary>
    ''' Keeps the shared settings as plain auto-properties: setting them never repaints, and
    ''' BeginInit and EndInit do nothing.
    ''' </summary>
    Public MustInherit Class SymbolControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property AnimationMode As AnimationModeOptions
        Public Property Band1Breakpoint As Double
        Public Property Band2Breakpoint As Double
        Public Property Band3Breakpoint As Double
        Public Property Band4Breakpoint As Double
        Public Property Band1IntBreakpoint As Short
        Public Property Band2IntBreakpoint As Short
        Public Property Band3IntBreakpoint As Short
        Public Property Band4IntBreakpoint As Short
        Public Property Band1Color As Color
        Public Property Band2Color As Color
        Public Property Band3Color As Color
        Public Property Band4Color As Color
        Public Property Band5Color As Color
        Public Property BandCount As Short
        Public Property BlinkColor As Color
        Public Property FillColor As Color
        Public Property VisibleAnimationMode As Long

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
