''' <summary>
''' Exercises frHome through Ui: the start-up title and hidden option boxes, the radio buttons that
''' show and place the group boxes, the USB folder picker, and Generate, which must write
''' ixrouter.conf into the chosen USB folder. Generate is run for the four Wi-Fi/wired and
''' DHCP/static combinations, for missing answers and for failing writes. Each case is judged by the
''' message-box captions that appear. WorkingCopy is the ixrouter.conf beside the program's
''' assembly, which no case may leave behind.
''' </summary>
Public Class FrHomeTests

    ''' <summary>
    ''' Sits in the assembly's folder, not the USB folder; one case blocks it by making a directory
    ''' of this name.
    ''' </summary>
    Private Shared ReadOnly WorkingCopy As String =
        Path.Combine(Path.GetDirectoryName(GetType(QuanoVex.frHome).Assembly.Location), "ixrouter.conf")

    <Fact>
    Public Sub StartOpensFrHomeTitledWithTheVersionAndTheOptionBoxesHidden()
        ' Clearing the default instance makes the next access create a fresh frHome instead of
        ' reusing one an earlier test left open.
        QuanoVex.My.MyProject.Forms.frHome = Nothing
        Dim title As String = Nothing, wifiShown, ipShown As Boolean
        ' Main runs until its form closes, so the form is read and closed inside the reply, which
        ' runs from Answer's timer.
        Answer(Sub() QuanoVex.My.MyApplication.Main({}),
               Sub(opened)
                   Dim home = DirectCast(opened, QuanoVex.frHome)
                   title = home.Text
                   wifiShown = home.GroupBoxWiFi.Visible
                   ipShown = home.GroupBoxIP.Visible
                   home.Close()
               End Sub)

        ' Two spaces separate the product name from the assembly version.
        Assert.Equal("QuanoVex  " & GetType(QuanoVex.frHome).Assembly.GetName().Version.ToString, title)
        Assert.False(wifiShown)
        Assert.False(ipShown)
    End Sub

    <Fact>
    Public Sub ConnectionTypeAndAddressingShowTheirBoxes()
        Dim home = Ui.Home()

        home.RadioButtonWired.Checked = True
        Assert.False(home.GroupBoxWiFi.Visible)
        Assert.True(home.GroupBoxDHCP.Visible)
        ' With no Wi-Fi box shown, the DHCP box sits at y 19; with Wi-Fi it moves down to y 94,
        ' and the IP box goes to y 179.
        Assert.Equal(New Point(21, 19), home.GroupBoxDHCP.Location)

        home.RadioButtonWiFi.Checked = True
        Assert.True(home.GroupBoxWiFi.Visible)
        Assert.True(home.GroupBoxDHCP.Visible)
        Assert.Equal(New Point(21, 94), home.GroupBoxDHCP.Location)
        Assert.Equal(New Point(21, 179), home.GroupBoxIP.Location)

        home.RadioButtonSTATIC.Checked = True
        Assert.True(home.GroupBoxIP.Visible)
        home.RadioButtonDHCP.Checked = True
        ' Switching back to DHCP must hide the static IP box again.
        Assert.False(home.GroupBoxIP.Visible)
    End Sub

    <Fact>
    Public Sub SelectUsbPutsTheChosenFolderIntoThePathLabel()
        Dim home = Ui.Home()
        home.LabelPathUSB.Text = ""

        Answer(Sub() home.ButtonSelectUSB.PerformClick(),
               Sub(dialog)
                   Dim tree = dialog.Controls.OfType(Of TreeView).Single()
                   ' Picks "Personal" under the dialog's first root node; the expected path is the
                   ' Personal special folder.
                   tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(node) node.Text = "Personal")
                   dialog.Controls.OfType(Of Button).First(Function(button) button.Text = "OK").PerformClick()
               End Sub)

        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Personal), home.LabelPathUSB.Text)
    End Sub

    <Theory>
    <InlineData(False, True, "ixrouter.wan.ip_use_dhcp = true|ixrouter.wan.wlan_ssid = |ixrouter.wan.wlan_ip_use_dhcp = true", "ixrouter.wan.ip_address = 10.0.0.2")>
    <InlineData(False, False, "ixrouter.wan.ip_address = 10.0.0.2|ixrouter.wan.ip_netmask = 255.255.255.0|ixrouter.wan.ip_gateway = 10.0.0.1|ixrouter.wan.dns_server = 10.0.0.53|ixrouter.wan.ip_use_dhcp = false|ixrouter.wan.wlan_ip_use_dhcp = true", "ixrouter.wan.wlan_ssid = Lab-AP")>
    <InlineData(True, True, "ixrouter.wan.wlan_ssid = Lab-AP|ixrouter.wan.wlan_key = secret|ixrouter.wan.wlan_ip_use_dhcp = true|ixrouter.wan.ip_address = |ixrouter.wan.ip_use_dhcp = true", "ixrouter.wan.wlan_ip_address = 10.0.0.2")>
    <InlineData(True, False, "ixrouter.wan.wlan_ssid = Lab-AP|ixrouter.wan.wlan_ip_address = 10.0.0.2|ixrouter.wan.wlan_ip_netmask = 255.255.255.0|ixrouter.wan.wlan_ip_gateway = 10.0.0.1|ixrouter.wan.wlan_dns_server = 10.0.0.53|ixrouter.wan.wlan_ip_use_dhcp = false|ixrouter.wan.ip_address = |ixrouter.wan.ip_use_dhcp = true", "ixrouter.wan.ip_address = 10.0.0.2")>
    Public Sub GenerateWritesIxrouterConfIntoTheUsbFolder(wifi As Boolean, dhcp As Boolean, expected As String, absent As String)
        Dim home = Ui.Home()
        Dim usb = NewFolder()
        home.LabelPathUSB.Text = usb
        If wifi Then home.RadioButtonWiFi.Checked = True Else home.RadioButtonWired.Checked = True
        If dhcp Then home.RadioButtonDHCP.Checked = True Else home.RadioButtonSTATIC.Checked = True
        ' The padded SSID is expected as "wlan_ssid = Lab-AP", so the file must hold it trimmed.
        home.TextBox_SSID.Text = "  Lab-AP "
        home.TextBox_passID.Text = "secret"
        home.IPv4AddressTextBoxIP.Text = "10.0.0.2"
        home.IPv4AddressTextBoxMask.Text = "255.255.255.0"
        home.IPv4AddressTextBoxGw.Text = "10.0.0.1"
        home.IPv4AddressTextBoxDNS.Text = "10.0.0.53"

        ' A success shows exactly one message, captioned "Info", and no warning.
        Dim captions = Answer(Sub() home.ButtonGenerateFile.PerformClick(), CloseIt())

        Assert.Equal({"Info"}, captions)
        Dim lines = File.ReadAllLines(Path.Combine(usb, "ixrouter.conf"))
        For Each line In expected.Split("|"c)
            Assert.Contains(line, lines)
        Next
        Assert.DoesNotContain(absent, lines)
        ' The account-id placeholder must be the file's final line.
        Assert.Equal("ixrouter.wan.ixapi_account_id = YOUR-IXAPI-ACCOUNT-ID", lines.Last())
        Assert.False(File.Exists(WorkingCopy))
    End Sub

    <Fact>
    Public Sub GenerateWarnsAndWritesNothingWhenAnAnswerIsMissing()
        Dim home = Ui.Home()
        Dim usb = NewFolder()
        home.RadioButtonWired.Checked = True
        home.RadioButtonDHCP.Checked = True

        ' No USB path.
        home.LabelPathUSB.Text = ""
        Assert.Equal({"Warning"}, Answer(Sub() home.ButtonGenerateFile.PerformClick(), CloseIt()))

        ' Wi-Fi with an empty SSID.
        home.LabelPathUSB.Text = usb
        home.RadioButtonWiFi.Checked = True
        home.TextBox_SSID.Text = ""
        ' Each rejected run yields a single "Warning" and no further message.
        Assert.Equal({"Warning"}, Answer(Sub() home.ButtonGenerateFile.PerformClick(), CloseIt()))

        ' Neither DHCP nor Static.
        home.RadioButtonWired.Checked = True
        home.RadioButtonDHCP.Checked = False
        home.RadioButtonSTATIC.Checked = False
        Assert.Equal({"Warning"}, Answer(Sub() home.ButtonGenerateFile.PerformClick(), CloseIt()))

        ' None of the three rejected runs may write a file into the folder.
        Assert.Empty(Directory.GetFiles(usb))
    End Sub

    <Fact>
    Public Sub GenerateShowsTheErrorAndReportsNothingWhenWritingOrCopyingFails()
        Dim home = Ui.Home()
        home.RadioButtonWired.Checked = True
        home.RadioButtonDHCP.Checked = True

        ' The USB folder was removed after it was selected.
        Dim usb = NewFolder()
        home.LabelPathUSB.Text = usb
        ' Deleting the selected folder makes the write fail; the expected caption is "QuanoVex",
        ' the error box, not "Info".
        Directory.Delete(usb)
        Assert.Equal({"QuanoVex"}, Answer(Sub() home.ButtonGenerateFile.PerformClick(), CloseIt()))
        Assert.False(File.Exists(WorkingCopy))

        ' The working copy beside the program cannot be written.
        usb = NewFolder()
        home.LabelPathUSB.Text = usb
        ' A directory named ixrouter.conf blocks writing the working copy; Finally removes it so
        ' later tests can write there again.
        Directory.CreateDirectory(WorkingCopy)
        Try
            Assert.Equal({"QuanoVex"}, Answer(Sub() home.ButtonGenerateFile.PerformClick(), CloseIt()))
        Finally
            Directory.Delete(WorkingCopy)
        End Try
        ' When the working copy fails, nothing may reach the USB folder either.
        Assert.Empty(Directory.GetFiles(usb))
    End Sub

    ''' <summary>
    ''' Gives each case its own empty temp folder, so Directory.GetFiles sees only what that run
    ''' wrote.
    ''' </summary>
    Private Shared Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function
End Class
