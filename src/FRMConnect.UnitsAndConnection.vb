' Keeps the list of TempScan records for serial channel A and manages the serial link to a
' TempScan unit. Changing the grid's focused row saves the chosen index in GenInfo and has FRMmdi
' reload the matching per-record Access database. The add and delete handlers keep the
' TempScanNames table, the per-record .accdb copy and its ten .slf history copies in the current
' directory in step, with MaxRowsTempScanNamesA tracking the row count. Connecting opens SPA,
' sends a connect string and arms a retry timer. Received bytes are passed one at a time to the UI
' thread, where they build up FRMmdi.TextInA for FRMmdi.SearchTextA; disconnect, exhausted retries
' and input errors all return the display to the not-connected state.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports System.IO
Imports System.IO.Ports
Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            ' Skipped while the form is loading, so a focus change made in code does not rewrite
            ' the saved selection or reload a database.
            If DoingLoad = True Then Exit Sub
            ' TempScanChange stays raised for the whole switch and is cleared only once the new
            ' record has loaded.
            TempScanChange = True
            ' Saving the focused row handle in GenInfo row 0 column 5 keeps the selection across
            ' sessions.
            DsGenInfoA.Tables("GenInfo").Rows(0).Item(5) = e.FocusedRowHandle
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            ' The grid row handle is used directly as the row index into TempScanNames, so grid
            ' order and table order must match.
            TempscanDoing = GridView1.FocusedRowHandle()
            FRMmdi.SetSerialPortA()
            ' The file name comes from the ID column (item 1). For example, ID 12 gives
            ' "\t-12.accdb", which is later joined to CurDir(). SetSerialPortA runs first, then
            ' LoadTempScanA opens that file.
            CurrentTempScanA = "\t-" + Convert.ToString(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1)) + ".accdb"
            FRMmdi.LoadTempScanA()
            TempScanChange = False
        Catch ex As Exception
            XtraMessageBox.Show("FRMConnect.GridView1_FocusedRowChanged" & vbCrLf & ex.Message)
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Thes subs here control the buttons to control the TempScan passed database
    'i.e. add, delete TempScans from the database
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub AddTempScanA_Click(sender As Object, e As EventArgs) Handles AddTempScanA.Click
        Try

            Dim IDNC As Integer = 0
            ' An OleDbCommandBuilder attached to the adapter generates the INSERT command that the
            ' Update call below needs.
            Dim ta As New OleDb.OleDbCommandBuilder(DaTempScanNamesA)
            Dim MyRow As DataRow
            Dim Result As DialogResult
            ' A missing name also clears the ID box, so both inputs start empty on the next try.
            If TextTempScanNameA.Text = "" Then
                Result = XtraMessageBox.Show("There is no name associated" & vbCrLf & "with the new TempScan, this operation will cease.", "No Name", MessageBoxButtons.OK)
                TextTempScanIDA.Text = ""
                Exit Sub
            End If
            If TextTempScanIDA.Text = "" Then
                Result = XtraMessageBox.Show("There is no ID number associated" & vbCrLf & "with the new TempScan, this operation will cease.", "No Number", MessageBoxButtons.OK)
                TextTempScanNameA.Text = ""
                Exit Sub
            End If
            Result = XtraMessageBox.Show("Are you sure, this will add a new" & vbCrLf & "TempScan to the data base.", "Confirmation", MessageBoxButtons.YesNo)
            If Result = DialogResult.Yes Then

                ' Rows with a null ID are skipped. An ID equal to the typed text stops the add
                ' before any file is copied.
                If MaxRowsTempScanNamesA > 0 Then
                    For IDNC = 0 To (MaxRowsTempScanNamesA - 1)
                        If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(IDNC).Item(1)) = False Then
                            If DsTempScanNamesA.Tables("TempScanNames").Rows(IDNC).Item(1) = TextTempScanIDA.Text Then
                                Result = XtraMessageBox.Show("There is already an ID number in the database with this number." & vbCrLf & "The new added TepmScan must have a unique ID number." & vbCrLf & "This operation will cease.", "Identical Number", MessageBoxButtons.OK)
                                TextTempScanIDA.Text = ""
                                TextTempScanNameA.Text = ""
                                Exit Sub
                            End If
                        End If
                    Next
                End If
                'Copy the tempscan access database to the new name
                Dim SourceFile As String

                ' ts.accdb acts as the template for every new record. FileCopy throws if a source
                ' is missing; the catch then shows the error and no row is added.
                SourceFile = CurDir() & "\ts.accdb"
                Dim NewFile As String = CurDir() & "\t-" + TextTempScanIDA.Text & ".accdb"
                FileCopy(SourceFile, NewFile)
                '*****************************************
                'Now copy the slf histories
                SourceFile = CurDir() & "\s0" + ".slf"                                '0
                NewFile = CurDir() & "\s0-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s1" + ".slf"                                '1
                NewFile = CurDir() & "\s1-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s2" + ".slf"                                '2
                NewFile = CurDir() & "\s2-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s3" + ".slf"                                '3
                NewFile = CurDir() & "\s3-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s4" + ".slf"                                '4
                NewFile = CurDir() & "\s4-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s5" + ".slf"                                '5
                NewFile = CurDir() & "\s5-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s6" + ".slf"                                '6
                NewFile = CurDir() & "\s6-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s7" + ".slf"                                '7
                NewFile = CurDir() & "\s7-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s8" + ".slf"                                '8
                NewFile = CurDir() & "\s8-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)

                SourceFile = CurDir() & "\s9" + ".slf"                                '9
                NewFile = CurDir() & "\s9-" + TextTempScanIDA.Text + ".slf"
                FileCopy(SourceFile, NewFile)
                '******************************************
                'Do the new row
                MyRow = DsTempScanNamesA.Tables("TempScanNames").NewRow()
                ' The new row is appended at the end, so after the recount it sits at index
                ' MaxRowsTempScanNamesA - 1.
                DsTempScanNamesA.Tables("TempScanNames").Rows.Add(MyRow)
                'Get the max number of rows
                MaxRowsTempScanNamesA = DsTempScanNamesA.Tables("TempScanNames").Rows.Count
                'write the new values
                DsTempScanNamesA.Tables("TempScanNames").Rows(MaxRowsTempScanNamesA - 1).Item(1) = TextTempScanIDA.Text
                DsTempScanNamesA.Tables("TempScanNames").Rows(MaxRowsTempScanNamesA - 1).Item(2) = TextTempScanNameA.Text
                ' Columns 3 to 14 of the new record are seeded from GenInfo row 2, so every new
                ' TempScan starts with those stored values.
                For IDNC = 3 To 14
                    DsTempScanNamesA.Tables("TempScanNames").Rows(MaxRowsTempScanNamesA - 1).Item(IDNC) = DsGenInfoA.Tables("GenInfo").Rows(2).Item(IDNC)
                Next
                ' Writes the insert to the database, then clears both inputs ready for the next
                ' entry.
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
                TextTempScanNameA.Text = ""
                TextTempScanIDA.Text = ""
            Else
                TextTempScanNameA.Text = ""
                TextTempScanIDA.Text = ""

            End If
        Catch ex As Exception
            XtraMessageBox.Show("FRMConnect.AddTempScanA.Click" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub DeletTempScanA_Click(sender As Object, e As EventArgs) Handles DeletTempScanA.Click
        Dim IDNC As Integer = 0
        ' The command builder supplies the DELETE command used by Update below.
        Dim ta As New OleDb.OleDbCommandBuilder(DaTempScanNamesA)
        Try
            ' At least one record must always remain, so the last one cannot be deleted.
            If MaxRowsTempScanNamesA = 1 Then
                XtraMessageBox.Show("There is only one TempScan left. " & vbCrLf & "There must be at least one TempScan in the database." & vbCrLf & "Add a TempScan then delete the required TempScan from the data base.", "Can not delete", MessageBoxButtons.OK)
                Exit Sub
            End If
            Dim Result As DialogResult
            Result = XtraMessageBox.Show("Are you sure, this will delete the currently selected" & vbCrLf & "TempScan from the data base and all history etc.", "Confirmation", MessageBoxButtons.YesNo)
            If Result = DialogResult.Yes Then
                ' The files are removed before the row is marked deleted, because the ID is read
                ' from the row and a deleted DataRow cannot be read. Missing files are skipped,
                ' not treated as errors.
                If My.Computer.FileSystem.FileExists(CurDir() & "\t-" & DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1) & ".accdb") Then Kill(CurDir() & "\t-" & DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1) & ".accdb") 'Kill the temp scan database file
                For IDNC = 0 To 9
                    If My.Computer.FileSystem.FileExists(CurDir() & "\s" & IDNC & "-" & DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1) & ".slf") Then Kill(CurDir() & "\s" & IDNC & "-" & DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1) & ".slf")
                Next
                'Kill the slf history files
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Delete()
                ' Update sends the DELETE for the row marked at TempscanDoing. The count is then
                ' reduced to match.
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
                'All is gone, so reduce the max rows by one.
                MaxRowsTempScanNamesA = MaxRowsTempScanNamesA - 1
            End If
        Catch ex As Exception
            XtraMessageBox.Show("FRMConnect.DeletTempScanA.Click" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub CheckAutoConnectA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckAutoConnectA.CheckedChanged
        ' CheckState converts to 0 for Unchecked, 1 for Checked and 2 for Indeterminate. The value
        ' is saved to GenInfo row 0 column 7 at once.
        DsGenInfoA.Tables("GenInfo").Rows(0).Item(7) = Convert.ToInt16(CheckAutoConnectA.CheckState)
        DaGenInfoA.Update(DsGenInfoA, "GenInfo")
    End Sub

    Private Sub CheckOnErrorA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckOnErrorA.CheckedChanged
        Dim State As Integer = Convert.ToInt16(CheckOnErrorA.CheckState)
        ' Stored in GenInfo row 2 column 2. Any nonzero state, including Indeterminate, sets
        ' AutoDisconnectA to True.
        DsGenInfoA.Tables("GenInfo").Rows(2).Item(2) = State
        DaGenInfoA.Update(DsGenInfoA, "GenInfo")
        AutoDisconnectA = Convert.ToBoolean(State)
    End Sub

    Public Sub ConnecttoTempScanA()
        ' Lets other code start a connection through the same checks and setup as the button.
        ConnectTempScanA.PerformClick()
    End Sub

    Private Sub ConnectTempScanA_Click(sender As Object, e As EventArgs) Handles ConnectTempScanA.Click
        Try
            FRMmdi.TextInA.Text = ""
            ' Opening an already open port is refused rather than attempted.
            If SPA.IsOpen = True Then
                XtraMessageBox.Show("The port is already open.", "Port Opened", MessageBoxButtons.OK)
                Exit Sub
            End If
            SPA.Open()
            ConnectTempScanA.Image = My.Resources.computer_network_green
            DisConnectTempScanA.Image = My.Resources.computer_network_green
            TextTempScanTimeDateA.Text = ""
            TextTempScanVersionA.Text = ""
            TextTempScanResetsA.Text = ""
            TextTempScanIDSentA.Text = ""
            ConnectStatusA.Text = "Waiting for TempScan"
            ConnectStatusA.Left = 50
            ' The connect message is thirty "Z" characters followed by CONNECTK and
            ' EndOfTransmission. The retry timer resends exactly the same string.
            SerialPortTxA = "ZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZCONNECTK" & EndOfTransmission
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
            ' The retry counter starts at zero. The first tick uses the timer's current interval;
            ' later ticks use 3000 ms.
            TimerConnectTimeOutA.Enabled = True
            SerialConnectTOutA = 0
        Catch ex As Exception
            XtraMessageBox.Show("ConnectTempScanA_Click" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub DisConnectTempScanA_Click(sender As Object, e As EventArgs) Handles DisConnectTempScanA.Click
        Try
            TimerConnectTimeOutA.Enabled = False
            If SPA.IsOpen = False Then
                XtraMessageBox.Show("The port is already closed.", "Port Closed", MessageBoxButtons.OK)
                Exit Sub
            End If
            SPA.Close()
            ConnectTempScanA.Image = My.Resources.computer_network_red
            DisConnectTempScanA.Image = My.Resources.computer_network_red
            GroupControl80.Enabled = True
            GroupControl2.Enabled = True
            GroupControl4.Enabled = True
            LineShapeA.BorderColor = Color.Red
            TextTempScanTimeDateA.Text = "????"
            TextTempScanVersionA.Text = "????"
            TextTempScanResetsA.Text = "????"
            TextTempScanIDSentA.Text = "????"
            ConnectStatusA.Text = "Not Connected"
            ConnectStatusA.Left = 80
            TempScanConA = False
        Catch ex As Exception
            XtraMessageBox.Show("DisConnectTempScanA_Click" & vbCrLf & ex.Message)
        End Try
    End Sub


    Private Sub TimerConnectTimeOutA_Tick(sender As Object, e As EventArgs) Handles TimerConnectTimeOutA.Tick
        'If it gets here, no connection was made on serial port A
        Try
            ' The timer is disabled first so it cannot tick again while a message box is open, and
            ' it is re-enabled only on the retry path.
            TimerConnectTimeOutA.Enabled = False
            ' Trace: ticks with counter 0, 1, 2 and 3 each resend and increment. The fifth tick
            ' sees 4, reports the failure and disconnects.
            If SerialConnectTOutA > 3 Then
                XtraMessageBox.Show("The TempScan failed to connect." & vbCrLf & "Check all cables and connections and port number etc.", "No TempScan", MessageBoxButtons.OK)
                ' PerformClick reuses the disconnect handler to close the port and reset the
                ' display.
                DisConnectTempScanA.PerformClick()
            Else
                FRMmdi.TextInA.Text = ""
                SerialPortTxA = "ZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZCONNECTK" + EndOfTransmission
                SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                SerialConnectTOutA = SerialConnectTOutA + 1
                TimerConnectTimeOutA.Interval = 3000
                TimerConnectTimeOutA.Enabled = True
            End If
        Catch ex As Exception
            TimerConnectTimeOutA.Enabled = False
            XtraMessageBox.Show("TimerConnectTimeOutA_Tick" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub SPA_dataReceive(sender As Object, e As SerialDataReceivedEventArgs)
        Dim data As Integer
        ' Each byte waiting on the port is read on the thread that raised the event. BeginInvoke
        ' queues txt_outA on the form's thread one byte at a time, in arrival order.
        SPA.ReadTimeout = 5000
        Try
            While (SPA.BytesToRead > 0)
                data = SPA.ReadByte()
                BeginInvoke(New mydel(AddressOf txt_outA), New Object() {data})
            End While
        Catch ex As Exception
            XtraMessageBox.Show("SPA_DataReceived" & vbCrLf & "Serial port A has tiomed out" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub SPP_dataReceive(sender As Object, e As SerialDataReceivedEventArgs)
        Dim data As Integer

        SPP.ReadTimeout = 5000
        Try
            While (SPP.BytesToRead > 0)
                data = SPP.ReadByte()
                BeginInvoke(New mydel(AddressOf txt_outP), New Object() {data})
            End While
        Catch ex As Exception
            XtraMessageBox.Show("SPP_DataReceived" & vbCrLf & "Serial port A has tiomed out" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub txt_outA(ByVal I As Integer)
        Try
            ' Each byte becomes one character on the accumulated input text, which SearchTextA
            ' then scans.
            FRMmdi.TextInA.Text += Chr(I)
            FRMmdi.SearchTextA()
        Catch ex As Exception
            ' A failure while handling input stops the timeout timer, closes the port and resets the
            ' display and the connected flag the same way as the disconnect handler.
            TimerConnectTimeOutA.Enabled = False
            SPA.Close()
            ConnectTempScanA.Image = My.Resources.computer_network_red
            DisConnectTempScanA.Image = My.Resources.computer_network_red
            GroupControl80.Enabled = True
            GroupControl2.Enabled = True
            GroupControl4.Enabled = True
            TextTempScanTimeDateA.Text = "????"
            TextTempScanVersionA.Text = "????"
            TextTempScanResetsA.Text = "????"
            TextTempScanIDSentA.Text = "????"
            LineShapeA.BorderColor = Color.Red
            ConnectStatusA.Text = "Not Connected"
            ConnectStatusA.Left = 80
            TempScanConA = False
            XtraMessageBox.Show("txt_outA" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub txt_outP(ByVal I As Integer)
    End Sub


    'This event delegate handles the TempScan setting point wasn't updated.
    Public Sub TimerSetpUpdateA_Tick() Handles TimerSetpUpdateA.Tick
        Try
            ' Both the early exit and the warning restore GridViewColourToDo to TransColour.
            TimerSetpUpdateA.Enabled = False
            TimerSetpUpdateA.Stop()
            ' GotSetPoint set before the tick means the set point was confirmed. It is cleared so
            ' the next update needs a fresh confirmation.
            If GotSetPoint = True Then
                GotSetPoint = False
                GridViewColourToDo = TransColour
                Exit Sub
            End If
            XtraMessageBox.Show("The set point was not updated to the Tempscan correctly." & vbCrLf & "You will have to redo the set point again.", "Set Point not updated to the TempScan", MessageBoxButtons.OK)
            GridViewColourToDo = TransColour
        Catch ex As Exception
            TimerSetpUpdateA.Enabled = False
            XtraMessageBox.Show("TimerSetpUpdateA_Elapsed" & vbCrLf & ex.Message)
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' End of temp scan control subroutines
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub DatabaseCompactA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DatabaseCompactA.Click
        Try
            ' CurrentTempScanA begins with a backslash, so joining it to CurDir() gives the full
            ' path of the record's database.
            Dim currentDBFilePath As String = CurDir() & CurrentTempScanA
            Dim newDBFilePath As String = CurDir() & "\newdb.accdb"
            Dim Engine As New Microsoft.Office.Interop.Access.Dao.DBEngine
            ' A leftover temporary file is removed first, because CompactDatabase needs a
            ' destination that does not exist yet.
            If File.Exists(newDBFilePath) Then
                Kill(newDBFilePath)
            End If
            ' The database is compacted into the temporary file, then the original is deleted, the
            ' compacted copy is put back under the original name, and the temporary file is
            ' removed.
            Engine.CompactDatabase(currentDBFilePath, newDBFilePath)
            Kill(currentDBFilePath)
            FileCopy(newDBFilePath, currentDBFilePath)
            Kill(newDBFilePath)
            ' Mid from position 2 drops the leading backslash, so "\t-12.accdb" is shown as
            ' "t-12.accdb".
            XtraMessageBox.Show("The Database " & Mid(CurrentTempScanA, 2) & " has been compacted successfully.", "Database Compacted", MessageBoxButtons.OK)
        Catch ex As Exception
            XtraMessageBox.Show("CompactA" & vbCrLf & ex.Message)
            ' On failure the current-record connection is closed.
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub

End Class
