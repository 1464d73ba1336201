''' <summary>The start, behind the expiry check and the registration dialog.</summary>
Public Class StartTests
    Inherits JobTest

    <Fact>
    Public Sub MainWindowShowsTheStoredScansWithTheDemoTitle()
        ' Nothing is saved beforehand in this test, so the title and grid show the unregistered
        ' defaults.
        Dim main As frmmain = Start()
        Assert.Equal("Plukscan - Niet geregistreerd ( Demo ).", main.Text)
        Assert.Equal(6, main.PlukscanDataGridView.Rows.Count)
        Assert.Equal(CShort(8), main.PlukscanDataGridView.Rows(1).Cells("PlukkerNRDataGridViewTextBoxColumn").Value)
        ' Column 6 stays hidden unless the row-number setting is stored as True, as the next test
        ' shows.
        Assert.False(main.PlukscanDataGridView.Columns(6).Visible)
    End Sub

    <Fact>
    Public Sub TitleCarriesTheStoredCompanyNameAndRowNumbersFollowTheSetting()
        SaveSetting("Plukscan", "instellingen", "bedrijfsnaam", "Fruitbedrijf De Boomgaard")
        ' The lowercase application name still reaches the same settings, because SaveSetting
        ' writes to the case-insensitive Windows registry.
        SaveSetting("plukscan", "instellingen", "rijnummerweergeven", "True")
        Dim main As frmmain = Start()
        Assert.Equal("Plukscan - Fruitbedrijf De Boomgaard", main.Text)
        Assert.True(main.PlukscanDataGridView.Columns(6).Visible)
    End Sub

    <Fact>
    Public Sub AStoredStartDateLaterThanTodayClosesTheWindow()
        ' The stored start date is three days after today, written in short date format.
        SaveSetting("pword", "instpword", "previousps", FormatDateTime(Now.AddDays(3), DateFormat.ShortDate))
        Dim main As frmmain = Nothing
        ' Start runs inside Answer, paired with an OK reply to the "Registratie is verlopen"
        ' prompt.
        Answer(Sub() main = Start(), Reply(DialogResult.OK, "Registratie is verlopen"))
        Assert.False(main.Visible)
    End Sub
End Class
