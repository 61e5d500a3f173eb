Imports System.Windows.Forms
Imports Xunit

''' <summary>002_websitehelper: the window that makes META tags.</summary>
Public Class WebsiteHelperTests
    Inherits FormDriver

    ' word1 to word12, then word13 to word24.
    Private Shared ReadOnly Boxes As String() =
        Enumerable.Range(1, 12).Select(Function(i) "tb" & i).Concat(Enumerable.Range(1, 12).Select(Function(i) "tb" & i & "a")).ToArray()

    Private Shared Function MainWindow() As Form
        Return OpenMainWindow(New website_helper.verify())
    End Function

    ' Fills the boxes in order; an empty entry leaves its box empty.
    Private Shared Sub Fill(ByVal main As Form, ByVal name As String, ByVal words As String)
        ' A word list with fewer entries than there are boxes leaves the remaining boxes as they
        ' were.
        Find(main, "tbinput").Text = name
        Dim list = words.Split(","c)
        For i = 0 To list.Length - 1
            Find(main, Boxes(i)).Text = list(i)
        Next
    End Sub

    ''' <summary>
    ''' Keywords are joined with commas up to the first empty box; a gap in the second row stops the
    ''' join there as well, so 14,,16 ends at 14, and no message box appears.
    ''' </summary>
    <Theory>
    <InlineData("a,b,c", "a,b,c")>
    <InlineData("a,,c", "a")>
    <InlineData("1,2,3,4,5,6,7,8,9,10,11,12", "1,2,3,4,5,6,7,8,9,10,11,12")>
    <InlineData("1,2,3,4,5,6,7,8,9,10,11,12,13,14,,16", "1,2,3,4,5,6,7,8,9,10,11,12,13,14")>
    <InlineData("1,2,3,4,5,6,7,8,9,10,11,12,13,14,15,16,17,18,19,20,21,22,23,24", "1,2,3,4,5,6,7,8,9,10,11,12,13,14,15,16,17,18,19,20,21,22,23,24")>
    Public Sub MakeMetaTagJoinsTheKeywordsUpToTheFirstEmptyBox(ByVal words As String, ByVal content As String)
        Dim main = MainWindow()
        Fill(main, "keywords", words)
        Assert.Null(Click(main, "Button1"))
        Assert.Equal("<META name=""keywords"" content=""" & content & """>", Find(main, "tboutput").Text)
    End Sub

    <Fact>
    Public Sub MakeMetaTagAsksForANameAndAFirstKeyword()
        Dim main = MainWindow()
        Fill(main, "", "a")
        ' The name is checked before the keywords, and a blank first box is refused even when a
        ' later box is filled; neither refusal writes any output.
        Assert.Equal("you must type in the meta tag name", Click(main, "Button1"))
        Fill(main, "keywords", ",b")
        Assert.Equal("must at lest type one keyword in", Click(main, "Button1"))
        Assert.Equal("", Find(main, "tboutput").Text)
    End Sub

    <Fact>
    Public Sub ClearFormsEmptiesEveryBoxAndTheOutputStaysReadOnly()
        Dim main = MainWindow()
        ' Each of the 24 boxes is filled with its own name and Button1 fills the output, so
        ' Button2 has real text to clear from every box.
        Fill(main, "keywords", String.Join(",", Boxes))
        Click(main, "Button1")
        Click(main, "Button2")
        For Each box In Boxes.Concat({"tbinput", "tboutput"})
            Assert.Equal("", Find(main, box).Text)
        Next
        ' Clearing must not leave the output box editable.
        Assert.True(CType(Find(main, "tboutput"), TextBox).ReadOnly)
    End Sub
End Class
