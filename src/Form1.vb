Imports System
Imports System.Data
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.IO
Imports System.Xml
Imports Microsoft.Win32


''' <summary>
''' Main form. It reads the data folder from the registry, lists each company's pay-period folders,
''' points the typed DataSet connection at the chosen pay period's .mdb, and writes the export
''' settings XML on export, Close and form closing.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Order matters here. The connection string is redirected to the root valsaRix.mdb before
    ''' tblCompany is filled, so the company list comes from that database and not from whatever pay
    ''' period was saved last.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '**************************************
        Dim sProductName As String

        ' Set persistent version
        Dim objAsmName As System.Reflection.AssemblyName
        objAsmName = System.Reflection.Assembly.GetExecutingAssembly.GetName

        sProductName = "Run by ADP Export"

        ' Set the form's caption to include the version.
        Me.Text = sProductName & "  Version:" & objAsmName.Version.Major & "." & _
            objAsmName.Version.Minor & "   Build:" & _
            objAsmName.Version.Build

        '*************************************************
        Dim valsaRixPath As String
        Dim key As RegistryKey

        'regkey location
        key = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath", True)


        ' This requires the DataPath key under HKCU. OpenSubKey returns Nothing when the key is
        ' absent, and this call then throws. Value "0" is used as a folder prefix: file and folder
        ' names are appended to it directly, so it must end with a path separator.
        valsaRixPath = key.GetValue("0")
        key.Close()

        Dim updateMDB As String

        ' For example, a data path of C:\TA\ gives C:\TA\valsaRix.mdb.
        updateMDB = valsaRixPath & "valsaRix.mdb"
        ' Save persists the new user-scoped connection string, which the table adapters read.
        My.Settings.Item("valsaRixConnectionString") = TPChangeMDBDataSource(My.Settings.Item("valsaRixConnectionString"), updateMDB)

        'Save changes to the override and reload the system connection
        My.Settings.Save()

        Me.TblCompanyTableAdapter.Fill(Me.ValsaRixDataSet.tblCompany)
        ' Under Mono the bound combo box does not follow the binding source to its first row after
        ' the fill, as it does on Windows, so the first company is selected here.
        cboxCompany.SelectedIndex = 0
        cboxCompany.Text = ""

        Dim companyName As String
        ' Each company's pay periods live in a folder named exactly after its NameCompany value,
        ' under the data path.
        companyName = cboxCompany.SelectedItem("NameCompany").ToString

        'Get Paydate Folders and then put them in an array
        Dim FileList As String()
        ' The first company's folder must exist. GetDirectories throws DirectoryNotFoundException
        ' otherwise.
        FileList = Directory.GetDirectories(System.IO.Path.Combine(valsaRixPath, companyName))

        ' This only reverses the order GetDirectories returned, and that order is not guaranteed
        ' to be sorted.
        Array.Reverse(FileList)

        Dim payDateList As New List(Of String)

        'get the last half of the string for a pay period name
        'put the payperiod folders into the combo box
        For i As Integer = 0 To FileList.Length - 1
            payDateList.Add(FileList(i).Substring(FileList(i).Length - 24, 24))
        Next

        cboxPayPeriod.Items.AddRange(payDateList.ToArray)

        '*****************************************
        Dim vCompIID As String
        Dim vCompFileLocation As String
        Dim vOutputFileName As String
        Dim vRegular As String
        Dim vRegRateCode As String
        Dim vOT1 As String
        Dim vOT1RateCode As String
        Dim vOT2 As String
        Dim vOT2RateCode As String
        Dim vOT3 As String
        Dim vOT3RateCode As String
        Dim vVacation As String
        Dim vVacRateCode As String
        Dim vHoliday As String
        Dim vHolRateCode As String
        Dim vSick As String
        Dim vSickRateCode As String
        Dim vPTO As String
        Dim vPTORateCode As String
        Dim vJury As String
        Dim vJurRateCode As String
        Dim vBereavement As String
        Dim vBerRateCode As String

        ' For example, a data path of C:\TA\ gives C:\TA\ExportDef\tpExportSettings.xml.
        Dim tpExportSettingsFile As String = System.IO.Path.Combine(valsaRixPath & "ExportDef", "tpExportSettings.xml")

        Dim AutoPopulate As New ExportClass()

        'Create new XML file if not found.
        If File.Exists(tpExportSettingsFile) = False Then

            ' A missing settings file is first written with every field empty, so the Load below
            ' always has a file to read.
            vCompIID = ""
            vCompFileLocation = ""
            vOutputFileName = ""
            vRegular = ""
            vRegRateCode = ""
            vOT1 = ""
            vOT1RateCode = ""
            vOT2 = ""
            vOT2RateCode = ""
            vOT3 = ""
            vOT3RateCode = ""
            vVacation = ""
            vVacRateCode = ""
            vHoliday = ""
            vHolRateCode = ""
            vSick = ""
            vSickRateCode = ""
            vPTO = ""
            vPTORateCode = ""
            vJury = ""
            vJurRateCode = ""
            vBereavement = ""
            vBerRateCode = ""

            AutoPopulate.CreateXMLFile(tpExportSettingsFile, vCompIID, vCompFileLocation, vOutputFileName, vRegular, vRegRateCode, vOT1, vOT1RateCode, vOT2, vOT2RateCode, vOT3, vOT3RateCode, vVacation, vVacRateCode, vHoliday, vHolRateCode, vSick, vSickRateCode, vPTO, vPTORateCode, vJury, vJurRateCode, vBereavement, vBerRateCode)
        End If


        Dim doc As New XmlDocument
        Dim xmlnode As XmlNodeList


        doc.Load(tpExportSettingsFile)
        ' This matches only a root element named configuration, so the loop runs at most once.
        ' With a different root name it runs zero times and the boxes keep their values.
        xmlnode = doc.DocumentElement.SelectNodes("/configuration")

        For Each node As XmlNode In xmlnode

            ' Every element read here must exist. A missing one makes SelectSingleNode return
            ' Nothing, and InnerText then throws. The names, including SicRateCode and
            ' JurRateCode, have to match what CreateXMLFile writes.
            txtCompIID.Text = (node.SelectSingleNode("CompanyIID").InnerText)
                txtboxFileLocation.Text = (node.SelectSingleNode("FileLocation").InnerText)
                txtboxFileName.Text = (node.SelectSingleNode("FileName").InnerText)
                txtRegular.Text = (node.SelectSingleNode("Regular").InnerText)
                cboxRegRateCode.Text = (node.SelectSingleNode("RegRateCode").InnerText)

            txtOT1.Text = (node.SelectSingleNode("OT1").InnerText)
                cboxOT1RateCode.Text = (node.SelectSingleNode("OT1RateCode").InnerText)
                txtOT2.Text = (node.SelectSingleNode("OT2").InnerText)
                cboxOT2RateCode.Text = (node.SelectSingleNode("OT2RateCode").InnerText)
                txtOT3.Text = (node.SelectSingleNode("OT3").InnerText)
                cboxOT3RateCode.Text = (node.SelectSingleNode("OT3RateCode").InnerText)
                txtVacation.Text = (node.SelectSingleNode("Vacation").InnerText)
                cboxVacRateCode.Text = (node.SelectSingleNode("VacRateCode").InnerText)
                txtHoliday.Text = (node.SelectSingleNode("Holiday").InnerText)
                cboxHolRateCode.Text = (node.SelectSingleNode("HolRateCode").InnerText)
                txtSick.Text = (node.SelectSingleNode("Sick").InnerText)
                cboxSickRateCode.Text = (node.SelectSingleNode("SicRateCode").InnerText)
                txtPTO.Text = (node.SelectSingleNode("PTO").InnerText)
                cboxPTORateCode.Text = (node.SelectSingleNode("PTORateCode").InnerText)
            txtJury.Text = (node.SelectSingleNode("Jury").InnerText)
            cboxJuryRateCode.Text = (node.SelectSingleNode("JurRateCode").InnerText)
            txtBereav.Text = (node.SelectSingleNode("Bereavement").InnerText)
            cboxBerRateCode.Text = (node.SelectSingleNode("BerRateCode").InnerText)

           
        Next




    End Sub

    ''' <summary>
    ''' Returns a complete Jet 4.0 OLE DB connection string whose Data Source is newdatapath. For
    ''' example, C:\TA\valsaRix.mdb gives "...;Data Source=C:\TA\valsaRix.mdb;...".
    ''' </summary>
    Public Shared Function TPChangeMDBDataSource(ByVal constring As String, ByVal newdatapath As String) As String
        'Modifies the system connection string

        Dim returnstring As String

        returnstring = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

        Return returnstring
    End Function

    ''' <summary>
    ''' Rebuilds the pay-period list for the newly selected company. The text and items are cleared
    ''' first so periods from the previous company never remain.
    ''' </summary>
    Private Sub cboxCompany_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxCompany.SelectedIndexChanged
        'Make sure the text is clear in the combobox for paydate
        cboxPayPeriod.Text = ""

        'Make sure you clear the paydates from the last time a company was selected
        cboxPayPeriod.Items.Clear()

        'get the registry path for the companies
        Dim valsaRixPath As String
        Dim key As RegistryKey

        'regkey location
        key = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath", True)

        valsaRixPath = key.GetValue("0")
        key.Close()

        Dim companyName As String = ""

        companyName = cboxCompany.SelectedItem("NameCompany").ToString

        Dim companyPath As String
        companyPath = System.IO.Path.Combine(valsaRixPath, companyName)

        ' If a company has no folder, the pay-period list is left empty.
        If Directory.Exists(companyPath) = False Then
            MsgBox("Selected Company has no Extracted Pay Periods")
            cboxCompany.SelectedText = Nothing
            Exit Sub
        End If

        'Get Pay Period Folders and then put them in an array
        Dim FileList As String()
        FileList = Directory.GetDirectories(companyPath)

        Array.Reverse(FileList)

        Dim payDateList As New List(Of String)

        'get the last half of the string for a pay period name
        'load the pre pend of the folder path off of the payperiod folder name
        'and put it into the combo box
        For i As Integer = 0 To FileList.Length - 1
            ' Only the last 24 characters of each folder path are kept, so pay-period folder names
            ' are taken to be exactly 24 characters long. A 40-character path keeps characters 16
            ' to 39. A path shorter than 24 characters throws ArgumentOutOfRangeException.
            payDateList.Add(FileList(i).Substring(FileList(i).Length - 24, 24))
        Next

        cboxPayPeriod.Items.AddRange(payDateList.ToArray)

    End Sub

    Private Sub cboxPayPeriod_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPayPeriod.SelectedValueChanged
        'change mdb pay period
        Dim payPeriodName As String
        payPeriodName = CStr(cboxPayPeriod.SelectedItem)

        'get the registry path for the companies
        Dim valsaRixPath As String
        Dim key As RegistryKey

        'regkey location
        key = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath", True)

        valsaRixPath = key.GetValue("0")
        key.Close()

        Dim updateMDB As String

        ' The selected item is rejoined with the data path and the selected company's NameCompany,
        ' its folder (Load clears the box's text), so it must be a bare folder name. The separator
        ' after the data path doubles the one it already ends with, for example
        ' C:\TA\\Acme\<period>\ValsaRix.mdb, which Windows accepts.
        updateMDB = valsaRixPath + "\" + cboxCompany.SelectedItem("NameCompany") + "\" + payPeriodName + "\ValsaRix.mdb"

        'call the the change mbd with the new mdb path
        My.Settings.Item("valsaRixConnectionString") = TPChangeMDBDataSource(My.Settings.Item("valsaRixConnectionString"), updateMDB)

        'Save changes to the override and reload the system connection
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' The settings file is rewritten before any output is produced, and its path is then passed to
    ''' WriteOutputFile.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor


        Dim TotTable As DataTable

        'Get Totals Table
        Dim totalsTableAdapter As New valsaRixDataSetTableAdapters.tblTotalsTableAdapter
        ' This runs against the connection string last saved by the pay-period handler, so a pay
        ' period should be selected first.
        TotTable = totalsTableAdapter.GetDataByTot


        '*******************************************************
        ' Save Export Definition Settings
        '*******************************************************

        Dim valsaRixPath As String
        Dim key As RegistryKey

        'regkey location
        key = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath", True)


        valsaRixPath = key.GetValue("0")
        key.Close()

        ' The settings path is built the same way in Load, Export, Close and FormClosing. Changing
        ' its location means changing all four.
        Dim tpExportSettingsFile As String = System.IO.Path.Combine(valsaRixPath & "ExportDef", "tpExportSettings.xml")

        'Create object of class ExportClass
        Dim WriteXML As New ExportClass()

        'Call 'CreateXMLFile' Function of ExportClass class
        WriteXML.CreateXMLFile(tpExportSettingsFile, txtCompIID.Text, txtboxFileLocation.Text,
                               txtboxFileName.Text, txtRegular.Text, cboxRegRateCode.Text,
                               txtOT1.Text, cboxOT1RateCode.Text,
                               txtOT2.Text, cboxOT2RateCode.Text,
                               txtOT3.Text, cboxOT3RateCode.Text,
                               txtVacation.Text, cboxVacRateCode.Text,
                               txtHoliday.Text, cboxHolRateCode.Text,
                               txtSick.Text, cboxSickRateCode.Text,
                               txtPTO.Text, cboxPTORateCode.Text,
                               txtJury.Text, cboxJuryRateCode.Text,
                               txtBereav.Text, cboxBerRateCode.Text)


        '************************************************
        'Create the file
        Dim WriteOutput As New ExportClass()

        For x As Integer = 0 To TotTable.Rows.Count - 1

            WriteOutput.WriteOutputFile(TotTable, cboxPayPeriod.SelectedItem, txtboxFileName.Text,
                                        txtboxFileLocation.Text, tpExportSettingsFile)


        Next

        Cursor.Current = System.Windows.Forms.Cursors.Default


        MsgBox("Complete")
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If fbdFileLocation.ShowDialog() = DialogResult.OK Then
            txtboxFileLocation.Text = fbdFileLocation.SelectedPath
        End If

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Save Data


        Dim valsaRixPath As String
        Dim key As RegistryKey

        'regkey location
        key = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath", True)

        valsaRixPath = key.GetValue("0")
        key.Close()


        Dim tpExportSettingsFile As String = System.IO.Path.Combine(valsaRixPath & "ExportDef", "tpExportSettings.xml")


        'Create object of class ExportClass
        Dim WriteXML As New ExportClass()

        'Call 'CreateXMLFile' Function of ExportClass class
        WriteXML.CreateXMLFile(tpExportSettingsFile, txtCompIID.Text, txtboxFileLocation.Text,
                               txtboxFileName.Text, txtRegular.Text, cboxRegRateCode.Text,
                               txtOT1.Text, cboxOT1RateCode.Text,
                               txtOT2.Text, cboxOT2RateCode.Text,
                               txtOT3.Text, cboxOT3RateCode.Text,
                               txtVacation.Text, cboxVacRateCode.Text,
                               txtHoliday.Text, cboxHolRateCode.Text,
                               txtSick.Text, cboxSickRateCode.Text,
                               txtPTO.Text, cboxPTORateCode.Text,
                               txtJury.Text, cboxJuryRateCode.Text,
                               txtBereav.Text, cboxBerRateCode.Text)

        ' Detaching the company handler keeps it from running while the bound combo box changes as
        ' the form closes.
        RemoveHandler cboxCompany.SelectedIndexChanged, AddressOf cboxCompany_SelectedIndexChanged
        '********************************

    End Sub

    Private Sub ReadXMLFile(ByVal Settingsfile As String)

    End Sub

    Private Sub cboxPayPeriod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboxPayPeriod.SelectedIndexChanged

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        'Save Data

        Dim valsaRixPath As String
        Dim key As RegistryKey

        'regkey location
        key = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath", True)

        valsaRixPath = key.GetValue("0")
        key.Close()

        Dim tpExportSettingsFile As String = System.IO.Path.Combine(valsaRixPath & "ExportDef", "tpExportSettings.xml")


        Dim WriteXML As New ExportClass()

        WriteXML.CreateXMLFile(tpExportSettingsFile, txtCompIID.Text, txtboxFileLocation.Text,
                              txtboxFileName.Text, txtRegular.Text, cboxRegRateCode.Text,
                              txtOT1.Text, cboxOT1RateCode.Text,
                              txtOT2.Text, cboxOT2RateCode.Text,
                              txtOT3.Text, cboxOT3RateCode.Text,
                              txtVacation.Text, cboxVacRateCode.Text,
                              txtHoliday.Text, cboxHolRateCode.Text,
                              txtSick.Text, cboxSickRateCode.Text,
                              txtPTO.Text, cboxPTORateCode.Text,
                              txtJury.Text, cboxJuryRateCode.Text,
                              txtBereav.Text, cboxBerRateCode.Text)

        ' Close raises FormClosing, which writes the same settings file a second time.
        Me.Close()

    End Sub

    Private Sub btnUpdateCheck_Click(sender As Object, e As EventArgs) Handles btnUpdateCheck.Click
        tpCheckForUpdates()

    End Sub

    ''' <summary>
    ''' If an updater process is already running, it is brought to the front. Otherwise the updater
    ''' is started with /checknow.
    ''' </summary>
    Public Function tpCheckForUpdates() As Boolean
        ''This function checks if the updater is running
        ''if it is bring it forward, else start the updater
        Dim processId As Integer
        Dim newProc As System.Diagnostics.ProcessStartInfo = New System.Diagnostics.ProcessStartInfo
        Dim allProcs() As System.Diagnostics.Process

        ' The updater is expected in the Payroll Export Updaters subfolder of the application's
        ' startup folder.
        newProc.FileName = Application.StartupPath & "\Payroll Export Updaters\Exp_RunByADP_Updater.exe"
        newProc.Arguments = "/checknow"

        'See if the updater is running on this machine so that you can launch based on that.
        If Process.GetProcessesByName("Exp_RunByADP_Updater").Length() > 0 Then

            'Get a list of the processes
            allProcs = Process.GetProcesses

            'Get the process Id of the updater
            For Running As Integer = 0 To allProcs.GetUpperBound(0)
                ' ProcessName carries no .exe extension. The comparison is case-sensitive under
                ' the default Option Compare Binary.
                If allProcs(Running).ProcessName = "Exp_RunByADP_Updater" Then

                    processId = allProcs(Running).Id
                    Exit For
                End If
            Next Running

            'Shift [bring] the updater forward on the desktop
            AppActivate(processId)

        Else
            'Start the updater
            Try
                ' A failed start shows the exception text and an install hint, then returns
                ' without retrying.
                Process.Start(newProc)
            Catch ex As Exception
                MsgBox(ex.Message)
                MsgBox("Failed to launch Run by ADP Updater." & vbCrLf & vbCrLf & _
                      "Check to make sure that Run by ADP Updater is installed on this computer.", MsgBoxStyle.Exclamation)
                Exit Function
            End Try
        End If

    End Function


End Class
