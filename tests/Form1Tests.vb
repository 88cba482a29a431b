''' <summary>
''' Each test shows a real Form1, as the program starts it, and clicks its menu items.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Show raises Load and creates the handles, and DoEvents then processes the queued messages,
    ''' so each test starts from the form as a user would first see it.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Sub Click(ByVal form As Form, ByVal itemName As String)
        MenuItem(form.MainMenuStrip.Items, itemName).PerformClick()
    End Sub

    ''' <summary>Searches the whole menu by name: Mono's Items.Find looks at the top level only.</summary>
    Private Shared Function MenuItem(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripMenuItem
        For Each item As ToolStripMenuItem In items
            ' Searches depth-first, checking each item's own name before its submenu, so the first
            ' match in menu order is returned and Nothing means no item anywhere has that name.
            Dim found As ToolStripMenuItem = If(item.Name = name, item, MenuItem(item.DropDownItems, name))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' Searches nested containers too, and indexing the first match throws when no control has
        ' the name, so a misspelt name fails the test at once.
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Pumps messages until Timer1 has ticked, so the labels carry its text.</summary>
    Private Shared Sub WaitForTick(ByVal form As Form)
        Dim deadline As Date = Now.AddSeconds(5)
        ' The loop ends once Label1 leaves its designer text or after five seconds; a timeout is
        ' not reported here but makes the later time assertions fail.
        Do While Find(form, "Label1").Text = "Label1" AndAlso Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Shared Sub AssertNear(ByVal expected As Date, ByVal text As String)
        ' Expected minus shown may lie between -1 and 2 seconds, which allows for text rounded
        ' down to whole seconds and a late check: expected 10:00:01.7 against "10:00:01" gives 0.7
        ' and passes.
        Assert.InRange((expected - CDate(text)).TotalSeconds, -1.0, 2.0)
    End Sub

    Private Shared Sub AssertTimeOfDayNear(ByVal text As String)
        Assert.InRange((Now.TimeOfDay - TimeSpan.Parse(text)).TotalSeconds, -1.0, 2.0)
    End Sub

    <Fact>
    Public Sub StartsWithAllLabelsHiddenAndNoMaximize()
        Using form As Form1 = Shown()
            For i As Integer = 1 To 9
                Assert.False(Find(form, "Label" & i).Visible, "Label" & i)
            Next
            Assert.False(form.MaximizeBox)
        End Using
    End Sub

    <Fact>
    Public Sub SystemDateTimeAndEncodedValueGoToLabel4()
        Using form As Form1 = Shown()
            Dim label4 As Control = Find(form, "Label4")
            Click(form, "GettingDateOfTheSystemToolStripMenuItem")
            Assert.True(label4.Visible)
            ' DateString is the current system date in Visual Basic's month-day-year form, so the
            ' label must match that text exactly.
            Assert.Equal(DateString, label4.Text)

            Click(form, "GettingTimeOfTheSystemToolStripMenuItem")
            AssertTimeOfDayNear(label4.Text)

            Click(form, "RepresentingEncodedValueForOtherSystemToolStripMenuItem")
            ' CDate has to parse the text as a full date and time for this check to run at all.
            AssertNear(Now, label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NaturalTimeClockLabelsShowTimeInTheirPanelsColours()
        Using form As Form1 = Shown()
            Click(form, "AnalogToolStripMenuItem")
            Click(form, "NaturalTimeClockToolStripMenuItem")
            Click(form, "NaturalTimeClockWithDateToolStripMenuItem")
            Click(form, "NaturalTimeClockWithUTCToolStripMenuItem")
            ' The colours are copied at the click, so a later Digital choice leaves them as they are.
            Click(form, "DigitalToolStripMenuItem")
            ' Index i pairs Label(i+1) and Label(i+5) with one colour, so i = 1 checks that Label2
            ' and Label6 are both Green.
            Dim colours As Color() = {Color.Blue, Color.Green, Color.DarkGray}
            For i As Integer = 0 To 2
                For Each name As String In {"Label" & (i + 1), "Label" & (i + 5)}
                    Assert.True(Find(form, name).Visible, name)
                    Assert.Equal(colours(i), Find(form, name).BackColor)
                Next
            Next
            Assert.True(Find(form, "Label8").Visible)
            Assert.True(Find(form, "Label9").Visible)

            WaitForTick(form)
            ' Label1 to Label3 are read as times of day, while Label5 to Label7 must parse as full
            ' local date-times.
            For i As Integer = 1 To 3
                AssertTimeOfDayNear(Find(form, "Label" & i).Text)
                AssertNear(Now, Find(form, "Label" & (i + 4)).Text)
            Next
            ' Label8 and Label9 are compared with UtcNow, so a label showing local time fails
            ' whenever the zone offset is more than two seconds.
            AssertNear(DateTime.UtcNow, Find(form, "Label8").Text)
            AssertNear(DateTime.UtcNow, Find(form, "Label9").Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Surface5x2VisibleOffToolStripMenuItem", "Surface5x2VisibleOnToolStripMenuItem", "GroupBox1")>
    <InlineData("Surface6x2VisibleOffToolStripMenuItem", "Surface6x2VisibleOnToolStripMenuItem", "GroupBox3")>
    <InlineData("Surface7x2VisibleOffToolStripMenuItem", "Surface7x2VisibleOnToolStripMenuItem", "GroupBox2")>
    <InlineData("Surface5x2UTCVisibleOffToolStripMenuItem", "Surface5x2UTCVisibleOnToolStripMenuItem", "Label8")>
    <InlineData("Surface7x2UTCVisibleOffToolStripMenuItem", "Surface7x2UTCVisibleOnToolStripMenuItem", "Label9")>
    Public Sub SurfaceItemsHideThenShow(ByVal offItem As String, ByVal onItem As String, ByVal target As String)
        Using form As Form1 = Shown()
            ' Choosing the UTC clock first makes at least Label8 and Label9 visible, so the off
            ' click is seen to hide something rather than leave it hidden.
            Click(form, "NaturalTimeClockWithUTCToolStripMenuItem")
            Click(form, offItem)
            Assert.False(Find(form, target).Visible)
            Click(form, onItem)
            Assert.True(Find(form, target).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnalogAndDigitalColourThePanels()
        Using form As Form1 = Shown()
            Click(form, "AnalogToolStripMenuItem")
            ' The expected colours follow PanelColours' order of GroupBox1, GroupBox3, GroupBox2.
            Assert.Equal({Color.Blue, Color.Green, Color.DarkGray}, PanelColours(form))
            Click(form, "DigitalToolStripMenuItem")
            Assert.Equal({Color.LightSkyBlue, Color.LightSeaGreen, Color.LightGray}, PanelColours(form))
        End Using
    End Sub

    Private Shared Function PanelColours(ByVal form As Form) As Color()
        Return {Find(form, "GroupBox1").BackColor, Find(form, "GroupBox3").BackColor, Find(form, "GroupBox2").BackColor}
    End Function

    <Fact>
    Public Sub InLinesHideThenShowTheThreeLines()
        Using form As Form1 = Shown()
            ' This is the container's live collection, so each assertion reads the shapes as they
            ' are after the preceding click.
            Dim shapes = CType(Find(form, "ShapeContainer1"), Microsoft.VisualBasic.PowerPacks.ShapeContainer).Shapes
            Click(form, "InlinesVisibleOffToolStripMenuItem")
            Assert.All(shapes, Sub(line) Assert.False(line.Visible))
            Click(form, "InlinesVisibleOnToolStripMenuItem")
            ' Assert.All passes on an empty collection, so the count of three keeps the visibility
            ' checks from passing with no lines at all.
            Assert.Equal(3, shapes.Count)
            Assert.All(shapes, Sub(line) Assert.True(line.Visible))
        End Using
    End Sub
End Class
