''' <summary>
''' Lets the user into Form1 only after a serial and domain check. On load, a license.txt in the
''' current directory is decoded and compared with USERDNSDOMAIN from the current user's Volatile
''' Environment registry key, and a match opens Form1. Otherwise OK_Click decodes the typed serial
''' the same way and compares it with the typed domain. On a match, nxt saves the raw serial to
''' license.txt so later loads pass.
''' </summary>
Public Class verify

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        ' A fixed serial and domain pair opens Form1 without decoding or writing license.txt.
        If serial.Text = "11111demo2222" Then
            If domain.Text = "1111user2222" Then
                MsgBox("hello this is a trial edition of this program")

                Form1.Show()
                Me.Close()
                Exit Sub
            End If
        End If
        Dim esdomain As String = serial.Text
        Dim domainvar As String = domain.Text

        ' Each token becomes a dot or capital vowel, then the marker text is stripped, e.g.
        ' "c|?c?|rp|?0?|webhel0.1lan" becomes "cOrp.lan".
        esdomain = esdomain.Replace("|?0?|", ".")
        esdomain = esdomain.Replace("|?d?|", "A")
        esdomain = esdomain.Replace("|?g?|", "E")
        esdomain = esdomain.Replace("|?h?|", "I")
        esdomain = esdomain.Replace("|?c?|", "O")
        esdomain = esdomain.Replace("|?r?|", "U")
        esdomain = esdomain.Replace("webhel0.1", "")
        If esdomain = domainvar Then
            nxt()
        Else
            MsgBox("wrong serial or domain")
        End If

    End Sub

    Private Sub nxt()
        Dim fileexists As Boolean = My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\license.txt")
        ' Deleting first matters because WriteAllText appends, so the file ends up holding only
        ' this serial.
        If fileexists Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory & "\license.txt", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)

        Dim es As String = serial.Text
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory & "\license.txt", es, True)

        Form1.Show()
        Me.Close()
    End Sub


    Private Sub verify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim fileexists As Boolean = My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\license.txt")

        If fileexists = True Then
            Dim thedomain As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Volatile Environment", "USERDNSDOMAIN", "")
            Dim enc As String = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.CurrentDirectory & "\license.txt")
            enc = enc.Replace("|?0?|", ".")
            enc = enc.Replace("|?d?|", "A")
            enc = enc.Replace("|?g?|", "E")
            enc = enc.Replace("|?h?|", "I")
            enc = enc.Replace("|?c?|", "O")
            enc = enc.Replace("|?r?|", "U")
            enc = enc.Replace("webhel0.1", "")
            ' Execution continues past Close, so the label below is still set.
            If thedomain = enc Then
                Form1.Show()
                Me.Close()
            End If
        End If
        ' Shows the domain a stored license is compared with; GetValue returns an empty string
        ' when the value name is missing.
        Dim thedomain2 As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Volatile Environment", "USERDNSDOMAIN", "")
        Label2.Text = thedomain2
    End Sub
End Class
