' Stand-in for an A-32 TempScan on a serial port, which cannot be had here. Started by socat, it reads
' what the program writes to the port on its standard input and writes its answers to its standard
' output:
'   socat PTY,link=/dev/ttyS9,raw,echo=0 EXEC:"mono TempScanDevice.exe ID VERSION RESETS"
' Each command ends in Chr(4). It answers a connect command (ending in CONNECTK) with
' CONNECTED,ID,VERSION,RESETS,time and date from its clock, and Chr(4); it answers nothing else.
Imports System.IO
Imports System.Text

Module TempScanDevice

    Sub Main(args As String())
        Dim Port As Stream = Console.OpenStandardInput()
        Dim Answers As Stream = Console.OpenStandardOutput()
        Dim Command As New StringBuilder
        Dim Received As Integer = Port.ReadByte()
        While Received >= 0
            If Received <> 4 Then
                Command.Append(ChrW(Received))
            Else
                If Command.ToString().EndsWith("CONNECTK") Then
                    Dim Answer As Byte() = Encoding.ASCII.GetBytes("CONNECTED," & String.Join(",", args) & "," & DateTime.Now.ToString("HH:mm:ss dd/MM/yyyy") & ChrW(4))
                    Answers.Write(Answer, 0, Answer.Length)
                    Answers.Flush()
                End If
                Command.Clear()
            End If
            Received = Port.ReadByte()
        End While
    End Sub

End Module
