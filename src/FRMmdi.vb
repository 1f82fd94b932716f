Imports System.Data.OleDb
Imports System.IO.Ports
Imports DevExpress.XtraEditors

''' <summary>
''' The main window: it opens the main database, holds the serial port lists and the text received
''' from port A, and shows FRMConnect inside it.
''' </summary>
Public Class FRMmdi

    Public SerialPortsA, SerialPortsP As String()

    Private Sub FRMmdi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DoingLoad = True
            Dim Connection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & CurDir() & "\TempScan.accdb")
            DaGenInfoA = New OleDbDataAdapter("SELECT * FROM GenInfo", Connection)
            Dim GenInfoBuilder As New OleDbCommandBuilder(DaGenInfoA)
            DaGenInfoA.Fill(DsGenInfoA, "GenInfo")
            DaTempScanNamesA = New OleDbDataAdapter("SELECT * FROM TempScanNames", Connection)
            Dim TempScanNamesBuilder As New OleDbCommandBuilder(DaTempScanNamesA)
            DaTempScanNamesA.Fill(DsTempScanNamesA, "TempScanNames")
            MaxRowsTempScanNamesA = DsTempScanNamesA.Tables("TempScanNames").Rows.Count

            SPA = New EventSerialPort
            SPP = New EventSerialPort
            SerialPortsA = SerialPort.GetPortNames()
            SerialPortsP = SerialPortsA
            FRMConnect.SerialPortCombo1A.Properties.Items.AddRange(SerialPortsA)
            FRMConnect.SerialPortCombo1P.Properties.Items.AddRange(SerialPortsP)

            ' FRMConnect's Load fills the grid, focuses the stored unit and reads the licence.
            FRMConnect.MdiParent = Me
            FRMConnect.Show()

            ' The stored settings, saved by the controls' handlers for the next load.
            Dim GenInfo As DataTable = DsGenInfoA.Tables("GenInfo")
            FRMConnect.SerialPortCombo1P.SelectedIndex = GenInfo.Rows(1)(1)
            FRMConnect.SerialPortCombo2P.SelectedIndex = GenInfo.Rows(1)(2)
            FRMConnect.SerialPortCombo3P.SelectedIndex = GenInfo.Rows(1)(3)
            FRMConnect.SerialPortCombo4P.SelectedIndex = GenInfo.Rows(1)(4)
            FRMConnect.SerialPortCombo5P.SelectedIndex = GenInfo.Rows(1)(5)
            FRMConnect.SerialPortCombo6P.SelectedIndex = GenInfo.Rows(1)(6)
            FRMConnect.CheckAutoConnectA.CheckState = Convert.ToInt16(GenInfo.Rows(0)(7))
            FRMConnect.CheckOnErrorA.CheckState = Convert.ToInt16(GenInfo.Rows(2)(2))
            AutoDisconnectA = Convert.ToBoolean(Convert.ToInt16(GenInfo.Rows(2)(2)))
            FRMConnect.ColorUpdateEditA.EditValue = GenInfo.Rows(2)(1)
            UpdateColourA = FRMConnect.ColorUpdateEditA.Color
            FRMConnect.StatusUpdateA.EditValue = GenInfo.Rows(10)(1)
            StatusDelay = Convert.ToInt32(FRMConnect.StatusUpdateA.Value)

            ' The focused unit, as GridView1_FocusedRowChanged sets it.
            CurrentTempScanA = "\t-" + Convert.ToString(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(1)) + ".accdb"
            SetSerialPortA()
            LoadTempScanA()
            DoingLoad = False

            If Convert.ToInt16(GenInfo.Rows(0)(7)) = CheckState.Checked Then FRMConnect.ConnecttoTempScanA()
        Catch ex As Exception
            DoingLoad = False
            XtraMessageBox.Show("FRMmdi_Load" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets port A from the focused unit's row of TempScanNames, whose columns 9 to 14 hold the texts
    ''' of the six A combos and columns 3 to 8 their indexes, and shows the indexes in the combos
    ''' without their handlers writing them back.
    ''' </summary>
    Public Sub SetSerialPortA()
        Dim Unit As DataRow = DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)
        SetSerialPort(SPA, Unit, 9)

        Dim Loading As Boolean = DoingLoad
        DoingLoad = True
        FRMConnect.SerialPortCombo1A.SelectedIndex = Unit(3)
        FRMConnect.SerialPortCombo2A.SelectedIndex = Unit(4)
        FRMConnect.SerialPortCombo3A.SelectedIndex = Unit(5)
        FRMConnect.SerialPortCombo4A.SelectedIndex = Unit(6)
        FRMConnect.SerialPortCombo5A.SelectedIndex = Unit(7)
        FRMConnect.SerialPortCombo6A.SelectedIndex = Unit(8)
        DoingLoad = Loading
    End Sub

    ''' <summary>Sets port P from GenInfo row 1, whose columns 11 to 16 hold the texts of the six P combos.</summary>
    Public Sub SetSerialPortP()
        SetSerialPort(SPP, DsGenInfoA.Tables("GenInfo").Rows(1), 11)
    End Sub

    ''' <summary>
    ''' Sets a port from the texts of the six combos (port, baud rate, data bits, stop bits, parity,
    ''' flow control), which stand in the row from column First on.
    ''' </summary>
    Private Sub SetSerialPort(Port As EventSerialPort, Row As DataRow, First As Integer)
        Port.PortName = Row(First)
        Port.BaudRate = Row(First + 1)
        Port.DataBits = Row(First + 2)
        Select Case Row(First + 3)
            Case "1"
                Port.StopBits = StopBits.One
            Case "1.5"
                Port.StopBits = StopBits.OnePointFive
            Case "2"
                Port.StopBits = StopBits.Two
        End Select
        Port.Parity = [Enum].Parse(GetType(Parity), Row(First + 4))
        Select Case Row(First + 5)
            Case "None"
                Port.Handshake = Handshake.None
            Case "Xon / Xoff"
                Port.Handshake = Handshake.XOnXOff
            Case "RTS"
                Port.Handshake = Handshake.RequestToSend
            Case "Xon / RTS"
                Port.Handshake = Handshake.RequestToSendXOnXOff
        End Select
    End Sub

    ''' <summary>
    ''' Opens the selected unit's database (CurrentTempScanA) and fills its info and set point tables.
    ''' The connection is left closed between uses, so that Compact can replace the file.
    ''' </summary>
    Public Sub LoadTempScanA()
        DsConnectionTempCurrentA = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & CurDir() & CurrentTempScanA)
        DsInfoA = New DataSet
        Dim DaInfoA As New OleDbDataAdapter("SELECT * FROM info", DsConnectionTempCurrentA)
        DaInfoA.Fill(DsInfoA, "info")
        DsSetp1A = New DataSet
        DaSetp1A = LoadSetpA("setp1", DsSetp1A)
        DsSetp2A = New DataSet
        DaSetp2A = LoadSetpA("setp2", DsSetp2A)
        DsSetp3A = New DataSet
        DaSetp3A = LoadSetpA("setp3", DsSetp3A)
        FRMConnect.TempScanDatabaseA.Text = Mid(CurrentTempScanA, 2)
    End Sub

    ''' <summary>Fills one level's set point table as "setp"; Verify writes its corrections through the adapter.</summary>
    Private Function LoadSetpA(Table As String, Setp As DataSet) As OleDbDataAdapter
        Dim Adapter As New OleDbDataAdapter("SELECT * FROM " & Table, DsConnectionTempCurrentA)
        Dim Builder As New OleDbCommandBuilder(Adapter)
        Adapter.Fill(Setp, "setp")
        Return Adapter
    End Function

    ''' <summary>
    ''' Reads what port A has received once it ends in EndOfTransmission. A CONNECTED answer
    ''' (CONNECTED,ID,version,resets,time and date) shows the TempScan as connected.
    ''' </summary>
    Public Sub SearchTextA()
        If Not TextInA.Text.EndsWith(EndOfTransmission) Then Exit Sub
        Dim Answer As String = TextInA.Text.TrimEnd(EndOfTransmission)
        Dim Start As Integer = Answer.IndexOf("CONNECTED,")
        If Start >= 0 Then
            Dim Fields As String() = Answer.Substring(Start).Split(","c)
            FRMConnect.TextTempScanIDSentA.Text = Fields(1)
            FRMConnect.TextTempScanVersionA.Text = Fields(2)
            FRMConnect.TextTempScanResetsA.Text = Fields(3)
            FRMConnect.TextTempScanTimeDateA.Text = Fields(4)
            FRMConnect.TimerConnectTimeOutA.Enabled = False
            TempScanConA = True
            FRMConnect.ConnectStatusA.Text = "Connected"
            FRMConnect.LineShapeA.BorderColor = Color.Green
            FRMConnect.GroupControl80.Enabled = False
            FRMConnect.GroupControl2.Enabled = False
            FRMConnect.GroupControl4.Enabled = False
        End If
        TextInA.Text = ""
    End Sub

End Class
