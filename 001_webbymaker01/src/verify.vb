''' <summary>
''' Keeps Form1 closed until a serial matches the user's DNS domain. On load, a license.txt in the
''' current directory is decoded and compared with USERDNSDOMAIN from the registry; a match opens
''' Form1. Otherwise the user types a serial and a domain, and OK checks them with the same
''' decoding. On success, nxt stores the raw serial for later loads. The decoding appears twice, so
''' both copies must change together.
''' </summary>
Public Class verify


    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click


        ' This fixed trial pair skips decoding and writes no license file, so the prompt returns
        ' on every start.
        If serial.Text = "11111demo2222" Then
            If domain.Text = "1111user2222" Then
                MsgBox("hello this is a trial edition of this program")
                Form1.Show()
                Me.Close()
                Exit Sub

            End If

        End If

        Dim p = serial.Text
        Dim h = domain.Text

        ' The decoding swaps each token for a character and then removes the marker; the compare
        ' after it is exact and case-sensitive.
        p = p.Replace("|?0?|", ".")
        p = p.Replace("|?d?|", "A")

        p = p.Replace("|?g?|", "E")
        p = p.Replace("|?h?|", "I")
        p = p.Replace("|?c?|", "O")
        p = p.Replace("|?r?|", "U")

        p = p.Replace("webmak0.1", "")
        If p = h Then


            nxt()
        Else
            MsgBox("wrong serial or domain")
        End If
    End Sub

    Private Sub nxt()
        Dim fileExists As Boolean
        fileExists = My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\license.txt")
        ' WriteAllText below appends, so the old file is deleted first to keep exactly one serial
        ' in it.
        If fileExists = True Then
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory & "\license.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        End If
        ' The undecoded serial is stored, and verify_Load decodes it again.
        Dim s = serial.Text
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory & "\license.txt", s, True)

        Form1.Show()
        Me.Close()
    End Sub

    Private Sub verify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim fileExists As Boolean
        fileExists = My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\license.txt")
        If fileExists = True Then
            ' A missing value gives the "" default.
            Dim d As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Volatile Environment", "USERDNSDOMAIN", "")

            Dim s = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.CurrentDirectory & "\license.txt")
            s = s.Replace("|?0?|", ".")

            s = s.Replace("|?d?|", "A")
            s = s.Replace("|?g?|", "E")
            s = s.Replace("|?h?|", "I")
            s = s.Replace("|?c?|", "O")
            s = s.Replace("|?r?|", "U")
            s = s.Replace("webmak0.1", "")

            ' On no match, the form stays open for manual entry.
            If d = s Then
                Form1.Show()
                Me.Close()
            End If

        End If
        ' This still runs after Close on a match, because Close does not leave the sub.
        Dim q As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Volatile Environment", "USERDNSDOMAIN", "")
        Label2.Text = q
    End Sub
End Class
