<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Time48mmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Time24mmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GettingDateOfTheSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GettingTimeOfTheSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaturalTimeClockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaturalTimeClockWithDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaturalTimeClockWithUTCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RepresentingEncodedValueForOtherSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Time12mmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Time6mmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Time3mmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlaneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface5x2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface5x2VisibleOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface5x2VisibleOnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface5x2UTCVisibleOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface5x2UTCVisibleOnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface6x2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface6x2VisibleOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface6x2VisibleOnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface7x2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface7x2VisibleOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface7x2VisibleOnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface7x2UTCVisibleOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Surface7x2UTCVisibleOnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ICToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DigitalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InlinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InlinesVisibleOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InlinesVisibleOnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(440, 282)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.SystemColors.Desktop
        Me.LineShape3.BorderWidth = 8
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.SelectionColor = System.Drawing.SystemColors.InfoText
        Me.LineShape3.X1 = 180
        Me.LineShape3.X2 = 1
        Me.LineShape3.Y1 = 134
        Me.LineShape3.Y2 = 282
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.SystemColors.Desktop
        Me.LineShape2.BorderWidth = 8
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.SelectionColor = System.Drawing.SystemColors.InfoText
        Me.LineShape2.X1 = 181
        Me.LineShape2.X2 = 444
        Me.LineShape2.Y1 = 135
        Me.LineShape2.Y2 = 135
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.Desktop
        Me.LineShape1.BorderWidth = 8
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.SelectionColor = System.Drawing.SystemColors.InfoText
        Me.LineShape1.X1 = 181
        Me.LineShape1.X2 = 181
        Me.LineShape1.Y1 = 0
        Me.LineShape1.Y2 = 135
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = My.Resources.Resources._101
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(191, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(100, 100)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "(ご*に)5x2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 7)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Label5"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = My.Resources.Resources._101
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(335, 143)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(100, 100)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "(ななつ*に)7x2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Label7"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 22)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Label3"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackgroundImage = My.Resources.Resources._101
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(10, 81)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(100, 100)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "(ろく*に)6x2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 10)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Label6"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 18)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Label2"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources._109
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.PlaneToolStripMenuItem, Me.ICToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(440, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Time48mmToolStripMenuItem, Me.Time24mmToolStripMenuItem, Me.Time12mmToolStripMenuItem, Me.Time6mmToolStripMenuItem, Me.Time3mmToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(28, 20)
        Me.ToolStripMenuItem1.Text = "..."
        '
        'Time48mmToolStripMenuItem
        '
        Me.Time48mmToolStripMenuItem.Name = "Time48mmToolStripMenuItem"
        Me.Time48mmToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.Time48mmToolStripMenuItem.Text = "時 48mm"
        '
        'Time24mmToolStripMenuItem
        '
        Me.Time24mmToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GettingDateOfTheSystemToolStripMenuItem, Me.GettingTimeOfTheSystemToolStripMenuItem, Me.NaturalTimeClockToolStripMenuItem, Me.NaturalTimeClockWithDateToolStripMenuItem, Me.NaturalTimeClockWithUTCToolStripMenuItem, Me.RepresentingEncodedValueForOtherSystemToolStripMenuItem})
        Me.Time24mmToolStripMenuItem.Name = "Time24mmToolStripMenuItem"
        Me.Time24mmToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.Time24mmToolStripMenuItem.Text = "時 24mm"
        '
        'GettingDateOfTheSystemToolStripMenuItem
        '
        Me.GettingDateOfTheSystemToolStripMenuItem.Name = "GettingDateOfTheSystemToolStripMenuItem"
        Me.GettingDateOfTheSystemToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.GettingDateOfTheSystemToolStripMenuItem.Text = "Getting Date Of The System"
        '
        'GettingTimeOfTheSystemToolStripMenuItem
        '
        Me.GettingTimeOfTheSystemToolStripMenuItem.Name = "GettingTimeOfTheSystemToolStripMenuItem"
        Me.GettingTimeOfTheSystemToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.GettingTimeOfTheSystemToolStripMenuItem.Text = "Getting Time Of The System"
        '
        'NaturalTimeClockToolStripMenuItem
        '
        Me.NaturalTimeClockToolStripMenuItem.Name = "NaturalTimeClockToolStripMenuItem"
        Me.NaturalTimeClockToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.NaturalTimeClockToolStripMenuItem.Text = "Natural Time Clock"
        '
        'NaturalTimeClockWithDateToolStripMenuItem
        '
        Me.NaturalTimeClockWithDateToolStripMenuItem.Name = "NaturalTimeClockWithDateToolStripMenuItem"
        Me.NaturalTimeClockWithDateToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.NaturalTimeClockWithDateToolStripMenuItem.Text = "Natural Time Clock With Date"
        '
        'NaturalTimeClockWithUTCToolStripMenuItem
        '
        Me.NaturalTimeClockWithUTCToolStripMenuItem.Name = "NaturalTimeClockWithUTCToolStripMenuItem"
        Me.NaturalTimeClockWithUTCToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.NaturalTimeClockWithUTCToolStripMenuItem.Text = "Natural Time Clock with UTC"
        '
        'RepresentingEncodedValueForOtherSystemToolStripMenuItem
        '
        Me.RepresentingEncodedValueForOtherSystemToolStripMenuItem.Name = "RepresentingEncodedValueForOtherSystemToolStripMenuItem"
        Me.RepresentingEncodedValueForOtherSystemToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.RepresentingEncodedValueForOtherSystemToolStripMenuItem.Text = "Representing Encoded Value For Other..."
        '
        'Time12mmToolStripMenuItem
        '
        Me.Time12mmToolStripMenuItem.Name = "Time12mmToolStripMenuItem"
        Me.Time12mmToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.Time12mmToolStripMenuItem.Text = "時 12mm"
        '
        'Time6mmToolStripMenuItem
        '
        Me.Time6mmToolStripMenuItem.Name = "Time6mmToolStripMenuItem"
        Me.Time6mmToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.Time6mmToolStripMenuItem.Text = "時 6mm"
        '
        'Time3mmToolStripMenuItem
        '
        Me.Time3mmToolStripMenuItem.Name = "Time3mmToolStripMenuItem"
        Me.Time3mmToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.Time3mmToolStripMenuItem.Text = "時 3mm"
        '
        'PlaneToolStripMenuItem
        '
        Me.PlaneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Surface5x2ToolStripMenuItem, Me.Surface6x2ToolStripMenuItem, Me.Surface7x2ToolStripMenuItem})
        Me.PlaneToolStripMenuItem.Name = "PlaneToolStripMenuItem"
        Me.PlaneToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.PlaneToolStripMenuItem.Text = "面 SURFACE"
        '
        'Surface5x2ToolStripMenuItem
        '
        Me.Surface5x2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Surface5x2VisibleOffToolStripMenuItem, Me.Surface5x2VisibleOnToolStripMenuItem, Me.Surface5x2UTCVisibleOffToolStripMenuItem, Me.Surface5x2UTCVisibleOnToolStripMenuItem})
        Me.Surface5x2ToolStripMenuItem.Name = "Surface5x2ToolStripMenuItem"
        Me.Surface5x2ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.Surface5x2ToolStripMenuItem.Text = "面 (5 x 2) surface"
        '
        'Surface5x2VisibleOffToolStripMenuItem
        '
        Me.Surface5x2VisibleOffToolStripMenuItem.Name = "Surface5x2VisibleOffToolStripMenuItem"
        Me.Surface5x2VisibleOffToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Surface5x2VisibleOffToolStripMenuItem.Text = "Visible Off"
        '
        'Surface5x2VisibleOnToolStripMenuItem
        '
        Me.Surface5x2VisibleOnToolStripMenuItem.Name = "Surface5x2VisibleOnToolStripMenuItem"
        Me.Surface5x2VisibleOnToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Surface5x2VisibleOnToolStripMenuItem.Text = "Visible On"
        '
        'Surface5x2UTCVisibleOffToolStripMenuItem
        '
        Me.Surface5x2UTCVisibleOffToolStripMenuItem.Name = "Surface5x2UTCVisibleOffToolStripMenuItem"
        Me.Surface5x2UTCVisibleOffToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Surface5x2UTCVisibleOffToolStripMenuItem.Text = "UTC Visible Off"
        '
        'Surface5x2UTCVisibleOnToolStripMenuItem
        '
        Me.Surface5x2UTCVisibleOnToolStripMenuItem.Name = "Surface5x2UTCVisibleOnToolStripMenuItem"
        Me.Surface5x2UTCVisibleOnToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Surface5x2UTCVisibleOnToolStripMenuItem.Text = "UTC Visible On"
        '
        'Surface6x2ToolStripMenuItem
        '
        Me.Surface6x2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Surface6x2VisibleOffToolStripMenuItem, Me.Surface6x2VisibleOnToolStripMenuItem})
        Me.Surface6x2ToolStripMenuItem.Name = "Surface6x2ToolStripMenuItem"
        Me.Surface6x2ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.Surface6x2ToolStripMenuItem.Text = "面 (6 x 2) surface"
        '
        'Surface6x2VisibleOffToolStripMenuItem
        '
        Me.Surface6x2VisibleOffToolStripMenuItem.Name = "Surface6x2VisibleOffToolStripMenuItem"
        Me.Surface6x2VisibleOffToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.Surface6x2VisibleOffToolStripMenuItem.Text = "Visible Off"
        '
        'Surface6x2VisibleOnToolStripMenuItem
        '
        Me.Surface6x2VisibleOnToolStripMenuItem.Name = "Surface6x2VisibleOnToolStripMenuItem"
        Me.Surface6x2VisibleOnToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.Surface6x2VisibleOnToolStripMenuItem.Text = "Visible On"
        '
        'Surface7x2ToolStripMenuItem
        '
        Me.Surface7x2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Surface7x2VisibleOffToolStripMenuItem, Me.Surface7x2VisibleOnToolStripMenuItem, Me.Surface7x2UTCVisibleOffToolStripMenuItem, Me.Surface7x2UTCVisibleOnToolStripMenuItem})
        Me.Surface7x2ToolStripMenuItem.Name = "Surface7x2ToolStripMenuItem"
        Me.Surface7x2ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.Surface7x2ToolStripMenuItem.Text = "面 (7 x 2) surface"
        '
        'Surface7x2VisibleOffToolStripMenuItem
        '
        Me.Surface7x2VisibleOffToolStripMenuItem.Name = "Surface7x2VisibleOffToolStripMenuItem"
        Me.Surface7x2VisibleOffToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Surface7x2VisibleOffToolStripMenuItem.Text = "Visible Off"
        '
        'Surface7x2VisibleOnToolStripMenuItem
        '
        Me.Surface7x2VisibleOnToolStripMenuItem.Name = "Surface7x2VisibleOnToolStripMenuItem"
        Me.Surface7x2VisibleOnToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Surface7x2VisibleOnToolStripMenuItem.Text = "Visible On"
        '
        'Surface7x2UTCVisibleOffToolStripMenuItem
        '
        Me.Surface7x2UTCVisibleOffToolStripMenuItem.Name = "Surface7x2UTCVisibleOffToolStripMenuItem"
        Me.Surface7x2UTCVisibleOffToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Surface7x2UTCVisibleOffToolStripMenuItem.Text = "UTC Visible Off"
        '
        'Surface7x2UTCVisibleOnToolStripMenuItem
        '
        Me.Surface7x2UTCVisibleOnToolStripMenuItem.Name = "Surface7x2UTCVisibleOnToolStripMenuItem"
        Me.Surface7x2UTCVisibleOnToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Surface7x2UTCVisibleOnToolStripMenuItem.Text = "UTC Visible On"
        '
        'ICToolStripMenuItem
        '
        Me.ICToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnalogToolStripMenuItem, Me.DigitalToolStripMenuItem, Me.InlinesToolStripMenuItem})
        Me.ICToolStripMenuItem.Name = "ICToolStripMenuItem"
        Me.ICToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.ICToolStripMenuItem.Text = "アイシー IC"
        '
        'AnalogToolStripMenuItem
        '
        Me.AnalogToolStripMenuItem.Name = "AnalogToolStripMenuItem"
        Me.AnalogToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AnalogToolStripMenuItem.Text = "アイシー (ADC) analog ic "
        '
        'DigitalToolStripMenuItem
        '
        Me.DigitalToolStripMenuItem.Name = "DigitalToolStripMenuItem"
        Me.DigitalToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.DigitalToolStripMenuItem.Text = "アイシー (DAC) digital ic"
        '
        'InlinesToolStripMenuItem
        '
        Me.InlinesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InlinesVisibleOffToolStripMenuItem, Me.InlinesVisibleOnToolStripMenuItem})
        Me.InlinesToolStripMenuItem.Name = "InlinesToolStripMenuItem"
        Me.InlinesToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.InlinesToolStripMenuItem.Text = "In-lines"
        '
        'InlinesVisibleOffToolStripMenuItem
        '
        Me.InlinesVisibleOffToolStripMenuItem.Name = "InlinesVisibleOffToolStripMenuItem"
        Me.InlinesVisibleOffToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.InlinesVisibleOffToolStripMenuItem.Text = "Visible Off"
        '
        'InlinesVisibleOnToolStripMenuItem
        '
        Me.InlinesVisibleOnToolStripMenuItem.Name = "InlinesVisibleOnToolStripMenuItem"
        Me.InlinesVisibleOnToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.InlinesVisibleOnToolStripMenuItem.Text = "Visible On"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label4.Font = New System.Drawing.Font("MS PGothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Image = My.Resources.Resources._101
        Me.Label4.Location = New System.Drawing.Point(288, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Label4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Aquamarine
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Location = New System.Drawing.Point(291, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "UTC8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Aquamarine
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Location = New System.Drawing.Point(289, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "UTC9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._102
        Me.ClientSize = New System.Drawing.Size(440, 282)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "clockworks-studio.example 24mm Natural Time Clock"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Time48mmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Time24mmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Time12mmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Time6mmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Time3mmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlaneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface5x2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface5x2VisibleOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface5x2VisibleOnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface6x2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface7x2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface6x2VisibleOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface6x2VisibleOnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface7x2VisibleOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface7x2VisibleOnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ICToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DigitalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InlinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InlinesVisibleOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InlinesVisibleOnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GettingDateOfTheSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GettingTimeOfTheSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaturalTimeClockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NaturalTimeClockWithDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NaturalTimeClockWithUTCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RepresentingEncodedValueForOtherSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface5x2UTCVisibleOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface5x2UTCVisibleOnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface7x2UTCVisibleOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Surface7x2UTCVisibleOnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
