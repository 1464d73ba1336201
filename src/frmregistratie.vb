Imports plukscan2011.beveiliging
''' <summary>
''' Form that loads the stored company name and access code, shows a code derived from the machine,
''' and sets the shared probeerversie and registratie flags.
''' </summary>
Public Class frmregistratie

    ''' <summary>
    ''' Alt+U closes this dialog before Alt is let go, and at the start no other window of the program
    ''' is there to see Alt released; Mono would then take every key typed into the main grid for Alt
    ''' with that key. So its keyboard lets go of the keys held down, as it does when a window loses
    ''' the focus.
    ''' </summary>
    Private Sub frmregistratie_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If probeerversie Then
        End If
        Dim x11 As Type = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11")
        Dim keyboard As Object = If(x11 Is Nothing, Nothing, x11.GetField("Keyboard", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing))
        If keyboard IsNot Nothing Then keyboard.GetType().GetMethod("ResetKeyState").Invoke(keyboard, New Object() {IntPtr.Zero, Nothing})
    End Sub

    ''' <summary>
    ''' Resets both flags on every load: registratie is True only when beveiligingcontrole accepts
    ''' the stored name with programmacode and the code, and the name contains no "Demo".
    ''' </summary>
    Sub frmregistratie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Fills the instellingen table behind the hidden bound text box; the registration fields
        ' below come from the user's settings instead.
        Me.InstellingenTableAdapter.Fill(Me.PlukscanDataSet.instellingen)
        ' On first run the defaults apply, the demo name and "12345", so the copy loads as a
        ' trial.
        txtBedrijfsnaam.Text = GetSetting("Plukscan", "instellingen", "bedrijfsnaam", "Niet geregistreerd ( Demo ).")
        txtregistratiecode.Text = GetSetting("Plukscan", "instellingen", "registratiecode", "12345")

        ' Multiplies the current year by the numeric value of GetVolumeSN("C") and keeps the last
        ' 8 digits; a shorter product is shown whole, and text that Val cannot read gives 0.
        lblreturncode.Text = Strings.Right(CStr(Year(Now) * Val(beveiliging.GetVolumeSN("C"))), 8)
        Dim sBedrijfsnaam As String
        sBedrijfsnaam = txtBedrijfsnaam.Text
        If sBedrijfsnaam = "Niet geregistreerd ( Demo )." Then
            probeerversie = True
        Else
            probeerversie = False
        End If

        ' Any name containing "Demo", in any letter case, also counts as a trial, e.g. "demo bv".
        If InStr(1, sBedrijfsnaam, "Demo", CompareMethod.Text) > 0 Then probeerversie = True
        Dim iregistratiecode As Long
        ' Val reads leading digits only, so "123ab" gives 123 and empty text gives 0.
        iregistratiecode = Val(txtregistratiecode.Text)
        If beveiligingcontrole(sBedrijfsnaam, programmacode, iregistratiecode) = False Or probeerversie = True Then
            registratie = False
        Else
            registratie = True
        End If

    End Sub

    Private Sub Butregistratieuitstellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butregistratieuitstellen.Click
        Me.Close()

    End Sub

    Private Sub codeopvragen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles codeopvragen.Click
        Dim vraag As Integer
        vraag = MsgBox("Zorg dat de bedrijfsnaam is ingevuld , Doorgaan", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question)
        If vraag = MsgBoxResult.No Then
            Exit Sub

        End If

        ' Refuses the default demo name, which contains "geregistreerd", ignoring case.
        If InStr(1, txtBedrijfsnaam.Text, "geregistreerd", CompareMethod.Text) > 0 Then
            MsgBox("Bedrijfsnaam is niet ingevuld vul hier de naam in van je eigen bedrijf. en probeer het daarna opnieuw.  ", MsgBoxStyle.Critical)
            txtBedrijfsnaam.Focus()
            Exit Sub
        End If

        My.Forms.frmwebregistratie.ShowDialog()
    End Sub


    Private Sub butlink_Click()
        Shell("explorer http://www.jalvolor.nl")
    End Sub



    Private Sub Butregistreren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butregistreren.Click
        If txtBedrijfsnaam.Text <> "Niet geregistreerd." Then
            If Not beveiligingcontrole(txtBedrijfsnaam.Text, programmacode, Val(txtregistratiecode.Text)) Then
                Dim vraag As Integer
                vraag = MsgBox("Toegangs code komt niet overeen met bedrijfsnaam.   " &
                               "    Nog eens proberen", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question)
                ' Yes keeps the form open for another try without saving anything.
                If vraag = MsgBoxResult.Yes Then
                    Exit Sub
                End If
                ' From February on, a failed code replaces the name with the demo text, which the
                ' next load reads as a trial; in January the typed name is kept.
                If Month(Now()) > 1 Then
                    txtBedrijfsnaam.Text = "Niet geregistreerd ( Demo )." : MsgBox(" Registreer het plukscan programma", MsgBoxStyle.Exclamation)

                End If
                MsgBox("Vraag zo snel mogelijk een toegangscode aan zodat u veilig met plukscan kunt werken.")


                registratie = False

            Else
                MsgBox("Toegangs code is geldig,  Programma is  klaar voor gebruik .")
                registratie = True
            End If
        End If

        ' Reached on every path except the retry, so both values are saved whether or not the code
        ' was valid.
        SaveSetting("Plukscan", "instellingen", "bedrijfsnaam", txtBedrijfsnaam.Text)
        SaveSetting("Plukscan", "instellingen", "registratiecode", txtregistratiecode.Text)
        Me.Close()
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.Jalvolor.nl")
    End Sub

    ''' <summary>
    ''' Validate and EndEdit push pending bound edits into the DataSet before UpdateAll writes the
    ''' instellingen rows back.
    ''' </summary>
    Private Sub InstellingenBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles InstellingenBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.InstellingenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub

End Class
