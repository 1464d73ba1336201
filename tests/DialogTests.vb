''' <summary>Settings, lookup tables with their barcode sheets, and registration.</summary>
Public Class DialogTests
    Inherits JobTest

    <Fact>
    Public Sub InstellingenOkStoresTheFormAndShowsTheRowNumbers()
        ' The value is stored before Start so that the test can check the settings dialog loads
        ' it; the constructor has cleared the section, so this is the only stored value.
        SaveSetting("plukscan", "instellingen", "begintijdgroep", "07:30")
        Dim main As frmmain = Start()
        Answer(AddressOf main.Butinstellingen.PerformClick,
               Sub(f)
                   Dim settings As frminstellingen = CType(f, frminstellingen)
                   Assert.Equal("07:30", settings.txtbegintijdgroep.Text)
                   settings.txtcompoort.Text = "1"
                   settings.chkrijnummerweergeven.Checked = True
                   settings.chkbegintijdgebruikenvoorkgberekening.Checked = True
                   settings.Butok.PerformClick()
               End Sub)
        ' All five keys are read back after Ok, including plukscandatfileeerstwissen, whose box is
        ' left unchecked and is still expected stored as "False"; begintijdgroep keeps the loaded
        ' "07:30".
        Assert.Equal({"1", "True", "False", "True", "07:30"}, {"compoort", "rijnummerweergeven", "plukscandatfileeerstwissen", "begintijdgebruikenvoorkgberekening", "begintijdgroep"}.Select(Function(k) GetSetting("plukscan", "instellingen", k)))
        Assert.True(main.PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible)
    End Sub

    <Fact>
    Public Sub InstellingenAnnulerenStoresNothing()
        Dim main As frmmain = Start()
        Answer(AddressOf main.Butinstellingen.PerformClick,
               Sub(f)
                   CType(f, frminstellingen).txtcompoort.Text = "3"
                   CType(f, frminstellingen).Butannuleren.PerformClick()
               End Sub)
        ' The section was deleted when the test was set up, so GetSetting returns its empty
        ' default; an empty result means Annuleren wrote nothing, not even the port typed just
        ' before.
        Assert.Equal("", GetSetting("plukscan", "instellingen", "compoort"))
    End Sub

    <Fact>
    Public Sub InstallingAScanProgramOnAMissingPortWritesNoIniFile()
        Dim main As frmmain = Start()
        Answer(AddressOf main.Butinstellingen.PerformClick,
               Sub(f)
                   Dim settings As frminstellingen = CType(f, frminstellingen)
                   settings.txtcompoort.Text = "99"
                   ' This Answer is nested inside the settings dialog's Answer, and only the
                   ' innermost one replies, so the message box about port 99 is answered while the
                   ' dialog stays open.
                   Answer(AddressOf settings.Butscanprogrammainstalleren.PerformClick, Reply(DialogResult.OK, "Com poort 99 is niet aanwezig"))
                   settings.Butannuleren.PerformClick()
               End Sub)
        ' The path is relative, so it points into the test's own working folder, where the
        ' constructor made C:/plukscan.
        Assert.False(File.Exists("C:/plukscan/ag_load.ini"))
    End Sub

    <Fact>
    Public Sub KoppelTabellenSavesAChangeEndedWithReturnAndTheCratesTypedAfterIt()
        Dim main As frmmain = Start()
        main.Butkoppeltabellen.PerformClick()
        Dim tables As frmkoppeltabelen = plukscan2011.My.MyProject.Forms.frmkoppeltabelen
        Dim grid As DataGridView = tables.TabfustDataGridView
        ' Row 1, column 1 is the description of F02, which is seeded as "Bak".
        grid.CurrentCell = grid(1, 1)
        ' Traced against the expected rows: "Bakje" with Return replaces that description, and the
        ' next value lands in the ID column of a new row. Each Tab then moves one column on, so
        ' F03 Doos 5 and F04 Pot 1 follow. "F05" alone leaves a row with an empty description and
        ' amount.
        For Each typed As Tuple(Of String, Keys) In {Tuple.Create("Bakje", Keys.Return), Tuple.Create("F03", Keys.Tab), Tuple.Create("Doos", Keys.Tab),
                                                     Tuple.Create("5", Keys.Return), Tuple.Create("F04", Keys.Tab), Tuple.Create("Pot", Keys.Tab), Tuple.Create("1", Keys.Return), Tuple.Create("F05", Keys.Tab)}
            grid.BeginEdit(True)
            grid.EditingControl.Text = typed.Item1
            Press(grid.EditingControl, typed.Item2)
        Next
        tables.Butafsluiten.PerformClick()
        ' String.Join writes an empty field for a null, which gives "F05" its two trailing spaces.
        Assert.Equal({"F01 Kist 300", "F02 Bakje 20", "F03 Doos 5", "F04 Pot 1", "F05  "}, Query("SELECT * FROM tabfust ORDER BY fust_ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        Assert.False(tables.Visible)
    End Sub

    <Fact>
    Public Sub ArrowKeysIntoAndOffTheNewRowAddNoRow()
        Dim main As frmmain = Start()
        main.Butkoppeltabellen.PerformClick()
        Dim tables As frmkoppeltabelen = plukscan2011.My.MyProject.Forms.frmkoppeltabelen
        ' Both tables are seeded with two rows, so row 2 is the new row that Down reaches from row
        ' 1.
        For Each grid As DataGridView In {tables.TabPerc_afdDataGridView, tables.TabfustDataGridView}
            grid.CurrentCell = grid(1, 1)
            For Each key As Keys In {Keys.Down, Keys.Up, Keys.Down, Keys.Right, Keys.Up}
                Press(grid, key)
            Next
            Assert.Equal(1, grid.CurrentCellAddress.Y)
        Next
        ' The button is clicked at client point 5,5 through window messages, so it closes as from
        ' the mouse rather than through PerformClick.
        Click(tables.Butafsluiten, New Drawing.Point(5, 5))
        ' Each table still has two rows: stepping onto the new row and off it again, also after
        ' moving a column, adds none.
        Assert.Equal(2, Query("SELECT * FROM tabPerc_afd").Rows.Count)
        Assert.Equal(2, Query("SELECT * FROM tabfust").Rows.Count)
    End Sub

    <Fact>
    Public Sub ANewRowBegunInItsDescriptionIsSavedOnceItsIDIsTyped()
        Dim main As frmmain = Start()
        main.Butkoppeltabellen.PerformClick()
        Dim tables As frmkoppeltabelen = plukscan2011.My.MyProject.Forms.frmkoppeltabelen
        Dim grid As DataGridView = tables.TabPerc_afdDataGridView
        ' The test types first in the description cell of the new row, then in its ID cell; the
        ' row is expected once it has an ID, with an empty percentage.
        For Each typed As Tuple(Of Integer, String, Keys) In {Tuple.Create(1, "Oostkant", Keys.Tab), Tuple.Create(0, "P09", Keys.Return)}
            Click(grid, grid.GetCellDisplayRectangle(typed.Item1, 2, False).Location + New Drawing.Size(5, 5))
            grid.BeginEdit(True)
            grid.EditingControl.Text = typed.Item2
            Press(grid.EditingControl, typed.Item3)
        Next
        Click(tables.Butafsluiten, New Drawing.Point(5, 5))
        Assert.Equal({"P01 Noord 1,5", "P02 Zuid 2", "P09 Oostkant "}, Query("SELECT * FROM tabPerc_afd ORDER BY Percafd_ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub APlotSheetOfElevenStartsASecondColumnAndPrintsAfterYes()
        Execute("INSERT INTO tabPerc_afd (Percafd_ID, omschrijving) VALUES ('P03', 'c'), ('P04', 'd'), ('P05', 'e'), ('P06', 'f'), ('P07', 'g'), ('P08', 'h'), ('P09', 'i'), ('P10', 'j'), ('P11', 'k')")
        Dim main As frmmain = Start()
        main.Butkoppeltabellen.PerformClick()
        Dim tables As frmkoppeltabelen = plukscan2011.My.MyProject.Forms.frmkoppeltabelen
        Dim eleventh As Drawing.Point
        Answer(AddressOf tables.Butbarcodeafdrukkenkoppeltabellen.PerformClick,
               Sub(f)
                   ' The location is read while the question box is open, since the sheet is laid
                   ' out before the question is asked; the eleventh label must stand at 255,20.
                   eleventh = plukscan2011.My.MyProject.Forms.Frmprinformbarcodeskoppeltabbelen.Controls.OfType(Of Label).First(Function(l) l.Text = "P11").Location
                   Reply(DialogResult.Yes, "Barcode vel afdrukken")(f)
               End Sub)
        Assert.Equal(New Drawing.Point(255, 20), eleventh)
        Assert.True(File.Exists("document.png"))
    End Sub

    <Fact>
    Public Sub MedewerkerBarcodesOpenTheirReport()
        Dim main As frmmain = Start()
        main.Butkoppeltabellen.PerformClick()
        plukscan2011.My.MyProject.Forms.frmkoppeltabelen.butbarcodesmederwerkersafdrukken.PerformClick()
        Assert.IsType(Of rptbarcodesplukkers)(plukscan2011.My.MyProject.Forms.frmafdrukform.CrystalReportViewer1.ReportSource)
    End Sub

    Private Function OpenRegistratie() As frmregistratie
        Start().Butregistratie.PerformClick()
        Dim registration As frmregistratie = plukscan2011.My.MyProject.Forms.frmregistratie
        Assert.Equal(registration.lblreturncode.Text, Strings.Right(CStr(Year(Now) * Val(plukscan2011.beveiliging.GetVolumeSN("C"))), 8))
        Return registration
    End Function

    <Fact>
    Public Sub ARefusedCodeCanBeTriedAgainOrIsStoredAsTheTrial()
        Dim registration As frmregistratie = OpenRegistratie()
        registration.txtBedrijfsnaam.Text = "Fruitbedrijf De Boomgaard"
        registration.txtregistratiecode.Text = "4711"
        Answer(AddressOf registration.Butregistreren.PerformClick, Reply(DialogResult.Yes, "Toegangs code komt niet overeen"))
        Assert.True(registration.Visible)
        Assert.Equal("", GetSetting("Plukscan", "instellingen", "bedrijfsnaam"))
        ' The answers are built at run time because the box asking to register appears only after
        ' January; No takes the refused code as a trial.
        Dim answers As New List(Of Action(Of Form)) From {Reply(DialogResult.No)}
        If Month(Now) > 1 Then answers.Add(Reply(DialogResult.OK, "Registreer het plukscan programma"))
        answers.Add(Reply(DialogResult.OK, "Vraag zo snel mogelijk een toegangscode aan"))
        Answer(AddressOf registration.Butregistreren.PerformClick, answers.ToArray())
        Assert.False(registration.Visible)
        ' After January the demo text is stored in place of the typed company name, and in January
        ' the typed name is kept; either way the refused code is stored and registratie stays
        ' False.
        Assert.Equal(If(Month(Now) > 1, "Niet geregistreerd ( Demo ).", "Fruitbedrijf De Boomgaard"), GetSetting("Plukscan", "instellingen", "bedrijfsnaam"))
        Assert.Equal("4711", GetSetting("Plukscan", "instellingen", "registratiecode"))
        Assert.False(registratie)
    End Sub

    <Fact>
    Public Sub RegistratieUitstellenWithAltLetsGoOfAlt()
        Dim registration As frmregistratie = OpenRegistratie()
        ' This reaches the X11 keyboard state of the Windows Forms runtime by reflection and marks
        ' the Menu key down in its key state table, so that ModifierKeys reports Alt.
        Dim keyboard As Object = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        CType(keyboard.GetType().GetField("key_state_table", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(keyboard), Byte())(Keys.Menu) = &H80
        Assert.Equal(Keys.Alt, Control.ModifierKeys)
        registration.Butregistratieuitstellen.PerformClick()
        ' The button must release Alt, so no modifier is still held once registration is put off.
        Assert.Equal(Keys.None, Control.ModifierKeys)
    End Sub

    <Fact>
    Public Sub CodeOpvragenWithTheDemoNameAsksForARealName()
        Dim registration As frmregistratie = OpenRegistratie()
        ' Two boxes come in turn: Yes to the request to fill in the company name, then OK to the
        ' notice that it is missing; the form stays open for another try.
        Answer(AddressOf registration.codeopvragen.PerformClick, Reply(DialogResult.Yes, "Zorg dat de bedrijfsnaam is ingevuld"), Reply(DialogResult.OK, "Bedrijfsnaam is niet ingevuld"))
        Assert.True(registration.Visible)
    End Sub
End Class
