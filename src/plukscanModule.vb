''' <summary>
''' Shared start-up state: Mainplukscan sets programmacode and, from the year and registratie after
''' the registration form, probeerversie; compoortaanwezig checks a serial port by number.
''' </summary>
Module plukscanModule
    Public programmacode As Long
    Public probeerversie As Boolean
    Public registratie As Boolean
    Public Function weeknummer(ByVal datum As Date) As Integer
        weeknummer = 53
    End Function

    Public Sub Mainplukscan()

        ' From the cutoff year on, the message shows and End stops the whole program at once.
        If Year(Now) >= 2050 Then MsgBox("Programma plukscan is niet meer bruikbaar, gebruiksrecht is verlopen.") : End

        programmacode = 561 + Year(Now)
        If Year(Now) > 2026 Then
            probeerversie = True
        Else
            frmregistratie.Show()
            frmregistratie.Hide()
            frmregistratie.Close()
            If registratie = False Then
                frmregistratie.ShowDialog()
                If registratie = False Then
                    ' If still unregistered, the trial applies only in January; otherwise it
                    ' returns with probeerversie False.
                    If Month(Now) > 1 Then Exit Sub
                    probeerversie = True
                End If
            End If

        End If
    End Sub

    Public Sub wachtseconden(ByVal seconden As Single)

    End Sub
    Public Sub instellingentoepassen()

    End Sub
    Public Sub sluitcompoort()

    End Sub
    Public Function compoortaanwezig(ByVal compoort As String) As Boolean
        ' For example, "3" becomes "COM3", which must match one of the system's port names
        ' exactly.
        compoort = "COM" & compoort
        For Each s As String In My.Computer.Ports.SerialPortNames
            If compoort = s Then Return True
        Next
        Return False
    End Function
End Module
