Imports System.IO
Imports Xunit

''' <summary>
''' Most tests start the program on a fresh copy of the shipped data through ProgramRun, clear the
''' recorded message boxes, click one button on FRMConnect, then check the boxes that were raised
''' and read the database file back directly through SQLite.
''' </summary>
Public Class DatabaseUtilityTests

    <Fact>
    Public Sub Verify_OnTheShippedData_FindsNoErrors()
        Using Run As New ProgramRun()
            ' Clearing here drops any boxes raised while the form loaded, so the assertion sees
            ' only those from the verify click.
            Run.Boxes.Clear()
            Run.Connect.DatabaseVerifyA.PerformClick()
            Assert.Equal({"Verified OK: The database t-1.accdb was verified without errors."}, Run.Boxes)
            Assert.True(Run.Connect.GroupControl2.Enabled And Run.Connect.GroupControl3.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Verify_ReplacesValuesOutOfRangeWithTheirDefaultsAndSavesThem()
        ' Set point 5 of level 1 above its maximum, set point 80 of level 2 (column 6) and set point
        ' 150 of level 3 (column 2) below their minimum, and the Yes/No set point neither Yes nor No.
        Using Run As New ProgramRun(Sub(Prepared)
                                        Prepared.Execute("t-1.accdb", "UPDATE setp1 SET SetPoint6 = 101 WHERE Channel = 4")
                                        Prepared.Execute("t-1.accdb", "UPDATE setp2 SET SetPoint7 = -1 WHERE Channel = 9")
                                        Prepared.Execute("t-1.accdb", "UPDATE setp3 SET SetPoint3 = -40 WHERE Channel = 216")
                                        Prepared.Execute("t-1.accdb", "UPDATE setp1 SET SetPoint1 = 5 WHERE Channel = 2")
                                    End Sub)
            Run.Boxes.Clear()
            Run.Connect.DatabaseVerifyA.PerformClick()
            ' Each of the four out-of-range values gives one "Data Base Corrupt" box, so the count
            ' equals the number of rows altered in the preparation.
            Assert.Equal(4, Run.Boxes.Where(Function(Box) Box.StartsWith("Data Base Corrupt: The value was not valid,")).Count())
            ' Boxes(3) is the fourth corrupt-data box and names channel 216, the setp3 change.
            ' That puts the two setp1 boxes first, then setp2, then setp3, so the tables are
            ' checked in that order.
            Assert.Contains("The channel number was 216", Run.Boxes(3))
            Assert.StartsWith("Verified with errors: The database t-1.accdb was verified with 4 errors.", Run.Boxes.Last())
            ' The four values come back as one string joined with '|' by SQLite's || operator.
            ' "10|10|10|0" shows that each numeric set point was saved as 10 and the Yes/No one as
            ' 0, in the order of the preparation lines.
            Assert.Equal("10|10|10|0", Run.Scalar("t-1.accdb", "SELECT (SELECT SetPoint6 FROM setp1 WHERE Channel = 4) || '|' || (SELECT SetPoint7 FROM setp2 WHERE Channel = 9) || '|' || " &
                                                             "(SELECT SetPoint3 FROM setp3 WHERE Channel = 216) || '|' || (SELECT SetPoint1 FROM setp1 WHERE Channel = 2)"))
        End Using
    End Sub

    <Fact>
    Public Sub Compact_ReplacesTheDatabaseWithItsCompactedCopy()
        Using Run As New ProgramRun(Sub(Prepared)
                                        ' Filling a scratch table with 20000 rows and dropping it
                                        ' leaves freed pages inside the file, so compacting has
                                        ' space to reclaim and the file must shrink.
                                        Prepared.Execute("t-1.accdb", "CREATE TABLE Scratch AS WITH RECURSIVE Rows(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM Rows WHERE i < 20000) SELECT i, 'padding padding padding' AS Pad FROM Rows")
                                        Prepared.Execute("t-1.accdb", "DROP TABLE Scratch")
                                    End Sub)
            ' The size is taken before the click, while the file still holds the freed pages, so
            ' the later comparison can show the shrink.
            Dim Before As Long = New FileInfo(Path.Combine(Run.Folder, "t-1.accdb")).Length
            Run.Boxes.Clear()
            Run.Connect.DatabaseCompactA.PerformClick()
            Assert.Equal({"Database Compacted: The Database t-1.accdb has been compacted successfully."}, Run.Boxes)
            Assert.True(New FileInfo(Path.Combine(Run.Folder, "t-1.accdb")).Length < Before)
            ' The test expects no file named newdb.accdb to remain after compacting.
            Assert.False(File.Exists(Path.Combine(Run.Folder, "newdb.accdb")))
            ' 216 rows in setp3 after the compacted file replaced the original show that the set
            ' point data came through.
            Assert.Equal(216L, Run.Scalar("t-1.accdb", "SELECT COUNT(*) FROM setp3"))
        End Using
    End Sub

    <Fact>
    Public Sub CopyHisAndPow_CopyTheTablesOnceOnly()
        Using Run As New ProgramRun()
            Run.Boxes.Clear()
            ' SimpleButton2 copies his and SimpleButton3 copies pow, each under the name with
            ' draranix in front, as the box texts show.
            Run.Connect.SimpleButton2.PerformClick()
            Run.Connect.SimpleButton3.PerformClick()
            Assert.Equal({"Table Copied: The table his was copied to draranixhis in the database t-1.accdb.",
                          "Table Copied: The table pow was copied to draranixpow in the database t-1.accdb."}, Run.Boxes)
            ' group_concat over the same column of source and copy must give the same string, so
            ' each copy holds the source's values.
            Assert.Equal(Run.Scalar("t-1.accdb", "SELECT group_concat(Temperature) FROM his"), Run.Scalar("t-1.accdb", "SELECT group_concat(Temperature) FROM draranixhis"))
            Assert.Equal(Run.Scalar("t-1.accdb", "SELECT group_concat(Event) FROM pow"), Run.Scalar("t-1.accdb", "SELECT group_concat(Event) FROM draranixpow"))
            ' A second copy of his finds draranixhis already there. The box then has an empty
            ' caption, so its recorded form starts ": ", and the text's first line is SaveTableA.
            Run.Connect.SimpleButton2.PerformClick()
            Assert.StartsWith(": SaveTableA" & vbCrLf, Run.Boxes.Last())
        End Using
    End Sub

    <Fact>
    Public Sub RemoveHisAndPow_DropTheCopiesOnceOnly()
        Using Run As New ProgramRun(Sub(Prepared)
                                        ' The copies are made before the program starts, so the
                                        ' two remove buttons have tables to drop.
                                        Prepared.Execute("t-1.accdb", "CREATE TABLE draranixhis AS SELECT * FROM his")
                                        Prepared.Execute("t-1.accdb", "CREATE TABLE draranixpow AS SELECT * FROM pow")
                                    End Sub)
            Run.Boxes.Clear()
            Run.Connect.SimpleButton4.PerformClick()
            Run.Connect.SimpleButton5.PerformClick()
            Assert.Equal({"Table Removed: The table draranixhis was removed from the database t-1.accdb.",
                          "Table Removed: The table draranixpow was removed from the database t-1.accdb."}, Run.Boxes)
            ' Counting names LIKE 'draranix%' in sqlite_master confirms that both copies are gone
            ' from the file itself.
            Assert.Equal(0L, Run.Scalar("t-1.accdb", "SELECT COUNT(*) FROM sqlite_master WHERE name LIKE 'draranix%'"))
            ' Removing draranixpow again finds no table. That gives a box with an empty caption
            ' whose text starts with RemoveTableA on its own line.
            Run.Connect.SimpleButton5.PerformClick()
            Assert.StartsWith(": RemoveTableA" & vbCrLf, Run.Boxes.Last())
        End Using
    End Sub

    <Fact>
    Public Sub ShowTables_ListsTheUnitDatabasesTables()
        ' The extra draranixhis table checks that added tables are listed too; it sorts first
        ' among the names.
        Using Run As New ProgramRun(Sub(Prepared) Prepared.Execute("t-1.accdb", "CREATE TABLE draranixhis AS SELECT * FROM his"))
            Run.Boxes.Clear()
            Run.Connect.SimpleButton1.PerformClick()
            ' One box is expected: a header line, then each table name on its own line in
            ' alphabetical order, joined with vbCrLf.
            Assert.Equal({"Tables: The database t-1.accdb holds the tables:" & vbCrLf & String.Join(vbCrLf, {"draranixhis", "his", "info", "pow", "setp1", "setp2", "setp3"})}, Run.Boxes)
        End Using
    End Sub

    <Fact>
    Public Sub SetPointTimer_WarnsOnlyWhenTheSetPointWasNotUpdated()
        Using Run As New ProgramRun()
            Run.Boxes.Clear()
            ' Boxes is not cleared between passes, so the count is cumulative: 0 after the True
            ' pass, where the set point arrived, and 1 after the False pass, where it did not.
            For Each Received As Boolean In {True, False}
                ' GotSetPoint, GridViewColourToDo and TransColour are shared program state, set
                ' here before each tick and checked after it; ProgramRun turns parallel test runs
                ' off.
                GotSetPoint = Received
                GridViewColourToDo = Color.Red
                Run.Connect.TimerSetpUpdateA.Enabled = True
                ' The tick handler is called directly instead of waiting for the timer, so each
                ' pass runs exactly one tick against the state just set.
                Run.Connect.TimerSetpUpdateA_Tick()
                Assert.False(GotSetPoint)
                ' Each tick, warned or not, clears GotSetPoint, resets the colour to TransColour
                ' and stops the timer.
                Assert.Equal(TransColour, GridViewColourToDo)
                Assert.False(Run.Connect.TimerSetpUpdateA.Enabled)
                Assert.Equal(If(Received, 0, 1), Run.Boxes.Count)
            Next
            ' Single proves that the whole loop raised just one box, the one from the False pass.
            Assert.StartsWith("Set Point not updated to the TempScan: The set point was not updated to the Tempscan correctly.", Run.Boxes.Single())
        End Using
    End Sub

End Class
