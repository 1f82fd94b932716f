Imports System.Runtime.InteropServices
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Math
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.PowerPacks
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Global Declarations"

#Region "Start of Application"


#End Region

#End Region

#Region "Structure Declarations"
    ''' <summary>
    ''' The array fields are declared without bounds, so each stays Nothing until whoever fills the
    ''' structure sizes it. The sizes in the trailing comments are the lengths expected.
    ''' </summary>
    Public Structure PCG_INTERFACE_STRUCT
        '/////////////////////////////////////////////////////////////////////////////
        '// For more information about the meaning of the different values in the initialization
        '// structure, please, refer to the documentation of the PCG_InitializeLicensing function.
        '/////////////////////////////////////////////////////////////////////////////

        '// Set this to the size of this structure. It will be used to pass the correct
        '// version of the structure as version control validation.
        '// It is important that this value is always set to the right one. Some functions
        '// may return invalid information if this is not set correctly.
        ' ulong
        Dim PCGI_Size As Long

        '// Application Public Information
        '//   string
        Dim PCGI_ApplicationName As String
        '//   string
        Dim PCGI_UserName As String
        '//   string
        Dim PCGI_UserAddress As String
        '//   string
        Dim PCGI_UserCompany As String
        '//   string
        Dim PCGI_UserCustomInfo1 As String
        '//   string
        Dim PCGI_UserCustomInfo2 As String
        '//   string
        Dim PCGI_UserCustomInfo3 As String

        '// Internal Protection Method Flag
        ' external, 0 - None, 1 - Level 1, 2 - Level 2
        Dim PCGI_ProtectionMethod As Long

        '// Site Code and Machine ID values
        '// This is an internal value that should always be zero. By using this value, you
        '// can control when more enveloped applications can be sent out to your clients.
        ' ulong
        Dim PCGI_SiteCode As Long
        '//   int   uint
        Dim PCGI_MachineID01 As Int32
        '//   int   uint
        Dim PCGI_MachineID02 As Int32
        '//   int   uint
        Dim PCGI_MachineID03 As Int32
        '//   int   uint
        Dim PCGI_MachineID04 As Int32

        ' -------------------- Definitions for Versions >= PCG-4.5 --- CONTROLLER REQUIRED FIELDS

        '// Field used by the controller/dispatcher to store the next Site Code.
        ' ulong
        Dim PCGI_NextSiteCode As Long
        '// Array used by the controller/dispatcher to store the next Machine IDs.
        '//   int[]   uint[]
        Dim PCGI_NextMachineID() As Int32

        ' -------------------- Definitions for Versions >= PCG-5.5 --- INTERNAL VALUES, DO NOT MODIFY

        '// Licensing status information.
        '* status
        Dim PCGI_ApplicationStatus As Long
        '//   string
        Dim PCGI_ActivationCode As String

        ' **** DEMO MODE - Licensing Information

        '// Serial Number Activated Mode. If this is set to true, then
        '// we are in Serial Number Activated mode, otherwise we are not.
        ' bool
        Dim PCGI_SerialNumbersEnabled As Long
        '// Serial Number Set-up flag.
        Dim PCGI_SerialNumberSet As Long

        ''' <summary>
        ''' Expected length is 64 bytes.
        ''' </summary>
        Dim PCGI_SerialNumber() As Byte '// 64 bytes

        Dim PCGI_SerialNumberFeatures() As Byte '// 16 bytes
        Dim PCGI_Features() As Byte '// 16 bytes

        ''' <summary>
        ''' Expected to hold 32 counters of 5 bytes each, 160 bytes in all.
        ''' </summary>
        Dim PCGI_Counters() As Long '// 32x5 = 160 bytes

        '// Demo Mode active flag status.
        '//  bool
        Dim PCGI_DemoModeActive As Long
        '// Days left on the Demo Mode.
        '//  ushort
        Dim PCGI_DemoDaysLeft As Long
        '// Samples left on the Demo Mode.
        '//  ushort
        Dim PCGI_DemoUsesLeft As Long
        '///////////////////////////////////////////
        '// Template for adding Demo information if needed
        Dim PCGI_DemoFixedStartDate() As Byte '// 16 bytes
        Dim PCGI_DemoFixedExpDate() As Byte '// 16 bytes

        '// Limited License flag status.
        Dim PCGI_LimitedLicenseActive As Long
        '// Days left on the Demo Mode.
        Dim PCGI_LimitedLicenseDaysLeft As Long
        '// Samples left on the Demo Mode.
        Dim PCGI_LimitedLicenseUsesLeft As Long
        '///////////////////////////////////////////
        '// Template for adding Demo information if needed
        Dim PCGI_LimLicFixedStartDate() As Byte '// 16 bytes
        Dim PCGI_LimLicFixedExpDate() As Byte '// 16 bytes

        ' ******************** MODULE FIELDS, DO NOT MODIFY - LICENSES - Single Computer (Node Locked)

        '// This field stores the Maximum amount of Instances that can be executed
        '//   byte
        Dim PCGI_MaxAppInstances As Long

        ' ******************** MODULE FIELDS, DO NOT MODIFY - LICENSES - Network or Concurrent Licenses

        '// This is for specifically concurrent or network licensed application.
        '//  word
        Dim PCGI_MaxNetworkSeats As Long
        '//  byte
        Dim PCGI_NetCfgFileLoaded As Long
        '//  byte  array
        Dim PCGI_NetCfgStartDate() As Byte
        '//  byte  array
        Dim PCGI_NetCfgExpDate() As Byte

        '// Field used to store the Update ID specified when reading the Update version
        '// of the registration file database.
        Dim PCGI_UpdateID As Long

        '// Field used to store the number of days left based on the Updates Policy of
        '// this application.
        '// It holds the value of -1 if the license does not have an updates policy.
        Dim PCGI_UpdatesPolicyDays As Long

        '// Updates Policy of this application or plug-in.
        '// It holds the actual date formatted as {MM, DD, YYYY} if the user used
        '// the @ character.
        Dim PCGI_UpdatesPolicyStart() As Byte
        '// Updates Policy Expiration Date of this application or plug-in. (if set)
        Dim PCGI_UpdatesPolicyEnd() As Byte

        '// Demo timer values.
        Dim PCGI_DemoTimer As Long '// ulong
        Dim PCGI_DemoTimerLimit As Long
        '// Counts the number of times a license has been transferred.
        Dim PCGI_LicenseTransfers As Long

        '// Updates Policy Status variables.
        Dim PCGI_UpdatesPolicyRangeStart As Long
        Dim PCGI_UpdatesPolicyRangeEnd As Long
        Dim PCGI_UpdatesPolicyRangeFromStart As Long
        Dim PCGI_UpdatesPolicyRangeFromEnd As Long
        Dim PCGI_UpdatesPolicyError As Long

        '// Failed Update ID.
        '// The field stores the Update ID that failed to load on the accompanying database.
        Dim PCGI_FailedUpdateID As Long

        '// Reserved space.
        Dim PCGI_Reserved() As Byte

    End Structure
    Public Delegate Sub mydel(ByVal i As Int32)

#End Region

    ''' <summary>
    ''' Checks every set point of every channel against the range in the info table. Each
    ''' out-of-range value is replaced with its default and saved, and each replacement is reported
    ''' in its own message box. All of this runs on the UI thread, so the form stays busy until the
    ''' last row.
    ''' </summary>
    Private Sub DatabaseVerifyA_Click(sender As Object, e As EventArgs) Handles DatabaseVerifyA.Click
        Try

            Dim ChannelCount As Integer = 0
            Dim SetpointNumber As Double = 0
            Dim SetpointMinValue As Double = 0
            Dim SetpointMaxValue As Double = 0
            Dim SetpointDataType As Double = 0
            Dim SetpointFunctionType As Double = 0
            Dim DBChannelNumber As Integer = 0
            Dim DBSetpointNumber As Integer = 0
            Dim DBTypeNumber As Integer = 0
            Dim Db1 As Boolean = False
            ' TotalErrors counts every replaced value. Db1 only records whether there was at least
            ' one.
            Dim TotalErrors As Double = 0
            Dim ArrayLevel As Integer = 1
            Dim ArrayLevelDB As Integer = 1
            Dim ArrayLevelSetpoint As Integer = 1

            ' Mid with a start of 2 drops the first character of CurrentTempScanA. The same form
            ' of the name is used in the result messages.
            VerifyLabelA.Text = "Verifying TempScan Database " & Mid(CurrentTempScanA, 2)
            VerifyLabelA.Visible = True
            ' Refresh paints the label now, because the loop below does not let the form repaint
            ' until it ends.
            VerifyLabelA.Refresh()
            ' These groups stay disabled while verifying so the settings and table buttons cannot
            ' be used mid-run. Both the normal path and the Catch enable them again.
            GroupControl2.Enabled = False
            GroupControl3.Enabled = False
            ProgressVerifyA.Position = ChannelCount
            ' The info table must hold at least 222 rows. Each set point table must hold at least
            ' 216 channel rows, or the row lookup throws and the Catch ends the run.
            Do Until ChannelCount >= 222
                ' Columns 0 to 6 and 24 of the info row must all be non-null, or the row is
                ' skipped with no message. Column 0 names the set point, 1 is its default, 3 and 4
                ' are its limits, and 24 selects which set point table holds it.
                If IsDBNull(DsInfoA.Tables("info").Rows(ChannelCount).Item(0)) Then
                Else
                    If IsDBNull(DsInfoA.Tables("info").Rows(ChannelCount).Item(1)) Then
                    Else
                        If IsDBNull(DsInfoA.Tables("info").Rows(ChannelCount).Item(2)) Then

                        Else
                            If IsDBNull(DsInfoA.Tables("info").Rows(ChannelCount).Item(3)) Then
                            Else
                                If IsDBNull(DsInfoA.Tables("info").Rows(ChannelCount).Item(4)) Then
                                Else
                                    If IsDBNull(DsInfoA.Tables("info").Rows(ChannelCount).Item(5)) Then
                                    Else
                                        If IsDBNull(DsInfoA.Tables("info").Rows(ChannelCount).Item(6)) Then
                                        Else
                                            If IsDBNull(DsInfoA.Tables("info").Rows(ChannelCount).Item(24)) Then
                                            Else
                                                ' A non-numeric min, max or level skips this info
                                                ' row with no message. A level other than 1, 2 or 3
                                                ' also checks nothing.
                                                If IsNumeric(DsInfoA.Tables("info").Rows(ChannelCount).Item(3)) Then
                                                    ' Min and max pass through Convert.ToInt16, so a
                                                    ' fractional limit is rounded. A limit outside
                                                    ' -32768 to 32767 throws, and the Catch below ends
                                                    ' the whole verify.
                                                    SetpointMinValue = Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(3))
                                                    If IsNumeric(DsInfoA.Tables("info").Rows(ChannelCount).Item(4)) Then
                                                        SetpointMaxValue = Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(4))
                                                        If IsNumeric(DsInfoA.Tables("info").Rows(ChannelCount).Item(24)) Then
                                                            ArrayLevel = Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(24))

                                                            Select Case ArrayLevel
                                                                Case 1
                                                                    Do Until DBChannelNumber >= 216
                                                                        If IsDBNull(DsSetp1A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)) Then
                                                                        Else
                                                                            ' Info row 0 is checked only when its level is 1.
                                                                            ' Its stored value is a flag, so only True or False
                                                                            ' is kept. Anything else becomes False and counts as
                                                                            ' an error, and the min and max read above are not
                                                                            ' applied to it.
                                                                            If ChannelCount = 0 Then
                                                                                If DsSetp1A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB) = True Or DsSetp1A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB) = False Then
                                                                                Else
                                                                                    DsSetp1A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB) = False
                                                                                    DaSetp1A.Update(DsSetp1A, "setp")
                                                                                    XtraMessageBox.Show("The value was not valid," & Microsoft.VisualBasic.vbCrLf & "The channel number was " & DBChannelNumber + 1 & Microsoft.VisualBasic.vbCrLf & "The set point was " & Convert.ToString(DsInfoA.Tables("info").Rows(ChannelCount).Item(0)) & "," & Microsoft.VisualBasic.vbCrLf & "The Default value of " & CStr(Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(1))) & " was placed in for this setpoint" & Microsoft.VisualBasic.vbCrLf & "Check the set point of this channel for its value, type or function " & Microsoft.VisualBasic.vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & Microsoft.VisualBasic.vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & Microsoft.VisualBasic.vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Data Base Corrupt", MessageBoxButtons.OK)
                                                                                    Db1 = True
                                                                                    TotalErrors += 1
                                                                                End If
                                                                            Else
                                                                                ' A non-numeric set point value is skipped without
                                                                                ' being counted as an error.
                                                                                If IsNumeric(DsSetp1A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)) Then
                                                                                    SetpointNumber = DsSetp1A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)
                                                                                    ' Both limits are inclusive. A value equal to the
                                                                                    ' min or the max is kept.
                                                                                    If SetpointNumber < SetpointMinValue Or SetpointNumber > SetpointMaxValue Then
                                                                                        ' The default comes from column 1 of the same info
                                                                                        ' row, also rounded to Int16.
                                                                                        DsSetp1A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB) = Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(1))
                                                                                        ' Each correction is written to the database as soon
                                                                                        ' as it is found. If a later step throws, the
                                                                                        ' corrections already made stay saved.
                                                                                        DaSetp1A.Update(DsSetp1A, "setp")
                                                                                        XtraMessageBox.Show("The value was not valid," & Microsoft.VisualBasic.vbCrLf & "The channel number was " & DBChannelNumber + 1 & Microsoft.VisualBasic.vbCrLf & "The set point was " & Convert.ToString(DsInfoA.Tables("info").Rows(ChannelCount).Item(0)) & "," & Microsoft.VisualBasic.vbCrLf & "The Default value of " & CStr(Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(1))) & " was placed in for this setpoint" & Microsoft.VisualBasic.vbCrLf & "Check the set point of this channel for its value, type or function " & Microsoft.VisualBasic.vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & Microsoft.VisualBasic.vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & Microsoft.VisualBasic.vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Data Base Corrupt", MessageBoxButtons.OK)
                                                                                        Db1 = True  'error
                                                                                        TotalErrors += 1
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                        DBChannelNumber += 1
                                                                        ArrayLevelSetpoint += 1
                                                                    Loop
                                                                Case 2
                                                                    ' Level 2 and level 3 tables are read with columns 1
                                                                    ' to 74, so a column number past 74 starts again at
                                                                    ' 1. For example, 75 becomes 1 and the next row uses
                                                                    ' 2. Level 1 uses the column number as it stands.
                                                                    If ArrayLevelDB > 74 Then
                                                                        ArrayLevelDB = 1

                                                                    End If
                                                                    Do Until DBChannelNumber >= 216

                                                                        If IsDBNull(DsSetp2A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)) Then
                                                                        Else
                                                                            If IsNumeric(DsSetp2A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)) Then
                                                                                SetpointNumber = DsSetp2A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)
                                                                                If SetpointNumber < SetpointMinValue Or SetpointNumber > SetpointMaxValue Then
                                                                                    DsSetp2A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB) = Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(1))
                                                                                    DaSetp2A.Update(DsSetp2A, "setp")
                                                                                    XtraMessageBox.Show("The value was not valid," & Microsoft.VisualBasic.vbCrLf & "The channel number was " & DBChannelNumber + 1 & Microsoft.VisualBasic.vbCrLf & "The set point was " & Convert.ToString(DsInfoA.Tables("info").Rows(ChannelCount).Item(0)) & "," & Microsoft.VisualBasic.vbCrLf & "The Default value of " & CStr(Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(1))) & " was placed in for this setpoint" & Microsoft.VisualBasic.vbCrLf & "Check the set point of this channel for its value, type or function " & Microsoft.VisualBasic.vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & Microsoft.VisualBasic.vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & Microsoft.VisualBasic.vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Data Base Corrupt", MessageBoxButtons.OK)
                                                                                    Db1 = True
                                                                                    TotalErrors += 1
                                                                                End If
                                                                            End If
                                                                        End If
                                                                        DBChannelNumber += 1
                                                                        ArrayLevelSetpoint += 1
                                                                    Loop

                                                                Case 3
                                                                    If ArrayLevelDB > 74 Then
                                                                        ArrayLevelDB = 1
                                                                    End If
                                                                    Do Until DBChannelNumber >= 216
                                                                        If IsDBNull(DsSetp3A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)) Then
                                                                        Else
                                                                            If IsNumeric(DsSetp3A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)) Then
                                                                                SetpointNumber = DsSetp3A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB)
                                                                                If SetpointNumber < SetpointMinValue Or SetpointNumber > SetpointMaxValue Then
                                                                                    DsSetp3A.Tables("setp").Rows(DBChannelNumber).Item(ArrayLevelDB) = Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(1))
                                                                                    DaSetp3A.Update(DsSetp3A, "setp")
                                                                                    XtraMessageBox.Show("The value was not valid," & Microsoft.VisualBasic.vbCrLf & "The channel number was " & DBChannelNumber + 1 & Microsoft.VisualBasic.vbCrLf & "The set point was " & Convert.ToString(DsInfoA.Tables("info").Rows(ChannelCount).Item(0)) & "," & Microsoft.VisualBasic.vbCrLf & "The Default value of " & CStr(Convert.ToInt16(DsInfoA.Tables("info").Rows(ChannelCount).Item(1))) & " was placed in for this setpoint" & Microsoft.VisualBasic.vbCrLf & "Check the set point of this channel for its value, type or function " & Microsoft.VisualBasic.vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & Microsoft.VisualBasic.vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & Microsoft.VisualBasic.vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Data Base Corrupt", MessageBoxButtons.OK)

                                                                                    Db1 = True
                                                                                    TotalErrors += 1
                                                                                End If
                                                                            End If
                                                                        End If
                                                                        DBChannelNumber += 1
                                                                        ArrayLevelSetpoint += 1
                                                                    Loop
                                                            End Select
                                                        End If
                                                    End If
                                                End If

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                ' ArrayLevelDB moves on for every info row, including rows skipped for a null or
                ' non-numeric field, so each info row keeps its own column in the set point
                ' tables. For example, the tenth info row always checks column 10 unless a level 2
                ' or 3 wrap has taken place.
                ArrayLevelDB += 1
                ChannelCount += 1
                ' The channel row and set point counters start again for the next info row.
                DBChannelNumber = 0
                ArrayLevelSetpoint = 1
                ' The progress bar moves one step per info row, from 0 up to 222.
                ProgressVerifyA.Position = ChannelCount
            Loop
            ' The connection is closed on both the normal path and the error path.
            DsConnectionTempCurrentA.Close()
            ' One summary follows the per-value messages. It gives the error count only when at
            ' least one value was replaced.
            If Db1 = False Then
                XtraMessageBox.Show("The database " & Mid(CurrentTempScanA, 2) & " was verified without errors.", "Verified OK", MessageBoxButtons.OK)
            Else
                XtraMessageBox.Show("The database " & Mid(CurrentTempScanA, 2) & " was verified with " & TotalErrors & " errors." & Microsoft.VisualBasic.vbCrLf & "Default set points were placed into the channels that were in error." & Microsoft.VisualBasic.vbCrLf & "Check each channel number and place the required set point for each channel in error.", "Verified with errors", MessageBoxButtons.OK)
            End If

            GroupControl2.Enabled = True
            ProgressVerifyA.Position = 0
            VerifyLabelA.Visible = False
            GroupControl3.Enabled = True

        Catch ex As Exception
            XtraMessageBox.Show("DatabaseVerifyA_Click" & Microsoft.VisualBasic.vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
            VerifyLabelA.Visible = False
            GroupControl2.Enabled = True
            GroupControl3.Enabled = True
            ProgressVerifyA.Position = 0
        End Try
    End Sub

    Private Sub ColorUpdateEditA_EditValueChanged(sender As Object, e As EventArgs) Handles ColorUpdateEditA.EditValueChanged
        Try
            ' DoingLoad suppresses this handler while stored settings are loaded into the
            ' controls, so loading does not write the same value back.
            If DoingLoad = True Then
                Exit Sub
            End If
            ' UpdateColourA holds the colour for use at run time. GenInfo row 2, column 1 keeps
            ' its text form for the next load.
            UpdateColourA = ColorUpdateEditA.Color
            DsGenInfoA.Tables("GenInfo").Rows(2).Item(1) = ColorUpdateEditA.Text

            ' Saving straight away means a closed form loses no colour change.
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
        Catch ex As Exception
            XtraMessageBox.Show("ColorUpdateEditA_EditValueChanged" & Microsoft.VisualBasic.vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Lists the selected unit database's tables in one message box.
            Dim TableNames As String = ""
            DsConnectionTempCurrentA.Open()
            Dim Tables As DataTable = DsConnectionTempCurrentA.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
            DsConnectionTempCurrentA.Close()
            For Each Table As DataRow In Tables.Rows
                TableNames = TableNames & Microsoft.VisualBasic.vbCrLf & Convert.ToString(Table("TABLE_NAME"))
            Next
            XtraMessageBox.Show("The database " & Mid(CurrentTempScanA, 2) & " holds the tables:" & TableNames, "Tables", MessageBoxButtons.OK)
        Catch ex As Exception
            XtraMessageBox.Show("SimpleButton1_Click" & Microsoft.VisualBasic.vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub

    Private Sub TimerStartA_Tick(sender As Object, e As EventArgs) Handles TimerStartA.Tick
        Try
            ' The timer turns itself off on its first tick, so it acts only once each time it is
            ' enabled.
            TimerStartA.Enabled = False
        Catch ex As Exception
            XtraMessageBox.Show("TimerStartA" & Microsoft.VisualBasic.vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each button passes a fixed table name and short code to SaveTableA.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call SaveTableA("draranixhis", "his")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Call SaveTableA("draranixpow", "pow")

    End Sub

    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Removes the table saved by the matching save button.
        Call RemoveTableA("draranixhis")

    End Sub

    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Call RemoveTableA("draranixpow")
    End Sub

    ''' <summary>
    ''' Copies the table named by Code (his, pow) into a new table named Table in the selected unit's
    ''' database. A copy that is already there is reported as a failure.
    ''' </summary>
    Private Sub SaveTableA(ByVal Table As String, ByVal Code As String)
        RunTableCommandA("SaveTableA", "SELECT * INTO " & Table & " FROM " & Code, "The table " & Code & " was copied to " & Table & " in", "Table Copied")
    End Sub

    ''' <summary>
    ''' Removes a table from the selected unit's database. A table that is not there is reported as a
    ''' failure.
    ''' </summary>
    Private Sub RemoveTableA(ByVal Table As String)
        RunTableCommandA("RemoveTableA", "DROP TABLE " & Table, "The table " & Table & " was removed from", "Table Removed")
    End Sub

    Private Sub RunTableCommandA(ByVal Source As String, ByVal CommandText As String, ByVal Done As String, ByVal Caption As String)
        Try
            Dim TableCommand As New OleDb.OleDbCommand(CommandText, DsConnectionTempCurrentA)
            DsConnectionTempCurrentA.Open()
            TableCommand.ExecuteNonQuery()
            DsConnectionTempCurrentA.Close()
            XtraMessageBox.Show(Done & " the database " & Mid(CurrentTempScanA, 2) & ".", Caption, MessageBoxButtons.OK)
        Catch ex As Exception
            XtraMessageBox.Show(Source & Microsoft.VisualBasic.vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub


    Private Sub StatusUpdateA_EditValueChanged(sender As Object, e As EventArgs) Handles StatusUpdateA.EditValueChanged
        ' With Resume Next each failing statement is skipped and the next still runs. If the save
        ' fails, StatusDelay and the in-memory row still hold the new value, and the failure is
        ' shown at the end.
        On Error Resume Next
        ' SpinEdit.Value is Decimal, and Convert.ToInt32 rounds it to the nearest even whole
        ' number. For example, 2.5 gives 2 and 3.5 gives 4.
        StatusDelay = Convert.ToInt32(StatusUpdateA.Value)
        ' GenInfo row 10, column 1 keeps the status delay for the next load.
        DsGenInfoA.Tables("GenInfo").Rows(10).Item(1) = StatusUpdateA.Value
        DaGenInfoA.Update(DsGenInfoA, "GenInfo")
        If Err.Number <> 0 Then XtraMessageBox.Show("FRMConnect.StatusUpdateA_EditValueChanged" & vbCrLf & Err.Description)
    End Sub

End Class
