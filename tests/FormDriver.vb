Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the programs' own forms as a user would: each test works in a folder of its own, where
''' the forms keep their files, starts behind the licence check with the trial serial and domain
''' written in verify.vb, clicks the forms' own buttons and answers their message boxes.
''' </summary>
Public MustInherit Class FormDriver
    Implements IDisposable

    Protected ReadOnly Folder As String

    Protected Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "programtests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub

    Protected Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Protected Shared Function OpenForm(ByVal name As String) As Form
        Return Application.OpenForms(name)
    End Function

    ''' <summary>
    ''' Clicks a button of a shown form while a timer waits for the message box that the click may
    ''' open; it reads the box's text and closes it. Returns Nothing when no box opened.
    ''' </summary>
    Protected Shared Function Click(ByVal f As Form, ByVal button As String) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" Then
                        message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        timer.Stop()
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        CType(Find(f, button), Button).PerformClick()
        timer.Dispose()
        Return message
    End Function

    ''' <summary>Types a serial and a domain into a new verify window and clicks OK.</summary>
    Protected Shared Function Verify(ByVal window As Form, ByVal serial As String, ByVal domain As String) As String
        window.Show()
        Find(window, "serial").Text = serial
        Find(window, "domain").Text = domain
        Return Click(window, "OK")
    End Function

    ''' <summary>Opens the main window the way the program does: through verify, with the trial.</summary>
    Protected Shared Function OpenMainWindow(ByVal window As Form) As Form
        Verify(window, "11111demo2222", "1111user2222")
        Return OpenForm("Form1")
    End Function
End Class
