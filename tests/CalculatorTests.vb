Imports 多功能计算器_2._0

Public Class ChildWindowTests

    <Fact>
    Sub ToolbarOpensEachCalculatorAsAChild()
        ' Start deletes any sn.ini first, so the window opens as a first start, and the click on
        ' each toolbar button must add one child window.
        Using main = Start(Nothing, Nothing)
            main.ToolStripButton1.PerformClick()
            main.ToolStripButton2.PerformClick()
            main.ToolStripButton4.PerformClick()
            ' Sorting by type name makes the check independent of the order the children were
            ' opened, and comparing three types also proves that exactly three children exist.
            Assert.Equal({GetType(Form1), GetType(Form2), GetType(Form3)}, main.MdiChildren.Select(Function(f) f.GetType()).OrderBy(Function(t) t.Name))
        End Using
    End Sub
End Class

''' <summary>
''' The base constructor opens a new main window, clicks ToolStripButton1 and keeps the single Form1
''' child in form, so each test starts on an untouched date calculator.
''' </summary>
Public Class DateCalculatorTests
    Inherits ChildWindowTest(Of Form1)

    Sub New()
        MyBase.New(Function(main) main.ToolStripButton1)
    End Sub

    ''' <summary>
    ''' Sets both dates on the interval tab, then presses Button1 once per unit index and collects
    ''' k3's text, so one call reads the same interval in several units.
    ''' </summary>
    Private Function IntervalIn(ByVal units As Integer(), ByVal fromDate As Date, ByVal toDate As Date) As List(Of String)
        form.TabControl1.SelectedTab = form.TabPage2
        form.k1.Value = fromDate
        form.k2.Value = toDate
        Dim results As New List(Of String)
        For Each unit In units
            form.k4.SelectedIndex = unit
            form.Button1.PerformClick()
            results.Add(form.k3.Text)
        Next
        Return results
    End Function

    <Fact>
    Sub IntervalInEachUnitOfTheList()
        ' From 1 January to 15 March 2026 is 31 + 28 + 14 = 73 days, which index 2 shows, and
        ' index 4 shows the 10 whole weeks; indexes 0 and 1 give 0, and index 3 gives 2 (January
        ' to March).
        Assert.Equal({"0", "0", "73", "2", "10"}, IntervalIn({0, 1, 2, 3, 4}, #1/1/2026#, #3/15/2026#))
    End Sub

    <Fact>
    Sub IntervalCountsThePickedDatesWhateverTheTimeOfDay()
        ' The times are one second short of 14 full days, yet 14 days and 2 weeks are expected, so
        ' the interval counts calendar dates and ignores the time of day.
        Assert.Equal({"14", "2"}, IntervalIn({2, 4}, #12/1/2026 10:00:01 AM#, #12/15/2026 10:00:00 AM#))
    End Sub

    ''' <summary>
    ''' Starts from 31 January so that month ends show how each unit clips; sign index 0 adds and 1
    ''' subtracts an amount of 1, and w5 gets the result date.
    ''' </summary>
    Private Function AddEachUnit(ByVal sign As Integer) As List(Of Date)
        form.TabControl1.SelectedTab = form.TabPage3
        form.w1.Value = #1/31/2026#
        form.w2.SelectedIndex = sign
        form.w3.Text = "1"
        Dim results As New List(Of Date)
        For unit = 0 To 4
            form.w4.SelectedIndex = unit
            form.Button2.PerformClick()
            results.Add(form.w5.Value.Date)
        Next
        Return results
    End Function

    <Fact>
    Sub AddOneOfEachUnit()
        ' One month lands on 28 February and one quarter on 30 April, because the day is clipped
        ' to the target month's length; a day gives 1 February and a week gives 7 February.
        Assert.Equal({#1/31/2027#, #4/30/2026#, #2/28/2026#, #2/1/2026#, #2/7/2026#}, AddEachUnit(0))
    End Sub

    <Fact>
    Sub SubtractTakesTheUnitsBack()
        ' Going back clips the same way, so 31 October and 31 December keep the 31st, and a week
        ' back from 31 January is 24 January.
        Assert.Equal({#1/31/2025#, #10/31/2025#, #12/31/2025#, #1/30/2026#, #1/24/2026#}, AddEachUnit(1))
    End Sub

    <Fact>
    Sub AddWithNoAmountTellsOfAnError()
        form.TabControl1.SelectedTab = form.TabPage3
        form.w1.Value = #1/31/2026#
        form.w2.SelectedIndex = 0
        form.w4.SelectedIndex = 3
        form.w3.Text = ""
        ' The earlier value is kept so the test can show that a failed add leaves w5 unchanged.
        Dim before = form.w5.Value
        Assert.Equal({"出错了"}, Messages(Sub() form.Button2.PerformClick()))
        Assert.Equal(before, form.w5.Value)
    End Sub

    <Fact>
    Sub CountdownShowsTheTimeLeftOnATick()
        form.TabControl1.SelectedTab = form.TabPage4
        ' 90061 seconds is 86400 + 3600 + 60 + 1, which is 1 day, 1 hour, 1 minute and 1 second.
        form.s1.Value = Now.AddSeconds(90061)
        form.Button3.PerformClick()
        ' The test treats text starting with AAA as meaning no tick has yet run, and waits at most
        ' five seconds for it to change.
        WaitUntil(Function() Not form.s2.Text.StartsWith("AAA"))
        ' Either text is accepted because the first tick may come a second after the target was
        ' set.
        Assert.Contains(form.s2.Text, {"1天1时1分1秒", "1天1时1分0秒"})
    End Sub
End Class

Public Class ShapeCalculatorTests
    Inherits ChildWindowTest(Of Form2)

    Sub New()
        MyBase.New(Function(main) main.ToolStripButton2)
    End Sub

    <Fact>
    Sub RectangleAndSquareArea()
        form.TabControl1.SelectedTab = form.r4
        form.r1.SelectedIndex = 0
        form.r2.Text = "3"
        form.r3.Text = "4"
        form.Button1.PerformClick()
        ' Index 0 is the rectangle, so 3 × 4 gives 12; index 1 is the square, which uses the
        ' single side in r2.
        Assert.Equal("12", form.r5.Text)
        form.r1.SelectedIndex = 1
        form.r2.Text = "3"
        form.Button1.PerformClick()
        Assert.Equal("9", form.r5.Text)
        ' A decimal side keeps its fraction.
        form.r2.Text = "2.5"
        form.Button1.PerformClick()
        Assert.Equal("6.25", form.r5.Text)
    End Sub

    <Fact>
    Sub TrapezoidParallelogramAndTriangleArea()
        form.TabControl1.SelectedTab = form.r4
        Dim results As New List(Of String)
        ' Each array holds the shape index and then the three box values; 0 in an unused box is
        ' ignored by the parallelogram and triangle.
        For Each shape In {({0, 3, 4, 3}), ({1, 3, 0, 3}), ({2, 3, 0, 3})}
            form.c1.SelectedIndex = shape(0)
            form.c2.Text = CStr(shape(1))
            form.c3.Text = CStr(shape(2))
            form.c4.Text = CStr(shape(3))
            form.Button2.PerformClick()
            results.Add(form.c5.Text)
        Next
        ' The trapezoid gives (3 + 4) × 3 / 2 = 10.5, the parallelogram 3 × 3 = 9 and the triangle
        ' 3 × 3 / 2 = 4.5.
        Assert.Equal({"10.5", "9", "4.5"}, results)
    End Sub

    <Fact>
    Sub CircleAreaFromADiameter()
        form.TabControl1.SelectedTab = form.r4
        ' Index 1 of o1 takes a diameter, so 10 is a radius of 5, and π index 1 yields 25π = 78.5.
        form.o1.SelectedIndex = 1
        form.o2.Text = "10"
        form.o3.SelectedIndex = 1
        form.Button3.PerformClick()
        Assert.Equal("78.5", form.o4.Text)
        ' The last π is the value its entry shows.
        form.o2.Text = "2"
        ' With a diameter of 2 the radius is 1 and the area equals π itself, so the shown number
        ' must match the text of the chosen π entry.
        form.o3.SelectedIndex = 4
        form.Button3.PerformClick()
        Assert.Equal(form.o3.Text, "π=" & form.o4.Text)
    End Sub

    ''' <summary>
    ''' Enters a radius and a height with v1 at index 0, then picks the π entry and the shape,
    ''' presses Button4 and returns v6's combined volume and surface text.
    ''' </summary>
    Private Function CylinderOrCone(ByVal shape As Integer, ByVal radius As String, ByVal height As String, ByVal pi As Integer) As String
        form.TabControl1.SelectedTab = form.TabPage3
        form.v1.SelectedIndex = 0
        form.v2.Text = radius
        form.v4.Text = height
        form.v3.SelectedIndex = pi
        form.v5.SelectedIndex = shape
        form.Button4.PerformClick()
        Return form.v6.Text
    End Function

    <Fact>
    Sub CylinderAndConeVolumeAndSurfaceFromTheHeight()
        ' These numbers work out with π entry 0 equal to 3: the cylinder gives 3·4·3 = 36 and
        ' 2·3·4 + 2·3·2·3 = 60, and the cone of radius 3 and height 4 gives 3·9·4/3 = 36 and, with
        ' slant 5, 3·9 + 3·3·5 = 72.
        Assert.Equal("体积:36 表面积：60", CylinderOrCone(0, "2", "3", 0))
        Assert.Equal("体积:36 表面积：72", CylinderOrCone(1, "3", "4", 0))
        ' The last π is the value its entry shows.
        Dim result = CylinderOrCone(0, "1", "1", 4)
        ' A cylinder of radius 1 and height 1 has a volume equal to π, so the text starts with the
        ' π entry's value followed by a space.
        Assert.StartsWith(form.v3.Text.Replace("π=", "体积:") & " ", result)
    End Sub

    ''' <summary>
    ''' Fills only as many size boxes as there are values, then reads measure 0 (volume) and measure
    ''' 1 (surface) in turn, each as the result or the message shown.
    ''' </summary>
    Private Function Solid(ByVal kind As Integer, ByVal sizes As String()) As String()
        form.TabControl1.SelectedTab = form.TabPage3
        form.y4.SelectedIndex = kind
        Dim boxes As TextBoxBase() = {form.y1, form.y2, form.y3}
        For i = 0 To sizes.Length - 1
            boxes(i).Text = sizes(i)
        Next
        Return {0, 1}.Select(Function(measure)
                                 form.y5.SelectedIndex = measure
                                 Return Shown(form.Button5, form.y6)
                             End Function).ToArray()
    End Function

    <Fact>
    Sub CubeAndCuboidVolumeAndSurface()
        Assert.Equal({"8", "24"}, Solid(0, {"2"}))
        ' The cuboid of 2 × 3 × 4 has volume 24 and surface 2 × (6 + 12 + 8) = 52.
        Assert.Equal({"24", "52"}, Solid(1, {"2", "3", "4"}))
    End Sub

    <Fact>
    Sub TextThatIsNoNumberTellsOfAnError()
        ' 宽 is the cuboid's label text for the width box, so both measures fail to parse.
        Assert.Equal({"出错了", "出错了"}, Solid(1, {"2", "宽", "4"}))
        ' Each plane shape and the cylinder with its label text, or an empty height, left in a box.
        form.TabControl1.SelectedTab = form.r4
        form.r1.SelectedIndex = 0
        form.c1.SelectedIndex = 0
        form.o1.SelectedIndex = 0
        ' Selecting index 0 in each shape list fills its boxes with label text, so each of the
        ' three buttons should show the error message.
        Dim shown = Messages(Sub()
                                 form.Button1.PerformClick()
                                 form.Button2.PerformClick()
                                 form.Button3.PerformClick()
                             End Sub)
        ' An empty height makes the cylinder fail as well, for four errors in all.
        shown.AddRange(Messages(Sub() CylinderOrCone(0, "2", "", 0)))
        Assert.Equal({"出错了", "出错了", "出错了", "出错了"}, shown)
    End Sub

    <Fact>
    Sub DecimalSizesKeepTheirFraction()
        ' A cube of side 0.5 has volume 0.125 and surface 6 × 0.25 = 1.5.
        Assert.Equal({"0.125", "1.5"}, Solid(0, {"0.5"}))
    End Sub

    <Fact>
    Sub EachShapeListFillsEnablesAndClearsItsBoxes()
        ' Picking a shape writes its labels into the boxes, empties and disables the ones it does
        ' not use, and a selection of -1 clears and disables them all.
        form.r1.SelectedIndex = 1
        Assert.Equal({"边长", ""}, {form.r2.Text, form.r3.Text})
        Assert.Equal({True, False}, {form.r2.Enabled, form.r3.Enabled})
        form.r1.SelectedIndex = -1
        Assert.Equal({"", "", False, False}, {form.r2.Text, form.r3.Text, form.r2.Enabled, form.r3.Enabled})

        form.c1.SelectedIndex = 0
        Assert.Equal({"上底", "下底", "高"}, {form.c2.Text, form.c3.Text, form.c4.Text})
        form.c1.SelectedIndex = 2
        Assert.Equal({"底", "", "高"}, {form.c2.Text, form.c3.Text, form.c4.Text})
        Assert.False(form.c3.Enabled)
        form.c1.SelectedIndex = -1
        Assert.All({form.c2, form.c3, form.c4, form.c5}, Sub(box) Assert.Equal({"", "False"}, {box.Text, CStr(box.Enabled)}))

        form.o1.SelectedIndex = 0
        form.o3.SelectedIndex = 1
        Assert.Equal("半径", form.o2.Text)
        form.o1.SelectedIndex = -1
        ' Clearing the circle shape also clears the π selection, and all its boxes are disabled.
        Assert.Equal({-1}, {form.o3.SelectedIndex})
        Assert.False(form.o2.Enabled Or form.o3.Enabled Or form.o4.Enabled)

        form.y4.SelectedIndex = 1
        Assert.Equal({"长", "宽", "高"}, {form.y1.Text, form.y2.Text, form.y3.Text})
        form.y4.SelectedIndex = 0
        Assert.Equal({"边长", "", ""}, {form.y1.Text, form.y2.Text, form.y3.Text})
        Assert.False(form.y2.Enabled Or form.y3.Enabled)
    End Sub
End Class

Public Class AngleCalculatorTests
    Inherits ChildWindowTest(Of Form3)

    Sub New()
        MyBase.New(Function(main) main.ToolStripButton4)
    End Sub

    Private Function AddAngles(ByVal subtract As Boolean, Optional ByVal parts As String() = Nothing) As String
        parts = If(parts, {"10", "59", "70", "1", "0", "0"})
        Dim boxes As TextBox() = {form.s1, form.s2, form.s3, form.s4, form.s5, form.s6}
        For i = 0 To 5
            boxes(i).Text = parts(i)
        Next
        form.t1.Checked = Not subtract
        form.t2.Checked = subtract
        Return Shown(form.Button1, form.s7)
    End Function

    <Fact>
    Sub AddCarriesSecondsAndMinutes()
        ' 70″ carries to 1′10″, which makes 60′ and carries a degree, so 10°59′70″ + 1° gives
        ' 12°0′10″.
        Assert.Equal("12°0′10″", AddAngles(False))
    End Sub

    <Fact>
    Sub SubtractTakesTheSecondAngleAway()
        Assert.Equal("10°0′10″", AddAngles(True))
        ' 10°0′0″ − 1°0′30″ borrows a minute and a degree to give 8°59′30″.
        Assert.Equal("8°59′30″", AddAngles(True, {"10", "0", "0", "1", "0", "30"}))
    End Sub

    <Fact>
    Sub AnEmptyBoxTellsOfAnError()
        Assert.Equal("出错了", AddAngles(False, {"10", "", "0", "1", "0", "0"}))
    End Sub

    Private Function Scale(ByVal angle As String(), ByVal factor As String, ByVal divide As Boolean) As String
        form.x1.Text = angle(0)
        form.x2.Text = angle(1)
        form.x3.Text = angle(2)
        form.x4.Text = factor
        form.x5.Checked = Not divide
        form.x6.Checked = divide
        Return Shown(form.Button2, form.x7)
    End Function

    <Fact>
    Sub MultiplyCarriesSecondsAndMinutes()
        ' 10°30′40″ × 3 is 30°90′120″, which carries to 31°32′0″.
        Assert.Equal("31°32′0″", Scale({"10", "30", "40"}, "3", False))
    End Sub

    <Fact>
    Sub DivideTakesTheReciprocal()
        Assert.Equal("10°10′10″", Scale({"30", "30", "30"}, "3", True))
        ' What is left of a degree or minute is carried down; seconds are carried up only whole.
        Assert.Equal("0°30′0″", Scale({"1", "0", "0"}, "2", True))
        Assert.Equal("0°0′59.5″", Scale({"0", "0", "119"}, "2", True))
        ' A factor of 0 in divide mode shows the error message in place of a result.
        Assert.Equal("出错了", Scale({"1", "0", "0"}, "0", True))
    End Sub
End Class
