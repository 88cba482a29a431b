''' <summary>
''' A clock window whose menu items show, hide and recolor readouts that a timer keeps filling with
''' local and UTC time. On load every label starts hidden, and each menu handler either toggles
''' visibility of a group box, line shape or label, or sets colors. Timer1_Tick rewrites the label
''' texts on each tick whether they are visible or not. Each label copies its group box's color only
''' when its menu item shows it, so a later Analog or Digital choice leaves already-shown labels in
''' their old colors until they are shown again. The "surface" items map 5x2 to GroupBox1, 6x2 to
''' GroupBox3 and 7x2 to GroupBox2, and the color handlers and label pairings follow the same
''' mapping.
''' </summary>
Public Class Form1
    Private Sub Time48mmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Time48mmToolStripMenuItem.Click

    End Sub

    Private Sub Surface5x2VisibleOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface5x2VisibleOffToolStripMenuItem.Click
        GroupBox1.Visible = False
    End Sub

    Private Sub Surface5x2VisibleOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface5x2VisibleOnToolStripMenuItem.Click
        GroupBox1.Visible = True
    End Sub

    Private Sub Surface6x2VisibleOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface6x2VisibleOffToolStripMenuItem.Click
        GroupBox3.Visible = False
    End Sub

    Private Sub Surface6x2VisibleOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface6x2VisibleOnToolStripMenuItem.Click
        GroupBox3.Visible = True
    End Sub

    Private Sub Surface7x2VisibleOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface7x2VisibleOffToolStripMenuItem.Click
        GroupBox2.Visible = False
    End Sub

    Private Sub Surface7x2VisibleOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface7x2VisibleOnToolStripMenuItem.Click
        GroupBox2.Visible = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An opacity of 0.88 makes the window 88% opaque. Nothing shows until a menu item reveals
        ' it, because all nine labels are hidden here.
        Me.Opacity = 0.88
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Me.MaximizeBox = False

    End Sub

    Private Sub AnalogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogToolStripMenuItem.Click
        ' Only the three group boxes change color here. Labels shown earlier keep the color they
        ' copied at that time.
        GroupBox1.BackColor = Color.Blue
        GroupBox3.BackColor = Color.Green
        GroupBox2.BackColor = Color.DarkGray
    End Sub

    Private Sub DigitalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalToolStripMenuItem.Click
        GroupBox1.BackColor = Color.LightSkyBlue
        GroupBox3.BackColor = Color.LightSeaGreen
        GroupBox2.BackColor = Color.LightGray
    End Sub

    Private Sub InlinesVisibleOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InlinesVisibleOffToolStripMenuItem.Click
        LineShape1.Visible = False
        LineShape2.Visible = False
        LineShape3.Visible = False
    End Sub

    Private Sub InlinesVisibleOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InlinesVisibleOnToolStripMenuItem.Click
        LineShape1.Visible = True
        LineShape2.Visible = True
        LineShape3.Visible = True
    End Sub

    Private Sub NaturalTimeClockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaturalTimeClockToolStripMenuItem.Click
        ' The pairing is Label1 to GroupBox1, Label2 to GroupBox3 and Label3 to GroupBox2, which
        ' matches the 5x2, 6x2 and 7x2 order rather than the numeric order of the boxes.
        Label1.BackColor = GroupBox1.BackColor
        Label2.BackColor = GroupBox3.BackColor
        Label3.BackColor = GroupBox2.BackColor
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Label8 and Label9 get UTC time, Label1–3 get the local time string, and Label5–7 get the
        ' local date and time. Each DateTime value is converted implicitly to text in the current
        ' culture's format.
        Label8.Text = DateTime.UtcNow()
        Label9.Text = DateTime.UtcNow()
        Label1.Text = TimeString
        Label2.Text = TimeString
        Label3.Text = TimeString
        Label5.Text = DateTime.Now()
        Label6.Text = DateTime.Now()
        Label7.Text = DateTime.Now()
    End Sub

    Private Sub GettingDateOfTheSystemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GettingDateOfTheSystemToolStripMenuItem.Click
        ' Label4 is shared by three menu items, so the last one clicked wins. The timer never
        ' updates it, so it holds a snapshot from the moment of the click.
        Label4.Text = DateString
        Label4.Visible = True
    End Sub

    Private Sub GettingTimeOfTheSystemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GettingTimeOfTheSystemToolStripMenuItem.Click
        Label4.Text = TimeString
        Label4.Visible = True
    End Sub

    Private Sub NaturalTimeClockWithDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaturalTimeClockWithDateToolStripMenuItem.Click
        ' Colors are copied in the same pairing as the plain clock labels. They reflect the group
        ' box colors at the moment of the click.
        Label5.BackColor = GroupBox1.BackColor
        Label6.BackColor = GroupBox3.BackColor
        Label7.BackColor = GroupBox2.BackColor
        Label5.Visible = True
        Label6.Visible = True
        Label7.Visible = True
    End Sub

    Private Sub NaturalTimeClockWithUTCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaturalTimeClockWithUTCToolStripMenuItem.Click
        ' This shows both UTC labels together. The Surface…UTC items below hide or show each one
        ' on its own.
        Label8.Visible = True
        Label9.Visible = True
    End Sub

    Private Sub RepresentingEncodedValueForOtherSystemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepresentingEncodedValueForOtherSystemToolStripMenuItem.Click
        ' The current local date and time are written once as text, overwriting whatever date or
        ' time Label4 was showing.
        Label4.Text = Now
        Label4.Visible = True
    End Sub

    Private Sub Surface5x2UTCVisibleOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface5x2UTCVisibleOffToolStripMenuItem.Click
        Label8.Visible = False
    End Sub

    Private Sub Surface5x2UTCVisibleOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface5x2UTCVisibleOnToolStripMenuItem.Click
        Label8.Visible = True
    End Sub

    Private Sub Surface7x2UTCVisibleOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface7x2UTCVisibleOffToolStripMenuItem.Click
        Label9.Visible = False
    End Sub

    Private Sub Surface7x2UTCVisibleOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface7x2UTCVisibleOnToolStripMenuItem.Click
        Label9.Visible = True
    End Sub
End Class
