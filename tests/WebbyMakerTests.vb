Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>001_webbymaker01: the main window, the six part editors and the publish window.</summary>
Public Class WebbyMakerTests
    Inherits FormDriver

    ''' <summary>
    ''' Each call goes through the trial verify, so every test gets a fresh Form1 working in its own
    ''' folder.
    ''' </summary>
    Private Shared Function MainWindow() As Form
        Return OpenMainWindow(New webby_maker_0._1.verify())
    End Function

    ''' <summary>
    ''' The click's message text is dropped; the editor is looked up by form name, so this gives
    ''' Nothing if the button opened no form of that name.
    ''' </summary>
    Private Shared Function OpenEditor(ByVal main As Form, ByVal button As String, ByVal editor As String) As Form
        Click(main, button)
        Return OpenForm(editor)
    End Function

    <Fact>
    Public Sub MainWindowOpensTheEditorsWithTheirTitlesAndClosesThem()
        Dim main = MainWindow()
        ' Each row holds the main window's button, the editor's form name and the title that
        ' editor must show.
        Dim editors = {({"Button1", "top1", "top of page"}), ({"Button3", "lins", "links"}), ({"Button5", "sidlinl", "left side links"}),
                       ({"Button6", "sidlinr", "right side links"}), ({"Button2", "content", "content"}), ({"Button4", "botto", "bottom of page"})}
        For Each editor In editors
            Assert.Equal(editor(2), OpenEditor(main, editor(0), editor(1)).Text)
        Next
        Assert.Equal("publish", OpenEditor(main, "Button7", "publish").Text)
        ' Button8 must close the main window together with every editor it opened.
        Click(main, "Button8")
        For Each editor In editors
            Assert.Null(OpenForm(editor(1)))
        Next
        Assert.Null(OpenForm("Form1"))
    End Sub

    <Theory>
    <InlineData("Button1", "top1")>
    <InlineData("Button3", "lins")>
    <InlineData("Button5", "sidlinl")>
    <InlineData("Button6", "sidlinr")>
    <InlineData("Button2", "content")>
    <InlineData("Button4", "botto")>
    Public Sub EditorAddsTextAndHyperLinksAfterTheOriginalCodeAndAddBeforeStartsOver(ByVal button As String, ByVal editor As String)
        Dim f = OpenEditor(MainWindow(), button, editor)
        Find(f, "add").Text = "home"
        Click(f, "Button1")
        ' With empty original code and no before or after text, adding "home" leaves newcod empty.
        Assert.Equal("", Find(f, "newcod").Text)

        Find(f, "originalco").Text = "<ul>"
        Find(f, "add").Text = ""
        Click(f, "Button1")
        ' An empty add still copies the original code across.
        Assert.Equal("<ul>", Find(f, "newcod").Text)

        Find(f, "add").Text = "home"
        Find(f, "before").Text = "<li>"
        Find(f, "after").Text = "</li>"
        Click(f, "Button1")
        ' The result is the original code, then before, the added text, then after.
        Assert.Equal("<ul><li>home</li>", Find(f, "newcod").Text)

        CType(Find(f, "hy"), RadioButton).Checked = True
        Find(f, "beforeh").Text = "<a href="""
        Find(f, "url").Text = "news.html"
        Find(f, "afterh").Text = """>"
        Find(f, "add").Text = "news"
        Find(f, "after").Text = "</a></li>"
        Click(f, "Button1")
        ' Each add appends to what newcod already holds; with hy checked, beforeh, url and afterh
        ' go between before and the added text, giving <li> + <a href=" + news.html + "> + news +
        ' </a></li>.
        Assert.Equal("<ul><li>home</li><li><a href=""news.html"">news</a></li>", Find(f, "newcod").Text)

        ' Button3 resets newcod to the original code alone, dropping every added item.
        Click(f, "Button3")
        Assert.Equal("<ul>", Find(f, "newcod").Text)
    End Sub

    <Theory>
    <InlineData("Button1", "top1", "top.txt")>
    <InlineData("Button3", "lins", "links.txt")>
    <InlineData("Button5", "sidlinl", "sidelinksl.txt")>
    <InlineData("Button6", "sidlinr", "sidelinksr.txt")>
    <InlineData("Button2", "content", "content.txt")>
    <InlineData("Button4", "botto", "bottom.txt")>
    Public Sub EditorSaveReplacesAnEarlierSave(ByVal button As String, ByVal editor As String, ByVal file As String)
        Dim f = OpenEditor(MainWindow(), button, editor)
        Find(f, "newcod").Text = "<p>first</p>"
        Click(f, "Button2")
        Find(f, "newcod").Text = "<p>second</p>"
        Click(f, "Button2")
        ' Only the second text remains, because the editor removes its file before its appending
        ' write.
        Assert.Equal("<p>second</p>", IO.File.ReadAllText(Path.Combine(Folder, file)))
    End Sub

    <Fact>
    Public Sub PublishMakesThePageFromTheSavedPartsInTheirPlaces()
        Dim main = MainWindow()
        ' Only top, content and right side links are saved, so the other three parts must come out
        ' as empty cells.
        For Each part In {({"Button1", "top1", "TOP"}), ({"Button2", "content", "CONTENT"}), ({"Button6", "sidlinr", "RIGHT"})}
            Dim f = OpenEditor(main, part(0), part(1))
            Find(f, "newcod").Text = part(2)
            Click(f, "Button2")
        Next
        Dim publish = OpenEditor(main, "Button7", "publish")
        Click(publish, "Button1")
        Assert.Equal(Page("TOP", "", "", "CONTENT", "RIGHT", ""), File.ReadAllText(Path.Combine(Folder, "index.html")))

        Dim bottom = OpenEditor(main, "Button4", "botto")
        Find(bottom, "newcod").Text = "BOTTOM"
        Click(bottom, "Button2")
        ' Publishing again from the same window must replace index.html, not append a second page.
        Click(publish, "Button1")
        Assert.Equal(Page("TOP", "", "", "CONTENT", "RIGHT", "BOTTOM"), File.ReadAllText(Path.Combine(Folder, "index.html")))
    End Sub

    ''' <summary>
    ''' The trailing empty entry gives the final vbCrLf that publish writes after &lt;/html&gt;.
    ''' </summary>
    Private Shared Function Page(ByVal top As String, ByVal links As String, ByVal left As String, ByVal content As String, ByVal right As String, ByVal bottom As String) As String
        Return String.Join(vbCrLf, {"<html>", "<body>", "<table>",
            "<tr><td colspan=""3"">" & top & "</td></tr>",
            "<tr><td colspan=""3"">" & links & "</td></tr>",
            "<tr><td>" & left & "</td><td>" & content & "</td><td>" & right & "</td></tr>",
            "<tr><td colspan=""3"">" & bottom & "</td></tr>",
            "</table>", "</body>", "</html>", ""})
    End Function
End Class
