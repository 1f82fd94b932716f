Imports System.Diagnostics
Imports System.IO
Imports System.Threading
Imports DevExpress.XtraEditors
Imports Mono.Data.Sqlite
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program started as its Sub Main starts it (FRMmdi, with FRMConnect inside), on the shipped data
''' copied afresh into a folder of its own. Message boxes are answered through XtraMessageBox's test
''' hook: each is recorded as "caption: text" and answered with Answer.
''' </summary>
Public NotInheritable Class ProgramRun
    Implements IDisposable

    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(ProgramRun).Assembly.Location), "..", "..", ".."))
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "tempscan-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Boxes As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Private ReadOnly Devices As New List(Of Process)

    Public Sub New(Optional prepare As Action(Of ProgramRun) = Nothing)
        Directory.CreateDirectory(Folder)
        For Each DataFile As String In Directory.GetFiles(Path.Combine(Root, "src", "bin", "Debug"))
            If DataFile.EndsWith(".accdb") OrElse DataFile.EndsWith(".slf") Then File.Copy(DataFile, Path.Combine(Folder, Path.GetFileName(DataFile)))
        Next
        If prepare IsNot Nothing Then prepare(Me)
        Start()
    End Sub

    Public ReadOnly Property Connect As FRMConnect
        Get
            Return TempScan.My.MyProject.Forms.FRMConnect
        End Get
    End Property

    Public ReadOnly Property Mdi As FRMmdi
        Get
            Return TempScan.My.MyProject.Forms.FRMmdi
        End Get
    End Property

    Public Sub Start()
        DsTempScanNamesA = New DataSet
        DsGenInfoA = New DataSet
        Boxes.Clear()
        XtraMessageBox.TestAnswer = Function(text, caption)
                                        Boxes.Add(caption & ": " & text)
                                        Return Answer
                                    End Function
        Directory.SetCurrentDirectory(Folder)
        Mdi.Show()
        Pump()
    End Sub

    Public Sub Restart()
        [Stop]()
        Start()
    End Sub

    Public Sub [Stop]()
        Mdi.Close()
        Pump()
        If SPA IsNot Nothing AndAlso SPA.IsOpen Then SPA.Close()
    End Sub

    ''' <summary>Runs the message loop until the condition holds or the time is up.</summary>
    Public Function Pump(Optional condition As Func(Of Boolean) = Nothing, Optional seconds As Double = 0.3) As Boolean
        Dim Clock As Stopwatch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If condition IsNot Nothing AndAlso condition() Then Return True
            Thread.Sleep(10)
        Loop While Clock.Elapsed.TotalSeconds < seconds
        Return condition Is Nothing
    End Function

    ''' <summary>
    ''' Starts socat with a pseudo-terminal linked as port (a /dev/ttyS name), its other end handed to
    ''' the command (a socat address such as EXEC:... or SYSTEM:...).
    ''' </summary>
    Public Sub StartPort(port As String, command As String)
        Dim Socat As Process = Process.Start(New ProcessStartInfo("socat", "PTY,link=" & port & ",raw,echo=0 """ & command & """") With {.UseShellExecute = False})
        Devices.Add(Socat)
        Dim Clock As Stopwatch = Stopwatch.StartNew()
        While Not File.Exists(port) AndAlso Clock.Elapsed.TotalSeconds < 10
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>The socat address of the TempScan device stand-in answering with this ID, version and resets.</summary>
    Public Shared Function DeviceCommand(id As String, version As String, resets As String) As String
        Return "EXEC:mono " & Path.Combine(Root, "stubs", "device", "bin", "Debug", "TempScanDevice.exe") & " " & id & " " & version & " " & resets
    End Function

    Public Function Scalar(databaseFile As String, sql As String) As Object
        Using Connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, databaseFile)), Command As New SqliteCommand(sql, Connection)
            Connection.Open()
            Return Command.ExecuteScalar()
        End Using
    End Function

    Public Sub Execute(databaseFile As String, sql As String)
        Scalar(databaseFile, sql)
    End Sub

    ''' <summary>Adds a second unit, ID 7 on 19200 baud, with its database and history files.</summary>
    Public Sub AddUnitSeven()
        Execute("TempScan.accdb", "INSERT INTO TempScanNames (TempScanKey, ID, TempScanName, PortIndex1, PortIndex2, PortIndex3, PortIndex4, PortIndex5, PortIndex6, PortText1, PortText2, PortText3, PortText4, PortText5, PortText6) " &
                "VALUES (2, 7, 'Freezer', 0, 8, 3, 0, 2, 0, '/dev/ttyS0', '19200', '8', '1', 'None', 'None')")
        File.Copy(Path.Combine(Folder, "ts.accdb"), Path.Combine(Folder, "t-7.accdb"))
        For History As Integer = 0 To 9
            File.Copy(Path.Combine(Folder, "s0.slf"), Path.Combine(Folder, "s" & History & "-7.slf"))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
        XtraMessageBox.TestAnswer = Nothing
        ' socat removes its port link when it is ended with TERM.
        For Each Device As Process In Devices
            If Not Device.HasExited Then Process.Start("kill", Device.Id.ToString()).WaitForExit()
            Device.WaitForExit()
        Next
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
    End Sub

End Class
