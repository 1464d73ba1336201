Imports System.IO

''' <summary>
''' Keeps the scanner settings in the per-user registry store under "plukscan"/"instellingen": Load
''' copies the five stored values into the controls, OK writes them back and closes, and Cancel
''' closes without saving. OK also applies the row-number option straight away to the main form's
''' grid. Butscanprogrammainstalleren loads a scan program onto the scanner: it checks the port,
''' asks for confirmation, lets the user pick a program file, writes the loader's ini file, then
''' starts the loader with the focus.
''' </summary>
Public Class frminstellingen

    Private Sub Butscanprogrammainstalleren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butscanprogrammainstalleren.Click

        ' If the port check fails, the method stops before any prompt, so ag_load.ini is not
        ' touched.
        If compoortaanwezig(txtcompoort.Text) = False Then
            MsgBox("Com poort " & txtcompoort.Text & " is niet aanwezig sluit craddle aan op u systeem of controleer compoort")
            Exit Sub
        End If
        Dim Keuze As Integer
        Dim commandtext As String
        Dim writer As StreamWriter


        Keuze = MsgBox("Zorg ervoor dat u de scangegevens uitgelezen heeft voordat u een nieuw scanprogramma installeerd ! . " & "   Doorgaan ?", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Scan programma installeren op apparaat." & "   Doorgaan ?")
        ' Cancel, or closing the box, counts as not OK and aborts.
        If Keuze <> MsgBoxResult.Ok Then Exit Sub

        With OpenFileDialog1
            .Title = "Selecteer scanprogramma om in scanner te laden"
            ' Clears the designer's preset "OpenFileDialog1" so no file name is preselected.
            .FileName = ""
            .InitialDirectory = Application.StartupPath
            .Filter = "AGX plukscan files (*.AGX)|*.AGX" & "|All files (*.*)|*.*"
            .FilterIndex = 1
        End With
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            MsgBox("Selecter op scanner (3) Utilities en daarna (6) load prog. om scan programma te uploaden naar apparaat. Als er dan scherm komt met wait for connection  zet dan pas het apparaat in de houder", MsgBoxStyle.Exclamation)
            ' Example: file C:\x\a.AGX and port 1 give "C:\plukscan\AG_load.exe
            ' C:\x\a.AGX,1,1,2,1"; the same five values also go one per line into ag_load.ini
            ' below.
            commandtext = "C:\plukscan\AG_load.exe " & OpenFileDialog1.FileName & "," & txtcompoort.Text & ",1,2,1"
            ' This StreamWriter constructor overwrites any existing ag_load.ini.
            writer = New StreamWriter("C:\plukscan\ag_load.ini")
            writer.WriteLine(OpenFileDialog1.FileName)
            writer.WriteLine(txtcompoort.Text)
            writer.WriteLine("1")
            writer.WriteLine("2")
            writer.WriteLine("1")
            writer.Close()
            ' With Wait set to False, Shell returns at once; the loader starts with the focus, so the
            ' keystrokes that follow go to it and not to this form.
            Shell(commandtext, AppWinStyle.NormalFocus, False, -1)
            SendKeys.Send("C")
            SendKeys.Send("{ENTER}")


        Else
            MsgBox("Er is geen nieuw programma geladen in Scanner", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Butannuleren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butannuleren.Click
        Me.Close()
    End Sub

    Private Sub Butok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butok.Click
        SaveSetting("plukscan", "instellingen", "compoort", txtcompoort.Text)
        SaveSetting("plukscan", "instellingen", "rijnummerweergeven", CStr(chkrijnummerweergeven.Checked))
        ' Visibility comes from reading back the value just saved; CStr gives "True" or "False",
        ' which CBool turns back into a Boolean.
        If CBool(GetSetting("plukscan", "instellingen", "rijnummerweergeven", CStr(False))) = True Then
            My.Forms.frmmain.PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible = True
        Else
            My.Forms.frmmain.PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible = False
        End If
        SaveSetting("plukscan", "instellingen", "plukscandatfileeerstwissen", CStr(chkplukscandatfileeerstwissen.Checked))
        SaveSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", CStr(chkbegintijdgebruikenvoorkgberekening.Checked))
        SaveSetting("plukscan", "instellingen", "begintijdgroep", txtbegintijdgroep.Text)

        Me.Close()
    End Sub

    Private Sub frminstellingen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' If a key is missing, the port comes back empty and each checkbox comes back unchecked.
        txtcompoort.Text = GetSetting("plukscan", "instellingen", "compoort", "")
        chkrijnummerweergeven.Checked = CBool(GetSetting("plukscan", "instellingen", "rijnummerweergeven", CStr(False)))
        chkplukscandatfileeerstwissen.Checked = CBool(GetSetting("plukscan", "instellingen", "plukscandatfileeerstwissen", CStr(False)))
        chkbegintijdgebruikenvoorkgberekening.Checked = CBool(GetSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", CStr(False)))
        txtbegintijdgroep.Text = GetSetting("plukscan", "instellingen", "begintijdgroep", "")

    End Sub
End Class
