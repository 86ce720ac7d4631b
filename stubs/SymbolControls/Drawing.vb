' Stand-in for the vendor's symbol-control library: plain placeholders whose look follows the
' properties that Form1 sets, in place of the vendor's symbol art.
Imports System.Drawing
Imports System.Windows.Forms

Namespace SymbolFactoryDotNet
    Partial Public Class StandardControl
        ' BAND: the colour of the first of bands 1 to 4 whose breakpoint AnalogValue1 reaches, else
        ' band 5; otherwise the colour of the first band whose DiscreteValue is set, else FillColor.
        Private Function CurrentColor() As Color
            Dim colors() As Color = {Band1Color, Band2Color, Band3Color, Band4Color, Band5Color}
            If AnimationMode = AnimationModeOptions.BAND Then
                Dim breakpoints() As Double = {Band1Breakpoint, Band2Breakpoint, Band3Breakpoint, Band4Breakpoint}
                For i As Integer = 0 To 3
                    If AnalogValue1 >= breakpoints(i) Then Return colors(i)
                Next
                Return Band5Color
            End If
            For i As Integer = 0 To Math.Min(BandsCollection.Count, colors.Length) - 1
                If BandsCollection(i).DiscreteValue Then Return colors(i)
            Next
            Return FillColor
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim color As Color = CurrentColor()
            Using fill As New SolidBrush(color)
                e.Graphics.FillRectangle(fill, ClientRectangle)
            End Using
            Dim text As Brush = If(color.GetBrightness() < 0.5F, Brushes.White, Brushes.Black)
            e.Graphics.DrawString(Category, Font, text, 2, 2)
            MyBase.OnPaint(e)
        End Sub
    End Class

    Partial Public Class CutawayControl
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim filled As Integer = ClientSize.Height * Level \ 100
            Using empty As New SolidBrush(EmptyColor), fill As New SolidBrush(FillColor)
                e.Graphics.FillRectangle(empty, ClientRectangle)
                e.Graphics.FillRectangle(fill, 0, ClientSize.Height - filled, ClientSize.Width, filled)
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace
