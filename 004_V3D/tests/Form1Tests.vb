Imports Xunit

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New V3D.Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Types the numbers into the MetroTextBoxes with the given numbers, which must take typing.
    Private Sub Fill(boxes As String, values As String)
        ' Both strings are space-separated and paired by position, so the i-th box gets the i-th
        ' value.
        Dim numbers = boxes.Split(" "c), texts = values.Split(" "c)
        For i = 0 To numbers.Length - 1
            ' The cast works because the MetroTextBox here inherits TextBox. A read-only box fails
            ' the test with its name as the message.
            Assert.False(DirectCast(Box(numbers(i)), TextBox).ReadOnly, "MetroTextBox" & numbers(i))
            Box(numbers(i)).Text = texts(i)
        Next
    End Sub

    Private Function Box(number As String) As Control
        ' Find searches every nested tab page. Indexing (0) throws when no box has that number.
        Return form.Controls.Find("MetroTextBox" & number, True)(0)
    End Function

    ' Clicks a tile on its own tab, as a user does, and reads the result boxes.
    Private Function Click(tile As Integer, results As String) As String
        Dim button = DirectCast(form.Controls.Find("MetroTile" & tile, True)(0), Button)
        ' The tile's own tab is selected first, as a user would have to do.
        DirectCast(form.Controls("MetroTabControl1"), TabControl).SelectedTab = DirectCast(button.Parent, TabPage)
        button.PerformClick()
        Return String.Join(" ", results.Split(" "c).Select(Function(n) Box(n).Text))
    End Function

    <Fact>
    Public Sub OpensLaidOutOnTheFirstTab()
        Dim tabs = DirectCast(form.Controls("MetroTabControl1"), TabControl)
        Assert.Equal(6, tabs.TabCount)
        Assert.Equal(0, tabs.SelectedIndex)
    End Sub

    <Fact>
    Public Sub DirectionCosinesFromRatios()
        Fill("2 3 4", "3 4 0")
        ' The ratios 3:4:0 have length 5, which gives the cosines 0.6, 0.8 and 0.
        Assert.Equal("5 0.6 0.8 0", Click(1, "8 9 10 11"))
    End Sub

    <Fact>
    Public Sub DirectionCosinesFromAngles()
        Fill("5 6 7", "90 180 0")
        ' The cosines of 90, 180 and 0 degrees are 0, -1 and 1.
        Assert.Equal("0 -1 1", Click(2, "9 10 11"))
    End Sub

    <Fact>
    Public Sub LineThroughAPointWithRatios()
        Fill("13 12 1 16 15 14", "1 2 3 4 5 6")
        ' Only the first component appears without parentheses in the output.
        Assert.Equal("1i + (2)j + (3)k + λ[(4)i + (5)j + (6)k]", Click(3, "17"))
    End Sub

    <Fact>
    Public Sub LineThroughTwoPoints()
        Fill("22 23 24 19 20 21", "1 0 0 3 2 1")
        ' From (1, 0, 0) to (3, 2, 1) the direction is (2, 2, 1).
        Assert.Equal("1i + (0)j + (0)k + λ[(2)i + (2)j + (1)k]", Click(4, "18"))
    End Sub

    <Fact>
    Public Sub AreaOfATriangle()
        Fill("31 32 33 28 29 30 25 26 27", "0 0 0 1 0 0 1 1 0")
        ' The triangle (0, 0, 0), (1, 0, 0), (1, 1, 0) has area half of its unit cross product,
        ' 0.5.
        Assert.Equal("0.5", Click(5, "34"))
    End Sub

    <Fact>
    Public Sub FootOfThePerpendicular()
        Fill("49 50 51 46 47 48 43 44 45", "0 0 0 1 0 0 2 3 0")
        ' (2, 0, 0) is what the point (2, 3, 0) projects to on the x axis through the origin.
        Assert.Equal("2 0 0", Click(7, "52 53 54"))
    End Sub

    <Fact>
    Public Sub IntersectionOfTwoLines()
        Fill("61 62 63 58 59 60 67 68 69 64 65 66", "0 0 0 1 0 0 2 1 0 0 1 0")
        ' The x axis and the line through (2, 1, 0) along y meet at (2, 0, 0).
        Assert.Equal("2 0 0", Click(16, "113 114 115"))
    End Sub

    <Fact>
    Public Sub IntersectionOfALineAndAPlane()
        Fill("73 74 75 70 71 72 83 84 85 82", "0 0 0 0 0 1 0 0 1 -5")
        ' The z axis meets the plane z - 5 = 0 at (0, 0, 5).
        Assert.Equal("0 0 5", Click(17, "113 114 115"))
    End Sub

    <Fact>
    Public Sub DistancePointToPoint()
        Fill("86 87 88 89 90 91", "0 0 0 1 2 2")
        Assert.Equal("3", Click(10, "112"))
    End Sub

    <Fact>
    Public Sub DistancePointToLine()
        Fill("86 87 88 101 102 103 98 99 100", "2 3 4 0 0 0 1 0 0")
        ' From (2, 3, 4) to the x axis the distance is sqrt(9 + 16) = 5.
        Assert.Equal("5", Click(11, "112"))
    End Sub

    <Fact>
    Public Sub DistancePointToPlane()
        Fill("86 87 88 105 106 107 104", "0 0 2 0 0 1 -5")
        ' The result is signed and not absolute: (2 - 5) / 1 = -3.
        Assert.Equal("-3", Click(12, "112"))
    End Sub

    <Fact>
    Public Sub DistanceLineToLine()
        Fill("101 102 103 98 99 100 95 96 97 92 93 94", "0 0 0 1 0 0 0 1 5 0 1 0")
        ' These are skew lines: the x axis, and a line along y through (0, 1, 5), which lie 5
        ' apart in z.
        Assert.Equal("5", Click(13, "112"))
    End Sub

    <Fact>
    Public Sub DistanceBetweenParallelLines()
        Fill("101 102 103 98 99 100 95 96 97 92 93 94", "0 0 0 1 0 0 0 3 4 2 0 0")
        ' The direction (2, 0, 0) is parallel to (1, 0, 0), and (0, 3, 4) lies 5 from the x axis,
        ' so the same tile handles parallel lines.
        Assert.Equal("5", Click(13, "112"))
    End Sub

    <Fact>
    Public Sub DistancePlaneToPlane()
        Fill("105 106 107 104 108", "1 2 2 3 -6")
        ' With normal (1, 2, 2) and constants 3 and -6, the distance is |3 + 6| / 3 = 3. Boxes 109
        ' to 111 echo the normal.
        Assert.Equal("3 1 2 2", Click(15, "112 109 110 111"))
    End Sub
End Class
