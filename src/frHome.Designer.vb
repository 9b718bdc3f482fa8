<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frHome
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frHome))
        Me.GroupBoxSelect = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButtonWiFi = New System.Windows.Forms.RadioButton()
        Me.RadioButtonWired = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxWiFi = New System.Windows.Forms.GroupBox()
        Me.ButtonSearchWifi = New System.Windows.Forms.Button()
        Me.TextBox_passID = New System.Windows.Forms.TextBox()
        Me.TextBox_SSID = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBoxDHCP = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButtonSTATIC = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDHCP = New System.Windows.Forms.RadioButton()
        Me.GroupBoxIP = New System.Windows.Forms.GroupBox()
        Me.IPv4AddressTextBoxDNS2 = New IPv4Address.IPv4AddressTextBox()
        Me.IPv4AddressTextBoxDNS = New IPv4Address.IPv4AddressTextBox()
        Me.IPv4AddressTextBoxGw = New IPv4Address.IPv4AddressTextBox()
        Me.IPv4AddressTextBoxMask = New IPv4Address.IPv4AddressTextBox()
        Me.IPv4AddressTextBoxIP = New IPv4Address.IPv4AddressTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonSelectUSB = New System.Windows.Forms.Button()
        Me.ButtonGenerateFile = New System.Windows.Forms.Button()
        Me.LabelPathUSB = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBoxSelect.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxWiFi.SuspendLayout()
        Me.GroupBoxDHCP.SuspendLayout()
        Me.GroupBoxIP.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxSelect
        '
        Me.GroupBoxSelect.Controls.Add(Me.Label1)
        Me.GroupBoxSelect.Controls.Add(Me.RadioButtonWiFi)
        Me.GroupBoxSelect.Controls.Add(Me.RadioButtonWired)
        Me.GroupBoxSelect.Location = New System.Drawing.Point(12, 27)
        Me.GroupBoxSelect.Name = "GroupBoxSelect"
        Me.GroupBoxSelect.Size = New System.Drawing.Size(437, 67)
        Me.GroupBoxSelect.TabIndex = 3
        Me.GroupBoxSelect.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(329, 17)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Choose the connection type:"
        '
        'RadioButtonWiFi
        '
        Me.RadioButtonWiFi.AutoSize = True
        Me.RadioButtonWiFi.Location = New System.Drawing.Point(218, 38)
        Me.RadioButtonWiFi.Name = "RadioButtonWiFi"
        Me.RadioButtonWiFi.Size = New System.Drawing.Size(105, 17)
        Me.RadioButtonWiFi.TabIndex = 1
        Me.RadioButtonWiFi.TabStop = True
        Me.RadioButtonWiFi.Text = "Wi-Fi connection"
        Me.RadioButtonWiFi.UseVisualStyleBackColor = True
        '
        'RadioButtonWired
        '
        Me.RadioButtonWired.AutoSize = True
        Me.RadioButtonWired.Location = New System.Drawing.Point(100, 38)
        Me.RadioButtonWired.Name = "RadioButtonWired"
        Me.RadioButtonWired.Size = New System.Drawing.Size(96, 17)
        Me.RadioButtonWired.TabIndex = 0
        Me.RadioButtonWired.TabStop = True
        Me.RadioButtonWired.Text = "Wired Ethernet"
        Me.RadioButtonWired.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBoxWiFi)
        Me.GroupBox2.Controls.Add(Me.GroupBoxDHCP)
        Me.GroupBox2.Controls.Add(Me.GroupBoxIP)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(437, 408)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'GroupBoxWiFi
        '
        Me.GroupBoxWiFi.Controls.Add(Me.ButtonSearchWifi)
        Me.GroupBoxWiFi.Controls.Add(Me.TextBox_passID)
        Me.GroupBoxWiFi.Controls.Add(Me.TextBox_SSID)
        Me.GroupBoxWiFi.Controls.Add(Me.Label11)
        Me.GroupBoxWiFi.Controls.Add(Me.Label12)
        Me.GroupBoxWiFi.Location = New System.Drawing.Point(21, 19)
        Me.GroupBoxWiFi.Name = "GroupBoxWiFi"
        Me.GroupBoxWiFi.Size = New System.Drawing.Size(400, 69)
        Me.GroupBoxWiFi.TabIndex = 16
        Me.GroupBoxWiFi.TabStop = False
        '
        'ButtonSearchWifi
        '
        Me.ButtonSearchWifi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSearchWifi.Image = Global.QuanoVex.My.Resources.Resources.search32px
        Me.ButtonSearchWifi.Location = New System.Drawing.Point(335, 12)
        Me.ButtonSearchWifi.Name = "ButtonSearchWifi"
        Me.ButtonSearchWifi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonSearchWifi.Size = New System.Drawing.Size(56, 47)
        Me.ButtonSearchWifi.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ButtonSearchWifi, "Search")
        Me.ButtonSearchWifi.UseVisualStyleBackColor = True
        '
        'TextBox_passID
        '
        Me.TextBox_passID.Location = New System.Drawing.Point(130, 39)
        Me.TextBox_passID.Name = "TextBox_passID"
        Me.TextBox_passID.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_passID.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.TextBox_passID, "Enter Password for WiFi")
        '
        'TextBox_SSID
        '
        Me.TextBox_SSID.Location = New System.Drawing.Point(130, 13)
        Me.TextBox_SSID.Name = "TextBox_SSID"
        Me.TextBox_SSID.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_SSID.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TextBox_SSID, "Enter SSID name")
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(9, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 20)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Password :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 20)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Network name (SSID) :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxDHCP
        '
        Me.GroupBoxDHCP.Controls.Add(Me.Label3)
        Me.GroupBoxDHCP.Controls.Add(Me.Label4)
        Me.GroupBoxDHCP.Controls.Add(Me.RadioButtonSTATIC)
        Me.GroupBoxDHCP.Controls.Add(Me.RadioButtonDHCP)
        Me.GroupBoxDHCP.Location = New System.Drawing.Point(21, 94)
        Me.GroupBoxDHCP.Name = "GroupBoxDHCP"
        Me.GroupBoxDHCP.Size = New System.Drawing.Size(400, 79)
        Me.GroupBoxDHCP.TabIndex = 15
        Me.GroupBoxDHCP.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(385, 37)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Do we have to set a static IP address or will the IXrouter get an IP address in t" &
    "he company network via DHCP?"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Check what applies: "
        '
        'RadioButtonSTATIC
        '
        Me.RadioButtonSTATIC.AutoSize = True
        Me.RadioButtonSTATIC.Location = New System.Drawing.Point(197, 51)
        Me.RadioButtonSTATIC.Name = "RadioButtonSTATIC"
        Me.RadioButtonSTATIC.Size = New System.Drawing.Size(108, 17)
        Me.RadioButtonSTATIC.TabIndex = 7
        Me.RadioButtonSTATIC.TabStop = True
        Me.RadioButtonSTATIC.Text = " Static IP address"
        Me.RadioButtonSTATIC.UseVisualStyleBackColor = True
        '
        'RadioButtonDHCP
        '
        Me.RadioButtonDHCP.AutoSize = True
        Me.RadioButtonDHCP.Location = New System.Drawing.Point(125, 51)
        Me.RadioButtonDHCP.Name = "RadioButtonDHCP"
        Me.RadioButtonDHCP.Size = New System.Drawing.Size(55, 17)
        Me.RadioButtonDHCP.TabIndex = 6
        Me.RadioButtonDHCP.TabStop = True
        Me.RadioButtonDHCP.Text = "DHCP"
        Me.RadioButtonDHCP.UseVisualStyleBackColor = True
        '
        'GroupBoxIP
        '
        Me.GroupBoxIP.Controls.Add(Me.IPv4AddressTextBoxDNS2)
        Me.GroupBoxIP.Controls.Add(Me.IPv4AddressTextBoxDNS)
        Me.GroupBoxIP.Controls.Add(Me.IPv4AddressTextBoxGw)
        Me.GroupBoxIP.Controls.Add(Me.IPv4AddressTextBoxMask)
        Me.GroupBoxIP.Controls.Add(Me.IPv4AddressTextBoxIP)
        Me.GroupBoxIP.Controls.Add(Me.Label6)
        Me.GroupBoxIP.Controls.Add(Me.Label10)
        Me.GroupBoxIP.Controls.Add(Me.Label9)
        Me.GroupBoxIP.Controls.Add(Me.Label8)
        Me.GroupBoxIP.Controls.Add(Me.Label7)
        Me.GroupBoxIP.Controls.Add(Me.Label5)
        Me.GroupBoxIP.Location = New System.Drawing.Point(21, 179)
        Me.GroupBoxIP.Name = "GroupBoxIP"
        Me.GroupBoxIP.Size = New System.Drawing.Size(400, 220)
        Me.GroupBoxIP.TabIndex = 14
        Me.GroupBoxIP.TabStop = False
        '
        'IPv4AddressTextBoxDNS2
        '
        Me.IPv4AddressTextBoxDNS2.AutoSize = True
        Me.IPv4AddressTextBoxDNS2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.IPv4AddressTextBoxDNS2.BackColor = System.Drawing.SystemColors.Window
        Me.IPv4AddressTextBoxDNS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IPv4AddressTextBoxDNS2.IPAddress = CType(resources.GetObject("IPv4AddressTextBoxDNS2.IPAddress"), System.Net.IPAddress)
        Me.IPv4AddressTextBoxDNS2.Location = New System.Drawing.Point(202, 183)
        Me.IPv4AddressTextBoxDNS2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.IPv4AddressTextBoxDNS2.Name = "IPv4AddressTextBoxDNS2"
        Me.IPv4AddressTextBoxDNS2.Size = New System.Drawing.Size(132, 15)
        Me.IPv4AddressTextBoxDNS2.TabIndex = 5
        '
        'IPv4AddressTextBoxDNS
        '
        Me.IPv4AddressTextBoxDNS.AutoSize = True
        Me.IPv4AddressTextBoxDNS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.IPv4AddressTextBoxDNS.BackColor = System.Drawing.SystemColors.Window
        Me.IPv4AddressTextBoxDNS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IPv4AddressTextBoxDNS.IPAddress = CType(resources.GetObject("IPv4AddressTextBoxDNS.IPAddress"), System.Net.IPAddress)
        Me.IPv4AddressTextBoxDNS.Location = New System.Drawing.Point(202, 148)
        Me.IPv4AddressTextBoxDNS.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.IPv4AddressTextBoxDNS.Name = "IPv4AddressTextBoxDNS"
        Me.IPv4AddressTextBoxDNS.Size = New System.Drawing.Size(132, 15)
        Me.IPv4AddressTextBoxDNS.TabIndex = 4
        '
        'IPv4AddressTextBoxGw
        '
        Me.IPv4AddressTextBoxGw.AutoSize = True
        Me.IPv4AddressTextBoxGw.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.IPv4AddressTextBoxGw.BackColor = System.Drawing.SystemColors.Window
        Me.IPv4AddressTextBoxGw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IPv4AddressTextBoxGw.IPAddress = CType(resources.GetObject("IPv4AddressTextBoxGw.IPAddress"), System.Net.IPAddress)
        Me.IPv4AddressTextBoxGw.Location = New System.Drawing.Point(202, 113)
        Me.IPv4AddressTextBoxGw.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.IPv4AddressTextBoxGw.Name = "IPv4AddressTextBoxGw"
        Me.IPv4AddressTextBoxGw.Size = New System.Drawing.Size(132, 15)
        Me.IPv4AddressTextBoxGw.TabIndex = 3
        '
        'IPv4AddressTextBoxMask
        '
        Me.IPv4AddressTextBoxMask.AutoSize = True
        Me.IPv4AddressTextBoxMask.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.IPv4AddressTextBoxMask.BackColor = System.Drawing.SystemColors.Window
        Me.IPv4AddressTextBoxMask.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IPv4AddressTextBoxMask.IPAddress = CType(resources.GetObject("IPv4AddressTextBoxMask.IPAddress"), System.Net.IPAddress)
        Me.IPv4AddressTextBoxMask.Location = New System.Drawing.Point(202, 78)
        Me.IPv4AddressTextBoxMask.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.IPv4AddressTextBoxMask.Name = "IPv4AddressTextBoxMask"
        Me.IPv4AddressTextBoxMask.Size = New System.Drawing.Size(132, 15)
        Me.IPv4AddressTextBoxMask.TabIndex = 2
        '
        'IPv4AddressTextBoxIP
        '
        Me.IPv4AddressTextBoxIP.AutoSize = True
        Me.IPv4AddressTextBoxIP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.IPv4AddressTextBoxIP.BackColor = System.Drawing.SystemColors.Window
        Me.IPv4AddressTextBoxIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IPv4AddressTextBoxIP.IPAddress = CType(resources.GetObject("IPv4AddressTextBoxIP.IPAddress"), System.Net.IPAddress)
        Me.IPv4AddressTextBoxIP.Location = New System.Drawing.Point(202, 43)
        Me.IPv4AddressTextBoxIP.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.IPv4AddressTextBoxIP.Name = "IPv4AddressTextBoxIP"
        Me.IPv4AddressTextBoxIP.Size = New System.Drawing.Size(132, 15)
        Me.IPv4AddressTextBoxIP.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(314, 18)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "In case of a static IP address, please fill in the information below:"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(5, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(192, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "DNS server secondary (if applicable)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(5, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(192, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "DNS server primary"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(5, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(192, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Default gateway"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(5, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Network mask"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(5, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "IP address "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(464, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "&?"
        '
        'ButtonSelectUSB
        '
        Me.ButtonSelectUSB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSelectUSB.Location = New System.Drawing.Point(12, 514)
        Me.ButtonSelectUSB.Name = "ButtonSelectUSB"
        Me.ButtonSelectUSB.Size = New System.Drawing.Size(75, 43)
        Me.ButtonSelectUSB.TabIndex = 6
        Me.ButtonSelectUSB.Text = "Select USB"
        Me.ToolTip1.SetToolTip(Me.ButtonSelectUSB, "Select Path USB")
        Me.ButtonSelectUSB.UseVisualStyleBackColor = True
        '
        'ButtonGenerateFile
        '
        Me.ButtonGenerateFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonGenerateFile.Location = New System.Drawing.Point(377, 514)
        Me.ButtonGenerateFile.Name = "ButtonGenerateFile"
        Me.ButtonGenerateFile.Size = New System.Drawing.Size(75, 43)
        Me.ButtonGenerateFile.TabIndex = 6
        Me.ButtonGenerateFile.Text = "Generate"
        Me.ToolTip1.SetToolTip(Me.ButtonGenerateFile, "Generate File")
        Me.ButtonGenerateFile.UseVisualStyleBackColor = True
        '
        'LabelPathUSB
        '
        Me.LabelPathUSB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPathUSB.Location = New System.Drawing.Point(93, 532)
        Me.LabelPathUSB.Name = "LabelPathUSB"
        Me.LabelPathUSB.Size = New System.Drawing.Size(278, 23)
        Me.LabelPathUSB.TabIndex = 7
        Me.LabelPathUSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(93, 514)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "USB Path :"
        '
        'frHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 561)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.LabelPathUSB)
        Me.Controls.Add(Me.ButtonGenerateFile)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBoxSelect)
        Me.Controls.Add(Me.ButtonSelectUSB)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(480, 600)
        Me.MinimumSize = New System.Drawing.Size(480, 600)
        Me.Name = "frHome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frHome"
        Me.GroupBoxSelect.ResumeLayout(False)
        Me.GroupBoxSelect.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBoxWiFi.ResumeLayout(False)
        Me.GroupBoxWiFi.PerformLayout()
        Me.GroupBoxDHCP.ResumeLayout(False)
        Me.GroupBoxDHCP.PerformLayout()
        Me.GroupBoxIP.ResumeLayout(False)
        Me.GroupBoxIP.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxSelect As Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As Windows.Forms.GroupBox
    Friend WithEvents RadioButtonWiFi As Windows.Forms.RadioButton
    Friend WithEvents RadioButtonWired As Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBoxDHCP As Windows.Forms.GroupBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents RadioButtonSTATIC As Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDHCP As Windows.Forms.RadioButton
    Friend WithEvents GroupBoxIP As Windows.Forms.GroupBox
    Friend WithEvents IPv4AddressTextBoxDNS2 As IPv4Address.IPv4AddressTextBox
    Friend WithEvents IPv4AddressTextBoxDNS As IPv4Address.IPv4AddressTextBox
    Friend WithEvents IPv4AddressTextBoxGw As IPv4Address.IPv4AddressTextBox
    Friend WithEvents IPv4AddressTextBoxMask As IPv4Address.IPv4AddressTextBox
    Friend WithEvents IPv4AddressTextBoxIP As IPv4Address.IPv4AddressTextBox
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents GroupBoxWiFi As Windows.Forms.GroupBox
    Friend WithEvents TextBox_passID As Windows.Forms.TextBox
    Friend WithEvents TextBox_SSID As Windows.Forms.TextBox
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents Label12 As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents ButtonSearchWifi As Windows.Forms.Button
    Friend WithEvents ButtonSelectUSB As Windows.Forms.Button
    Friend WithEvents ButtonGenerateFile As Windows.Forms.Button
    Friend WithEvents LabelPathUSB As Windows.Forms.Label
    Friend WithEvents Label13 As Windows.Forms.Label
    Friend WithEvents ToolTip1 As Windows.Forms.ToolTip
End Class
