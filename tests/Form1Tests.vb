' One test a job: Form1 shown in a real window, its own Load and Timer1 events, on a board file
' that the test writes for the USBm stand-in.
Public Class Form1Tests
    Private ReadOnly BoardFile As String = IO.Path.GetTempFileName()
    Private ReadOnly Red As Color = Color.FromArgb(240, 0, 0)

    Private Function Show(ByVal Board As String) As Project1.Form1
        If Board IsNot Nothing Then IO.File.WriteAllText(BoardFile, Board)
        Environment.SetEnvironmentVariable("USBM_BOARD", If(Board Is Nothing, BoardFile & ".none", BoardFile))
        Dim Form As New Project1.Form1()
        Form.Show()
        Return Form
    End Function

    ' Runs the window's events until Done holds, for at most five seconds.
    Private Sub Pump(ByVal Done As Func(Of Boolean))
        Dim Timeout As Date = Now.AddSeconds(5)
        Do Until Done() OrElse Now > Timeout
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub BoardFoundIsShown()
        Using Form = Show("product=Test board" & vbLf & "serial=SN-77" & vbLf & "pid=0x2A5" & vbLf & "did=259" & vbLf)
            Assert.True(Form.Visible)
            Assert.Equal("ADC Interface", Form.Text)
            Assert.Equal("USBm Devices Found", Form.lblDeviceStatus.Text)
            ' The driver ends its text with a NUL inside the 255-character buffer; the window shows
            ' the label up to there.
            Assert.Equal("0x2A5 : Test board", Form.lblDevice.Text.Split(vbNullChar)(0))
            Assert.Equal("SN-77", Form.lblDeviceSerial.Text.Split(vbNullChar)(0))
            Assert.Equal("0x103", Form.lblDeviceVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NoBoardIsReportedInRed()
        Using Form = Show(Nothing)
            Assert.Equal("USBm Devices Not Found", Form.lblDeviceStatus.Text)
            Assert.Equal(Red.ToArgb(), Form.lblDeviceStatus.ForeColor.ToArgb())
            For Each Label In {Form.lblDevice, Form.lblDeviceSerial, Form.lblDeviceVersion}
                Assert.Equal("Unknown", Label.Text)
                Assert.Equal(Red.ToArgb(), Label.ForeColor.ToArgb())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PortAReadingFollowsTheBoard()
        Using Form = Show("product=Test board" & vbLf & "porta=17" & vbLf)
            Pump(Function() Form.lblADCOutput.Text = "17")
            Assert.Equal("17", Form.lblADCOutput.Text)
            IO.File.WriteAllText(BoardFile, "product=Test board" & vbLf & "porta=0x99" & vbLf)
            Pump(Function() Form.lblADCOutput.Text = "153")
            Assert.Equal("153", Form.lblADCOutput.Text)
        End Using
    End Sub
End Class
