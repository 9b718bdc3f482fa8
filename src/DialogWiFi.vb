''' <summary>
''' Lists the Wi-Fi networks in range, as netsh shows them, and puts the one picked into frHome's
''' SSID box.
''' </summary>
Public Class DialogWiFi

    ''' <summary>
    ''' Clears the list first so names from an earlier load never stay listed alongside the new
    ''' ones.
    ''' </summary>
    Private Sub DialogWiFi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListBoxNetworks.Items.Clear()
        Dim output As String
        Try
            Dim netsh As New Process()
            netsh.StartInfo = New ProcessStartInfo("netsh", "wlan show networks") With {
                .UseShellExecute = False,
                .RedirectStandardOutput = True,
                .CreateNoWindow = True
            }
            netsh.Start()
            ' All output is read before WaitForExit, since waiting first could block while netsh
            ' fills the redirected output pipe.
            output = netsh.StandardOutput.ReadToEnd()
            netsh.WaitForExit()
        Catch ex As Exception
            MsgBox("Cannot search Wi-Fi networks: " & ex.Message, MsgBoxStyle.Critical, "Warning")
            ' Leaving here skips the parsing and the "No Wi-Fi network found" message, so a failed
            ' start shows only the warning.
            Exit Sub
        End Try

        ' Each network stands on a line "SSID n : name".
        For Each line As String In output.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            line = line.Trim
            ' Trimmed "BSSID 1 : ..." lines don't start with "SSID ", so only network names pass.
            ' Example: "SSID 2 : Lab-AP" gives "Lab-AP", and IndexOf takes the first " : ", so a
            ' name that itself holds " : " is kept whole.
            If line.StartsWith("SSID ") AndAlso line.Contains(" : ") Then
                ListBoxNetworks.Items.Add(line.Substring(line.IndexOf(" : ") + 3))
            End If
        Next
        If ListBoxNetworks.Items.Count = 0 Then
            MsgBox("No Wi-Fi network found", MsgBoxStyle.Information, "Info")
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Without a selection the SSID box keeps its text, yet the dialog still closes with OK.
        If ListBoxNetworks.SelectedItem IsNot Nothing Then
            frHome.TextBox_SSID.Text = ListBoxNetworks.SelectedItem.ToString
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
