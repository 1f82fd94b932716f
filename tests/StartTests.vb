Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub Start_RefusesTheLicenceAndShowsTheStoredUnitAndSettings()
        ' The preparation adds unit 7 and writes GenInfo directly. Row 0 gets Info5 = '1', and row
        ' 1 gets Info2 = '8' and Info12 = '19200'. The assertions below check that start-up shows
        ' these stored values.
        Using Run As New ProgramRun(Sub(Prepared)
                                        Prepared.AddUnitSeven()
                                        Prepared.Execute("TempScan.accdb", "UPDATE GenInfo SET Info5 = '1' WHERE GenInfoKey = 0")
                                        Prepared.Execute("TempScan.accdb", "UPDATE GenInfo SET Info2 = '8', Info12 = '19200' WHERE GenInfoKey = 1")
                                    End Sub)
            Assert.Equal({"No License: There is no licence in this software"}, Run.Boxes)
            ' Each of the first eight lines of TextBox1 must read "-1".
            Assert.Equal(Enumerable.Repeat("-1", 8), Run.Connect.TextBox1.Lines.Take(8))
            Assert.Equal(2, Run.Connect.GridConnectA.Rows.Count)
            Assert.Equal("Freezer", Run.Connect.GridConnectA.Rows(1).Cells(2).Value)
            ' Focused row 1 is the second grid row, Freezer, and it matches the stored Info5 value
            ' of '1'.
            Assert.Equal(1, Run.Connect.GridView1.FocusedRowHandle)
            Assert.Equal("t-7.accdb", Run.Connect.TempScanDatabaseA.Text)
            Assert.Equal("19200", Run.Connect.SerialPortCombo2A.Text)
            ' SPA is shared state, so this checks that start-up applies the stored baud rate to
            ' the port itself, not only to the combo.
            Assert.Equal(19200, SPA.BaudRate)
            Assert.Equal("19200", Run.Connect.SerialPortCombo2P.Text)
            Assert.Equal("None", Run.Connect.SerialPortCombo5P.Text)
            Assert.Equal(Color.Yellow, Run.Connect.ColorUpdateEditA.Color)
            Assert.Equal(10D, Run.Connect.StatusUpdateA.Value)
            Assert.False(Run.Connect.CheckAutoConnectA.Checked)
        End Using
    End Sub

End Class
