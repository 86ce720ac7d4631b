Imports System.Reflection
Imports System.Windows.Forms
Imports SymbolFactoryDotNet
Imports Xunit

' One test a job of Form1, on the form as its constructor builds it.
Public Class Form1Tests
    ' TrackBar.Scroll fires only from the user; raise it as a drag to the value would.
    Private Shared Sub ScrollTo(bar As TrackBar, value As Integer)
        ' The value is set before the event is raised, so handlers read the new position.
        bar.Value = value
        ' OnScroll is protected, so reflection with NonPublic and Instance finds it; if it could
        ' not be found, GetMethod would return Nothing and Invoke would throw.
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(bar, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartShowsLevelRangeAndValveOn()
        Using form As New Form1()
            Assert.Equal("0", form.textboxLevelMin.Text)
            Assert.Equal("100", form.textboxLevelMax.Text)
            Assert.Equal("0", form.textboxLevelInt.Text)
            Assert.True(form.radiobuttonValueOn.Checked)
            Assert.True(form.sfnetValve.BandsCollection(0).DiscreteValue)
            Assert.False(form.sfnetValve.BandsCollection(1).DiscreteValue)
        End Using
    End Sub

    <Fact>
    Public Sub LevelScrollSetsBlowerCutawayAndText()
        Using form As New Form1()
            ScrollTo(form.trackbarLevel, 75)
            ' The blower is looked up by name, so it must be a direct child of the form called
            ' sfnetBlower.
            Dim blower As StandardControl = CType(form.Controls("sfnetBlower"), StandardControl)
            Assert.Equal("75", form.textboxLevelInt.Text)
            Assert.Equal(75, form.sfnetCutaway.Level)
            ' The 75S literal is a Short, matching AnalogIntValue1.
            Assert.Equal(75S, blower.AnalogIntValue1)
        End Using
    End Sub

    <Fact>
    Public Sub TruckScrollMovesTruckFromItsDesignerPosition()
        Using form As New Form1()
            ScrollTo(form.trackbarTruck, 50)
            ' The expected positions fix the mapping at two points: value 50 gives a left of 212,
            ' and value 0 gives 8.
            Assert.Equal(212, form.sfnetTruck.Left)
            ScrollTo(form.trackbarTruck, 0)
            Assert.Equal(8, form.sfnetTruck.Left)
        End Using
    End Sub

    <Fact>
    Public Sub ValveRadioButtonsSwitchTheBands()
        Using form As New Form1()
            ' Checking one radio button unchecks its sibling and raises CheckedChanged, so no
            ' helper is needed here.
            form.radiobuttonValueOff.Checked = True
            Assert.False(form.sfnetValve.BandsCollection(0).DiscreteValue)
            Assert.True(form.sfnetValve.BandsCollection(1).DiscreteValue)
            form.radiobuttonValueOn.Checked = True
            Assert.True(form.sfnetValve.BandsCollection(0).DiscreteValue)
            Assert.False(form.sfnetValve.BandsCollection(1).DiscreteValue)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        ' The form is not in a Using block because the test expects closing to dispose it.
        Dim form As New Form1()
        ' The form must be shown: PerformClick does nothing on a control that cannot be selected,
        ' and only closing a shown modeless form disposes it.
        form.Show()
        form.buttonExit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
