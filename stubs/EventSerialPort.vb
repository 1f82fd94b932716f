' Stand-in for the DataReceived event of System.IO.Ports.SerialPort, which Mono declares but never
' raises: while the port is open, a background thread raises this class's own DataReceived whenever
' bytes wait to be read. The handlers are given no event arguments.
Imports System.IO.Ports
Imports System.Threading

Public Class EventSerialPort
    Inherits SerialPort

    Public Shadows Event DataReceived As SerialDataReceivedEventHandler

    Public Shadows Sub Open()
        MyBase.Open()
        Dim Watcher As New Thread(AddressOf WatchPort) With {.IsBackground = True}
        Watcher.Start()
    End Sub

    Private Sub WatchPort()
        Try
            While IsOpen
                If BytesToRead > 0 Then RaiseEvent DataReceived(Me, Nothing) Else Thread.Sleep(10)
            End While
        Catch ex As InvalidOperationException
            ' The port was closed between the two checks.
        End Try
    End Sub
End Class
