Imports System.IO

''' <summary>
''' Main form. It collects connection type, addressing and USB folder, builds ixrouter.conf and
''' copies it to that folder.
''' </summary>
Public Class frHome


    Private Sub frHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This blocks the UI thread for 2000 ms before the form is first shown.
        System.Threading.Thread.Sleep(2000)

        Me.Text = String.Format("QuanoVex  {0}", My.Application.Info.Version.ToString)

        ' The option boxes stay hidden until a connection type is picked. The CheckedChanged
        ' handlers reveal them.
        GroupBoxWiFi.Visible = False
        GroupBoxDHCP.Visible = False
        GroupBoxIP.Visible = False

    End Sub
    'GENERATE CONFIG FILE
    Private Sub FileCfgIXrouter()

        Dim SourceFile As New List(Of String) From {
           "# Router configuration"
        }
        ' Struttura file Config    
        Dim Line1 As New List(Of String)
        Line1.Add("ixrouter.lan.dhcp_static_mapping =")
        Line1.Add("ixrouter.lan.forward_lan_wan_private = False")
        Line1.Add("ixrouter.lan.forward_lan_wan_public = True")
        Line1.Add("ixrouter.lan.forwarded_port = vpn,2000,192.168.30.182,5900")
        Line1.Add("ixrouter.lan.forwarded_port = vpn,2001,192.168.30.31,80")
        Line1.Add("ixrouter.lan.forwarded_port = vpn,2002,192.168.30.30,80")
        Line1.Add("ixrouter.lan.gateway_less_routing = True")
        Line1.Add("ixrouter.lan.ip_address = 192.168.30.184")
        Line1.Add("ixrouter.lan.ip_netmask = 255.255.255.0")
        Line1.Add("ixrouter.lan.udp_broadcast_relay_port = 1217")

        Dim line2 As New List(Of String)
        line2.Add("ixrouter.lan.wlan_channel = 11")
        line2.Add("ixrouter.lan.wlan_enable = False")
        line2.Add("ixrouter.lan.wlan_key = YOUR-WLAN-KEY")
        line2.Add("ixrouter.lan.wlan_ssid = CalraraIOTAP")

        Dim line3 As New List(Of String)
        line3.Add("ixrouter.vpn.nat =")
        line3.Add("ixrouter.vpn.source_nat = True")

        Dim line4 As New List(Of String)
        line4.Add("ixrouter.wan0.3g_apn=")
        line4.Add("ixrouter.wan0.3g_mtu=1200")
        line4.Add("ixrouter.wan0.3g_pincode=")
        line4.Add("ixrouter.wan0.3g_track_interval=5")
        line4.Add("ixrouter.wan0.3g_track_ip=8.8.8.8")
        line4.Add("ixrouter.wan0.3g_track_ip=8.8.4.4")
        line4.Add("ixrouter.wan0.3g_track_ip=208.67.222.222")
        line4.Add("ixrouter.wan0.3g_track_ip=208.67.220.220")
        line4.Add("ixrouter.wan0.3g_username=")

        Dim line5 As New List(Of String)
        line5.Add("ixrouter.wan.digital_input_mode =")
        Dim line6 As New List(Of String)
        line6.Add("ixrouter.wan.dns_rebind_protection = False")

        Dim line7 As New List(Of String)
        line7.Add("ixrouter.wan.http_proxy_address =")
        line7.Add("ixrouter.wan.http_proxy_authentication =")
        line7.Add("ixrouter.wan.http_proxy_is_socks5 =")
        line7.Add("ixrouter.wan.http_proxy_port =")
        line7.Add("ixrouter.wan.http_proxy_username =")

        'IP address TEXT BOX
        Dim Line8 As New List(Of String)
        Line8.Add("ixrouter.wan.dns_server = " & IPv4AddressTextBoxDNS.Text)
        Line8.Add("ixrouter.wan.ip_address = " & IPv4AddressTextBoxIP.Text)
        Line8.Add("ixrouter.wan.ip_gateway = " & IPv4AddressTextBoxGw.Text)
        Line8.Add("ixrouter.wan.ip_netmask = " & IPv4AddressTextBoxMask.Text)
        Line8.Add("ixrouter.wan.multiwan_policy = wifi_eth_cell")
        Line8.Add("ixrouter.wan.nat =")
        Line8.Add("ixrouter.wan.wan_track_interval = 5")
        Line8.Add("ixrouter.wan.wan_track_ip = 8.8.8.8")
        Line8.Add("ixrouter.wan.wan_track_ip = 8.8.4.4")
        Line8.Add("ixrouter.wan.wan_track_ip = 208.67.222.222")
        Line8.Add("ixrouter.wan.wan_track_ip = 208.67.220.220")

        ' Line 9 PINT USE_DHCP
        Dim Line9 As New List(Of String)
        ' Lowercasing gives "true" or "false", the same form as the literal "true" in Line17 and
        ' line21. In the static branch the DHCP button is unchecked, so this writes false.
        Line9.Add("ixrouter.wan.ip_use_dhcp = " & Str(RadioButtonDHCP.Checked).ToLower)

        ' WLAN_DNS_Server
        Dim line10 As New List(Of String)
        ' The Wi-Fi static case reuses the same four address boxes as the wired Line8, under wlan_
        ' keys.
        line10.Add("ixrouter.wan.wlan_dns_server = " & IPv4AddressTextBoxDNS.Text)
        line10.Add("ixrouter.wan.wlan_ip_address = " & IPv4AddressTextBoxIP.Text)
        line10.Add("ixrouter.wan.wlan_ip_gateway = " & IPv4AddressTextBoxGw.Text)
        line10.Add("ixrouter.wan.wlan_ip_netmask = " & IPv4AddressTextBoxMask.Text)
        line10.Add("ixrouter.wan.wlan_nat =")
        line10.Add("ixrouter.wan.wlan_track_interval = 5")
        line10.Add("ixrouter.wan.wlan_track_ip = 8.8.8.8")
        line10.Add("ixrouter.wan.wlan_track_ip = 8.8.4.4")
        line10.Add("ixrouter.wan.wlan_track_ip = 208.67.222.222")
        line10.Add("ixrouter.wan.wlan_track_ip = 208.67.220.220")

        ' _ ID WiFI Default
        Dim line11 As New List(Of String)
        ' Only the SSID is trimmed. The key is written exactly as typed.
        line11.Add("ixrouter.wan.wlan_ssid = " & TextBox_SSID.Text.Trim)
        line11.Add("ixrouter.wan.wlan_key = " & TextBox_passID.Text)

        ' WLAN_IP_USE_DHCP
        Dim line12 As New List(Of String)
        ' Same lowercase true/false rule as Line9, but for the wlan_ key.
        line12.Add("ixrouter.wan.wlan_ip_use_dhcp = " & Str(RadioButtonDHCP.Checked).ToLower)

        'IXAPI_ACCOUNT_ID Permanenti
        Dim line13 As New List(Of String)
        line13.Add("ixrouter.wan.ixapi_account_id = YOUR-IXAPI-ACCOUNT-ID")

        '_____________________________________________________________________________________

        'IP address TEXT BOX Disattivi
        Dim Line17 As New List(Of String)
        Line17.Add("ixrouter.wan.dns_server = ")
        Line17.Add("ixrouter.wan.ip_address = ")
        Line17.Add("ixrouter.wan.ip_gateway = ")
        Line17.Add("ixrouter.wan.ip_netmask = ")
        Line17.Add("ixrouter.wan.ip_use_dhcp = true")

        ' WLAN Disattivata
        Dim line21 As New List(Of String)
        line21.Add("ixrouter.wan.wlan_ssid = ")
        line21.Add("ixrouter.wan.wlan_key = ")
        line21.Add("ixrouter.wan.wlan_dns_server = ")
        line21.Add("ixrouter.wan.wlan_ip_address = ")
        line21.Add("ixrouter.wan.wlan_ip_gateway = ")
        line21.Add("ixrouter.wan.wlan_ip_netmask = ")
        line21.Add("ixrouter.wan.wlan_ip_use_dhcp = true")

        'PARTE CABLATA 
        If RadioButtonWired.Checked = True Then

            If RadioButtonDHCP.Checked = True Then
                ' Wired output: line21 blanks every wlan_ key and sets wlan_ip_use_dhcp to true.
                ' In the DHCP case the wired address keys are left out entirely rather than
                ' written blank.
                SourceFile.AddRange(line5)
                SourceFile.AddRange(Line9) 'Line9 DHCP
                SourceFile.AddRange(line21) 'Line21 wans wlan  Disattivata
            Else

                SourceFile.AddRange(line5)
                SourceFile.AddRange(Line8)
                SourceFile.AddRange(Line9) 'Line9 DHCP
                SourceFile.AddRange(line21) 'Line21 wans wlan  Disattivata 
            End If

            'PARTE WIFI
        Else
            'PARTE GENERALE
            SourceFile.AddRange(line11)     'Line11 ID e password wifi

            ' Wi-Fi output always starts with the SSID and key lines. Line17 then blanks the wired
            ' keys, so only the wlan_ set carries addresses.
            If RadioButtonDHCP.Checked = True Then
                SourceFile.AddRange(line5)      'line5 parte generale
                SourceFile.AddRange(line12)     'Line12 usedhcp
                SourceFile.AddRange(Line17)     'Line17 disattivazione wan cablata

            Else
                SourceFile.AddRange(line5)       'line5 parte generale
                SourceFile.AddRange(line10)      'line10 caso statico wlan_dns_server
                SourceFile.AddRange(line12)      'Line12 usedhcp
                SourceFile.AddRange(Line17)      'Line17 disattivazione wan cablata

            End If

        End If
        '______________________________________________________________________________________________

        SourceFile.AddRange(line13)


        ' Dichiaro una variable per il file Txt in modo da associarlo dopo alla funzione
        Dim FileCfg As String

        FileCfg = My.Application.Info.DirectoryPath & "\ixrouter.conf"
        ' CreateTextFile and MakeUSB show their own error and return False: nothing is copied when
        ' writing failed, and a failed copy is not reported as generated.
        If Not CreateTextFile(SourceFile, FileCfg) Then Exit Sub

        If MakeUSB(LabelPathUSB.Text, FileCfg) Then MsgBox("File Generated", MsgBoxStyle.Information, "Info")

        'cancellare file conf dopo copia su USB
        File.Delete(FileCfg)

    End Sub
    'Crea il file di testo con le righe della lista
    Public Function CreateTextFile(strings As List(Of String), filePath As String) As Boolean
        ' Create (and immediately set for disposal) a StreamWriter
        Try
            ' This StreamWriter constructor overwrites any existing file and writes UTF-8 without
            ' a BOM. Each WriteLine ends with CR/LF.
            Using sw As StreamWriter = New StreamWriter(filePath)
                ' Cycle all strings in the list
                For Each line As String In strings
                    ' For each string write a line (with CR/LF) in the file
                    ' No need to call Close(), StreamWriter disposal will take care of it
                    ' thanks to the Using statement
                    sw.WriteLine(line)
                Next
            End Using
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

    '_______________________________________________________________________________________
    Private Function MakeUSB(ByVal percorsoCartellaUSB As String, ByVal percorsofileixrouter As String) As Boolean
        Try
            If Directory.GetFiles(percorsoCartellaUSB).Length = 0 Then
                ' Overwrite is True, so an existing ixrouter.conf on the drive is replaced.
                ' If the selected folder no longer exists (the drive was removed), or the drive is
                ' read-only or full, the error is shown and False returned.
                File.Copy(percorsofileixrouter, Path.Combine(percorsoCartellaUSB, "ixrouter.conf"), True)
            Else
                File.Copy(percorsofileixrouter, Path.Combine(percorsoCartellaUSB, "ixrouter.conf"), True)
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
    Private Sub ButtonSearchWifi_Click(sender As Object, e As EventArgs) Handles ButtonSearchWifi.Click

        DialogWiFi.ShowDialog()
    End Sub

    Private Sub ButtonSelectUSB_Click(sender As Object, e As EventArgs) Handles ButtonSelectUSB.Click
        ' Create object "select Directory"
        Dim dlg As New FolderBrowserDialog() With {
            .Description = "Select storage or folder"
        }

        ' If the user has selected the root folder
        If dlg.ShowDialog() = DialogResult.OK Then
            ' Show the selected folder
            LabelPathUSB.Text = dlg.SelectedPath
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        frAboutBox.Show()
    End Sub

    Private Sub RadioButtonWired_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonWired.CheckedChanged

        If RadioButtonWired.Checked = True Then
            GroupBoxWiFi.Visible = False
            GroupBoxDHCP.Visible = True
            ' With the Wi-Fi box hidden, the DHCP box moves up to y=19. The IP box sits just under
            ' it: 19 + 79 (DHCP height) + 2 = 100.
            GroupBoxDHCP.Location = New Point(21, 19)
            GroupBoxIP.Location = New Point(21, 100)

        End If
    End Sub

    Private Sub RadioButtonWiFi_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonWiFi.CheckedChanged

        If RadioButtonWiFi.Checked = True Then
            GroupBoxWiFi.Visible = True
            GroupBoxDHCP.Visible = True
            ' The Wi-Fi box takes y=19..88, so DHCP goes to 94 and IP to 94 + 79 + 6 = 179. These
            ' are the designer positions.
            GroupBoxDHCP.Location = New Point(21, 94)
            GroupBoxIP.Location = New Point(21, 179)
        End If
    End Sub

    Private Sub RadioButtonSTATIC_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonSTATIC.CheckedChanged
        ' The IP box is shown only for static addressing. Its values are read only in the static
        ' branches.
        GroupBoxIP.Visible = True
    End Sub

    Private Sub RadioButtonDHCP_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDHCP.CheckedChanged
        GroupBoxIP.Visible = False
    End Sub

    Private Sub ButtonGenerateFile_Click(sender As Object, e As EventArgs) Handles ButtonGenerateFile.Click

        ' Warning PathUSB Empty  
        If LabelPathUSB.Text = "" Then
            MsgBox("Select USB Path", MsgBoxStyle.Critical, "Warning")
            Exit Sub
        End If

        ' Warning SSID empty  if WiFi Checked
        If RadioButtonWiFi.Checked And TextBox_SSID.Text = "" Then
            MsgBox("SSID empty", MsgBoxStyle.Critical, "Warning")
            Exit Sub
        End If

        ' Warning choice DHCP or Static false both
        If RadioButtonDHCP.Checked = False And RadioButtonSTATIC.Checked = False Then
            MsgBox("Please select Static IP address or DHCP", MsgBoxStyle.Critical, "Warning")
            Exit Sub
        End If
        'Execute Generate
        FileCfgIXrouter()
    End Sub

End Class
