Imports System.Windows.Forms

''' <summary>Start, choosing a company and a pay period, Browse and Close, through the main form.</summary>
Public Class DataLayerTests

    Private ReadOnly Periods As String() = {"11-17-2026 to 11-30-2026", "12-01-2026 to 12-14-2026"}

    <Fact>
    Public Sub StartListsCompaniesAndPeriodsAndCreatesEmptySettings()
        Dim data As String = NewDataFolder()
        Dim form = ShowMainForm()
        Try
            Assert.Equal("Run by ADP Export  Version:1.0   Build:0", form.Text)
            Assert.Equal({"Acme Tools", "Birch Bakery"}, form.cboxCompany.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("NameCompany"))))
            Assert.Equal(Periods, form.cboxPayPeriod.Items.Cast(Of String)().Distinct().OrderBy(Function(p) p))
            Dim settings = ReadSettings(data)
            Assert.Equal(23, settings.Count)
            Assert.All(settings.Values, Sub(v) Assert.Equal("", v))
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub StartFillsTheFieldsFromAnExistingSettingsFile()
        Dim data As String = NewDataFolder()
        Dim codes As New Exp_RunByADP.ExportClass()
        codes.CreateXMLFile(SettingsFile(data), "IID9", "/out", "payroll", "REG", "BASE", "O1", "RATE_2", "O2", "RATE_3", "O3", "RATE_4", "VAC", "RATE_5", "HOL", "BASE", "SCK", "RATE_2", "PTO", "RATE_3", "JUR", "RATE_4", "BER", "HRLY4SLRY1")
        Dim form = ShowMainForm()
        Try
            Assert.Equal({"IID9", "/out", "payroll", "REG", "BASE", "O1", "RATE_2", "O2", "RATE_3", "O3", "RATE_4", "VAC", "RATE_5", "HOL", "BASE", "SCK", "RATE_2", "PTO", "RATE_3", "JUR", "RATE_4", "BER", "HRLY4SLRY1"},
                         {form.txtCompIID, form.txtboxFileLocation, form.txtboxFileName, form.txtRegular, form.cboxRegRateCode, form.txtOT1, form.cboxOT1RateCode, form.txtOT2, form.cboxOT2RateCode, form.txtOT3, form.cboxOT3RateCode, form.txtVacation, form.cboxVacRateCode, form.txtHoliday, form.cboxHolRateCode, form.txtSick, form.cboxSickRateCode, form.txtPTO, form.cboxPTORateCode, form.txtJury, form.cboxJuryRateCode, form.txtBereav, form.cboxBerRateCode}.Select(Function(c) c.Text))
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingACompanyRebuildsThePayPeriodList()
        NewDataFolder()
        Dim form = ShowMainForm()
        Try
            Dim shown = Answering(Sub() form.cboxCompany.SelectedIndex = 1)
            Assert.Equal({"Selected Company has no Extracted Pay Periods"}, shown)
            Assert.Empty(form.cboxPayPeriod.Items)

            Assert.Empty(Answering(Sub() form.cboxCompany.SelectedIndex = 0))
            Assert.Equal(Periods, form.cboxPayPeriod.Items.Cast(Of String)().OrderBy(Function(p) p))
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub EveryOfferedPayPeriodSwitchesTheAdaptersToItsDatabase()
        Dim data As String = NewDataFolder()
        Dim form = ShowMainForm()
        Try
            ' Right after start, then after choosing the company again.
            For Each chooseCompany As Boolean In {False, True}
                If chooseCompany Then
                    Answering(Sub() form.cboxCompany.SelectedIndex = 1)
                    Answering(Sub() form.cboxCompany.SelectedIndex = 0)
                End If
                For Each period As String In form.cboxPayPeriod.Items.Cast(Of String)().ToList()
                    form.cboxPayPeriod.SelectedItem = period
                    Dim source As String = Text.RegularExpressions.Regex.Match(Exp_RunByADP.My.MySettings.Default.valsaRixConnectionString, "Data Source=([^;]*)").Groups(1).Value
                    Assert.Equal(Path.GetFullPath(PeriodDatabase(data, period)), Path.GetFullPath(source.Replace("\", "/")))
                    Dim totals = New Exp_RunByADP.valsaRixDataSetTableAdapters.tblTotalsTableAdapter().GetDataByTot()
                    Assert.Equal(If(period = Periods(0), 1, 3), totals.Rows.Count)
                Next
            Next
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub BrowseTakesTheChosenFolder()
        NewDataFolder()
        Dim form = ShowMainForm()
        Try
            form.fbdFileLocation.SelectedPath = Path.GetTempPath()
            Dim shown = Answering(Sub() form.btnBrowse.PerformClick())
            Assert.Single(shown)
            Assert.Equal(Path.GetTempPath(), form.txtboxFileLocation.Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub CloseSavesTheFieldsAndClosesTheWindow()
        Dim data As String = NewDataFolder()
        For Each byButton As Boolean In {True, False}
            Dim form = ShowMainForm()
            form.txtCompIID.Text = "IID7"
            form.txtboxFileName.Text = If(byButton, "button", "window")
            form.cboxSickRateCode.Text = "RATE_3"
            If byButton Then form.btnClose.PerformClick() Else form.Close()
            Application.DoEvents()
            Assert.False(form.Visible)
            Dim settings = ReadSettings(data)
            Assert.Equal("IID7", settings("CompanyIID"))
            Assert.Equal(If(byButton, "button", "window"), settings("FileName"))
            Assert.Equal("RATE_3", settings("SicRateCode"))
            CloseMainForm(form)
        Next
    End Sub

End Class
