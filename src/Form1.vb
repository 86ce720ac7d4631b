''' This example shows how different Symbol Factory symbols
''' are animated based on the value of a TrackBar control.
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.trackbarLevel.Value = 0
        ' The cutaway and blower symbols take the same trackbar value here and in
        ' trackbarLevel_Scroll, so both stay in step with the number shown in the text box.
        Me.sfnetCutaway.Level = Me.trackbarLevel.Value
        Me.sfnetBlower.AnalogIntValue1 = Me.trackbarLevel.Value
        Me.textboxLevelMax.Text = Me.trackbarLevel.Maximum.ToString()
        Me.textboxLevelMin.Text = Me.trackbarLevel.Minimum.ToString()
        Me.textboxLevelInt.Text = Me.trackbarLevel.Value.ToString()

        ' The two bands are set as opposites (band 0 on, band 1 off), the same pair the On radio
        ' button handler writes.
        Me.sfnetValve.BandsCollection(0).DiscreteValue = True
        Me.sfnetValve.BandsCollection(1).DiscreteValue = False

        Dim distance As Integer = Me.Size.Width - Me.sfnetTruck.Width - Me.sfnetTruck.Left
        ' The truck gets pixels per trackbar step so the maximum value puts its right edge at the
        ' form's width. Example: width 600, truck width 100, left 20 gives 480; a range of 0 to 10
        ' gives 48.
        distanceMultiplier = distance / (Me.trackbarTruck.Maximum - Me.trackbarTruck.Minimum)

        Me.trackbarTruck.Value = 0
        ' The truck's starting Left is saved before it moves, because every later position is
        ' measured from it.
        startTruck = Me.sfnetTruck.Left
        Me.sfnetTruck.Left = startTruck + (Me.trackbarTruck.Value * distanceMultiplier)
    End Sub

    <System.STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

#Region "Code behind the for this example"

    Private distanceMultiplier As Double
    Private startTruck As Integer

    Private Sub trackbarTruck_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackbarTruck.Scroll
        ' Example: value 3 with multiplier 48 and start 20 puts Left at 164.
        Me.sfnetTruck.Left = startTruck + (Me.trackbarTruck.Value * distanceMultiplier)
    End Sub

    Private Sub trackbarLevel_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackbarLevel.Scroll
        Me.sfnetBlower.AnalogIntValue1 = Me.trackbarLevel.Value
        Me.sfnetCutaway.Level = Me.trackbarLevel.Value
        Me.textboxLevelInt.Text = Me.trackbarLevel.Value.ToString()
    End Sub

    ''' <summary>
    ''' This runs when the button is checked and when it is unchecked, since it never reads Checked.
    ''' </summary>
    Private Sub radiobuttonValueOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radiobuttonValueOn.CheckedChanged
        If (Me.sfnetValve.BandsCollection.Count > 0) Then
            Me.sfnetValve.BandsCollection(0).DiscreteValue = True
            Me.sfnetValve.BandsCollection(1).DiscreteValue = False
        End If
    End Sub

    Private Sub radiobuttonValueOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radiobuttonValueOff.CheckedChanged
        If (Me.sfnetValve.BandsCollection.Count > 0) Then
            Me.sfnetValve.BandsCollection(0).DiscreteValue = False
            Me.sfnetValve.BandsCollection(1).DiscreteValue = True
        End If
    End Sub

    Private Sub buttonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonExit.Click
        Application.Exit()
    End Sub

#End Region

End Class
