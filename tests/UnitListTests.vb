Imports System.IO
Imports Xunit

Public Class UnitListTests

    ''' <summary>
    ''' Builds eleven candidate names for the unit: t-&lt;id&gt;.accdb, then s0-&lt;id&gt;.slf
    ''' through s9-&lt;id&gt;.slf. It keeps only those that exist in run.Folder. A complete unit
    ''' therefore counts 11, and an empty result means no file of that unit is left.
    ''' </summary>
    Private Shared Function UnitFiles(run As ProgramRun, id As String) As IEnumerable(Of String)
        Return {"t-" & id & ".accdb"}.Concat(Enumerable.Range(0, 10).Select(Function(History) "s" & History & "-" & id & ".slf")).Where(Function(Name) File.Exists(Path.Combine(run.Folder, Name)))
    End Function

    ''' <summary>Adds unit 42, Cold Room, as a user does, answering the confirmation with Run.Answer.</summary>
    Private Shared Sub AddColdRoom(run As ProgramRun)
        run.Connect.TextTempScanNameA.Text = "Cold Room"
        run.Connect.TextTempScanIDA.Text = "42"
        run.Connect.AddTempScanA.PerformClick()
    End Sub

    <Fact>
    Public Sub SelectUnit_SavesTheChoiceSetsPortAAndLoadsItsDatabase()
        Using Run As New ProgramRun(Sub(Prepared) Prepared.AddUnitSeven())
            ' Setting the focused row alone makes the choice, with no click. The check on GenInfo
            ' row 0 Info5 shows that the choice is saved. CurrentTempScanA keeps a leading
            ' backslash, while TempScanDatabaseA shows only the file name.
            Run.Connect.GridView1.FocusedRowHandle = 1
            Assert.Equal("1", Run.Scalar("TempScan.accdb", "SELECT Info5 FROM GenInfo WHERE GenInfoKey = 0"))
            Assert.Equal(1, TempscanDoing)
            Assert.Equal("\t-7.accdb", CurrentTempScanA)
            Assert.Equal(19200, SPA.BaudRate)
            Assert.Equal("19200", Run.Connect.SerialPortCombo2A.Text)
            Assert.Equal("t-7.accdb", Run.Connect.TempScanDatabaseA.Text)
            ' Boxes are cleared so that only the two messages from verify and compact are
            ' compared, in the order they appear.
            Run.Boxes.Clear()
            Run.Connect.DatabaseVerifyA.PerformClick()
            Run.Connect.DatabaseCompactA.PerformClick()
            Assert.Equal({"Verified OK: The database t-7.accdb was verified without errors.",
                          "Database Compacted: The Database t-7.accdb has been compacted successfully."}, Run.Boxes)
        End Using
    End Sub

    <Fact>
    Public Sub Add_CopiesTheTemplatesAndSavesTheNewUnit()
        Using Run As New ProgramRun()
            AddColdRoom(Run)
            ' 11 is the database plus the ten .slf history files, so adding the unit copies every
            ' one of them.
            Assert.Equal(11, UnitFiles(Run, "42").Count())
            ' The SQL || operator joins the unit's name and twelve port columns into one string,
            ' so a single scalar checks the whole saved row. The expected values are port indexes
            ' 0, 6, 3, 0, 2, 0 and port texts /dev/ttyS0, 9600, 8, 1, None, None.
            Assert.Equal("Cold Room|0|6|3|0|2|0|/dev/ttyS0|9600|8|1|None|None", Run.Scalar("TempScan.accdb", "SELECT TempScanName || '|' || PortIndex1 || '|' || PortIndex2 || '|' || PortIndex3 || '|' || PortIndex4 || '|' || PortIndex5 || '|' || PortIndex6 || '|' || PortText1 || '|' || PortText2 || '|' || PortText3 || '|' || PortText4 || '|' || PortText5 || '|' || PortText6 FROM TempScanNames WHERE ID = 42"))
            Assert.Equal(2, Run.Connect.GridConnectA.Rows.Count)
            Assert.Equal(2, MaxRowsTempScanNamesA)
            ' Joining both text boxes checks in one assertion that both were cleared after the
            ' add.
            Assert.Equal("", Run.Connect.TextTempScanNameA.Text & Run.Connect.TextTempScanIDA.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Add_WithoutANameOrAnIDOrWithAnIDInUseOrOnNo_AddsNothing()
        Using Run As New ProgramRun()
            ' Every attempt must be refused: a blank name, a blank ID, ID 1 (already held by the
            ' starting unit), and a No answer at the confirmation. Caption is the prefix expected
            ' on the last box shown.
            For Each Attempt In {New With {.Name = "", .ID = "42", .Answer = DialogResult.Yes, .Caption = "No Name"},
                                 New With {.Name = "Cold Room", .ID = "", .Answer = DialogResult.Yes, .Caption = "No Number"},
                                 New With {.Name = "Cold Room", .ID = "1", .Answer = DialogResult.Yes, .Caption = "Identical Number"},
                                 New With {.Name = "Cold Room", .ID = "42", .Answer = DialogResult.No, .Caption = "Confirmation"}}
                ' Answer is set before the click because it is what the confirmation box returns
                ' during that click.
                Run.Answer = Attempt.Answer
                Run.Boxes.Clear()
                Run.Connect.TextTempScanNameA.Text = Attempt.Name
                Run.Connect.TextTempScanIDA.Text = Attempt.ID
                Run.Connect.AddTempScanA.PerformClick()
                Assert.StartsWith(Attempt.Caption & ": ", Run.Boxes.Last())
                ' The name and ID fields are cleared even when the add is refused.
                Assert.Equal("", Run.Connect.TextTempScanNameA.Text & Run.Connect.TextTempScanIDA.Text)
                ' The count stays at 1, the starting unit only. The expected value is 1L because
                ' the scalar comes back as a Long, and an Integer 1 would not compare equal.
                Assert.Equal(1L, Run.Scalar("TempScan.accdb", "SELECT COUNT(*) FROM TempScanNames"))
                Assert.Empty(UnitFiles(Run, "42"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheFocusedUnitAndItsFiles()
        Using Run As New ProgramRun()
            AddColdRoom(Run)
            ' Row 1 is Cold Room, the unit just added. Focusing it selects that unit for the
            ' delete.
            Run.Connect.GridView1.FocusedRowHandle = 1
            Run.Connect.DeletTempScanA.PerformClick()
            Assert.Equal(0L, Run.Scalar("TempScan.accdb", "SELECT COUNT(*) FROM TempScanNames WHERE ID = 42"))
            Assert.Empty(UnitFiles(Run, "42"))
            ' The starting unit's database must survive, so the delete removes only files named
            ' for ID 42.
            Assert.True(File.Exists(Path.Combine(Run.Folder, "t-1.accdb")))
            Assert.Equal(1, Run.Connect.GridConnectA.Rows.Count)
            Assert.Equal(1, MaxRowsTempScanNamesA)
        End Using
    End Sub

    <Fact>
    Public Sub Delete_OfTheLastUnitOrOnNo_ChangesNothing()
        Using Run As New ProgramRun()
            ' With just one unit present, the delete is refused with a "Can not delete" box.
            Run.Connect.DeletTempScanA.PerformClick()
            Assert.StartsWith("Can not delete: ", Run.Boxes.Last())
            Assert.Equal(1L, Run.Scalar("TempScan.accdb", "SELECT COUNT(*) FROM TempScanNames"))
            AddColdRoom(Run)
            ' Answering No at the delete confirmation must leave both units and their files.
            Run.Answer = DialogResult.No
            Run.Connect.DeletTempScanA.PerformClick()
            Assert.Equal(2L, Run.Scalar("TempScan.accdb", "SELECT COUNT(*) FROM TempScanNames"))
            Assert.True(File.Exists(Path.Combine(Run.Folder, "t-1.accdb")))
        End Using
    End Sub

    <Fact>
    Public Sub AutoConnect_IsSavedAndConnectsByItselfAtTheNextStart()
        Using Run As New ProgramRun(Sub(Prepared)
                                        ' A device on /dev/ttyS9 answers with ID "17", and unit
                                        ' 1's first port text points there, so an automatic
                                        ' connection can reach it.
                                        Prepared.StartPort("/dev/ttyS9", ProgramRun.DeviceCommand("17", "2.05", "3"))
                                        Prepared.Execute("TempScan.accdb", "UPDATE TempScanNames SET PortText1 = '/dev/ttyS9'")
                                    End Sub)
            Run.Connect.CheckAutoConnectA.Checked = True
            Assert.Equal("1", Run.Scalar("TempScan.accdb", "SELECT Info7 FROM GenInfo WHERE GenInfoKey = 0"))
            ' Ticking the box only saves the setting in GenInfo row 0 Info7; it does not connect
            ' during this run.
            Assert.Equal("Not Connected", Run.Connect.ConnectStatusA.Text)
            Run.Restart()
            Assert.True(Run.Connect.CheckAutoConnectA.Checked)
            ' The connection is not expected at once after Restart, so Run.Pump is given the
            ' condition with a limit of 10 and must return True.
            Assert.True(Run.Pump(Function() Run.Connect.ConnectStatusA.Text = "Connected", 10))
            Assert.Equal("17", Run.Connect.TextTempScanIDSentA.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DisconnectOnError_IsSavedAndSetAgainAtTheNextStart()
        Using Run As New ProgramRun()
            Run.Connect.CheckOnErrorA.Checked = True
            Assert.Equal("1", Run.Scalar("TempScan.accdb", "SELECT Info2 FROM GenInfo WHERE GenInfoKey = 2"))
            Assert.True(AutoDisconnectA)
            ' The shared flag is reset before Restart, so a True afterwards proves start-up
            ' reloaded it from GenInfo row 2 Info2.
            AutoDisconnectA = False
            Run.Restart()
            Assert.True(Run.Connect.CheckOnErrorA.Checked)
            Assert.True(AutoDisconnectA)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateColour_IsSavedInItsTextFormAndShownAtTheNextStart()
        Using Run As New ProgramRun()
            Run.Connect.ColorUpdateEditA.Color = Color.Orange
            ' The colour is saved by its name, "Orange", not as a numeric value.
            Assert.Equal("Orange", Run.Scalar("TempScan.accdb", "SELECT Info1 FROM GenInfo WHERE GenInfoKey = 2"))
            Assert.Equal(Color.Orange, UpdateColourA)
            ' Clearing the shared colour makes the later check prove that Restart read it back
            ' from the database.
            UpdateColourA = Color.Empty
            Run.Restart()
            Assert.Equal(Color.Orange, Run.Connect.ColorUpdateEditA.Color)
            Assert.Equal(Color.Orange, UpdateColourA)
        End Using
    End Sub

    <Fact>
    Public Sub StatusSeconds_AreSavedAndShownAtTheNextStart()
        Using Run As New ProgramRun()
            Run.Connect.StatusUpdateA.Value = 35
            Assert.Equal(35, StatusDelay)
            ' The seconds are saved as the text "35" in GenInfo row 10 Info1, and StatusDelay is
            ' cleared below so that Restart must restore it.
            Assert.Equal("35", Run.Scalar("TempScan.accdb", "SELECT Info1 FROM GenInfo WHERE GenInfoKey = 10"))
            StatusDelay = 0
            Run.Restart()
            Assert.Equal(35D, Run.Connect.StatusUpdateA.Value)
            Assert.Equal(35, StatusDelay)
        End Using
    End Sub

End Class
