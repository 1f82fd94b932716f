Imports System.Data.OleDb

''' <summary>
''' The start, and the variables that the forms share.
''' </summary>
Module TempScanModule

    ' Serial port A talks to the A-32 TempScan, serial port P to the P-32.
    Public SPA, SPP As EventSerialPort

    ' The main database TempScan.accdb and the selected unit's own database.
    Public DsTempScanNamesA As New DataSet
    Public DsGenInfoA As New DataSet
    Public DsInfoA As New DataSet
    Public DsSetp1A As New DataSet
    Public DsSetp2A As New DataSet
    Public DsSetp3A As New DataSet
    Public DaTempScanNamesA, DaGenInfoA, DaSetp1A, DaSetp2A, DaSetp3A As OleDbDataAdapter
    Public DsConnectionTempCurrentA As OleDbConnection
    Public MaxRowsTempScanNamesA As Integer
    ' The row of the selected unit in TempScanNames, and its database file name ("\t-<ID>.accdb").
    Public TempscanDoing As Integer
    Public TempScanChange As Boolean
    ' True while stored values are put into the controls, so that their handlers write nothing back.
    Public DoingLoad As Boolean
    Public CurrentTempScanA As String

    ' The licence values.
    Public Features(15) As Integer
    Public DaysLeft, UsesLeft, SiteCode, ApplicationStatus, DemoModeActive As Long
    Public MachineID01, MachineID02, MachineID03, MachineID04 As Integer
    Public ActivationCode As String

    ' The link to the TempScan: each command ends in EndOfTransmission.
    Public speed As Integer
    Public SerialPortTxA As String
    Public EndOfTransmission As String = Chr(4)
    Public SerialConnectTOutA As Integer
    Public AutoDisconnectA As Boolean
    Public TempScanConA As Boolean
    Public UpdateColourA As Color
    Public StatusDelay As Integer
    Public GotSetPoint As Boolean
    Public GridViewColourToDo As Color
    Public TransColour As Color = Color.Transparent

    Public Sub Main()
        Application.Run(FRMmdi)
    End Sub

End Module
