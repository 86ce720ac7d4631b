Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.buttonExit = New System.Windows.Forms.Button
        Me.label4 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.pictureBox1 = New System.Windows.Forms.PictureBox
        Me.textboxLevelMin = New System.Windows.Forms.TextBox
        Me.trackbarTruck = New System.Windows.Forms.TrackBar
        Me.radiobuttonValueOff = New System.Windows.Forms.RadioButton
        Me.radiobuttonValueOn = New System.Windows.Forms.RadioButton
        Me.textboxLevelInt = New System.Windows.Forms.TextBox
        Me.textboxLevelMax = New System.Windows.Forms.TextBox
        Me.trackbarLevel = New System.Windows.Forms.TrackBar
        Me.sfnetTank = New SymbolFactoryDotNet.StandardControl
        Me.sfnetCutaway = New SymbolFactoryDotNet.CutawayControl
        Me.sfnetTruck = New SymbolFactoryDotNet.StandardControl
        Me.sfnetValve = New SymbolFactoryDotNet.StandardControl
        Me.sfnetBlower = New SymbolFactoryDotNet.StandardControl
        CType(Me.trackbarTruck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackbarLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetCutaway, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetTruck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetValve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetBlower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'buttonExit
        '
        Me.buttonExit.Location = New System.Drawing.Point(496, 456)
        Me.buttonExit.Name = "buttonExit"
        Me.buttonExit.Size = New System.Drawing.Size(64, 24)
        Me.buttonExit.TabIndex = 30
        Me.buttonExit.Text = "Exit"
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(112, 448)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(352, 23)
        Me.label4.TabIndex = 29
        Me.label4.Text = "Use the horizontal track bar to move the truck across the screen."
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(16, 88)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(192, 32)
        Me.label3.TabIndex = 28
        Me.label3.Text = "Drag the vertical track bar to see the Blower and Tank Values change."
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(136, 40)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(360, 32)
        Me.label2.TabIndex = 27
        Me.label2.Text = "Use the track bars and radio buttons on this form to see how the Symbol Factory ." & _
        "NET symbols can be animated."
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.label1.Location = New System.Drawing.Point(104, 16)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(432, 23)
        Me.label1.TabIndex = 26
        Me.label1.Text = "Symbol Factory .NET Visual Studio 2003 Example - VB"
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(88, 48)
        Me.pictureBox1.TabIndex = 25
        Me.pictureBox1.TabStop = False
        '
        'textboxLevelMin
        '
        Me.textboxLevelMin.Location = New System.Drawing.Point(240, 288)
        Me.textboxLevelMin.Name = "textboxLevelMin"
        Me.textboxLevelMin.ReadOnly = True
        Me.textboxLevelMin.Size = New System.Drawing.Size(40, 20)
        Me.textboxLevelMin.TabIndex = 19
        Me.textboxLevelMin.Text = ""
        '
        'trackbarTruck
        '
        Me.trackbarTruck.LargeChange = 1
        Me.trackbarTruck.Location = New System.Drawing.Point(8, 408)
        Me.trackbarTruck.Maximum = 100
        Me.trackbarTruck.Name = "trackbarTruck"
        Me.trackbarTruck.Size = New System.Drawing.Size(560, 42)
        Me.trackbarTruck.TabIndex = 24
        Me.trackbarTruck.TickFrequency = 10
        '
        'radiobuttonValueOff
        '
        Me.radiobuttonValueOff.Location = New System.Drawing.Point(416, 144)
        Me.radiobuttonValueOff.Name = "radiobuttonValueOff"
        Me.radiobuttonValueOff.TabIndex = 23
        Me.radiobuttonValueOff.Text = "Value Off"
        '
        'radiobuttonValueOn
        '
        Me.radiobuttonValueOn.Checked = True
        Me.radiobuttonValueOn.Location = New System.Drawing.Point(416, 112)
        Me.radiobuttonValueOn.Name = "radiobuttonValueOn"
        Me.radiobuttonValueOn.TabIndex = 22
        Me.radiobuttonValueOn.TabStop = True
        Me.radiobuttonValueOn.Text = "Value On"
        '
        'textboxLevelInt
        '
        Me.textboxLevelInt.Location = New System.Drawing.Point(328, 224)
        Me.textboxLevelInt.Name = "textboxLevelInt"
        Me.textboxLevelInt.ReadOnly = True
        Me.textboxLevelInt.Size = New System.Drawing.Size(40, 20)
        Me.textboxLevelInt.TabIndex = 21
        Me.textboxLevelInt.Text = ""
        '
        'textboxLevelMax
        '
        Me.textboxLevelMax.Location = New System.Drawing.Point(232, 120)
        Me.textboxLevelMax.Name = "textboxLevelMax"
        Me.textboxLevelMax.ReadOnly = True
        Me.textboxLevelMax.Size = New System.Drawing.Size(40, 20)
        Me.textboxLevelMax.TabIndex = 20
        Me.textboxLevelMax.Text = ""
        '
        'trackbarLevel
        '
        Me.trackbarLevel.LargeChange = 1
        Me.trackbarLevel.Location = New System.Drawing.Point(176, 128)
        Me.trackbarLevel.Maximum = 100
        Me.trackbarLevel.Name = "trackbarLevel"
        Me.trackbarLevel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trackbarLevel.Size = New System.Drawing.Size(42, 184)
        Me.trackbarLevel.TabIndex = 18
        Me.trackbarLevel.TickFrequency = 10
        '
        'sfnetTank
        '
        Me.sfnetTank.AnalogIntValue1 = CType(0, Short)
        Me.sfnetTank.AnalogValue1 = 0
        Me.sfnetTank.Band1Breakpoint = 0
        Me.sfnetTank.Band1Color = System.Drawing.Color.Red
        Me.sfnetTank.Band1IntBreakpoint = CType(0, Short)
        Me.sfnetTank.Band2Breakpoint = 0
        Me.sfnetTank.Band2Color = System.Drawing.Color.Yellow
        Me.sfnetTank.Band2IntBreakpoint = CType(0, Short)
        Me.sfnetTank.Band3Breakpoint = 0
        Me.sfnetTank.Band3Color = System.Drawing.Color.Green
        Me.sfnetTank.Band3IntBreakpoint = CType(0, Short)
        Me.sfnetTank.Band4Breakpoint = 0
        Me.sfnetTank.Band4Color = System.Drawing.Color.Yellow
        Me.sfnetTank.Band4IntBreakpoint = CType(0, Short)
        Me.sfnetTank.Band5Color = System.Drawing.Color.Red
        Me.sfnetTank.BandCount = CType(0, Short)
        Me.sfnetTank.BlinkColor = System.Drawing.Color.Red
        Me.sfnetTank.Category = "1TANK.cat2"
        Me.sfnetTank.DebugData = CType(resources.GetObject("sfnetTank.DebugData"), SymbolFactoryDotNet.DebugClass)
        Me.sfnetTank.FillColor = System.Drawing.Color.DarkGreen
        Me.sfnetTank.Location = New System.Drawing.Point(272, 112)
        Me.sfnetTank.Name = "sfnetTank"
        Me.sfnetTank.Size = New System.Drawing.Size(112, 200)
        Me.sfnetTank.Stretch = True
        Me.sfnetTank.SymbolHandle = CType(1718925109, Long)
        Me.sfnetTank.TabIndex = 33
        Me.sfnetTank.VisibleAnimationMode = CType(99, Long)
        '
        'sfnetCutaway
        '
        Me.sfnetCutaway.AnimationMode = SymbolFactoryDotNet.AnimationModeOptions.FILL
        Me.sfnetCutaway.Band1Breakpoint = 0
        Me.sfnetCutaway.Band1Color = System.Drawing.Color.Red
        Me.sfnetCutaway.Band1IntBreakpoint = CType(0, Short)
        Me.sfnetCutaway.Band1Style = SymbolFactoryDotNet.CutawayBandStyleOptions.COLOR
        Me.sfnetCutaway.Band2Breakpoint = 0
        Me.sfnetCutaway.Band2Color = System.Drawing.Color.Yellow
        Me.sfnetCutaway.Band2IntBreakpoint = CType(0, Short)
        Me.sfnetCutaway.Band2Style = SymbolFactoryDotNet.CutawayBandStyleOptions.COLOR
        Me.sfnetCutaway.Band3Breakpoint = 0
        Me.sfnetCutaway.Band3Color = System.Drawing.Color.Green
        Me.sfnetCutaway.Band3IntBreakpoint = CType(0, Short)
        Me.sfnetCutaway.Band4Breakpoint = 0
        Me.sfnetCutaway.Band4Color = System.Drawing.Color.Yellow
        Me.sfnetCutaway.Band4IntBreakpoint = CType(0, Short)
        Me.sfnetCutaway.Band4Style = SymbolFactoryDotNet.CutawayBandStyleOptions.COLOR
        Me.sfnetCutaway.Band5Color = System.Drawing.Color.Red
        Me.sfnetCutaway.Band5Style = SymbolFactoryDotNet.CutawayBandStyleOptions.COLOR
        Me.sfnetCutaway.BandCount = CType(0, Short)
        Me.sfnetCutaway.BlinkColor = System.Drawing.Color.Red
        Me.sfnetCutaway.EmptyColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.sfnetCutaway.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sfnetCutaway.Location = New System.Drawing.Point(288, 160)
        Me.sfnetCutaway.Name = "sfnetCutaway"
        Me.sfnetCutaway.Size = New System.Drawing.Size(30, 88)
        Me.sfnetCutaway.TabIndex = 34
        Me.sfnetCutaway.VisibleAnimationMode = CType(99, Long)
        '
        'sfnetTruck
        '
        Me.sfnetTruck.AnalogIntValue1 = CType(0, Short)
        Me.sfnetTruck.AnalogValue1 = 0
        Me.sfnetTruck.Band1Breakpoint = 0
        Me.sfnetTruck.Band1Color = System.Drawing.Color.Red
        Me.sfnetTruck.Band1IntBreakpoint = CType(0, Short)
        Me.sfnetTruck.Band2Breakpoint = 0
        Me.sfnetTruck.Band2Color = System.Drawing.Color.Yellow
        Me.sfnetTruck.Band2IntBreakpoint = CType(0, Short)
        Me.sfnetTruck.Band3Breakpoint = 0
        Me.sfnetTruck.Band3Color = System.Drawing.Color.Green
        Me.sfnetTruck.Band3IntBreakpoint = CType(0, Short)
        Me.sfnetTruck.Band4Breakpoint = 0
        Me.sfnetTruck.Band4Color = System.Drawing.Color.Yellow
        Me.sfnetTruck.Band4IntBreakpoint = CType(0, Short)
        Me.sfnetTruck.Band5Color = System.Drawing.Color.Red
        Me.sfnetTruck.BandCount = CType(0, Short)
        Me.sfnetTruck.BlinkColor = System.Drawing.Color.Red
        Me.sfnetTruck.Category = "1veh.cat2"
        Me.sfnetTruck.DebugData = CType(resources.GetObject("sfnetTruck.DebugData"), SymbolFactoryDotNet.DebugClass)
        Me.sfnetTruck.FillColor = System.Drawing.Color.DarkGreen
        Me.sfnetTruck.Flip = SymbolFactoryDotNet.FlipOptions.FLIP_HORIZONTAL
        Me.sfnetTruck.Location = New System.Drawing.Point(8, 352)
        Me.sfnetTruck.Name = "sfnetTruck"
        Me.sfnetTruck.Size = New System.Drawing.Size(168, 56)
        Me.sfnetTruck.Stretch = True
        Me.sfnetTruck.SymbolHandle = CType(1532173522, Long)
        Me.sfnetTruck.TabIndex = 36
        Me.sfnetTruck.VisibleAnimationMode = CType(99, Long)
        '
        'sfnetValve
        '
        Me.sfnetValve.AnalogIntValue1 = CType(0, Short)
        Me.sfnetValve.AnalogValue1 = 0
        Me.sfnetValve.AnimationMode = SymbolFactoryDotNet.AnimationModeOptions.FILL
        Me.sfnetValve.Band1Breakpoint = 0
        Me.sfnetValve.Band1Color = System.Drawing.Color.Lime
        Me.sfnetValve.Band1IntBreakpoint = CType(0, Short)
        Me.sfnetValve.Band1Style = SymbolFactoryDotNet.BandStyleOptions.SOLID_FILL
        Me.sfnetValve.Band2Breakpoint = 0
        Me.sfnetValve.Band2Color = System.Drawing.Color.Black
        Me.sfnetValve.Band2IntBreakpoint = CType(0, Short)
        Me.sfnetValve.Band2Style = SymbolFactoryDotNet.BandStyleOptions.SOLID_FILL
        Me.sfnetValve.Band3Breakpoint = 0
        Me.sfnetValve.Band3Color = System.Drawing.Color.Green
        Me.sfnetValve.Band3IntBreakpoint = CType(0, Short)
        Me.sfnetValve.Band4Breakpoint = 0
        Me.sfnetValve.Band4Color = System.Drawing.Color.Yellow
        Me.sfnetValve.Band4IntBreakpoint = CType(0, Short)
        Me.sfnetValve.Band5Color = System.Drawing.Color.Red
        Me.sfnetValve.BandCount = CType(2, Short)
        Me.sfnetValve.BandsCollection.Add(CType(resources.GetObject("resource"), SymbolFactoryNetEngine.Band))
        Me.sfnetValve.BandsCollection.Add(CType(resources.GetObject("resource1"), SymbolFactoryNetEngine.Band))
        Me.sfnetValve.BlinkColor = System.Drawing.Color.Red
        Me.sfnetValve.Category = "1VLV.cat2"
        Me.sfnetValve.DebugData = CType(resources.GetObject("sfnetValve.DebugData"), SymbolFactoryDotNet.DebugClass)
        Me.sfnetValve.FillColor = System.Drawing.Color.DarkGreen
        Me.sfnetValve.Location = New System.Drawing.Point(432, 184)
        Me.sfnetValve.Name = "sfnetValve"
        Me.sfnetValve.Size = New System.Drawing.Size(121, 121)
        Me.sfnetValve.SymbolHandle = CType(388779757, Long)
        Me.sfnetValve.TabIndex = 37
        Me.sfnetValve.VisibleAnimationMode = CType(99, Long)
        '
        'sfnetBlower
        '
        Me.sfnetBlower.AnalogIntValue1 = CType(0, Short)
        Me.sfnetBlower.AnalogValue1 = 0
        Me.sfnetBlower.AnimationMode = SymbolFactoryDotNet.AnimationModeOptions.BAND
        Me.sfnetBlower.Band1Breakpoint = 90
        Me.sfnetBlower.Band1Color = System.Drawing.Color.Red
        Me.sfnetBlower.Band1Style = SymbolFactoryDotNet.BandStyleOptions.PERCENT_FILL
        Me.sfnetBlower.Band2Breakpoint = 80
        Me.sfnetBlower.Band2Color = System.Drawing.Color.Yellow
        Me.sfnetBlower.Band2Style = SymbolFactoryDotNet.BandStyleOptions.PERCENT_FILL
        Me.sfnetBlower.Band3Breakpoint = 70
        Me.sfnetBlower.Band3Color = System.Drawing.Color.Green
        Me.sfnetBlower.Band3Style = SymbolFactoryDotNet.BandStyleOptions.PERCENT_FILL
        Me.sfnetBlower.Band4Breakpoint = 50
        Me.sfnetBlower.Band4Color = System.Drawing.Color.Blue
        Me.sfnetBlower.Band4Style = SymbolFactoryDotNet.BandStyleOptions.SOLID_FILL
        Me.sfnetBlower.Band5Color = System.Drawing.Color.Red
        Me.sfnetBlower.Band5Style = SymbolFactoryDotNet.BandStyleOptions.SOLID_FILL
        Me.sfnetBlower.BandsCollection.Add(CType(resources.GetObject("resource2"), SymbolFactoryNetEngine.Band))
        Me.sfnetBlower.BandsCollection.Add(CType(resources.GetObject("resource3"), SymbolFactoryNetEngine.Band))
        Me.sfnetBlower.BandsCollection.Add(CType(resources.GetObject("resource4"), SymbolFactoryNetEngine.Band))
        Me.sfnetBlower.BandsCollection.Add(CType(resources.GetObject("resource5"), SymbolFactoryNetEngine.Band))
        Me.sfnetBlower.BandsCollection.Add(CType(resources.GetObject("resource6"), SymbolFactoryNetEngine.Band))
        Me.sfnetBlower.BandsCollection.Add(CType(resources.GetObject("resource7"), SymbolFactoryNetEngine.Band))
        Me.sfnetBlower.BandsCollection.Add(CType(resources.GetObject("resource8"), SymbolFactoryNetEngine.Band))
        Me.sfnetBlower.BlinkColor = System.Drawing.Color.Red
        Me.sfnetBlower.Category = "1PMP.cat2"
        Me.sfnetBlower.DebugData = CType(resources.GetObject("sfnetBlower.DebugData"), SymbolFactoryDotNet.DebugClass)
        Me.sfnetBlower.FillColor = System.Drawing.Color.DarkGreen
        Me.sfnetBlower.Location = New System.Drawing.Point(8, 128)
        Me.sfnetBlower.Name = "sfnetBlower"
        Me.sfnetBlower.Size = New System.Drawing.Size(160, 184)
        Me.sfnetBlower.SymbolHandle = CType(26978524, Long)
        Me.sfnetBlower.TabIndex = 38
        Me.sfnetBlower.VisibleAnimationMode = CType(99, Long)
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(576, 486)
        Me.Controls.Add(Me.sfnetBlower)
        Me.Controls.Add(Me.sfnetValve)
        Me.Controls.Add(Me.sfnetTruck)
        Me.Controls.Add(Me.sfnetCutaway)
        Me.Controls.Add(Me.buttonExit)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.textboxLevelMin)
        Me.Controls.Add(Me.trackbarTruck)
        Me.Controls.Add(Me.textboxLevelInt)
        Me.Controls.Add(Me.textboxLevelMax)
        Me.Controls.Add(Me.trackbarLevel)
        Me.Controls.Add(Me.sfnetTank)
        Me.Controls.Add(Me.radiobuttonValueOff)
        Me.Controls.Add(Me.radiobuttonValueOn)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Symbol Factory .NET Visual Studio 2003 Example"
        CType(Me.trackbarTruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackbarLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetCutaway, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetTruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetValve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetBlower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents buttonExit As System.Windows.Forms.Button
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents textboxLevelMin As System.Windows.Forms.TextBox
    Friend WithEvents trackbarTruck As System.Windows.Forms.TrackBar
    Friend WithEvents textboxLevelInt As System.Windows.Forms.TextBox
    Friend WithEvents textboxLevelMax As System.Windows.Forms.TextBox
    Friend WithEvents trackbarLevel As System.Windows.Forms.TrackBar
    Friend WithEvents sfnetTank As SymbolFactoryDotNet.StandardControl
    Friend WithEvents sfnetCutaway As SymbolFactoryDotNet.CutawayControl
    Friend WithEvents sfnetTruck As SymbolFactoryDotNet.StandardControl
    Friend WithEvents sfnetValve As SymbolFactoryDotNet.StandardControl
    Friend WithEvents radiobuttonValueOff As System.Windows.Forms.RadioButton
    Friend WithEvents radiobuttonValueOn As System.Windows.Forms.RadioButton
    Private WithEvents sfnetBlower As SymbolFactoryDotNet.StandardControl
End Class
