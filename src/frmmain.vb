Imports System.IO
Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' Main window that imports scanner records into the plukscan table, shows them in the grid, saves
''' edits straight back to the database and opens reports. All data work goes through the shared
''' PlukscanDataSet and TableAdapterManager filled in frmmain_Load.
''' </summary>
Public Class frmmain

    ''' <summary>
    ''' Reading the scanner runs in fixed steps: confirm, check the port, optionally clear the old
    ''' dump file, run Data_Read.exe to write plukscan.dat, count its lines, then import it with
    ''' schrijftxtdatanaardatabase.
    ''' </summary>
    Private Sub Butscanneruitlezen_Click(sender As Object, e As EventArgs) Handles Butscanneruitlezen.Click
        Dim compoort As String = GetSetting("plukscan", "instellingen", "compoort", "")

        If compoort = "" Then
            MsgBox("Stel compoort in A.U.B.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim MyResponse As Integer


        MyResponse = MsgBox("Om gegevens te uploaden selecteerd u   (2)Upload   op het apparaat.    Doorgaan ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Upload gegevens van apparaat naar Plukscan")

        ' Cancel ends the handler without touching the port or any file.
        If MyResponse = MsgBoxResult.Ok Then

            ' The import stops here when compoortaanwezig returns False for the configured port,
            ' before any external program runs.
            If Not compoortaanwezig(compoort) Then
                MsgBox("Com poort " & Str(compoort) & " is niet aanwezig sluit craddle aan op u systeem of controleer compoort")
                Exit Sub
            End If
            ' The setting is stored as text and converted to Boolean. When it is set, the previous
            ' dump is deleted so the existence check further down only finds a file written by
            ' this run.
            If GetSetting("plukscan", "instellingen", "plukscandatfileeerstwissen", CStr(False)) Then
                If System.IO.File.Exists("plukscan.dat") = True Then
                    System.IO.File.Delete("plukscan.dat")
                End If

            End If
            System.Threading.Thread.Sleep(100)
            Application.DoEvents()
            Dim fileplukscan As String =
                             "C:\plukloon\plukscan\Data_Read.exe plukscan.dat,2," & Str(compoort) & ",1,1,1,1,1,0,0,0,2,2"
            ' This assignment replaces the one above, so Data_Read.exe is always started from the
            ' application folder; its path is quoted, so a folder with a space in its name stays one
            ' path. The output file name, the port and the fixed arguments are passed to it unchanged.
            fileplukscan = Chr(34) & My.Application.Info.DirectoryPath & "\" &
                           "Data_Read.exe" & Chr(34) & " plukscan.dat,2," & Str(compoort) & ",1,1,1,1,1,0,0,0,2,2"
            ' With Wait set to True, Shell blocks until Data_Read.exe exits, so plukscan.dat is
            ' complete before it is read. The hidden window style means the user sees nothing of
            ' that program.
            Shell(fileplukscan, AppWinStyle.Hide, True)
            Application.DoEvents()

            ' This progress bar is tied to no work. It runs 100 steps of 50 ms, about five
            ' seconds, and DoEvents keeps the form repainting meanwhile.
            ProgressBar1.Visible = True
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            Dim i As Integer
            For i = 1 To 100
                ProgressBar1.Value = i
                ProgressBar1.ResetText()
                System.Threading.Thread.Sleep(50)
                Application.DoEvents()
            Next
            ProgressBar1.Visible = False

            ' A missing file means Data_Read.exe wrote nothing, for example when the scanner did
            ' not send, so nothing is imported.
            If Not System.IO.File.Exists("plukscan.dat") Then
                MsgBox("Er zijn geen gegevens om in te lezen,  Controleer scanner en probeer het nog een keer.")
                Exit Sub
            End If
            ' Read from the working folder, where Data_Read.exe writes it and where it was cleared and found.
            Dim objReader As New StreamReader("plukscan.dat")

            Dim strline As String

            Dim aantallines As Long

            ' Lines are only counted here. The count sizes the progress bar in
            ' schrijftxtdatanaardatabase and feeds the limit check below.
            Do
                strline = objReader.ReadLine
                aantallines = aantallines + 1
            Loop Until strline Is Nothing
            objReader.Close()

            If aantallines = 0 Then
                MsgBox("Er zijn geen Scan gegevens om in te lezen")
                Exit Sub
            End If

            ' When probeerversie is True, an import with more than 10 counted lines is refused
            ' completely; no part of it is imported.
            If (aantallines > 10) And (probeerversie = True) Then
                MsgBox("Dit is een probeerversie u kunt maximaal maar 25 scanregels uit lezen,  Registreer programma ", _
                       MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            schrijftxtdatanaardatabase(aantallines)
            MsgBox("Als gegevens goed zijn ingelezen moet u de gegevens in het apparaat wissen (1) All data", _
                   MsgBoxStyle.Exclamation, "Gegevens Apparaat wissen.")
        End If
    End Sub

    ''' <summary>
    ''' Parses each comma-separated line of plukscan.dat into a new plukscan row, numbers the rows
    ''' after the existing ones, and then writes all added rows to the database in a single
    ''' UpdateAll.
    ''' </summary>
    Public Sub schrijftxtdatanaardatabase(ByVal aantalregels As Long)
        Dim rijplukscan As plukscanDataSet.plukscanRow

        Dim recordIn() As String
        Dim plukscanteller As Long


        ' The Using block closes the file even when an exception leaves the loop.
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
        "plukscan.dat")
            MyReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")
            ' MoveLast puts the bound TellerTextBox on the last row, so its text is that row's
            ' teller. If it shows 42, the imported rows get 43, 44 and so on; an empty table gives
            ' an empty box, so numbering starts at 1.
            PlukscanBindingSource.MoveLast()

            If TellerTextBox.Text <> "" Then
                plukscanteller = CLng(TellerTextBox.Text)

            Else : plukscanteller = 0
            End If

            ProgressBar1.Visible = True
            ProgressBar1.Value = 0
            ' The maximum is one above the count, so one increment per parsed line stays within
            ' range.
            ProgressBar1.Maximum = aantalregels + 1
            ProgressBar1.Value = 0

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            While Not MyReader.EndOfData
                Try
                    ' When ReadFields throws MalformedLineException, it does so before the counter
                    ' is raised, so a skipped line uses up no teller number.
                    recordIn = MyReader.ReadFields()

                    ' Process the current line of fields
                    rijplukscan = PlukscanDataSet.plukscan.NewplukscanRow()


                    plukscanteller = plukscanteller + 1
                    ProgressBar1.Value = ProgressBar1.Value + 1
                    Application.DoEvents()
                    rijplukscan.teller = plukscanteller
                    ' The first field is always stored as recordmode, whatever it holds.
                    rijplukscan.recordmode = recordIn(0)

                    ' Every field is checked against every rule, so tagged fields can appear in
                    ' any order; when a tag repeats, the last occurrence wins.
                    For Each field As String In recordIn
                        ' Any field longer than 12 characters is taken as a date-time: the first
                        ' 10 characters as the date and the last 8 as the time. A 19-character
                        ' field therefore splits into 10 plus 8, with the middle character
                        ' ignored.
                        If Len(field) > 12 Then

                            rijplukscan.datumtijd = FormatDateTime(CDate(Microsoft.VisualBasic.Left(field, 10)), DateFormat.GeneralDate) & " " & _
                                                    FormatDateTime(CDate(Microsoft.VisualBasic.Right(field, 8)), DateFormat.GeneralDate)
                        End If
                        ' P#, W#, F# and N# keep only the last three characters, so "P#12345"
                        ' stores "345". R# and A# take everything after the two-character tag
                        ' through Val, so "R#12" gives 12, and text that is not numeric gives 0.
                        If Microsoft.VisualBasic.Left(field, 2) = "P#" Then rijplukscan.Percafd_ID = Microsoft.VisualBasic.Right(field, 3)
                        If Microsoft.VisualBasic.Left(field, 2) = "W#" Then rijplukscan.werk_ID = Microsoft.VisualBasic.Right(field, 3)
                        If Microsoft.VisualBasic.Left(field, 2) = "F#" Then rijplukscan.fust_ID = Microsoft.VisualBasic.Right(field, 3)
                        If Microsoft.VisualBasic.Left(field, 2) = "R#" Then rijplukscan.rij_NR = Val(Microsoft.VisualBasic.Right(field, Len(field) - 2))
                        If Microsoft.VisualBasic.Left(field, 2) = "N#" Then rijplukscan.plukker_NR = Microsoft.VisualBasic.Right(field, 3)
                        If Microsoft.VisualBasic.Left(field, 2) = "A#" Then
                            ' A bare "A#" with no digits stores an explicit 0.
                            If Mid(field, 3) <> "" Then
                                rijplukscan.aantalfust = Val(Microsoft.VisualBasic.Right(field, Len(field) - 2))
                            Else : rijplukscan.aantalfust = 0
                            End If
                        End If

                    Next
                    ' The row joins the in-memory table only after all its fields are handled.
                    ' Nothing reaches the database until the UpdateAll after the loop.
                    PlukscanDataSet.plukscan.Rows.Add(rijplukscan)
                Catch ex As MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                End Try
            End While
            ProgressBar1.Visible = False
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Using
        ' EndEdit commits any pending edit on the bound row before UpdateAll sends the added rows
        ' as inserts.
        PlukscanBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub


    Private Sub PlukscanBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub


    ''' <summary>
    ''' The lookup tables are filled before plukscan, so the combo box columns already have their
    ''' value lists when the plukscan rows bind to the grid.
    ''' </summary>
    Private Sub frmmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabfustTableAdapter.Fill(Me.PlukscanDataSet.tabfust)
        Me.TabwerkTableAdapter.Fill(Me.PlukscanDataSet.tabwerk)
        Me.TabPerc_afdTableAdapter.Fill(Me.PlukscanDataSet.tabPerc_afd)
        Me.PlukscanTableAdapter.Fill(Me.PlukscanDataSet.plukscan)

        ' With no stored name, the title shows the demo text given as the default.
        Dim bedrijfsnaam As String = GetSetting("Plukscan", "instellingen", "bedrijfsnaam", "Niet geregistreerd ( Demo ).")
        If InStr(1, bedrijfsnaam, "demo", CompareMethod.Text) > 0 Then
        Else
        End If
        Me.Text = Application.ProductName & " - " & bedrijfsnaam
        ' Following the designer's column order, index 6 is the rij_NR column.
        If GetSetting("plukscan", "instellingen", "rijnummerweergeven", CStr(False)) Then
            PlukscanDataGridView.Columns(6).Visible = True
        Else
            PlukscanDataGridView.Columns(6).Visible = False
        End If
        Dim dateRegistratie As Date
        ' Reads the date stored on the previous start, defaulting to today. A stored date later
        ' than today's date shows the message and closes the form. Today's date is then stored for
        ' the next start.
        dateRegistratie = GetSetting("pword", "instpword", "previousps", FormatDateTime(Now, DateFormat.ShortDate))
        If dateRegistratie > FormatDateTime(Now, DateFormat.ShortDate) Then
            MsgBox("Registratie is verlopen", MsgBoxStyle.Exclamation)
            Me.Close()
        End If
        SaveSetting("pword", "instpword", "previousps", FormatDateTime(Now, DateFormat.ShortDate))

    End Sub

    Private Sub Butinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butinfo.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub Butkoppeltabellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butkoppeltabellen.Click
        frmkoppeltabelen.Show()

    End Sub

    Private Sub Butinstellingen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butinstellingen.Click
        frminstellingen.ShowDialog()
    End Sub

    ''' <summary>
    ''' Delete only marks each row as deleted; the UpdateAll afterwards sends the matching deletes
    ''' to the database.
    ''' </summary>
    Private Sub Butwissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butwissen.Click
        Dim MyResponse As Integer
        MyResponse = MsgBox("Weet u het zeker de gegevens in de Plukscan tabel worden gewist", MsgBoxStyle.YesNo)
        If (MyResponse = MsgBoxResult.Yes) Then
            For Each row As DataRow In PlukscanDataSet.Tables("plukscan").Rows
                row.Delete()
            Next

            Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        End If
    End Sub

    ''' <summary>
    ''' Every report button follows the same pattern: create the report, refresh it, put it in the
    ''' shared frmafdrukform viewer, then show that form.
    ''' </summary>
    Private Sub Butoverzichten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butoverzichten.Click
        Dim rpt As New rptkgoverzicht
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        rpt.Refresh()
        frmafdrukform.CrystalReportViewer1.ReportSource = rpt
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmafdrukform.Show()
    End Sub

    Private Sub Buthelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buthelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\\plukscanhelp.chm")
    End Sub

    Private Sub Butregistratie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rpt As New rptkgoverzicht
        frmafdrukform.CrystalReportViewer1.ReportSource = rpt
        frmafdrukform.Show()
    End Sub

    Private Sub Butoverzichtpermedewerker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butoverzichtpermedewerker.Click
        Dim rpt As New rptoverzichtpermedewerker
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        rpt.Refresh()
        frmafdrukform.CrystalReportViewer1.ReportSource = rpt
        System.Windows.Forms.Cursor.Current = Cursors.Default

        frmafdrukform.Show()
    End Sub

    Private Sub Buttijdreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttijdreport.Click
        Dim rpt As New rpttijdreport
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        rpt.Refresh()
        ' berekentijd fills the stoptijd column and saves it before the viewer gets the report.
        berekentijd()
        frmafdrukform.CrystalReportViewer1.ReportSource = rpt
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmafdrukform.Show()

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim plukkernummer As Integer
        Dim datumtijd As Date
        Dim teller As Integer
        For teller = PlukscanDataGridView.RowCount - 1 To 0 Step -1
            plukkernummer = PlukscanDataGridView.Item(4, teller).Value
            datumtijd = PlukscanDataGridView.Item(1, teller).Value
            For teller2 As Integer = teller - 1 To 0 Step -1
                If PlukscanDataGridView.Item(4, teller2).Value = plukkernummer Then
                    PlukscanDataGridView.Item(8, teller2).Value = datumtijd
                    PlukscanDataGridView.Item(8, teller2).Style.BackColor = Color.Yellow
                    Exit For
                End If

            Next
        Next
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim plukkernummer As Integer
        Dim datumtijd As Date
        Dim teller As Integer
        For teller = PlukscanDataGridView.RowCount - 1 To 0 Step -1
            plukkernummer = PlukscanDataGridView.Item(4, teller).Value
            datumtijd = PlukscanDataGridView.Item(1, teller).Value
            For teller2 As Integer = teller - 1 To 0 Step -1
                If PlukscanDataGridView.Item(4, teller2).Value = plukkernummer Then
                    PlukscanDataGridView.Item(8, teller2).Value = datumtijd
                    PlukscanDataGridView.Item(8, teller2).Style.BackColor = Color.Yellow
                    Exit For
                End If

            Next
        Next
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
    End Sub

    ''' <summary>
    ''' For each grid row, looks for the next row further down with the same value in column 4 and
    ''' copies this row's column 1 value into column 8 of that row, marking it yellow. The whole
    ''' grid is then saved.
    ''' </summary>
    Private Sub Butberekentijd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butberekentijd.Click
        Dim plukkernummer As Integer
        Dim datumtijd As Date
        Dim teller As Integer
        For teller = 0 To PlukscanDataGridView.RowCount - 1
            plukkernummer = PlukscanDataGridView.Item(4, teller).Value
            datumtijd = PlukscanDataGridView.Item(1, teller).Value
            For teller2 As Integer = teller + 1 To PlukscanDataGridView.RowCount - 1
                If PlukscanDataGridView.Item(4, teller2).Value = plukkernummer Then
                    PlukscanDataGridView.Item(8, teller2).Value = datumtijd
                    PlukscanDataGridView.Item(8, teller2).Style.BackColor = Color.Yellow
                    Exit For
                End If

            Next
        Next
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub
    ''' <summary>
    ''' Fills stoptijd in two passes and saves the result. Pass one gives every row either today's
    ''' group start or an empty value. Pass two overwrites each row that has an earlier row for the
    ''' same plukker_NR with that earlier row's datumtijd. So only a picker's first scan keeps the
    ''' pass-one value.
    ''' </summary>
    Private Sub berekentijd()
        Dim plukkernummer As Integer
        Dim datumtijd As Date
        Dim teller As Integer

        ' When this is on, the group start time comes from the stored setting, or from the user
        ' when the setting is empty.
        If CBool(GetSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", CStr(False))) Then
            Dim gb As String

            If GetSetting("plukscan", "instellingen", "begintijdgroep", "") <> "" Then
                gb = GetSetting("plukscan", "instellingen", "begintijdgroep", "")
            Else : gb = InputBox("Geef begintijd van groep als u een overzicht wil van KG per uur ( UU:MM) ")
            End If

            ' A start time that is no time is left out, as the message says: the first scans get none.
            If Not IsDate(gb) Then
                MsgBox("Start tijd is verkeerd ingevoerd en wordt niet in berekening grafiek verwerkt")
                For teller = 0 To PlukscanDataGridView.RowCount - 1
                    PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", teller).Value = DBNull.Value
                Next
            Else
                ' Each row gets its own date part joined with the start time. A row dated on the 1st
                ' with a group start of 07:30 therefore gets the 1st followed by 07:30.
                For teller = 0 To PlukscanDataGridView.RowCount - 1
                    PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", teller).Value =
                        FormatDateTime(CDate(PlukscanDataGridView.Item("DatumtijdDataGridViewTextBoxColumn", teller).
                                                 Value), DateFormat.ShortDate) & " " & gb
                    PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", teller).Style.BackColor = Color.Red
                Next
            End If
        Else
            For teller = 0 To PlukscanDataGridView.RowCount - 1
                PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", teller).Value = DBNull.Value
                PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", teller).Style.BackColor = Color.Yellow
            Next
        End If


        ' Worked example: picker 7 scans in rows 0, 3 and 5 at 08:00, 09:00 and 10:30. Row 3 gets
        ' 08:00, row 5 gets 09:00, and row 0 keeps its pass-one value. Exit For stops at the first
        ' match, so each row passes its time only to the nearest later row of the same picker.
        For teller = 0 To PlukscanDataGridView.RowCount - 1
            plukkernummer = CInt(PlukscanDataGridView.Item("PlukkerNRDataGridViewTextBoxColumn", teller).Value)
            datumtijd = PlukscanDataGridView.Item(1, teller).Value

            For teller2 As Integer = teller + 1 To PlukscanDataGridView.RowCount - 1
                If PlukscanDataGridView.Item("PlukkerNRDataGridViewTextBoxColumn", teller2).Value = plukkernummer Then
                    PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", teller2).Value = datumtijd
                    Exit For
                End If
            Next
        Next

        ' Validate and EndEdit push the grid values into the DataSet, so UpdateAll stores the
        ' computed times.
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
    End Sub

    Private Sub PlukscanDataGridView_CellContentClick(sender As System.Object, _
                                                e As System.Windows.Forms.DataGridViewCellEventArgs)


    End Sub

    Private Sub butkgperuur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butkgperuur.Click
        Dim rpt As New rptgraphkgperuur
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        rpt.Refresh()
        ' The kg-per-hour report depends on stoptijd, so berekentijd runs each time this button is
        ' used.
        berekentijd()

        frmafdrukform.CrystalReportViewer1.ReportSource = rpt
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmafdrukform.Show()
    End Sub

    Private Sub Butoverzichtpermedewerkeraantalfust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butoverzichtpermedewerkeraantalfust.Click
        Dim rpt As New rptoverzichtpermedewerkervoortrayplant
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        rpt.Refresh()

        frmafdrukform.CrystalReportViewer1.ReportSource = rpt
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmafdrukform.Show()

    End Sub

    Private Sub butoverzichtperfust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butoverzichtperfust.Click
        Dim rpt As New rptkgoverzichtperfust
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        rpt.Refresh()
        frmafdrukform.CrystalReportViewer1.ReportSource = rpt
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmafdrukform.Show()

    End Sub

    Private Sub Butoverzichtperrij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butoverzichtperrij.Click
        Dim rpt As New rptrijoverzicht
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        rpt.Refresh()
        frmafdrukform.CrystalReportViewer1.ReportSource = rpt
        System.Windows.Forms.Cursor.Current = Cursors.Default
        frmafdrukform.Show()

    End Sub

    ''' <summary>
    ''' Copies the database file from its fixed location to the chosen path. The third argument of
    ''' CopyFile allows an existing file to be overwritten.
    ''' </summary>
    Private Sub Butopslaanals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butopslaanals.Click

        Dim SaveFileDialog1 As New SaveFileDialog
        Dim sourceFile As String
        Dim destinationFile As String
        SaveFileDialog1.Title = "Sla database op als"
        SaveFileDialog1.CheckFileExists = False
        SaveFileDialog1.CheckPathExists = True
        SaveFileDialog1.DefaultExt = "mdb"
        SaveFileDialog1.FileName = "Plukscan " & CStr(Now.Date)
        SaveFileDialog1.Filter = "Plukscan database(*.mdb)|*.mdb"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.RestoreDirectory = True
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sourceFile = "C:\plukscan\plukscan.mdb"
            destinationFile = SaveFileDialog1.FileName
            My.Computer.FileSystem.CopyFile _
                (sourceFile, destinationFile, True)
        End If

    End Sub

    Private Sub PlukscanDataGridView_CellContentClick_1(
     ByVal sender As System.Object, ByVal e As _
            System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles PlukscanDataGridView.CellContentClick

    End Sub

    Private Sub Butregistratie_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butregistratie.Click
        frmregistratie.Show()
    End Sub


    ''' <summary>
    ''' Every finished cell edit is written to the database immediately, so the grid and the
    ''' database stay in step without a separate save.
    ''' </summary>
    Private Sub PlukscanDataGridView_CellEndEdit(sender As System.Object, _
                                                 e As System.Windows.Forms.DataGridViewCellEventArgs) Handles _
        PlukscanDataGridView.CellEndEdit
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)


    End Sub

    ''' <summary>
    ''' The combo box columns store an ID and show its description. Mono's grid does neither by
    ''' itself: it shows the ID, opens the list on the item its binding source stands on and stores
    ''' the chosen item's description. So a cell shows the description of its ID, the list opens on
    ''' the cell's own item, and a description stored in a cell is put back as its ID.
    ''' </summary>
    Private Function ComboLookup(ByVal columnIndex As Integer, ByVal value As Object, ByVal fromDescription As Boolean) As Object
        Dim column As DataGridViewComboBoxColumn = TryCast(PlukscanDataGridView.Columns(columnIndex), DataGridViewComboBoxColumn)
        If column IsNot Nothing Then
            For Each item As DataRowView In CType(column.DataSource, BindingSource)
                If item(If(fromDescription, column.DisplayMember, column.ValueMember)).Equals(value) Then Return item(If(fromDescription, column.ValueMember, column.DisplayMember))
            Next
        End If
        Return Nothing
    End Function

    Private Sub PlukscanDataGridView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles PlukscanDataGridView.CellFormatting
        Dim description As Object = ComboLookup(e.ColumnIndex, e.Value, False)
        If description IsNot Nothing Then e.Value = description : e.FormattingApplied = True
    End Sub

    Private Sub PlukscanDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles PlukscanDataGridView.EditingControlShowing
        If TypeOf e.Control Is ComboBox Then CType(e.Control, ComboBox).SelectedValue = PlukscanDataGridView.CurrentCell.Value
    End Sub

    Private Sub PlukscanDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles PlukscanDataGridView.CellValueChanged
        Dim id As Object = ComboLookup(e.ColumnIndex, PlukscanDataGridView(e.ColumnIndex, e.RowIndex).Value, True)
        If id IsNot Nothing Then PlukscanDataGridView(e.ColumnIndex, e.RowIndex).Value = id
    End Sub

    ''' <summary>
    ''' Handling this event replaces the grid's own error dialog with this message. Because
    ''' ThrowException is left False, the error is not rethrown.
    ''' </summary>
    Private Sub PlukscanDataGridView_DataError(ByVal sender As Object, _
            ByVal e As DataGridViewDataErrorEventArgs) Handles PlukscanDataGridView.DataError


        MsgBox("er is een fout opgetreden in datagrid")

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.Validate And Me.PlukscanBindingSource IsNot Nothing Then
            Me.PlukscanBindingSource.RemoveCurrent()
            Me.Validate()
            Me.PlukscanBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        End If
    End Sub

    ''' <summary>
    ''' Toolbar save: the same commit-and-update sequence used after edits and imports.
    ''' </summary>
    Private Sub ToolStripsavedata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripsavedata.Click
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
    End Sub

End Class
