Imports System.IO
Imports Xunit

''' <summary>The licence window that both programs start with.</summary>
Public Class VerifyTests
    Inherits FormDriver

    ''' <summary>
    ''' Each case runs once per program, with that program's serial prefix; the stored licence names
    ''' another domain, so this checks that such a licence neither lets a wrong entry through nor
    ''' gets overwritten by it.
    ''' </summary>
    <Theory>
    <InlineData(GetType(webby_maker_0._1.verify), "webmak0.1")>
    <InlineData(GetType(website_helper.verify), "webhel0.1")>
    Public Sub AWrongSerialOrDomainOrAnotherDomainsLicenceOpensNoMainWindow(ByVal window As Type, ByVal serialText As String)
        File.WriteAllText(Path.Combine(Folder, "license.txt"), serialText & "other|?0?|com")
        Dim form = CType(Activator.CreateInstance(window), Windows.Forms.Form)
        Assert.Equal("wrong serial or domain", Verify(form, serialText & "one|?0?|com", "two.com"))
        Assert.True(form.Visible)
        Assert.Null(OpenForm("Form1"))
        Assert.Equal(serialText & "other|?0?|com", File.ReadAllText(Path.Combine(Folder, "license.txt")))
    End Sub

    ''' <summary>
    ''' The trial pair is accepted with its greeting box, and no license.txt is written, so a trial
    ''' leaves the folder without a licence.
    ''' </summary>
    <Theory>
    <InlineData(GetType(webby_maker_0._1.verify))>
    <InlineData(GetType(website_helper.verify))>
    Public Sub TheTrialSerialAndDomainOpenTheMainWindowAndCloseVerify(ByVal window As Type)
        Dim form = CType(Activator.CreateInstance(window), Windows.Forms.Form)
        Assert.Equal("hello this is a trial edition of this program", Verify(form, "11111demo2222", "1111user2222"))
        Assert.True(OpenForm("Form1").Visible)
        Assert.True(form.IsDisposed)
        Assert.False(File.Exists(Path.Combine(Folder, "license.txt")))
    End Sub
End Class
