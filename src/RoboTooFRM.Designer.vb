<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RoboTooFRM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RoboTooFRM))
        Me.GB_Hostname = New System.Windows.Forms.GroupBox
        Me.LAB_Hostname = New System.Windows.Forms.Label
        Me.BUT_Hostname = New System.Windows.Forms.Button
        Me.GB_TimeServer = New System.Windows.Forms.GroupBox
        Me.LAB_TimeServer = New System.Windows.Forms.Label
        Me.BUT_TimeServer = New System.Windows.Forms.Button
        Me.GB_Proxy = New System.Windows.Forms.GroupBox
        Me.LAB_Proxy = New System.Windows.Forms.Label
        Me.BUT_Proxy = New System.Windows.Forms.Button
        Me.butReEnable = New System.Windows.Forms.Button
        Me.GB_Time = New System.Windows.Forms.GroupBox
        Me.LAB_Time = New System.Windows.Forms.Label
        Me.BUT_Time = New System.Windows.Forms.Button
        Me.GB_Network = New System.Windows.Forms.GroupBox
        Me.LAB_Network = New System.Windows.Forms.Label
        Me.BUT_Network = New System.Windows.Forms.Button
        Me.GB_Region = New System.Windows.Forms.GroupBox
        Me.LAB_Region = New System.Windows.Forms.Label
        Me.BUT_Region = New System.Windows.Forms.Button
        Me.LAB_Heading = New System.Windows.Forms.Label
        Me.butClose = New System.Windows.Forms.Button
        Me.butAbout = New System.Windows.Forms.Button
        Me.panBorder = New System.Windows.Forms.Panel
        Me.labAdminPW = New System.Windows.Forms.Label
        Me.labBorder = New System.Windows.Forms.Label
        Me.GB_Hostname.SuspendLayout()
        Me.GB_TimeServer.SuspendLayout()
        Me.GB_Proxy.SuspendLayout()
        Me.GB_Time.SuspendLayout()
        Me.GB_Network.SuspendLayout()
        Me.GB_Region.SuspendLayout()
        Me.panBorder.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Hostname
        '
        Me.GB_Hostname.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GB_Hostname.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GB_Hostname.Controls.Add(Me.LAB_Hostname)
        Me.GB_Hostname.Controls.Add(Me.BUT_Hostname)
        Me.GB_Hostname.Enabled = False
        Me.GB_Hostname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Hostname.ForeColor = System.Drawing.Color.Navy
        Me.GB_Hostname.Location = New System.Drawing.Point(12, 569)
        Me.GB_Hostname.Name = "GB_Hostname"
        Me.GB_Hostname.Size = New System.Drawing.Size(622, 89)
        Me.GB_Hostname.TabIndex = 27
        Me.GB_Hostname.TabStop = False
        Me.GB_Hostname.Text = "Computer Hostname:"
        '
        'LAB_Hostname
        '
        Me.LAB_Hostname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAB_Hostname.Location = New System.Drawing.Point(0, 19)
        Me.LAB_Hostname.Name = "LAB_Hostname"
        Me.LAB_Hostname.Size = New System.Drawing.Size(510, 61)
        Me.LAB_Hostname.TabIndex = 1
        Me.LAB_Hostname.Text = "A Ixrolor server should be named using a maximum of 12 characters" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "using letters" & _
            " and numbers. No special characters (except a dash "" - "")." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: Changing the computer name requires" & _
            " a system reboot."
        Me.LAB_Hostname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BUT_Hostname
        '
        Me.BUT_Hostname.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BUT_Hostname.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BUT_Hostname.Location = New System.Drawing.Point(528, 10)
        Me.BUT_Hostname.Name = "BUT_Hostname"
        Me.BUT_Hostname.Size = New System.Drawing.Size(79, 61)
        Me.BUT_Hostname.TabIndex = 5
        Me.BUT_Hostname.Text = "Hostname"
        Me.BUT_Hostname.UseVisualStyleBackColor = True
        '
        'GB_TimeServer
        '
        Me.GB_TimeServer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GB_TimeServer.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GB_TimeServer.Controls.Add(Me.LAB_TimeServer)
        Me.GB_TimeServer.Controls.Add(Me.BUT_TimeServer)
        Me.GB_TimeServer.Enabled = False
        Me.GB_TimeServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_TimeServer.ForeColor = System.Drawing.Color.Navy
        Me.GB_TimeServer.Location = New System.Drawing.Point(12, 474)
        Me.GB_TimeServer.Name = "GB_TimeServer"
        Me.GB_TimeServer.Size = New System.Drawing.Size(622, 89)
        Me.GB_TimeServer.TabIndex = 25
        Me.GB_TimeServer.TabStop = False
        Me.GB_TimeServer.Text = "Time Server:"
        '
        'LAB_TimeServer
        '
        Me.LAB_TimeServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAB_TimeServer.Location = New System.Drawing.Point(0, 19)
        Me.LAB_TimeServer.Name = "LAB_TimeServer"
        Me.LAB_TimeServer.Size = New System.Drawing.Size(510, 61)
        Me.LAB_TimeServer.TabIndex = 1
        Me.LAB_TimeServer.Text = "Ixrolor systems require a Time Server to be specified, as all Ixrolor components " & _
            "(servers and clients) must be synchronized."
        Me.LAB_TimeServer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BUT_TimeServer
        '
        Me.BUT_TimeServer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BUT_TimeServer.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BUT_TimeServer.Location = New System.Drawing.Point(528, 10)
        Me.BUT_TimeServer.Name = "BUT_TimeServer"
        Me.BUT_TimeServer.Size = New System.Drawing.Size(79, 61)
        Me.BUT_TimeServer.TabIndex = 4
        Me.BUT_TimeServer.Text = "Time Server"
        Me.BUT_TimeServer.UseVisualStyleBackColor = True
        '
        'GB_Proxy
        '
        Me.GB_Proxy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GB_Proxy.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GB_Proxy.Controls.Add(Me.LAB_Proxy)
        Me.GB_Proxy.Controls.Add(Me.BUT_Proxy)
        Me.GB_Proxy.Enabled = False
        Me.GB_Proxy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Proxy.ForeColor = System.Drawing.Color.Navy
        Me.GB_Proxy.Location = New System.Drawing.Point(12, 379)
        Me.GB_Proxy.Name = "GB_Proxy"
        Me.GB_Proxy.Size = New System.Drawing.Size(622, 89)
        Me.GB_Proxy.TabIndex = 24
        Me.GB_Proxy.TabStop = False
        Me.GB_Proxy.Text = "Internet Proxy:"
        '
        'LAB_Proxy
        '
        Me.LAB_Proxy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAB_Proxy.Location = New System.Drawing.Point(0, 19)
        Me.LAB_Proxy.Name = "LAB_Proxy"
        Me.LAB_Proxy.Size = New System.Drawing.Size(510, 61)
        Me.LAB_Proxy.TabIndex = 1
        Me.LAB_Proxy.Text = "Internet Access is required for Ixrolor support. If your environment requires the" & _
            " use of a Proxy to access the Internet, click the button to configure it."
        Me.LAB_Proxy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BUT_Proxy
        '
        Me.BUT_Proxy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BUT_Proxy.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BUT_Proxy.Location = New System.Drawing.Point(528, 9)
        Me.BUT_Proxy.Name = "BUT_Proxy"
        Me.BUT_Proxy.Size = New System.Drawing.Size(79, 61)
        Me.BUT_Proxy.TabIndex = 3
        Me.BUT_Proxy.Text = "Internet Proxy"
        Me.BUT_Proxy.UseVisualStyleBackColor = True
        '
        'butReEnable
        '
        Me.butReEnable.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butReEnable.Enabled = False
        Me.butReEnable.Location = New System.Drawing.Point(528, 664)
        Me.butReEnable.Name = "butReEnable"
        Me.butReEnable.Size = New System.Drawing.Size(106, 19)
        Me.butReEnable.TabIndex = 28
        Me.butReEnable.Text = "Re-Enable Buttons"
        Me.butReEnable.UseVisualStyleBackColor = True
        '
        'GB_Time
        '
        Me.GB_Time.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GB_Time.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GB_Time.Controls.Add(Me.LAB_Time)
        Me.GB_Time.Controls.Add(Me.BUT_Time)
        Me.GB_Time.Enabled = False
        Me.GB_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Time.ForeColor = System.Drawing.Color.Navy
        Me.GB_Time.Location = New System.Drawing.Point(12, 189)
        Me.GB_Time.Name = "GB_Time"
        Me.GB_Time.Size = New System.Drawing.Size(622, 89)
        Me.GB_Time.TabIndex = 22
        Me.GB_Time.TabStop = False
        Me.GB_Time.Text = "Date, Time and TimeZone:"
        '
        'LAB_Time
        '
        Me.LAB_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAB_Time.Location = New System.Drawing.Point(0, 19)
        Me.LAB_Time.Name = "LAB_Time"
        Me.LAB_Time.Size = New System.Drawing.Size(510, 61)
        Me.LAB_Time.TabIndex = 1
        Me.LAB_Time.Text = "A Ixrolor Server must have its timezone set and its date and time accurate. Click" & _
            " the button to the right to change the timezone and/or date and time."
        Me.LAB_Time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BUT_Time
        '
        Me.BUT_Time.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BUT_Time.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BUT_Time.Location = New System.Drawing.Point(528, 10)
        Me.BUT_Time.Name = "BUT_Time"
        Me.BUT_Time.Size = New System.Drawing.Size(79, 61)
        Me.BUT_Time.TabIndex = 1
        Me.BUT_Time.Text = "Date/Time and TimeZone"
        Me.BUT_Time.UseVisualStyleBackColor = True
        '
        'GB_Network
        '
        Me.GB_Network.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GB_Network.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GB_Network.Controls.Add(Me.LAB_Network)
        Me.GB_Network.Controls.Add(Me.BUT_Network)
        Me.GB_Network.Enabled = False
        Me.GB_Network.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Network.ForeColor = System.Drawing.Color.Navy
        Me.GB_Network.Location = New System.Drawing.Point(12, 284)
        Me.GB_Network.Name = "GB_Network"
        Me.GB_Network.Size = New System.Drawing.Size(622, 89)
        Me.GB_Network.TabIndex = 23
        Me.GB_Network.TabStop = False
        Me.GB_Network.Text = "Network:"
        '
        'LAB_Network
        '
        Me.LAB_Network.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAB_Network.Location = New System.Drawing.Point(0, 19)
        Me.LAB_Network.Name = "LAB_Network"
        Me.LAB_Network.Size = New System.Drawing.Size(510, 61)
        Me.LAB_Network.TabIndex = 1
        Me.LAB_Network.Text = resources.GetString("LAB_Network.Text")
        Me.LAB_Network.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BUT_Network
        '
        Me.BUT_Network.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BUT_Network.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BUT_Network.Location = New System.Drawing.Point(528, 9)
        Me.BUT_Network.Name = "BUT_Network"
        Me.BUT_Network.Size = New System.Drawing.Size(79, 61)
        Me.BUT_Network.TabIndex = 2
        Me.BUT_Network.Text = "Network Settings"
        Me.BUT_Network.UseVisualStyleBackColor = True
        '
        'GB_Region
        '
        Me.GB_Region.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GB_Region.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GB_Region.Controls.Add(Me.LAB_Region)
        Me.GB_Region.Controls.Add(Me.BUT_Region)
        Me.GB_Region.Enabled = False
        Me.GB_Region.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Region.ForeColor = System.Drawing.Color.Navy
        Me.GB_Region.Location = New System.Drawing.Point(12, 94)
        Me.GB_Region.Name = "GB_Region"
        Me.GB_Region.Size = New System.Drawing.Size(622, 89)
        Me.GB_Region.TabIndex = 21
        Me.GB_Region.TabStop = False
        Me.GB_Region.Text = "Regionalization:"
        '
        'LAB_Region
        '
        Me.LAB_Region.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAB_Region.Location = New System.Drawing.Point(0, 19)
        Me.LAB_Region.Name = "LAB_Region"
        Me.LAB_Region.Size = New System.Drawing.Size(510, 61)
        Me.LAB_Region.TabIndex = 1
        Me.LAB_Region.Text = "The Operating System was deployed using the United States as the region. Click the" & _
            " ""Regional Settings"" button to change this if required."
        Me.LAB_Region.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BUT_Region
        '
        Me.BUT_Region.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BUT_Region.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BUT_Region.Location = New System.Drawing.Point(528, 10)
        Me.BUT_Region.Name = "BUT_Region"
        Me.BUT_Region.Size = New System.Drawing.Size(79, 61)
        Me.BUT_Region.TabIndex = 0
        Me.BUT_Region.Text = "Regional Settings"
        Me.BUT_Region.UseVisualStyleBackColor = True
        '
        'LAB_Heading
        '
        Me.LAB_Heading.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LAB_Heading.BackColor = System.Drawing.SystemColors.Control
        Me.LAB_Heading.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LAB_Heading.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LAB_Heading.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAB_Heading.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LAB_Heading.Location = New System.Drawing.Point(10, 26)
        Me.LAB_Heading.Name = "LAB_Heading"
        Me.LAB_Heading.Size = New System.Drawing.Size(624, 55)
        Me.LAB_Heading.TabIndex = 20
        Me.LAB_Heading.Text = "Start processing..."
        Me.LAB_Heading.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'butClose
        '
        Me.butClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butClose.Enabled = False
        Me.butClose.Location = New System.Drawing.Point(277, 664)
        Me.butClose.Name = "butClose"
        Me.butClose.Size = New System.Drawing.Size(62, 19)
        Me.butClose.TabIndex = 30
        Me.butClose.Text = "Close"
        Me.butClose.UseVisualStyleBackColor = True
        '
        'butAbout
        '
        Me.butAbout.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butAbout.Location = New System.Drawing.Point(15, 664)
        Me.butAbout.Name = "butAbout"
        Me.butAbout.Size = New System.Drawing.Size(20, 19)
        Me.butAbout.TabIndex = 31
        Me.butAbout.Text = "?"
        Me.butAbout.UseVisualStyleBackColor = True
        '
        'panBorder
        '
        Me.panBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.panBorder.BackColor = System.Drawing.SystemColors.ControlDark
        Me.panBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panBorder.Controls.Add(Me.labAdminPW)
        Me.panBorder.Controls.Add(Me.labBorder)
        Me.panBorder.Controls.Add(Me.butAbout)
        Me.panBorder.Controls.Add(Me.butClose)
        Me.panBorder.Controls.Add(Me.GB_Hostname)
        Me.panBorder.Controls.Add(Me.GB_TimeServer)
        Me.panBorder.Controls.Add(Me.GB_Proxy)
        Me.panBorder.Controls.Add(Me.butReEnable)
        Me.panBorder.Controls.Add(Me.GB_Time)
        Me.panBorder.Controls.Add(Me.GB_Network)
        Me.panBorder.Controls.Add(Me.GB_Region)
        Me.panBorder.Controls.Add(Me.LAB_Heading)
        Me.panBorder.Location = New System.Drawing.Point(118, 12)
        Me.panBorder.Name = "panBorder"
        Me.panBorder.Size = New System.Drawing.Size(646, 710)
        Me.panBorder.TabIndex = 33
        '
        'labAdminPW
        '
        Me.labAdminPW.BackColor = System.Drawing.SystemColors.ControlDark
        Me.labAdminPW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAdminPW.ForeColor = System.Drawing.Color.Navy
        Me.labAdminPW.Location = New System.Drawing.Point(-1, 686)
        Me.labAdminPW.Name = "labAdminPW"
        Me.labAdminPW.Size = New System.Drawing.Size(646, 22)
        Me.labAdminPW.TabIndex = 33
        Me.labAdminPW.Text = "You will be prompted to change the Administrator's password on next logon!"
        Me.labAdminPW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labBorder
        '
        Me.labBorder.AutoSize = True
        Me.labBorder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labBorder.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.labBorder.Location = New System.Drawing.Point(24, 4)
        Me.labBorder.Name = "labBorder"
        Me.labBorder.Size = New System.Drawing.Size(223, 16)
        Me.labBorder.TabIndex = 32
        Me.labBorder.Text = "Ixrolor RoboTechnicianToo  -  "
        '
        'RoboTooFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(938, 798)
        Me.Controls.Add(Me.panBorder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RoboTooFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrolor RoboTechnicianToo"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GB_Hostname.ResumeLayout(False)
        Me.GB_TimeServer.ResumeLayout(False)
        Me.GB_Proxy.ResumeLayout(False)
        Me.GB_Time.ResumeLayout(False)
        Me.GB_Network.ResumeLayout(False)
        Me.GB_Region.ResumeLayout(False)
        Me.panBorder.ResumeLayout(False)
        Me.panBorder.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB_Hostname As System.Windows.Forms.GroupBox
    Friend WithEvents LAB_Hostname As System.Windows.Forms.Label
    Friend WithEvents BUT_Hostname As System.Windows.Forms.Button
    Friend WithEvents GB_TimeServer As System.Windows.Forms.GroupBox
    Friend WithEvents LAB_TimeServer As System.Windows.Forms.Label
    Friend WithEvents BUT_TimeServer As System.Windows.Forms.Button
    Friend WithEvents GB_Proxy As System.Windows.Forms.GroupBox
    Friend WithEvents LAB_Proxy As System.Windows.Forms.Label
    Friend WithEvents BUT_Proxy As System.Windows.Forms.Button
    Friend WithEvents butReEnable As System.Windows.Forms.Button
    Friend WithEvents GB_Time As System.Windows.Forms.GroupBox
    Friend WithEvents LAB_Time As System.Windows.Forms.Label
    Friend WithEvents BUT_Time As System.Windows.Forms.Button
    Friend WithEvents GB_Network As System.Windows.Forms.GroupBox
    Friend WithEvents LAB_Network As System.Windows.Forms.Label
    Friend WithEvents BUT_Network As System.Windows.Forms.Button
    Friend WithEvents GB_Region As System.Windows.Forms.GroupBox
    Friend WithEvents LAB_Region As System.Windows.Forms.Label
    Friend WithEvents BUT_Region As System.Windows.Forms.Button
    Friend WithEvents LAB_Heading As System.Windows.Forms.Label
    Friend WithEvents butClose As System.Windows.Forms.Button
    Friend WithEvents butAbout As System.Windows.Forms.Button
    Friend WithEvents panBorder As System.Windows.Forms.Panel
    Friend WithEvents labBorder As System.Windows.Forms.Label
    Friend WithEvents labAdminPW As System.Windows.Forms.Label
End Class
