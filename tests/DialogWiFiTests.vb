''' <summary>
''' Drives frHome's Wi-Fi search through Ui.Answer and checks what DialogWiFi lists and what reaches
''' frHome's SSID box. The first test names a file of two networks in WLAN_NETWORKS and expects
''' exactly those names, in order. The second test clears that variable and expects an empty list
''' with an "Info" message. It then points PATH at a folder that doesn't exist and expects a
''' "Warning".
''' </summary>
Public Class DialogWiFiTests

    <Fact>
    Public Sub SearchPutsThePickedNetworkIntoTheSsidBox()
        Dim networks = Path.GetTempFileName()
        File.WriteAllLines(networks, {"Office Net", "Lab-AP"})
        Environment.SetEnvironmentVariable("WLAN_NETWORKS", networks)
        Dim home = Ui.Home()
        home.RadioButtonWiFi.Checked = True
        home.TextBox_SSID.Text = ""
        Dim listed As String() = Nothing

        Answer(Sub() home.ButtonSearchWifi.PerformClick(),
               Sub(opened)
                   Dim dialog = DirectCast(opened, QuanoVex.DialogWiFi)
                   listed = dialog.ListBoxNetworks.Items.Cast(Of String).ToArray()
                   ' Index 1 is "Lab-AP", the second name, so the assertion shows that the picked
                   ' item reaches the box, not merely the first item.
                   dialog.ListBoxNetworks.SelectedIndex = 1
                   dialog.OK_Button.PerformClick()
               End Sub)

        Assert.Equal({"Office Net", "Lab-AP"}, listed)
        Assert.Equal("Lab-AP", home.TextBox_SSID.Text)
    End Sub

    <Fact>
    Public Sub SearchSaysWhenNoNetworkIsFoundOrNetshCannotRun()
        Dim home = Ui.Home()
        home.RadioButtonWiFi.Checked = True
        home.TextBox_SSID.Text = "Kept"
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' One reply serves both runs: the dialog must be empty and is confirmed with OK, while any
        ' other form that opens, such as the message box, is just closed.
        Dim answerAll = Sub(opened As Form)
                            If TypeOf opened Is QuanoVex.DialogWiFi Then
                                Assert.Empty(DirectCast(opened, QuanoVex.DialogWiFi).ListBoxNetworks.Items)
                                DirectCast(opened, QuanoVex.DialogWiFi).OK_Button.PerformClick()
                            Else
                                opened.Close()
                            End If
                        End Sub

        Environment.SetEnvironmentVariable("WLAN_NETWORKS", Nothing)
        Assert.Contains("Info", Answer(Sub() home.ButtonSearchWifi.PerformClick(), answerAll))

        ' With no real folder on PATH, netsh can't be found, so starting it fails inside the
        ' dialog's Try.
        Environment.SetEnvironmentVariable("PATH", "/nonexistent")
        Try
            Assert.Contains("Warning", Answer(Sub() home.ButtonSearchWifi.PerformClick(), answerAll))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        ' OK with nothing selected must leave the earlier SSID untouched.
        Assert.Equal("Kept", home.TextBox_SSID.Text)
    End Sub
End Class
