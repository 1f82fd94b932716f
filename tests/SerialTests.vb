Imports System.IO
Imports System.Text.RegularExpressions
Imports Xunit

Public Class SerialTests

    ''' <summary>
    ''' The path is fixed, so only one run at a time can hold it; ProgramRun ends socat on Dispose,
    ''' which removes the link.
    ''' </summary>
    Private Const DevicePort As String = "/dev/ttyS9"

    ''' <summary>
    ''' Starts the program beside a port (a socat address at its other end) and points the selected
    ''' unit's port A at it, as a user picks it. The stored port index is cleared first: it counts in a
    ''' port list that the new port joins.
    ''' </summary>
    Private Shared Function RunOnPort(portEnd As String) As ProgramRun
        Dim Run As New ProgramRun(Sub(Prepared)
                                      ' The port is started in the preparation step, before the
                                      ' form loads, so the form's start-up port list already holds
                                      ' it; {Folder} becomes the run's own folder.
                                      Prepared.StartPort(DevicePort, portEnd.Replace("{Folder}", Prepared.Folder))
                                      Prepared.Execute("TempScan.accdb", "UPDATE TempScanNames SET PortIndex1 = -1")
                                  End Sub)
        ' IndexOf gives -1 when the port is not listed, which would leave no port chosen rather
        ' than pick the device.
        Run.Connect.SerialPortCombo1A.SelectedIndex = Run.Connect.SerialPortCombo1A.Properties.Items.IndexOf(DevicePort)
        Return Run
    End Function

    Private Shared Function RunBesideDevice() As ProgramRun
        ' ID 17, version 2.05 and 3 resets are the values the connect test expects to see echoed
        ' in the answer fields.
        Return RunOnPort(ProgramRun.DeviceCommand("17", "2.05", "3"))
    End Function

    Private Shared Sub ConnectAndWait(Run As ProgramRun)
        Run.Connect.ConnectTempScanA.PerformClick()
        ' Waits up to 10 seconds for the status text; on a timeout, the assertion message lists
        ' the boxes raised, joined with " / ".
        Assert.True(Run.Pump(Function() Run.Connect.ConnectStatusA.Text = "Connected", 10), String.Join(" / ", Run.Boxes))
    End Sub

    <Fact>
    Public Sub RescanCommPorts_ListsTheDevicePort()
        Using Run As New ProgramRun()
            Run.StartPort(DevicePort, ProgramRun.DeviceCommand("17", "2.05", "3"))
            ' The port started after the program loaded, so it is absent until a rescan.
            Assert.DoesNotContain(DevicePort, Run.Connect.SerialPortCombo1A.Properties.Items.Cast(Of String))
            Run.Connect.SerialScanA.PerformClick()
            Run.Connect.SerialScanP.PerformClick()
            Assert.Contains(DevicePort, Run.Connect.SerialPortCombo1A.Properties.Items.Cast(Of String))
            Assert.Contains(DevicePort, Run.Connect.SerialPortCombo1P.Properties.Items.Cast(Of String))
            Assert.Contains(DevicePort, Run.Mdi.SerialPortsA)
        End Using
    End Sub

    <Fact>
    Public Sub ASerialSettings_AreSavedAtOnceAndSetPortA()
        Using Run As ProgramRun = RunBesideDevice()
            ' Index 8 of the baud combo is 19200, as PortText2 reads back; this one change stores
            ' every port setting.
            Run.Connect.SerialPortCombo2A.SelectedIndex = 8
            Assert.Equal(DevicePort, Run.Scalar("TempScan.accdb", "SELECT PortText1 FROM TempScanNames"))
            ' The string reads PortText2, PortIndex2 to PortIndex6, then PortText3 to PortText6:
            ' baud index 8, the other indexes 3,0,2,0, and texts 8, 1, None, None.
            Assert.Equal("19200|8|3|0|2|0|8|1|None|None", Run.Scalar("TempScan.accdb", "SELECT PortText2 || '|' || PortIndex2 || '|' || PortIndex3 || '|' || PortIndex4 || '|' || PortIndex5 || '|' || PortIndex6 || '|' || PortText3 || '|' || PortText4 || '|' || PortText5 || '|' || PortText6 FROM TempScanNames"))
            ' SPA is port A's object; its name and baud show that the settings were applied to the
            ' port as well as stored.
            Assert.Equal(DevicePort, SPA.PortName)
            Assert.Equal(19200, SPA.BaudRate)
        End Using
    End Sub

    <Fact>
    Public Sub PSerialSettings_AreSavedToGenInfoRowOneAndSetPortP()
        Using Run As New ProgramRun()
            ' Index 2 of P's data-bits combo is stored as Info3 = 2 and Info13 = 7 in GenInfo row
            ' 1. It sets SPP to 7 data bits while SPA keeps 8.
            Run.Connect.SerialPortCombo3P.SelectedIndex = 2
            Assert.Equal("2|7", Run.Scalar("TempScan.accdb", "SELECT Info3 || '|' || Info13 FROM GenInfo WHERE GenInfoKey = 1"))
            Assert.Equal(7, SPP.DataBits)
            Assert.Equal(8, SPA.DataBits)
        End Using
    End Sub

    <Fact>
    Public Sub Connect_ShowsTheTempScansAnswer()
        Using Run As ProgramRun = RunBesideDevice()
            ConnectAndWait(Run)
            Assert.Equal("17", Run.Connect.TextTempScanIDSentA.Text)
            Assert.Equal("2.05", Run.Connect.TextTempScanVersionA.Text)
            Assert.Equal("3", Run.Connect.TextTempScanResetsA.Text)
            ' The time and date come from the device's clock, so only their HH:mm:ss dd/MM/yyyy
            ' shape is checked.
            Assert.Matches(New Regex("^\d\d:\d\d:\d\d \d\d/\d\d/\d{4}$"), Run.Connect.TextTempScanTimeDateA.Text)
            Assert.Equal(Color.Green, Run.Connect.LineShapeA.BorderColor)
            Assert.False(Run.Connect.GroupControl80.Enabled Or Run.Connect.GroupControl2.Enabled Or Run.Connect.GroupControl4.Enabled)
            Assert.True(TempScanConA)
            Assert.Equal("", Run.Mdi.TextInA.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Connect_WhileThePortIsOpen_SaysSo()
        Using Run As ProgramRun = RunBesideDevice()
            ConnectAndWait(Run)
            Run.Boxes.Clear()
            ' A second click with the port open does not reconnect: it raises one box and leaves
            ' the earlier answer fields as they were.
            Run.Connect.ConnectTempScanA.PerformClick()
            Run.Pump()
            Assert.Equal({"Port Opened: The port is already open."}, Run.Boxes)
            Assert.Equal("Connected", Run.Connect.ConnectStatusA.Text)
            Assert.Equal("17", Run.Connect.TextTempScanIDSentA.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Connect_WithNothingAnswering_ResendsFourTimesThenGivesUp()
        ' cat writes whatever the program sends into sent.txt and never answers, so connecting
        ' must time out.
        Using Run As ProgramRun = RunOnPort("SYSTEM:cat > {Folder}/sent.txt")
            Run.Boxes.Clear()
            Run.Connect.ConnectTempScanA.PerformClick()
            ' Up to 25 seconds is allowed because the program resends several times before giving
            ' up.
            Assert.True(Run.Pump(Function() Run.Boxes.Count > 0, 25))
            Assert.StartsWith("No TempScan: The TempScan failed to connect.", Run.Boxes.Single())
            ' Five matches of thirty Z's, CONNECTK and Chr(4) are the first send plus four
            ' resends.
            Assert.Equal(5, Regex.Matches(File.ReadAllText(Path.Combine(Run.Folder, "sent.txt")), "Z{30}CONNECTK" & Chr(4)).Count)
            Assert.False(SPA.IsOpen)
            Assert.Equal("Not Connected", Run.Connect.ConnectStatusA.Text)
            Assert.Equal(Color.Red, Run.Connect.LineShapeA.BorderColor)
        End Using
    End Sub

    <Fact>
    Public Sub Disconnect_ClosesThePortAndResetsTheScreen()
        Using Run As ProgramRun = RunBesideDevice()
            ConnectAndWait(Run)
            Run.Boxes.Clear()
            Run.Connect.DisConnectTempScanA.PerformClick()
            Assert.False(SPA.IsOpen)
            Assert.Equal("????", Run.Connect.TextTempScanIDSentA.Text)
            Assert.Equal("????", Run.Connect.TextTempScanTimeDateA.Text)
            Assert.Equal("Not Connected", Run.Connect.ConnectStatusA.Text)
            Assert.Equal(Color.Red, Run.Connect.LineShapeA.BorderColor)
            Assert.True(Run.Connect.GroupControl80.Enabled And Run.Connect.GroupControl2.Enabled And Run.Connect.GroupControl4.Enabled)
            Assert.False(TempScanConA)
            Assert.Empty(Run.Boxes)
            ' Disconnecting again with the port already closed gives exactly one "Port Closed"
            ' box.
            Run.Connect.DisConnectTempScanA.PerformClick()
            Assert.Equal({"Port Closed: The port is already closed."}, Run.Boxes)
        End Using
    End Sub

End Class
