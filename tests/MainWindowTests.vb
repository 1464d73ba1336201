''' <summary>The main window's jobs.</summary>
Public Class MainWindowTests
    Inherits JobTest

    <Fact>
    Public Sub ImportNumbersTheScannerLinesOnAndSkipsAMalformedOne()
        Dim main As frmmain = Start()
        ' The first field is the record mode, and the other fields carry prefixes; the third line
        ' gives them in another order, with the untagged date among them, and must import the
        ' same.
        File.WriteAllLines("plukscan.dat", {
            "1,2026-12-18 11:00:00,P#P01,W#W01,F#F01,N#007,R#12,A#3",
            "1,""P#P01""X,N#010",
            "2,N#008,A#,2026-12-18 11:05:00,F#F02,P#P02,W#W01,R#5",
            "1,2026-12-18 11:15:00,P#P02,W#W02,F#F01,N#12345,R#7,A#2"})
        ' The answered box reports the second line, whose quoted field is followed by more text,
        ' as not valid; the other three lines are still imported.
        Answer(Sub() main.schrijftxtdatanaardatabase(4), Reply(DialogResult.OK, "is not valid and will be skipped"))
        Dim rows As DataRowCollection = Query("SELECT * FROM plukscan WHERE teller > 6 ORDER BY teller").Rows
        ' Imported scans are numbered on from the six seeded ones, so the three good lines get 7,
        ' 8 and 9.
        Assert.Equal({7L, 8L, 9L}, rows.Cast(Of DataRow).Select(Function(r) CLng(r("teller"))))
        ' "N#007" is stored as the number 7, while "R#12" stays the text "12".
        Assert.Equal({"1", #12/18/2026 11:00:00 AM#, "P01", "W01", "F01", 7L, "12", 3.0}, {rows(0)("recordmode"), rows(0)("datumtijd"), rows(0)("Percafd_ID"), rows(0)("werk_ID"), rows(0)("fust_ID"), CLng(rows(0)("plukker_NR")), rows(0)("rij_NR"), rows(0)("aantalfust")})
        ' An empty "A#" is stored as 0.
        Assert.Equal({"2", #12/18/2026 11:05:00 AM#, "P02", "F02", 8L, "5", 0.0}, {rows(1)("recordmode"), rows(1)("datumtijd"), rows(1)("Percafd_ID"), rows(1)("fust_ID"), CLng(rows(1)("plukker_NR")), rows(1)("rij_NR"), rows(1)("aantalfust")})
        ' "N#12345" is stored as 345, its last three digits.
        Assert.Equal(345L, CLng(rows(2)("plukker_NR")))
        ' The grid must show the six seeded rows and the three imported ones, so it is refreshed
        ' after the import.
        Assert.Equal(9, main.PlukscanDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub ACellEditEndedWithReturnOrTabIsSavedAtOnce()
        Dim main As frmmain = Start()
        Dim grid As DataGridView = main.PlukscanDataGridView
        grid.CurrentCell = grid.Rows(1).Cells("PlukkerNRDataGridViewTextBoxColumn")
        grid.BeginEdit(True)
        grid.EditingControl.Text = "21"
        ' Return commits the edit and moves down from row 1 to row 2.
        Press(grid.EditingControl, Keys.Return)
        Assert.Equal(2, grid.CurrentCell.RowIndex)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "22"
        Press(grid.EditingControl, Keys.Tab)
        ' Both values must reach the database without the toolbar save; rows 1 and 2 are the scans
        ' numbered 2 and 3.
        Assert.Equal({21L, 22L}, Query("SELECT plukker_NR FROM plukscan WHERE teller IN (2, 3) ORDER BY teller").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
        ' Tab moves one column right, from the picker to the crate count.
        Assert.Equal("AantalfustDataGridViewTextBoxColumn", grid.Columns(grid.CurrentCell.ColumnIndex).Name)
    End Sub

    <Fact>
    Public Sub ComboCellsShowTheDescriptionAndStoreTheChosenItemsID()
        Dim main As frmmain = Start()
        Dim grid As DataGridView = main.PlukscanDataGridView
        ' Row 2 is scan 3, stored as P02, W01 and F02, and the combo cells must show the
        ' descriptions of those IDs.
        Assert.Equal({"Zuid", "Plukken", "Bak"}, {"PercafdIDDataGridViewTextBoxColumn", "WerkIDDataGridViewTextBoxColumn", "FustIDDataGridViewTextBoxColumn"}.Select(Function(c) CStr(grid.Rows(2).Cells(c).FormattedValue)))
        grid.CurrentCell = grid.Rows(2).Cells("FustIDDataGridViewTextBoxColumn")
        grid.BeginEdit(True)
        ' Committing an unchanged combo must keep its ID, so scan 3 stays F02.
        Press(grid.EditingControl, Keys.Return)
        grid.CurrentCell = grid.Rows(0).Cells("FustIDDataGridViewTextBoxColumn")
        grid.BeginEdit(True)
        ' Item 1 of the crate list is F02, after F01, so scan 1 changes from F01 to F02.
        CType(grid.EditingControl, ComboBox).SelectedIndex = 1
        Press(grid.EditingControl, Keys.Return)
        Assert.Equal({"F02", "F02"}, Query("SELECT fust_ID FROM plukscan WHERE teller IN (1, 3) ORDER BY teller").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
    End Sub

    <Fact>
    Public Sub ToolbarDeleteAndSaveRemoveTheCurrentRow()
        Dim main As frmmain = Start()
        main.PlukscanDataGridView.CurrentCell = main.PlukscanDataGridView.Rows(2).Cells(1)
        main.BindingNavigatorDeleteItem.PerformClick()
        main.ToolStripsavedata.PerformClick()
        ' The save brings the delete of row 2, scan 3, to the database, leaving the other five
        ' scans.
        Assert.Equal({1L, 2L, 4L, 5L, 6L}, Query("SELECT teller FROM plukscan ORDER BY teller").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
    End Sub

    <Fact>
    Public Sub AllesWissenClearsTheScansOnlyAfterYes()
        Dim main As frmmain = Start()
        ' Answering No leaves all six seeded scans in place.
        Answer(AddressOf main.Butwissen.PerformClick, Reply(DialogResult.No, "Weet u het zeker"))
        Assert.Equal(6L, CLng(Query("SELECT COUNT(*) FROM plukscan").Rows(0)(0)))
        ' No words are given, so any text passes, since every string contains the empty one.
        Answer(AddressOf main.Butwissen.PerformClick, Reply(DialogResult.Yes))
        Assert.Equal(0L, CLng(Query("SELECT COUNT(*) FROM plukscan").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub EachOverviewOpensItsReportInTheViewer()
        Dim main As frmmain = Start()
        Dim buttons As New Dictionary(Of Button, Type) From {
            {main.Butoverzichten, GetType(rptkgoverzicht)}, {main.Butoverzichtpermedewerker, GetType(rptoverzichtpermedewerker)},
            {main.Butoverzichtpermedewerkeraantalfust, GetType(rptoverzichtpermedewerkervoortrayplant)},
            {main.butoverzichtperfust, GetType(rptkgoverzichtperfust)}, {main.Butoverzichtperrij, GetType(rptrijoverzicht)}}
        For Each b As KeyValuePair(Of Button, Type) In buttons
            b.Key.PerformClick()
            Assert.True(plukscan2011.My.MyProject.Forms.frmafdrukform.Visible)
            Assert.IsType(b.Value, plukscan2011.My.MyProject.Forms.frmafdrukform.CrystalReportViewer1.ReportSource)
        Next
    End Sub

    Private Shared Function Stoptijden() As Object()
        ' DBNull stands where a scan has no stoptijd.
        Return Query("SELECT stoptijd FROM plukscan ORDER BY teller").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray()
    End Function

    <Fact>
    Public Sub KgPerUurGivesEachScanThePickersScanBeforeIt()
        Dim main As frmmain = Start()
        main.butkgperuur.PerformClick()
        ' Each scan gets the time of the same picker's scan before it. Picker 7 scans at 8:00,
        ' 9:00 and 10:30, picker 8 at 8:30 and 9:30, and picker 9 once at 8:45. So scans 4, 5 and
        ' 6 get 8:00, 8:30 and 9:00, and each picker's first scan gets none.
        Assert.Equal(New Object() {DBNull.Value, DBNull.Value, DBNull.Value, #12/18/2026 8:00:00 AM#, #12/18/2026 8:30:00 AM#, #12/18/2026 9:00:00 AM#}, Stoptijden())
        Assert.IsType(Of rptgraphkgperuur)(plukscan2011.My.MyProject.Forms.frmafdrukform.CrystalReportViewer1.ReportSource)
    End Sub

    <Fact>
    Public Sub KgPerUurStartsTheFirstScansAtTheStoredStartTimeOrNoneWhenItIsNoTime()
        SaveSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", "True")
        SaveSetting("plukscan", "instellingen", "begintijdgroep", "07:30")
        Dim main As frmmain = Start()
        main.butkgperuur.PerformClick()
        ' With the stored start time in use, each picker's first scan starts at 07:30 instead of
        ' none.
        Assert.Equal(New Object() {#12/18/2026 7:30:00 AM#, #12/18/2026 7:30:00 AM#, #12/18/2026 7:30:00 AM#, #12/18/2026 8:00:00 AM#, #12/18/2026 8:30:00 AM#, #12/18/2026 9:00:00 AM#}, Stoptijden())
        ' The setting is changed after Start and the second click still sees it, so it is read
        ' when the button is pressed.
        SaveSetting("plukscan", "instellingen", "begintijdgroep", "half acht")
        Answer(AddressOf main.butkgperuur.PerformClick, Reply(DialogResult.OK, "Start tijd is verkeerd ingevoerd"))
        ' A start time that is not a time brings the message and leaves the first scans without a
        ' time again; the later scans are unchanged.
        Assert.Equal(New Object() {DBNull.Value, DBNull.Value, DBNull.Value, #12/18/2026 8:00:00 AM#, #12/18/2026 8:30:00 AM#, #12/18/2026 9:00:00 AM#}, Stoptijden())
    End Sub

    <Fact>
    Public Sub OpslaanAlsCopiesTheDatabase()
        Dim main As frmmain = Start()
        ' The save dialog's buttons may sit inside nested controls, so every control is searched
        ' for the one whose text holds "Save".
        Answer(AddressOf main.Butopslaanals.PerformClick, Sub(f) AllControls(f).OfType(Of Button).First(Function(b) b.Text.Contains("Save")).PerformClick())
        ' The copy lands in the working folder, under a name holding today's date as CStr writes
        ' it, and must match the database byte for byte.
        Assert.Equal(File.ReadAllBytes("C:/plukscan/plukscan.mdb"), File.ReadAllBytes("Plukscan " & CStr(Now.Date) & ".mdb"))
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' This walks depth first, with each child's descendants before the child itself; the
        ' parent is not included.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) AllControls(c).Concat({c}))
    End Function

    <Fact>
    Public Sub InfoShowsProductAndVersion()
        Dim main As frmmain = Start()
        Answer(AddressOf main.Butinfo.PerformClick,
               Sub(f)
                   Dim about As frmAbout = CType(f, frmAbout)
                   ' The product name comes from the assembly's information.
                   Assert.Equal("Plukscan", about.LabelProductName.Text)
                   Assert.Contains("1.0.0.0", about.LabelVersion.Text)
                   ' OK closes the box, which ends the modal window that Answer was replying to.
                   about.OKButton.PerformClick()
               End Sub)
    End Sub
End Class
