' At startup it looks for USBm devices, shows device 0's product, ID, serial and version in
' labels, then sets up its ports and starts a timer that keeps showing the byte read from port A;
' if no device is found, the labels turn red and read Unknown.
Option Strict Off
Option Explicit On

Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	Dim result As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(255)
    ''' <summary>
    ''' Each device-text call is given workstr as a 255-character buffer, and the label is set from
    ''' workstr afterwards.
    ''' </summary>
    Dim workstr As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(255)
    Dim PortAStatus As Byte

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        If USBm_FindDevices() Then

            lblDeviceStatus.Text = "USBm Devices Found"
            lblDeviceStatus.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 144, 0))

            result.Value = CStr(USBm_DeviceProd(0, workstr.Value))
            lblDevice.Text = "0x" & Hex(USBm_DevicePID(0)) & " : " & workstr.Value
            result.Value = CStr(USBm_DeviceSer(0, workstr.Value))
            lblDeviceSerial.Text = workstr.Value
            lblDeviceVersion.Text = "0x" & Hex(USBm_DeviceDID(0))

            ' Ports are set up before the timer starts, so every port A read goes to a device
            ' already initialised.
            USBm_InitPorts(0)

            Timer1.Enabled = True

        Else

            lblDeviceStatus.Text = "USBm Devices Not Found"
            lblDeviceStatus.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(240, 0, 0))
            lblDevice.Text = "Unknown"
            lblDevice.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(240, 0, 0))
            lblDeviceSerial.Text = "Unknown"
            lblDeviceSerial.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(240, 0, 0))
            lblDeviceVersion.Text = "Unknown"
            lblDeviceVersion.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(240, 0, 0))

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        USBm_ReadA(0, PortAStatus)
        ' Option Strict Off lets the byte become its decimal text here, so 200 shows as "200".
        lblADCOutput.Text = PortAStatus
    End Sub

End Class
