Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ScanControl = New System.Windows.Forms.Button
        Me.ExitButton = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Channel1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblVerNum = New System.Windows.Forms.Label
        Me.lblVer = New System.Windows.Forms.Label
        Me.Channel0 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.DeviceStatus = New System.Windows.Forms.Label
        Me.Serial = New System.Windows.Forms.Label
        Me.Manufact = New System.Windows.Forms.Label
        Me.Device = New System.Windows.Forms.Label
        Me.DevVersion = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Channel5 = New System.Windows.Forms.Label
        Me.Channel4 = New System.Windows.Forms.Label
        Me.Channel3 = New System.Windows.Forms.Label
        Me.Channel2 = New System.Windows.Forms.Label
        Me.Channel7 = New System.Windows.Forms.Label
        Me.Channel6 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimeInfo = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.ScanPeriod = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CH0on = New System.Windows.Forms.CheckBox
        Me.CH2on = New System.Windows.Forms.CheckBox
        Me.CH1on = New System.Windows.Forms.CheckBox
        Me.CH6on = New System.Windows.Forms.CheckBox
        Me.CH5on = New System.Windows.Forms.CheckBox
        Me.CH4on = New System.Windows.Forms.CheckBox
        Me.CH3on = New System.Windows.Forms.CheckBox
        Me.CH7on = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.RefVolts = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ScanControl
        '
        Me.ScanControl.BackColor = System.Drawing.SystemColors.Control
        Me.ScanControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScanControl.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanControl.Location = New System.Drawing.Point(16, 136)
        Me.ScanControl.Name = "ScanControl"
        Me.ScanControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScanControl.Size = New System.Drawing.Size(97, 25)
        Me.ScanControl.TabIndex = 7
        Me.ScanControl.TabStop = False
        Me.ScanControl.Text = "START"
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitButton.Location = New System.Drawing.Point(352, 8)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExitButton.Size = New System.Drawing.Size(81, 20)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.TabStop = False
        Me.ExitButton.Text = "Exit"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(8, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(40, 20)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "CH1:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "CH0:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Channel1
        '
        Me.Channel1.BackColor = System.Drawing.SystemColors.Control
        Me.Channel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Channel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Channel1.Font = New System.Drawing.Font("Courier New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel1.ForeColor = System.Drawing.Color.Blue
        Me.Channel1.Location = New System.Drawing.Point(56, 216)
        Me.Channel1.Name = "Channel1"
        Me.Channel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Channel1.Size = New System.Drawing.Size(100, 25)
        Me.Channel1.TabIndex = 13
        Me.Channel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(80, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(137, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "USBm.dll Version:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVerNum
        '
        Me.lblVerNum.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblVerNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVerNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerNum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblVerNum.Location = New System.Drawing.Point(224, 96)
        Me.lblVerNum.Name = "lblVerNum"
        Me.lblVerNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerNum.Size = New System.Drawing.Size(41, 17)
        Me.lblVerNum.TabIndex = 11
        Me.lblVerNum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVer
        '
        Me.lblVer.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblVer.Location = New System.Drawing.Point(272, 96)
        Me.lblVer.Name = "lblVer"
        Me.lblVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVer.Size = New System.Drawing.Size(161, 17)
        Me.lblVer.TabIndex = 10
        Me.lblVer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Channel0
        '
        Me.Channel0.BackColor = System.Drawing.SystemColors.Control
        Me.Channel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Channel0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Channel0.Font = New System.Drawing.Font("Courier New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel0.ForeColor = System.Drawing.Color.Red
        Me.Channel0.Location = New System.Drawing.Point(56, 184)
        Me.Channel0.Name = "Channel0"
        Me.Channel0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Channel0.Size = New System.Drawing.Size(100, 25)
        Me.Channel0.TabIndex = 9
        Me.Channel0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Line1.Location = New System.Drawing.Point(8, 128)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 40)
        Me.Line1.TabIndex = 16
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Line5.Location = New System.Drawing.Point(120, 128)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(1, 40)
        Me.Line5.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Connection:"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Line4.Location = New System.Drawing.Point(8, 128)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(112, 1)
        Me.Line4.TabIndex = 18
        '
        'DeviceStatus
        '
        Me.DeviceStatus.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DeviceStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeviceStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.DeviceStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DeviceStatus.Location = New System.Drawing.Point(8, 64)
        Me.DeviceStatus.Name = "DeviceStatus"
        Me.DeviceStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DeviceStatus.Size = New System.Drawing.Size(209, 25)
        Me.DeviceStatus.TabIndex = 5
        Me.DeviceStatus.Text = "USB Device Not Found"
        Me.DeviceStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Serial
        '
        Me.Serial.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Serial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Serial.Cursor = System.Windows.Forms.Cursors.Default
        Me.Serial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Serial.Location = New System.Drawing.Point(224, 72)
        Me.Serial.Name = "Serial"
        Me.Serial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Serial.Size = New System.Drawing.Size(209, 17)
        Me.Serial.TabIndex = 4
        Me.Serial.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Manufact
        '
        Me.Manufact.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Manufact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Manufact.Cursor = System.Windows.Forms.Cursors.Default
        Me.Manufact.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manufact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Manufact.Location = New System.Drawing.Point(224, 40)
        Me.Manufact.Name = "Manufact"
        Me.Manufact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Manufact.Size = New System.Drawing.Size(209, 17)
        Me.Manufact.TabIndex = 3
        Me.Manufact.Text = "Manufact"
        Me.Manufact.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Device
        '
        Me.Device.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Device.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Device.Cursor = System.Windows.Forms.Cursors.Default
        Me.Device.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Device.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Device.Location = New System.Drawing.Point(224, 56)
        Me.Device.Name = "Device"
        Me.Device.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Device.Size = New System.Drawing.Size(153, 17)
        Me.Device.TabIndex = 2
        Me.Device.Text = "Device"
        Me.Device.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DevVersion
        '
        Me.DevVersion.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DevVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DevVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.DevVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DevVersion.Location = New System.Drawing.Point(376, 56)
        Me.DevVersion.Name = "DevVersion"
        Me.DevVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DevVersion.Size = New System.Drawing.Size(57, 17)
        Me.DevVersion.TabIndex = 1
        Me.DevVersion.Text = "DevVersion"
        Me.DevVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Line3.Location = New System.Drawing.Point(8, 32)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(424, 1)
        Me.Line3.TabIndex = 19
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Line6.Location = New System.Drawing.Point(8, 168)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(112, 1)
        Me.Line6.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(329, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "U421 SPI ADC for the MAX1168  V1.0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 408)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(40, 20)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "CH7:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 376)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(40, 20)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "CH6:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 344)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "CH5:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(8, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(40, 20)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "CH4:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(8, 280)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(40, 20)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "CH3:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(8, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(40, 20)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "CH2:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Channel5
        '
        Me.Channel5.BackColor = System.Drawing.SystemColors.Control
        Me.Channel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Channel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Channel5.Font = New System.Drawing.Font("Courier New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel5.ForeColor = System.Drawing.Color.Cyan
        Me.Channel5.Location = New System.Drawing.Point(56, 344)
        Me.Channel5.Name = "Channel5"
        Me.Channel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Channel5.Size = New System.Drawing.Size(100, 25)
        Me.Channel5.TabIndex = 27
        Me.Channel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Channel4
        '
        Me.Channel4.BackColor = System.Drawing.SystemColors.Control
        Me.Channel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Channel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Channel4.Font = New System.Drawing.Font("Courier New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel4.ForeColor = System.Drawing.Color.Magenta
        Me.Channel4.Location = New System.Drawing.Point(56, 312)
        Me.Channel4.Name = "Channel4"
        Me.Channel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Channel4.Size = New System.Drawing.Size(100, 25)
        Me.Channel4.TabIndex = 28
        Me.Channel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Channel3
        '
        Me.Channel3.BackColor = System.Drawing.SystemColors.Control
        Me.Channel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Channel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Channel3.Font = New System.Drawing.Font("Courier New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel3.ForeColor = System.Drawing.Color.DarkOrange
        Me.Channel3.Location = New System.Drawing.Point(56, 280)
        Me.Channel3.Name = "Channel3"
        Me.Channel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Channel3.Size = New System.Drawing.Size(100, 25)
        Me.Channel3.TabIndex = 29
        Me.Channel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Channel2
        '
        Me.Channel2.BackColor = System.Drawing.SystemColors.Control
        Me.Channel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Channel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Channel2.Font = New System.Drawing.Font("Courier New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel2.ForeColor = System.Drawing.Color.Lime
        Me.Channel2.Location = New System.Drawing.Point(56, 248)
        Me.Channel2.Name = "Channel2"
        Me.Channel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Channel2.Size = New System.Drawing.Size(100, 25)
        Me.Channel2.TabIndex = 30
        Me.Channel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Channel7
        '
        Me.Channel7.BackColor = System.Drawing.SystemColors.Control
        Me.Channel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Channel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Channel7.Font = New System.Drawing.Font("Courier New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel7.ForeColor = System.Drawing.Color.Pink
        Me.Channel7.Location = New System.Drawing.Point(56, 408)
        Me.Channel7.Name = "Channel7"
        Me.Channel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Channel7.Size = New System.Drawing.Size(100, 25)
        Me.Channel7.TabIndex = 31
        Me.Channel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Channel6
        '
        Me.Channel6.BackColor = System.Drawing.SystemColors.Control
        Me.Channel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Channel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Channel6.Font = New System.Drawing.Font("Courier New", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel6.ForeColor = System.Drawing.Color.Yellow
        Me.Channel6.Location = New System.Drawing.Point(56, 376)
        Me.Channel6.Name = "Channel6"
        Me.Channel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Channel6.Size = New System.Drawing.Size(100, 25)
        Me.Channel6.TabIndex = 32
        Me.Channel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimeInfo
        '
        Me.TimeInfo.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeInfo.Location = New System.Drawing.Point(502, 8)
        Me.TimeInfo.Name = "TimeInfo"
        Me.TimeInfo.Size = New System.Drawing.Size(64, 16)
        Me.TimeInfo.TabIndex = 34
        Me.TimeInfo.Text = "TimeInfo"
        Me.TimeInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(456, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(45, 16)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Time:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(456, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(96, 16)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Scan Period (S):"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ScanPeriod
        '
        Me.ScanPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ScanPeriod.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ScanPeriod.Items.AddRange(New Object() {"0.05", "0.1", "0.5", "1", "2", "5", "10", "20", "30", "40", "60"})
        Me.ScanPeriod.Location = New System.Drawing.Point(456, 50)
        Me.ScanPeriod.MaxDropDownItems = 11
        Me.ScanPeriod.Name = "ScanPeriod"
        Me.ScanPeriod.Size = New System.Drawing.Size(104, 22)
        Me.ScanPeriod.TabIndex = 38
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(200, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(400, 330)
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'CH0on
        '
        Me.CH0on.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CH0on.Location = New System.Drawing.Point(168, 184)
        Me.CH0on.Name = "CH0on"
        Me.CH0on.Size = New System.Drawing.Size(32, 24)
        Me.CH0on.TabIndex = 41
        '
        'CH2on
        '
        Me.CH2on.Location = New System.Drawing.Point(168, 248)
        Me.CH2on.Name = "CH2on"
        Me.CH2on.Size = New System.Drawing.Size(32, 24)
        Me.CH2on.TabIndex = 42
        '
        'CH1on
        '
        Me.CH1on.Location = New System.Drawing.Point(168, 216)
        Me.CH1on.Name = "CH1on"
        Me.CH1on.Size = New System.Drawing.Size(32, 24)
        Me.CH1on.TabIndex = 43
        '
        'CH6on
        '
        Me.CH6on.Location = New System.Drawing.Point(168, 376)
        Me.CH6on.Name = "CH6on"
        Me.CH6on.Size = New System.Drawing.Size(32, 24)
        Me.CH6on.TabIndex = 44
        '
        'CH5on
        '
        Me.CH5on.Location = New System.Drawing.Point(168, 344)
        Me.CH5on.Name = "CH5on"
        Me.CH5on.Size = New System.Drawing.Size(32, 24)
        Me.CH5on.TabIndex = 45
        '
        'CH4on
        '
        Me.CH4on.Location = New System.Drawing.Point(168, 312)
        Me.CH4on.Name = "CH4on"
        Me.CH4on.Size = New System.Drawing.Size(32, 24)
        Me.CH4on.TabIndex = 46
        '
        'CH3on
        '
        Me.CH3on.Location = New System.Drawing.Point(168, 280)
        Me.CH3on.Name = "CH3on"
        Me.CH3on.Size = New System.Drawing.Size(32, 24)
        Me.CH3on.TabIndex = 47
        '
        'CH7on
        '
        Me.CH7on.Location = New System.Drawing.Point(168, 408)
        Me.CH7on.Name = "CH7on"
        Me.CH7on.Size = New System.Drawing.Size(32, 24)
        Me.CH7on.TabIndex = 48
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(456, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(96, 16)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Reference (V):"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefVolts
        '
        Me.RefVolts.Location = New System.Drawing.Point(456, 95)
        Me.RefVolts.Name = "RefVolts"
        Me.RefVolts.Size = New System.Drawing.Size(104, 20)
        Me.RefVolts.TabIndex = 51
        Me.RefVolts.Text = ""
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(624, 454)
        Me.Controls.Add(Me.RefVolts)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CH7on)
        Me.Controls.Add(Me.CH3on)
        Me.Controls.Add(Me.CH4on)
        Me.Controls.Add(Me.CH5on)
        Me.Controls.Add(Me.CH6on)
        Me.Controls.Add(Me.CH1on)
        Me.Controls.Add(Me.CH2on)
        Me.Controls.Add(Me.CH0on)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ScanPeriod)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TimeInfo)
        Me.Controls.Add(Me.Channel6)
        Me.Controls.Add(Me.Channel7)
        Me.Controls.Add(Me.Channel2)
        Me.Controls.Add(Me.Channel3)
        Me.Controls.Add(Me.Channel4)
        Me.Controls.Add(Me.Channel5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ScanControl)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Channel1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblVerNum)
        Me.Controls.Add(Me.lblVer)
        Me.Controls.Add(Me.Channel0)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.DeviceStatus)
        Me.Controls.Add(Me.Serial)
        Me.Controls.Add(Me.Manufact)
        Me.Controls.Add(Me.Device)
        Me.Controls.Add(Me.DevVersion)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(21, 28)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MAX1168 USB Demo"
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents ExitButton As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Channel1 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblVerNum As System.Windows.Forms.Label
    Public WithEvents lblVer As System.Windows.Forms.Label
    Public WithEvents Channel0 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents DeviceStatus As System.Windows.Forms.Label
    Public WithEvents Serial As System.Windows.Forms.Label
    Public WithEvents Manufact As System.Windows.Forms.Label
    Public WithEvents Device As System.Windows.Forms.Label
    Public WithEvents DevVersion As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line6 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Channel5 As System.Windows.Forms.Label
    Public WithEvents Channel4 As System.Windows.Forms.Label
    Public WithEvents Channel3 As System.Windows.Forms.Label
    Public WithEvents Channel2 As System.Windows.Forms.Label
    Public WithEvents Channel7 As System.Windows.Forms.Label
    Public WithEvents Channel6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TimeInfo As System.Windows.Forms.Label
    Public WithEvents ScanControl As System.Windows.Forms.Button
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ScanPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CH0on As System.Windows.Forms.CheckBox
    Friend WithEvents CH2on As System.Windows.Forms.CheckBox
    Friend WithEvents CH1on As System.Windows.Forms.CheckBox
    Friend WithEvents CH6on As System.Windows.Forms.CheckBox
    Friend WithEvents CH5on As System.Windows.Forms.CheckBox
    Friend WithEvents CH4on As System.Windows.Forms.CheckBox
    Friend WithEvents CH3on As System.Windows.Forms.CheckBox
    Friend WithEvents CH7on As System.Windows.Forms.CheckBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RefVolts As System.Windows.Forms.TextBox
End Class
