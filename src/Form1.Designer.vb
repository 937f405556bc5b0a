Option Explicit On 

Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents lblADCOutput As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblDeviceStatus As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents lblDevice As System.Windows.Forms.Label
	Public WithEvents lblDeviceSerial As System.Windows.Forms.Label
	Public WithEvents lblDeviceVersion As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Timer1 = New System.Windows.Forms.Timer(components)
        Me.lblADCOutput = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDeviceStatus = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblDevice = New System.Windows.Forms.Label()
        Me.lblDeviceSerial = New System.Windows.Forms.Label()
        Me.lblDeviceVersion = New System.Windows.Forms.Label()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'Form1
        '
        Me.Text = "ADC Interface"
        Me.ClientSize = New System.Drawing.Size(312, 217)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "Form1"
        '
        'Frame2
        '
        Me.Frame2.Text = "USBm Device"
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Frame2.Size = New System.Drawing.Size(137, 65)
        Me.Frame2.Location = New System.Drawing.Point(8, 120)
        Me.Frame2.TabIndex = 9
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Enabled = True
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Visible = True
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.Name = "Frame2"
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        Me.Timer1.Enabled = True
        '
        'lblADCOutput
        '
        Me.lblADCOutput.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblADCOutput.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCOutput.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblADCOutput.Size = New System.Drawing.Size(73, 18)
        Me.lblADCOutput.Location = New System.Drawing.Point(16, 24)
        Me.lblADCOutput.TabIndex = 10
        Me.lblADCOutput.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblADCOutput.Enabled = True
        Me.lblADCOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblADCOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblADCOutput.UseMnemonic = True
        Me.lblADCOutput.Visible = True
        Me.lblADCOutput.AutoSize = False
        Me.lblADCOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCOutput.Name = "lblADCOutput"
        '
        'Frame1
        '
        Me.Frame1.Text = "USBm Device"
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Frame1.Size = New System.Drawing.Size(297, 97)
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.TabIndex = 0
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Enabled = True
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Visible = True
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.Name = "Frame1"
        '
        'Label1
        '
        Me.Label1.Text = "Device Status:"
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Size = New System.Drawing.Size(70, 14)
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        '
        'lblDeviceStatus
        '
        Me.lblDeviceStatus.Text = "$$$$$$"
        Me.lblDeviceStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviceStatus.Size = New System.Drawing.Size(36, 14)
        Me.lblDeviceStatus.Location = New System.Drawing.Point(96, 24)
        Me.lblDeviceStatus.TabIndex = 7
        Me.lblDeviceStatus.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDeviceStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblDeviceStatus.Enabled = True
        Me.lblDeviceStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDeviceStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDeviceStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDeviceStatus.UseMnemonic = True
        Me.lblDeviceStatus.Visible = True
        Me.lblDeviceStatus.AutoSize = True
        Me.lblDeviceStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDeviceStatus.Name = "lblDeviceStatus"
        '
        'Label2
        '
        Me.Label2.Text = "Device:"
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Size = New System.Drawing.Size(36, 14)
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.TabIndex = 6
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Enabled = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.Text = "Serial:"
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Size = New System.Drawing.Size(30, 14)
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.TabIndex = 5
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Enabled = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.UseMnemonic = True
        Me.Label3.Visible = True
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.Text = "DeviceVersion:"
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Size = New System.Drawing.Size(74, 14)
        Me.Label4.Location = New System.Drawing.Point(16, 72)
        Me.Label4.TabIndex = 4
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Enabled = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.UseMnemonic = True
        Me.Label4.Visible = True
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label4.Name = "Label4"
        '
        'lblDevice
        '
        Me.lblDevice.Text = "$$$$$$"
        Me.lblDevice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevice.Size = New System.Drawing.Size(36, 14)
        Me.lblDevice.Location = New System.Drawing.Point(96, 40)
        Me.lblDevice.TabIndex = 3
        Me.lblDevice.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDevice.BackColor = System.Drawing.Color.Transparent
        Me.lblDevice.Enabled = True
        Me.lblDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDevice.UseMnemonic = True
        Me.lblDevice.Visible = True
        Me.lblDevice.AutoSize = True
        Me.lblDevice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDevice.Name = "lblDevice"
        '
        'lblDeviceSerial
        '
        Me.lblDeviceSerial.Text = "$$$$$$"
        Me.lblDeviceSerial.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviceSerial.Size = New System.Drawing.Size(36, 14)
        Me.lblDeviceSerial.Location = New System.Drawing.Point(96, 56)
        Me.lblDeviceSerial.TabIndex = 2
        Me.lblDeviceSerial.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDeviceSerial.BackColor = System.Drawing.Color.Transparent
        Me.lblDeviceSerial.Enabled = True
        Me.lblDeviceSerial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDeviceSerial.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDeviceSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDeviceSerial.UseMnemonic = True
        Me.lblDeviceSerial.Visible = True
        Me.lblDeviceSerial.AutoSize = True
        Me.lblDeviceSerial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDeviceSerial.Name = "lblDeviceSerial"
        '
        'lblDeviceVersion
        '
        Me.lblDeviceVersion.Text = "$$$$$$"
        Me.lblDeviceVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviceVersion.Size = New System.Drawing.Size(36, 14)
        Me.lblDeviceVersion.Location = New System.Drawing.Point(96, 72)
        Me.lblDeviceVersion.TabIndex = 1
        Me.lblDeviceVersion.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDeviceVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblDeviceVersion.Enabled = True
        Me.lblDeviceVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDeviceVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDeviceVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDeviceVersion.UseMnemonic = True
        Me.lblDeviceVersion.Visible = True
        Me.lblDeviceVersion.AutoSize = True
        Me.lblDeviceVersion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDeviceVersion.Name = "lblDeviceVersion"
        '
        'Form1
        '
        Me.Controls.Add(Frame2)
        Me.Controls.Add(Frame1)
        Me.Frame2.Controls.Add(lblADCOutput)
        Me.Frame1.Controls.Add(Label1)
        Me.Frame1.Controls.Add(lblDeviceStatus)
        Me.Frame1.Controls.Add(Label2)
        Me.Frame1.Controls.Add(Label3)
        Me.Frame1.Controls.Add(Label4)
        Me.Frame1.Controls.Add(lblDevice)
        Me.Frame1.Controls.Add(lblDeviceSerial)
        Me.Frame1.Controls.Add(lblDeviceVersion)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
