' Sets up the connection form. On load it wires the receive handlers for the two serial ports SPA
' and SPP, binds the TempScan name grid and restores the last chosen TempScan row from GenInfo.
' Load then starts TimerStartA and copies licence data into fields that are shown in TextBox1. The
' Scan buttons fill the A and P combos with the ports the system reports. Changing any A combo
' saves all six A selections into the current TempScan row, while changing a P combo saves only
' that combo into GenInfo row 1. Both change handlers depend on TempscanDoing, which load sets,
' and do nothing while DoingLoad is set.
Imports DevExpress.XtraEditors.Controls
Imports System.IO.Ports
Imports System.Data.OleDb

Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses elsewhere in the class can bind to its events.
    ''' </summary>
    Public WithEvents TimerSetpUpdateA As System.Windows.Forms.Timer

    Private Sub FRMConnect_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Try

            ' Each load adds another handler, so if Load ran twice on one instance, every received
            ' chunk would be handled twice.
            AddHandler SPA.DataReceived, New System.IO.Ports.SerialDataReceivedEventHandler(AddressOf SPA_dataReceive)
            AddHandler SPP.DataReceived, New System.IO.Ports.SerialDataReceivedEventHandler(AddressOf SPP_dataReceive)

            GridConnectA.DataSource = DsTempScanNamesA.Tables(0)
            GridView1.Columns(0).Visible = False
            GridView1.Columns(1).Caption = "ID No."
            GridView1.Columns(2).Caption = "TempScan Name"
            GridView1.Columns(1).OptionsColumn.ReadOnly = True
            GridView1.Columns(2).OptionsColumn.ReadOnly = True
            GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
            ' Hides columns 3 to 24, which hold the port settings, so the table must have at least
            ' 25 columns or the loop throws and the rest of load is skipped.
            For i = 3 To 24
                GridView1.Columns(i).Visible = False
            Next i
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.Columns(1).Width = 40
            ' Row 0, column 5 of GenInfo holds the last TempScan row. When it is empty, row 0 is
            ' selected and 0 is written back and saved, so the next load takes the Else branch.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(0)(5)) Then
                TempscanDoing = 0
                GridView1.FocusedRowHandle = TempscanDoing
                GridView1.SelectRow(TempscanDoing)
                DsGenInfoA.Tables("GenInfo").Rows(0)(5) = TempscanDoing
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            Else
                ' Values outside the Int16 range throw here, and the catch below then skips the
                ' timer and licence setup.
                TempscanDoing = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(0)(5))
                GridView1.FocusedRowHandle = TempscanDoing
                GridView1.SelectRow(TempscanDoing)
            End If
            ' TimerStartA fires once a second, from load onwards.
            TimerStartA.Interval = 1000
            TimerStartA.Enabled = True

            ' Feature flags start at 2. Both licence branches below overwrite them, so 2 remains
            ' only if GetInterfaceData throws before either branch runs.
            For i = 0 To 15
                Features(i) = 2
            Next

            ' ===== Read any PCG interface data =====
            retVal = AltPcgi.GetInterfaceData(pcgis)

            ' A return of 0 is treated as success, and every licence field is copied from the
            ' filled structure.
            If retVal = 0 Then
                DaysLeft = pcgis.PCGI_DemoDaysLeft
                UsesLeft = pcgis.PCGI_DemoUsesLeft

                For i = 0 To 15
                    Features(i) = pcgis.PCGI_Features(i)
                Next

                SiteCode = pcgis.PCGI_SiteCode
                MachineID01 = pcgis.PCGI_MachineID01
                MachineID02 = pcgis.PCGI_MachineID02
                MachineID03 = pcgis.PCGI_MachineID03
                MachineID04 = pcgis.PCGI_MachineID04
                ApplicationStatus = pcgis.PCGI_ApplicationStatus
                ActivationCode = Convert.ToString(pcgis.PCGI_ActivationCode)
                DemoModeActive = pcgis.PCGI_DemoModeActive
            Else
                ' On failure every licence field becomes -1 and ActivationCode becomes the text
                ' "-1", so later checks see one consistent no-licence value.
                DevExpress.XtraEditors.XtraMessageBox.Show("There is no licence in this software", "No License", MessageBoxButtons.OK)

                retVal = -1

                DaysLeft = -1
                UsesLeft = -1

                For i = 0 To 15
                    Features(i) = -1
                Next

                SiteCode = -1
                MachineID01 = -1
                MachineID02 = -1
                MachineID03 = -1
                MachineID04 = -1
                ApplicationStatus = -1
                ActivationCode = "-1"
                DemoModeActive = -1
            End If
            ' Builds eight lines, one value per line, in the same order the fields were assigned
            ' above.
            TextBox1.Text = SiteCode & vbCrLf
            TextBox1.Text = TextBox1.Text & MachineID01 & vbCrLf
            TextBox1.Text = TextBox1.Text & MachineID02 & vbCrLf
            TextBox1.Text = TextBox1.Text & MachineID03 & vbCrLf
            TextBox1.Text = TextBox1.Text & MachineID04 & vbCrLf
            TextBox1.Text = TextBox1.Text & ApplicationStatus & vbCrLf
            TextBox1.Text = TextBox1.Text & ActivationCode & vbCrLf
            TextBox1.Text = TextBox1.Text & DemoModeActive & vbCrLf


            ' Only the value 1 shows the demo notice, so the -1 set when no licence is found shows
            ' nothing here.
            If DemoModeActive = 1 Then DevExpress.XtraEditors.XtraMessageBox.Show("This Software is in Demonstration Mode" & vbCrLf & _
                                                                                                 "All functions are available until" & vbCrLf & _
                                                                                                 "the days run or the number of uses" & vbCrLf & _
                                                                                                 "have been used at which time" & vbCrLf & _
                                                                                                 "the software will be unable to connect to" & vbCrLf & _
                                                                                                 "any TempScan until the software is licensed." & vbCrLf & _
                                                                                                 "To license the software, use the activation winow" & vbCrLf & _
                                                                                                 "on startup of the software and send the" & vbCrLf & _
                                                                                                 "Site and MID codes to the manufacture for an Activation Code.", "Demonstration Mode", MessageBoxButtons.OK)

        Catch ex As Exception
            ' Any exception in load ends the whole setup at that point and shows this method's
            ' name with the message.
            DevExpress.XtraEditors.XtraMessageBox.Show("FRMConnect_Load" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the structure ByRef, so the library fills the caller's copy, and returns the
    ''' library's status code unchanged.
    ''' </summary>
    Public Shared Function GetInterfaceData(ByRef pis As PCG_INTERFACE_STRUCT) As Integer
        Return AltPcgiLibrary.GetInterfaceData(pis)
    End Function

    Private Sub SerialScanA_Click(sender As Object, e As EventArgs) Handles SerialScanA.Click
        Try

            ' Clearing first stops repeated scans from adding the same port names twice.
            SerialPortCombo1A.Properties.Items.Clear()
            ' The port list is kept on FRMmdi as well as shown in the combo.
            FRMmdi.SerialPortsA = SerialPort.GetPortNames()
            SerialPortCombo1A.Properties.Items.AddRange(FRMmdi.SerialPortsA)
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("FRMConnect.SerialScanA_Click" & vbCrLf & ex.Message)
        End Try

    End Sub

    Private Sub SerialScanP_Click(sender As Object, e As EventArgs) Handles SerialScanP.Click
        Try
            SerialPortCombo1P.Properties.Items.Clear()
            FRMmdi.SerialPortsP = SerialPort.GetPortNames()
            SerialPortCombo1P.Properties.Items.AddRange(FRMmdi.SerialPortsP)
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("FRMConnect.SerialScanP_Click" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub SerialPortCombo1A_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles SerialPortCombo1A.SelectedIndexChanged, _
            SerialPortCombo2A.SelectedIndexChanged, _
            SerialPortCombo3A.SelectedIndexChanged, _
            SerialPortCombo4A.SelectedIndexChanged, _
            SerialPortCombo5A.SelectedIndexChanged, _
            SerialPortCombo6A.SelectedIndexChanged
        Try
            ' While DoingLoad is set, nothing is closed, saved or reapplied.
            If DoingLoad Then Exit Sub
            ' The port is closed before its settings are rewritten and FRMmdi.SetSerialPortA is
            ' called.
            If SPA.IsOpen Then SPA.Close()
            ' The speed comes from SerialPortCombo2A alone, whichever combo raised the event.
            ' Index 0 to 2 gives 13, 3 gives 8, 4 gives 4 and 5 gives 2. Any other index,
            ' including -1 when nothing is selected, gives 1.
            Select Case SerialPortCombo2A.SelectedIndex
                Case 0 To 2
                    speed = 13
                Case 3
                    speed = 8
                Case 4
                    speed = 4
                Case 5
                    speed = 2
                Case Else
                    speed = 1
            End Select

            ' All six combos are saved every time into the row TempscanDoing. Combo n puts its
            ' index in column n+2 and its text in column n+8, so combo 3 writes columns 5 and 11.
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(3) = SerialPortCombo1A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(9) = SerialPortCombo1A.Text
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(4) = SerialPortCombo2A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(10) = SerialPortCombo2A.Text
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(5) = SerialPortCombo3A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(11) = SerialPortCombo3A.Text
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(6) = SerialPortCombo4A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(12) = SerialPortCombo4A.Text
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(7) = SerialPortCombo5A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(13) = SerialPortCombo5A.Text
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(8) = SerialPortCombo6A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(14) = SerialPortCombo6A.Text

            ' The adapter writes the changed row back before FRMmdi applies the new settings.
            DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
            FRMmdi.SetSerialPortA()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("FRMConnect.SerialPortCombo1A_SelectedIndexChanged_1" & vbCrLf & ex.Message)
        End Try

    End Sub
    Private Sub SerialPortCombo1P_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles SerialPortCombo1P.SelectedIndexChanged, _
        SerialPortCombo2P.SelectedIndexChanged, _
        SerialPortCombo3P.SelectedIndexChanged, _
        SerialPortCombo4P.SelectedIndexChanged, _
        SerialPortCombo5P.SelectedIndexChanged, _
        SerialPortCombo6P.SelectedIndexChanged
        Dim i, index As Integer
        Dim port As String = "Not Found"
        Try
            If DoingLoad Then Exit Sub
            SPP.Close()
            ' The 16th character of the sender's name is its digit. For example,
            ' "SerialPortCombo3P" gives 3, and a non-digit there throws and is caught below.
            i = Convert.ToInt16(Mid(sender.name, 16, 1))
            ' The builder generates the update commands DaGenInfoA uses for the Update call below.
            Dim cb As New OleDbCommandBuilder(DaGenInfoA)

            ' Only the combo that raised the event is read. A number outside 1 to 6 would leave
            ' port as "Not Found" and index as 0.
            Select Case i
                Case 1
                    port = SerialPortCombo1P.Text
                    index = SerialPortCombo1P.SelectedIndex
                Case 2
                    port = SerialPortCombo2P.Text
                    index = SerialPortCombo2P.SelectedIndex
                Case 3
                    port = SerialPortCombo3P.Text
                    index = SerialPortCombo3P.SelectedIndex
                Case 4
                    port = SerialPortCombo4P.Text
                    index = SerialPortCombo4P.SelectedIndex
                Case 5
                    port = SerialPortCombo5P.Text
                    index = SerialPortCombo5P.SelectedIndex
                Case 6
                    port = SerialPortCombo6P.Text
                    index = SerialPortCombo6P.SelectedIndex
            End Select
            ' Combo i stores its index in column i and its text in column i+10 of GenInfo row 1.
            ' For example, combo 4 writes columns 4 and 14.
            DsGenInfoA.Tables("GenInfo").Rows(1)(i) = index
            DsGenInfoA.Tables("GenInfo").Rows(1)(i + 10) = port
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            FRMmdi.SetSerialPortP()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("FRMConnect.SerialPortCombo1P_SelectedIndexChanged_1" & vbCrLf & ex.Message)
        End Try

    End Sub

End Class
