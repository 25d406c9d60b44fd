Imports Xunit

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Vectors1.Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Sub Enter(ParamArray values As String())
        ' The first three values go to vector a, the next three to b, and TextBox12 to 14 take c.
        ' Fewer values leave the remaining boxes as they were.
        Dim names = {"TextBox1", "TextBox2", "TextBox3", "TextBox4", "TextBox5", "TextBox6", "TextBox12", "TextBox13", "TextBox14"}
        For i = 0 To values.Length - 1
            form.Controls(names(i)).Text = values(i)
        Next
    End Sub

    Private Function Click(tile As String, result As String) As String
        DirectCast(form.Controls(tile), Button).PerformClick()
        Return form.Controls(result).Text
    End Function

    <Fact>
    Public Sub SumAndDifference()
        Enter("1", "2", "3", "4", "5", "6")
        Assert.Equal("5i + 7j + 9k", Click("MetroTile1", "TextBox7"))
        ' Subtracting (4, 5, 6) from (1, 2, 3) gives -3 in every part, and negative parts are
        ' joined with a minus sign.
        Assert.Equal("-3i - 3j - 3k", Click("MetroTile2", "TextBox8"))
    End Sub

    <Fact>
    Public Sub DotAndCrossProduct()
        Enter("1", "2", "3", "4", "5", "6")
        Assert.Equal("32", Click("MetroTile3", "TextBox9"))
        ' The dot product is 4 + 10 + 18 = 32, and the cross product is (2·6 - 3·5, 3·4 - 1·6, 1·5
        ' - 2·4).
        Assert.Equal("-3i + 6j - 3k", Click("MetroTile4", "TextBox10"))
    End Sub

    <Fact>
    Public Sub ScalarTripleProduct()
        Enter("1", "0", "0", "0", "1", "0", "0", "0", "1")
        ' i · (j × k) = 1.
        Assert.Equal("1", Click("MetroTile5", "TextBox11"))
    End Sub

    <Fact>
    Public Sub VectorTripleProduct()
        Enter("1", "0", "0", "1", "0", "0", "0", "1", "0")
        ' i × (i × j) = i × k = -j. This tile puts its j and k parts in parentheses, unlike the
        ' sum tiles.
        Assert.Equal("0i + (-1)j + (0)k", Click("MetroTile6", "TextBox15"))
        Enter("1", "2", "3", "4", "5", "6", "7", "8", "9")
        ' a × (b × c) = b(a·c) - c(a·b) = 50(4, 5, 6) - 32(7, 8, 9) = (-24, -6, 12).
        Assert.Equal("-24i + (-6)j + (12)k", Click("MetroTile6", "TextBox15"))
    End Sub

    <Fact>
    Public Sub OnlyAPartAboveZeroGetsAPlus()
        Enter("1", "0", "-2.5", "1", "0", "0")
        ' The sum is (2, 0, -2.5). A zero part is written with a minus sign.
        Assert.Equal("2i - 0j - 2.5k", Click("MetroTile1", "TextBox7"))
    End Sub

    <Fact>
    Public Sub NonNumericInputShowsTheMessageAndKeepsTheResult()
        Enter("1", "2", "3", "4", "5", "6")
        Click("MetroTile1", "TextBox7")
        ' Only TextBox1 changes, and the other boxes keep their numbers.
        Enter("x")
        Dim shown = Modal.Answer(Sub() Click("MetroTile1", "TextBox7"))
        Assert.Equal("Galtaro Calculations: Invalid input.", Modal.Message(shown))
        ' After the message, the earlier result stays in TextBox7.
        Assert.Equal("5i + 7j + 9k", form.Controls("TextBox7").Text)
    End Sub
End Class
