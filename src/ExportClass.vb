' Builds a settings XML file of company ID, output location, output file name and an
' earnings-code/rate-code pair per hour type. It then reads that file back to turn a table of
' per-employee minute totals into a payroll CSV. WriteOutputFile loads the settings file and looks
' up child elements by exactly the names CreateXMLFile writes, such as "Holiday" and
' "HolRateCode", so the settings file must exist in that shape first. The public properties act as
' shared scratch state: WriteOutputFile overwrites them for each output line, so after a call they
' hold the values of the last line written.
Imports System.Xml
Imports System.Xml.XPath

''' <summary>
''' Each property is a plain string wrapper over its backing field with no validation;
''' WriteOutputFile assigns them and concatenates them into the CSV columns.
''' </summary>
Public Class ExportClass
    Private _exportFileName As String
    Public Property ExportFileName As String
        Get
            Return _exportFileName
        End Get
        Set(value As String)
            _exportFileName = value
        End Set
    End Property
    Private _exportFileLocation As String
    Public Property ExportFileLocation As String
        Get
            Return _exportFileLocation
        End Get
        Set(value As String)
            _exportFileLocation = value
        End Set
    End Property
    Private _iID As String
    ''' <summary>
    ''' Filled on every row from the text of Form1.txtCompIID, not from the CompanyIID stored in the
    ''' settings file.
    ''' </summary>
    Public Property IID As String
        Get
            Return _iID
        End Get
        Set(value As String)
            _iID = value
        End Set
    End Property
    Private _payFrequency As String
    ''' <summary>
    ''' Holds a one-letter code mapped from the company Paycycle; an unrecognised Paycycle leaves
    ''' whatever value it already held.
    ''' </summary>
    Public Property PayFrequency As String
        Get
            Return _payFrequency
        End Get
        Set(value As String)
            _payFrequency = value
        End Set
    End Property
    Private _payPeriodStart As String
    ''' <summary>
    ''' Cut from a fixed position near the end of the pppath argument, not parsed as a date.
    ''' </summary>
    Public Property PayPeriodStart As String
        Get
            Return _payPeriodStart
        End Get
        Set(value As String)
            _payPeriodStart = value
        End Set
    End Property
    Private _payPeriodEnd As String
    Public Property PayPeriodEnd As String
        Get
            Return _payPeriodEnd
        End Get
        Set(value As String)
            _payPeriodEnd = value
        End Set
    End Property
    Private _employeeId As String
    Public Property EmployeeId As String
        Get
            Return _employeeId
        End Get
        Set(value As String)
            _employeeId = value
        End Set
    End Property
    Private _earningsCode As String
    Public Property EarningsCode As String
        Get
            Return _earningsCode
        End Get
        Set(value As String)
            _earningsCode = value
        End Set
    End Property
    Private _payHours As String
    ''' <summary>
    ''' Declared as String, so the rounded Double hours are converted to text on assignment, using
    ''' the current culture's number format.
    ''' </summary>
    Public Property PayHours As String
        Get
            Return _payHours
        End Get
        Set(value As String)
            _payHours = value
        End Set
    End Property
    Private _dollars As String
    Public Property Dollars As String
        Get
            Return _dollars
        End Get
        Set(value As String)
            _dollars = value
        End Set
    End Property
    Private _separateCheck As String
    Public Property SeparateCheck As String
        Get
            Return _separateCheck
        End Get
        Set(value As String)
            _separateCheck = value
        End Set
    End Property
    Private _workedDepartment As String
    Public Property WorkedDepartment As String
        Get
            Return _workedDepartment
        End Get
        Set(value As String)
            _workedDepartment = value
        End Set
    End Property
    Private _rateCode As String
    Public Property RateCode As String
        Get
            Return _rateCode
        End Get
        Set(value As String)
            _rateCode = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument becomes the text of one child element of &lt;configuration&gt;; the element
    ''' names here are the lookup keys used by WriteOutputFile, so renaming one here without
    ''' matching it there breaks the export.
    ''' </summary>
    Public Sub CreateXMLFile(SettingsFile As String, COIID As String, FileLoc As String, FileNam As String, RegText As String, RegRateCode As String, OT1Text As String, OT1RateCode As String, OT2Text As String, OT2RateCode As String, OT3Text As String, OT3RateCode As String, VacText As String, VacRateCode As String, HolText As String, HolRateCode As String, SicText As String, SicRateCode As String, PTOText As String, PTORateCode As String, JurText As String, JurRateCode As String, BerText As String, BerRateCode As String)
        ' Constructing the writer on a path creates the file or overwrites an existing one.
        Dim Writer As New XmlTextWriter(SettingsFile, System.Text.Encoding.UTF8)
        'Just like the Creating of a XML, all tags have to be 
        ' 	balanced and closed.

        'Use WriteStartDocument to state the beggining of the document.
        Writer.WriteStartDocument(True)

        'Set the formation to indented to help for reading
        Writer.Formatting = Formatting.Indented
        'Two spaces
        Writer.Indentation = 2

        'Writes the root element.
        '  Element are writen WriteStartElement and we pass the name
        Writer.WriteStartElement("configuration")

        'Start Our Tree of nodes
        createNode("CompanyIID", COIID, Writer)
        ' FileLocation and FileName are stored for the caller; WriteOutputFile receives its output
        ' location and name as arguments instead.
        createNode("FileLocation", FileLoc, Writer)
        createNode("FileName", FileNam, Writer)

        'Text Transfes
        createNode("Regular", RegText, Writer)
        ' Rate-code element names are abbreviated inconsistently (RegRateCode, SicRateCode,
        ' JurRateCode); WriteOutputFile queries these exact spellings.
        createNode("RegRateCode", RegRateCode, Writer)
        createNode("OT1", OT1Text, Writer)
        createNode("OT1RateCode", OT1RateCode, Writer)
        createNode("OT2", OT2Text, Writer)
        createNode("OT2RateCode", OT2RateCode, Writer)
        createNode("OT3", OT3Text, Writer)
        createNode("OT3RateCode", OT3RateCode, Writer)
        createNode("Vacation", VacText, Writer)
        createNode("VacRateCode", VacRateCode, Writer)
        createNode("Holiday", HolText, Writer)
        createNode("HolRateCode", HolRateCode, Writer)
        createNode("Sick", SicText, Writer)
        createNode("SicRateCode", SicRateCode, Writer)
        createNode("PTO", PTOText, Writer)
        createNode("PTORateCode", PTORateCode, Writer)
        createNode("Jury", JurText, Writer)
        createNode("JurRateCode", JurRateCode, Writer)
        createNode("Bereavement", BerText, Writer)
        createNode("BerRateCode", BerRateCode, Writer)

        'close start tag settings
        Writer.WriteEndElement()

        ' Ends the document.
        Writer.WriteEndDocument()
        ' close writer
        Writer.Close()
    End Sub
    ''' <summary>
    ''' Writes one CSV line per positive hour type for each row of totalsTable. Each row needs
    ''' ptrProfile, ClockedTotal, RegularTotal, the six leave totals and OT1 to OT3, all in minutes.
    ''' </summary>
    Public Sub WriteOutputFile(totalsTable As DataTable, pppath As String, FileName As String, FileLoc As String, settingsfile As String)
        ' One adapter is reused for both per-row profile lookups.
        Dim profileTableAdapter As New valsaRixDataSetTableAdapters.tblProfileTableAdapter()
        ' Append is False, so each run replaces the file; the path is FileLoc, a backslash,
        ' FileName and ".csv".
        Using strToFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FileLoc & "\" & FileName & ".csv", False)
        ' The version marker line and the column header are written before any data, so an empty
        ' totalsTable still produces a two-line file.
        strToFile.WriteLine(" ##Generic## V1.0")
        strToFile.WriteLine("IID,Pay Frequency,Pay Period Start,Pay Period End,Employee ID, Earnings Code,Pay Hours,Dollars,Separate Check, Worked Department, Rate Code")
        For i = 0 To totalsTable.Rows.Count - 1
            ' The ptrProfile value from the totals row is the key for both the employee ID and the
            ' department-name lookups.
            EmployeeId = profileTableAdapter.FillByAltID(totalsTable.Rows(i)("ptrProfile"))
            WorkedDepartment = profileTableAdapter.GetDeptNamebyidxProfile(totalsTable.Rows(i)("ptrProfile"))
            IID = Form1.txtCompIID.Text

            'Paid Time
            PayHours = totalsTable.Rows(i)("ClockedTotal")

            ' The company table is queried again on every row, and only its first row is read, so
            ' at least one company row must exist.
            Dim companyTableAdapter As New valsaRixDataSetTableAdapters.tblCompanyTableAdapter
            Dim companyTable As valsaRixDataSet.tblCompanyDataTable
            companyTable = companyTableAdapter.GetData
            Select Case CStr(companyTable.Rows(0)("Paycycle"))
                Case "Weekly"
                    PayFrequency = "W"
                Case "Bi-Weekly"
                    PayFrequency = "B"
                Case "Monthly"
                    PayFrequency = "M"
                Case "Semi-Monthly"
                    PayFrequency = "S"
            End Select

            ' With pppath ending in ten start characters, four separator characters and ten end
            ' characters, the end is the last 10 and the start is the 10 beginning 24 from the
            ' end; a pppath shorter than 24 characters throws ArgumentOutOfRangeException.
            PayPeriodEnd = pppath.Substring(pppath.Length - 10, 10)
            PayPeriodStart = pppath.Substring(pppath.Length - 24, 10)

            ' The settings file is reloaded for each row, so edits made to it during the loop
            ' would be seen by later rows.
            Dim xmlRead As New XmlDocument()
            xmlRead.Load(settingsfile)

            'Documentations Nodes
            Dim ConfigSet As XmlNodeList = xmlRead.DocumentElement.SelectNodes("/configuration")
            ' Minutes are converted to hours rounded to two places: 450 minutes gives 7.5 and 100
            ' minutes gives 1.67.
            If totalsTable.Rows(i)("HolTotal") > 0 Then
                Dim HolMins As Integer = totalsTable.Rows(i)("HolTotal")
                PayHours = Math.Round(HolMins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    ' If the element is absent, SelectSingleNode returns Nothing and reading
                    ' InnerText throws NullReferenceException.
                    EarningsCode = node.SelectSingleNode("Holiday").InnerText
                    RateCode = node.SelectSingleNode("HolRateCode").InnerText
                Next

                ' The Dollars and Separate Check columns are always the literal 0; the Dollars and
                ' SeparateCheck properties are not used here.
                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If

            ' Lines for one employee come out in a fixed order: holiday, vacation, sick, PTO,
            ' jury, bereavement, OT1 to OT3, then regular.
            If totalsTable.Rows(i)("VacTotal") > 0 Then
                Dim VacMins As Integer = totalsTable.Rows(i)("VacTotal")
                PayHours = Math.Round(VacMins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("Vacation").InnerText
                    RateCode = node.SelectSingleNode("VacRateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If

            If totalsTable.Rows(i)("SickTotal") > 0 Then
                Dim SickMins As Integer = totalsTable.Rows(i)("SickTotal")
                PayHours = Math.Round(SickMins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("Sick").InnerText
                    ' Sick hours read the "Sick" code with the "SicRateCode" rate element written
                    ' by CreateXMLFile.
                    RateCode = node.SelectSingleNode("SicRateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If

            If totalsTable.Rows(i)("PTOTotal") > 0 Then
                Dim PTOMins As Integer = totalsTable.Rows(i)("PTOTotal")
                PayHours = Math.Round(PTOMins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("PTO").InnerText
                    RateCode = node.SelectSingleNode("PTORateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If

            If totalsTable.Rows(i)("JuryTotal") > 0 Then
                Dim JuryMins As Integer = totalsTable.Rows(i)("JuryTotal")
                PayHours = Math.Round(JuryMins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("Jury").InnerText
                    RateCode = node.SelectSingleNode("JurRateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If

            If totalsTable.Rows(i)("BereavementTotal") > 0 Then
                Dim BerMins As Integer = totalsTable.Rows(i)("BereavementTotal")
                PayHours = Math.Round(BerMins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("Bereavement").InnerText
                    RateCode = node.SelectSingleNode("BerRateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If


            ' Overtime columns are named OT1 to OT3, without the "Total" suffix used by the leave
            ' columns.
            If totalsTable.Rows(i)("OT1") > 0 Then
                Dim OT1Mins As Integer = totalsTable.Rows(i)("OT1")
                PayHours = Math.Round(OT1Mins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("OT1").InnerText
                    RateCode = node.SelectSingleNode("OT1RateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If

            If totalsTable.Rows(i)("OT2") > 0 Then
                Dim OT2Mins As Integer = totalsTable.Rows(i)("OT2")
                PayHours = Math.Round(OT2Mins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("OT2").InnerText
                    RateCode = node.SelectSingleNode("OT2RateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If

            If totalsTable.Rows(i)("OT3") > 0 Then
                Dim OT3Mins As Integer = totalsTable.Rows(i)("OT3")
                PayHours = Math.Round(OT3Mins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("OT3").InnerText
                    RateCode = node.SelectSingleNode("OT3RateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If

            ' Sums the six leave columns so that the regular line can choose which total to
            ' report.
            Dim LeaveMins As Double = totalsTable.Rows(i)("HolTotal") + totalsTable.Rows(i)("VacTotal") + totalsTable.Rows(i)("SickTotal") + totalsTable.Rows(i)("PTOTotal") + totalsTable.Rows(i)("JuryTotal") + totalsTable.Rows(i)("BereavementTotal")
            ' And does not short-circuit, so both comparisons are evaluated. Example: ClockedTotal
            ' 480, RegularTotal 480 and no leave gives 480 > 0, so 8 hours are taken from
            ' ClockedTotal.
            If totalsTable.Rows(i)("ClockedTotal") > 0 And totalsTable.Rows(i)("RegularTotal") > LeaveMins Then
                Dim RegMins As Integer = totalsTable.Rows(i)("ClockedTotal")
                PayHours = Math.Round(RegMins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("Regular").InnerText
                    RateCode = node.SelectSingleNode("RegRateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            ElseIf totalsTable.Rows(i)("ClockedTotal") > 0 Then
                Dim RegMins As Integer = totalsTable.Rows(i)("RegularTotal")
                PayHours = Math.Round(RegMins / 60, 2)

                For Each node As XmlNode In ConfigSet
                    EarningsCode = node.SelectSingleNode("Regular").InnerText
                    RateCode = node.SelectSingleNode("RegRateCode").InnerText
                Next

                strToFile.WriteLine(IID & "," & PayFrequency & "," & PayPeriodStart & "," & PayPeriodEnd & "," & EmployeeId & "," & EarningsCode & "," & PayHours & "," & 0 & "," & 0 & "," & WorkedDepartment & "," & RateCode)
            End If
        Next
        End Using
    End Sub
    ''' <summary>
    ''' WriteString escapes markup characters such as &lt; and &amp;, so data containing them is
    ''' stored as text rather than as nested elements.
    ''' </summary>
    Private Sub createNode(ByVal element As String, ByVal data As String, ByVal writer As XmlTextWriter)
        writer.WriteStartElement(element)
        writer.WriteString(data)
        writer.WriteEndElement()
    End Sub
End Class
