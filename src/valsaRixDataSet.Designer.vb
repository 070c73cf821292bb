Partial Public Class valsaRixDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblAccessRightsCompany As tblAccessRightsCompanyDataTable
    
    Private tabletblAccessRightsDepartment As tblAccessRightsDepartmentDataTable
    
    Private tabletblAccessRightsLocation As tblAccessRightsLocationDataTable
    
    Private tabletblAccessRightsShift As tblAccessRightsShiftDataTable
    
    Private tabletblAccessUsers As tblAccessUsersDataTable
    
    Private tabletblCompany As tblCompanyDataTable
    
    Private tabletblDaily As tblDailyDataTable
    
    Private tabletblDayParts As tblDayPartsDataTable
    
    Private tabletblDepartment As tblDepartmentDataTable
    
    Private tabletblHolidays As tblHolidaysDataTable
    
    Private tabletblJob As tblJobDataTable
    
    Private tabletblJury As tblJuryDataTable
    
    Private tabletblLocation As tblLocationDataTable
    
    Private tabletblMessages As tblMessagesDataTable
    
    Private tabletblOvertime As tblOvertimeDataTable
    
    Private tabletblPayType As tblPayTypeDataTable
    
    Private tabletblPerson As tblPersonDataTable
    
    Private tabletblProfile As tblProfileDataTable
    
    Private tabletblPTO As tblPTODataTable
    
    Private tabletblShift As tblShiftDataTable
    
    Private tabletblSystem As tblSystemDataTable
    
    Private tabletblTotals As tblTotalsDataTable
    
    Private tabletblTransactions As tblTransactionsDataTable
    
    Private tabletblVacation As tblVacationDataTable
    
    Private tabletblWarnings As tblWarningsDataTable
    
    Private tabletblWeekly As tblWeeklyDataTable
    
    Private tableQuery1 As Query1DataTable
    
    Private relationtblAccessUserstblAccessRightsCompany As Global.System.Data.DataRelation
    
    Private relationtblCompanytblAccessRightsCompany As Global.System.Data.DataRelation
    
    Private relationtblAccessUserstblAccessRightsDepartment As Global.System.Data.DataRelation
    
    Private relationtblDepartmenttblAccessRightsDepartment As Global.System.Data.DataRelation
    
    Private relationtblAccessUserstblAccessRightsLocation As Global.System.Data.DataRelation
    
    Private relationtblLocationtblAccessRightsLocation As Global.System.Data.DataRelation
    
    Private relationtblAccessUserstblAccessRightsShift As Global.System.Data.DataRelation
    
    Private relationtblShifttblAccessRightsShift As Global.System.Data.DataRelation
    
    Private relationtblOvertimetblPayType As Global.System.Data.DataRelation
    
    Private relationtblCompanytblProfile As Global.System.Data.DataRelation
    
    Private relationtblDepartmenttblProfile As Global.System.Data.DataRelation
    
    Private relationtblHolidaystblProfile As Global.System.Data.DataRelation
    
    Private relationtblLocationtblProfile As Global.System.Data.DataRelation
    
    Private relationtblPayTypetblProfile As Global.System.Data.DataRelation
    
    Private relationtblPersontblProfile As Global.System.Data.DataRelation
    
    Private relationtblShifttblProfile As Global.System.Data.DataRelation
    
    Private relationtblCompanytblTransactions As Global.System.Data.DataRelation
    
    Private relationtblDepartmenttblTransactions As Global.System.Data.DataRelation
    
    Private relationtblJobtblTransactions As Global.System.Data.DataRelation
    
    Private relationtblLocationtblTransactions As Global.System.Data.DataRelation
    
    Private relationtblProfiletblTransactions As Global.System.Data.DataRelation
    
    Private relationtblShifttblTransactions As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCompany() As tblCompanyDataTable
        Get
            Return Me.tabletblCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblAccessRightsCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsCompanyDataTable(ds.Tables("tblAccessRightsCompany")))
            End If
            If (Not (ds.Tables("tblAccessRightsDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsDepartmentDataTable(ds.Tables("tblAccessRightsDepartment")))
            End If
            If (Not (ds.Tables("tblAccessRightsLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsLocationDataTable(ds.Tables("tblAccessRightsLocation")))
            End If
            If (Not (ds.Tables("tblAccessRightsShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsShiftDataTable(ds.Tables("tblAccessRightsShift")))
            End If
            If (Not (ds.Tables("tblAccessUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessUsersDataTable(ds.Tables("tblAccessUsers")))
            End If
            If (Not (ds.Tables("tblCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompanyDataTable(ds.Tables("tblCompany")))
            End If
            If (Not (ds.Tables("tblDaily")) Is Nothing) Then
                MyBase.Tables.Add(New tblDailyDataTable(ds.Tables("tblDaily")))
            End If
            If (Not (ds.Tables("tblDayParts")) Is Nothing) Then
                MyBase.Tables.Add(New tblDayPartsDataTable(ds.Tables("tblDayParts")))
            End If
            If (Not (ds.Tables("tblDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepartmentDataTable(ds.Tables("tblDepartment")))
            End If
            If (Not (ds.Tables("tblHolidays")) Is Nothing) Then
                MyBase.Tables.Add(New tblHolidaysDataTable(ds.Tables("tblHolidays")))
            End If
            If (Not (ds.Tables("tblJob")) Is Nothing) Then
                MyBase.Tables.Add(New tblJobDataTable(ds.Tables("tblJob")))
            End If
            If (Not (ds.Tables("tblJury")) Is Nothing) Then
                MyBase.Tables.Add(New tblJuryDataTable(ds.Tables("tblJury")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblMessages")) Is Nothing) Then
                MyBase.Tables.Add(New tblMessagesDataTable(ds.Tables("tblMessages")))
            End If
            If (Not (ds.Tables("tblOvertime")) Is Nothing) Then
                MyBase.Tables.Add(New tblOvertimeDataTable(ds.Tables("tblOvertime")))
            End If
            If (Not (ds.Tables("tblPayType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayTypeDataTable(ds.Tables("tblPayType")))
            End If
            If (Not (ds.Tables("tblPerson")) Is Nothing) Then
                MyBase.Tables.Add(New tblPersonDataTable(ds.Tables("tblPerson")))
            End If
            If (Not (ds.Tables("tblProfile")) Is Nothing) Then
                MyBase.Tables.Add(New tblProfileDataTable(ds.Tables("tblProfile")))
            End If
            If (Not (ds.Tables("tblPTO")) Is Nothing) Then
                MyBase.Tables.Add(New tblPTODataTable(ds.Tables("tblPTO")))
            End If
            If (Not (ds.Tables("tblShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblShiftDataTable(ds.Tables("tblShift")))
            End If
            If (Not (ds.Tables("tblSystem")) Is Nothing) Then
                MyBase.Tables.Add(New tblSystemDataTable(ds.Tables("tblSystem")))
            End If
            If (Not (ds.Tables("tblTotals")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsDataTable(ds.Tables("tblTotals")))
            End If
            If (Not (ds.Tables("tblTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactionsDataTable(ds.Tables("tblTransactions")))
            End If
            If (Not (ds.Tables("tblVacation")) Is Nothing) Then
                MyBase.Tables.Add(New tblVacationDataTable(ds.Tables("tblVacation")))
            End If
            If (Not (ds.Tables("tblWarnings")) Is Nothing) Then
                MyBase.Tables.Add(New tblWarningsDataTable(ds.Tables("tblWarnings")))
            End If
            If (Not (ds.Tables("tblWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New tblWeeklyDataTable(ds.Tables("tblWeekly")))
            End If
            If (Not (ds.Tables("Query1")) Is Nothing) Then
                MyBase.Tables.Add(New Query1DataTable(ds.Tables("Query1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblAccessRightsCompany = CType(MyBase.Tables("tblAccessRightsCompany"),tblAccessRightsCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessRightsCompany) Is Nothing) Then
                Me.tabletblAccessRightsCompany.InitVars
            End If
        End If
        Me.tabletblAccessRightsDepartment = CType(MyBase.Tables("tblAccessRightsDepartment"),tblAccessRightsDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessRightsDepartment) Is Nothing) Then
                Me.tabletblAccessRightsDepartment.InitVars
            End If
        End If
        Me.tabletblAccessRightsLocation = CType(MyBase.Tables("tblAccessRightsLocation"),tblAccessRightsLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessRightsLocation) Is Nothing) Then
                Me.tabletblAccessRightsLocation.InitVars
            End If
        End If
        Me.tabletblAccessRightsShift = CType(MyBase.Tables("tblAccessRightsShift"),tblAccessRightsShiftDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessRightsShift) Is Nothing) Then
                Me.tabletblAccessRightsShift.InitVars
            End If
        End If
        Me.tabletblAccessUsers = CType(MyBase.Tables("tblAccessUsers"),tblAccessUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessUsers) Is Nothing) Then
                Me.tabletblAccessUsers.InitVars
            End If
        End If
        Me.tabletblCompany = CType(MyBase.Tables("tblCompany"),tblCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCompany) Is Nothing) Then
                Me.tabletblCompany.InitVars
            End If
        End If
        Me.tabletblDaily = CType(MyBase.Tables("tblDaily"),tblDailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDaily) Is Nothing) Then
                Me.tabletblDaily.InitVars
            End If
        End If
        Me.tabletblDayParts = CType(MyBase.Tables("tblDayParts"),tblDayPartsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDayParts) Is Nothing) Then
                Me.tabletblDayParts.InitVars
            End If
        End If
        Me.tabletblDepartment = CType(MyBase.Tables("tblDepartment"),tblDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepartment) Is Nothing) Then
                Me.tabletblDepartment.InitVars
            End If
        End If
        Me.tabletblHolidays = CType(MyBase.Tables("tblHolidays"),tblHolidaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHolidays) Is Nothing) Then
                Me.tabletblHolidays.InitVars
            End If
        End If
        Me.tabletblJob = CType(MyBase.Tables("tblJob"),tblJobDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJob) Is Nothing) Then
                Me.tabletblJob.InitVars
            End If
        End If
        Me.tabletblJury = CType(MyBase.Tables("tblJury"),tblJuryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJury) Is Nothing) Then
                Me.tabletblJury.InitVars
            End If
        End If
        Me.tabletblLocation = CType(MyBase.Tables("tblLocation"),tblLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocation) Is Nothing) Then
                Me.tabletblLocation.InitVars
            End If
        End If
        Me.tabletblMessages = CType(MyBase.Tables("tblMessages"),tblMessagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMessages) Is Nothing) Then
                Me.tabletblMessages.InitVars
            End If
        End If
        Me.tabletblOvertime = CType(MyBase.Tables("tblOvertime"),tblOvertimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOvertime) Is Nothing) Then
                Me.tabletblOvertime.InitVars
            End If
        End If
        Me.tabletblPayType = CType(MyBase.Tables("tblPayType"),tblPayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayType) Is Nothing) Then
                Me.tabletblPayType.InitVars
            End If
        End If
        Me.tabletblPerson = CType(MyBase.Tables("tblPerson"),tblPersonDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPerson) Is Nothing) Then
                Me.tabletblPerson.InitVars
            End If
        End If
        Me.tabletblProfile = CType(MyBase.Tables("tblProfile"),tblProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProfile) Is Nothing) Then
                Me.tabletblProfile.InitVars
            End If
        End If
        Me.tabletblPTO = CType(MyBase.Tables("tblPTO"),tblPTODataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPTO) Is Nothing) Then
                Me.tabletblPTO.InitVars
            End If
        End If
        Me.tabletblShift = CType(MyBase.Tables("tblShift"),tblShiftDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblShift) Is Nothing) Then
                Me.tabletblShift.InitVars
            End If
        End If
        Me.tabletblSystem = CType(MyBase.Tables("tblSystem"),tblSystemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSystem) Is Nothing) Then
                Me.tabletblSystem.InitVars
            End If
        End If
        Me.tabletblTotals = CType(MyBase.Tables("tblTotals"),tblTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTotals) Is Nothing) Then
                Me.tabletblTotals.InitVars
            End If
        End If
        Me.tabletblTransactions = CType(MyBase.Tables("tblTransactions"),tblTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransactions) Is Nothing) Then
                Me.tabletblTransactions.InitVars
            End If
        End If
        Me.tabletblVacation = CType(MyBase.Tables("tblVacation"),tblVacationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVacation) Is Nothing) Then
                Me.tabletblVacation.InitVars
            End If
        End If
        Me.tabletblWarnings = CType(MyBase.Tables("tblWarnings"),tblWarningsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWarnings) Is Nothing) Then
                Me.tabletblWarnings.InitVars
            End If
        End If
        Me.tabletblWeekly = CType(MyBase.Tables("tblWeekly"),tblWeeklyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWeekly) Is Nothing) Then
                Me.tabletblWeekly.InitVars
            End If
        End If
        Me.tableQuery1 = CType(MyBase.Tables("Query1"),Query1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuery1) Is Nothing) Then
                Me.tableQuery1.InitVars
            End If
        End If
        Me.relationtblAccessUserstblAccessRightsCompany = Me.Relations("tblAccessUserstblAccessRightsCompany")
        Me.relationtblCompanytblAccessRightsCompany = Me.Relations("tblCompanytblAccessRightsCompany")
        Me.relationtblAccessUserstblAccessRightsDepartment = Me.Relations("tblAccessUserstblAccessRightsDepartment")
        Me.relationtblDepartmenttblAccessRightsDepartment = Me.Relations("tblDepartmenttblAccessRightsDepartment")
        Me.relationtblAccessUserstblAccessRightsLocation = Me.Relations("tblAccessUserstblAccessRightsLocation")
        Me.relationtblLocationtblAccessRightsLocation = Me.Relations("tblLocationtblAccessRightsLocation")
        Me.relationtblAccessUserstblAccessRightsShift = Me.Relations("tblAccessUserstblAccessRightsShift")
        Me.relationtblShifttblAccessRightsShift = Me.Relations("tblShifttblAccessRightsShift")
        Me.relationtblOvertimetblPayType = Me.Relations("tblOvertimetblPayType")
        Me.relationtblCompanytblProfile = Me.Relations("tblCompanytblProfile")
        Me.relationtblDepartmenttblProfile = Me.Relations("tblDepartmenttblProfile")
        Me.relationtblHolidaystblProfile = Me.Relations("tblHolidaystblProfile")
        Me.relationtblLocationtblProfile = Me.Relations("tblLocationtblProfile")
        Me.relationtblPayTypetblProfile = Me.Relations("tblPayTypetblProfile")
        Me.relationtblPersontblProfile = Me.Relations("tblPersontblProfile")
        Me.relationtblShifttblProfile = Me.Relations("tblShifttblProfile")
        Me.relationtblCompanytblTransactions = Me.Relations("tblCompanytblTransactions")
        Me.relationtblDepartmenttblTransactions = Me.Relations("tblDepartmenttblTransactions")
        Me.relationtblJobtblTransactions = Me.Relations("tblJobtblTransactions")
        Me.relationtblLocationtblTransactions = Me.Relations("tblLocationtblTransactions")
        Me.relationtblProfiletblTransactions = Me.Relations("tblProfiletblTransactions")
        Me.relationtblShifttblTransactions = Me.Relations("tblShifttblTransactions")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "valsaRixDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/valsaRixDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblAccessRightsCompany = New tblAccessRightsCompanyDataTable()
        MyBase.Tables.Add(Me.tabletblAccessRightsCompany)
        Me.tabletblAccessRightsDepartment = New tblAccessRightsDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblAccessRightsDepartment)
        Me.tabletblAccessRightsLocation = New tblAccessRightsLocationDataTable()
        MyBase.Tables.Add(Me.tabletblAccessRightsLocation)
        Me.tabletblAccessRightsShift = New tblAccessRightsShiftDataTable()
        MyBase.Tables.Add(Me.tabletblAccessRightsShift)
        Me.tabletblAccessUsers = New tblAccessUsersDataTable()
        MyBase.Tables.Add(Me.tabletblAccessUsers)
        Me.tabletblCompany = New tblCompanyDataTable()
        MyBase.Tables.Add(Me.tabletblCompany)
        Me.tabletblDaily = New tblDailyDataTable()
        MyBase.Tables.Add(Me.tabletblDaily)
        Me.tabletblDayParts = New tblDayPartsDataTable()
        MyBase.Tables.Add(Me.tabletblDayParts)
        Me.tabletblDepartment = New tblDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblDepartment)
        Me.tabletblHolidays = New tblHolidaysDataTable()
        MyBase.Tables.Add(Me.tabletblHolidays)
        Me.tabletblJob = New tblJobDataTable()
        MyBase.Tables.Add(Me.tabletblJob)
        Me.tabletblJury = New tblJuryDataTable()
        MyBase.Tables.Add(Me.tabletblJury)
        Me.tabletblLocation = New tblLocationDataTable()
        MyBase.Tables.Add(Me.tabletblLocation)
        Me.tabletblMessages = New tblMessagesDataTable()
        MyBase.Tables.Add(Me.tabletblMessages)
        Me.tabletblOvertime = New tblOvertimeDataTable()
        MyBase.Tables.Add(Me.tabletblOvertime)
        Me.tabletblPayType = New tblPayTypeDataTable()
        MyBase.Tables.Add(Me.tabletblPayType)
        Me.tabletblPerson = New tblPersonDataTable()
        MyBase.Tables.Add(Me.tabletblPerson)
        Me.tabletblProfile = New tblProfileDataTable()
        MyBase.Tables.Add(Me.tabletblProfile)
        Me.tabletblPTO = New tblPTODataTable()
        MyBase.Tables.Add(Me.tabletblPTO)
        Me.tabletblShift = New tblShiftDataTable()
        MyBase.Tables.Add(Me.tabletblShift)
        Me.tabletblSystem = New tblSystemDataTable()
        MyBase.Tables.Add(Me.tabletblSystem)
        Me.tabletblTotals = New tblTotalsDataTable()
        MyBase.Tables.Add(Me.tabletblTotals)
        Me.tabletblTransactions = New tblTransactionsDataTable()
        MyBase.Tables.Add(Me.tabletblTransactions)
        Me.tabletblVacation = New tblVacationDataTable()
        MyBase.Tables.Add(Me.tabletblVacation)
        Me.tabletblWarnings = New tblWarningsDataTable()
        MyBase.Tables.Add(Me.tabletblWarnings)
        Me.tabletblWeekly = New tblWeeklyDataTable()
        MyBase.Tables.Add(Me.tabletblWeekly)
        Me.tableQuery1 = New Query1DataTable()
        MyBase.Tables.Add(Me.tableQuery1)
        Me.relationtblAccessUserstblAccessRightsCompany = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsCompany", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsCompany.ptrAccessUserColumn}, False)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsCompany)
        Me.relationtblCompanytblAccessRightsCompany = New Global.System.Data.DataRelation("tblCompanytblAccessRightsCompany", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsCompany.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblAccessRightsCompany)
        Me.relationtblAccessUserstblAccessRightsDepartment = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsDepartment", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsDepartment.ptrAccessUserColumn}, False)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsDepartment)
        Me.relationtblDepartmenttblAccessRightsDepartment = New Global.System.Data.DataRelation("tblDepartmenttblAccessRightsDepartment", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsDepartment.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblAccessRightsDepartment)
        Me.relationtblAccessUserstblAccessRightsLocation = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsLocation", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsLocation.ptrAccessUserColumn}, False)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsLocation)
        Me.relationtblLocationtblAccessRightsLocation = New Global.System.Data.DataRelation("tblLocationtblAccessRightsLocation", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsLocation.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblAccessRightsLocation)
        Me.relationtblAccessUserstblAccessRightsShift = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsShift", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsShift.ptrAccessUserColumn}, False)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsShift)
        Me.relationtblShifttblAccessRightsShift = New Global.System.Data.DataRelation("tblShifttblAccessRightsShift", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsShift.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblAccessRightsShift)
        Me.relationtblOvertimetblPayType = New Global.System.Data.DataRelation("tblOvertimetblPayType", New Global.System.Data.DataColumn() {Me.tabletblOvertime.idxOvertimeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPayType.ptrOvertimeColumn}, False)
        Me.Relations.Add(Me.relationtblOvertimetblPayType)
        Me.relationtblCompanytblProfile = New Global.System.Data.DataRelation("tblCompanytblProfile", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblProfile)
        Me.relationtblDepartmenttblProfile = New Global.System.Data.DataRelation("tblDepartmenttblProfile", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblProfile)
        Me.relationtblHolidaystblProfile = New Global.System.Data.DataRelation("tblHolidaystblProfile", New Global.System.Data.DataColumn() {Me.tabletblHolidays.idxHolidayColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrHolidayColumn}, False)
        Me.Relations.Add(Me.relationtblHolidaystblProfile)
        Me.relationtblLocationtblProfile = New Global.System.Data.DataRelation("tblLocationtblProfile", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblProfile)
        Me.relationtblPayTypetblProfile = New Global.System.Data.DataRelation("tblPayTypetblProfile", New Global.System.Data.DataColumn() {Me.tabletblPayType.idxPayTypeColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPayTypeColumn}, False)
        Me.Relations.Add(Me.relationtblPayTypetblProfile)
        Me.relationtblPersontblProfile = New Global.System.Data.DataRelation("tblPersontblProfile", New Global.System.Data.DataColumn() {Me.tabletblPerson.idxPersonColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPersonColumn}, False)
        Me.Relations.Add(Me.relationtblPersontblProfile)
        Me.relationtblShifttblProfile = New Global.System.Data.DataRelation("tblShifttblProfile", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblProfile)
        Me.relationtblCompanytblTransactions = New Global.System.Data.DataRelation("tblCompanytblTransactions", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblTransactions)
        Me.relationtblDepartmenttblTransactions = New Global.System.Data.DataRelation("tblDepartmenttblTransactions", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblTransactions)
        Me.relationtblJobtblTransactions = New Global.System.Data.DataRelation("tblJobtblTransactions", New Global.System.Data.DataColumn() {Me.tabletblJob.idxJobColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrJob1Column}, False)
        Me.Relations.Add(Me.relationtblJobtblTransactions)
        Me.relationtblLocationtblTransactions = New Global.System.Data.DataRelation("tblLocationtblTransactions", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblTransactions)
        Me.relationtblProfiletblTransactions = New Global.System.Data.DataRelation("tblProfiletblTransactions", New Global.System.Data.DataColumn() {Me.tabletblProfile.idxProfileColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrProfileColumn}, False)
        Me.Relations.Add(Me.relationtblProfiletblTransactions)
        Me.relationtblShifttblTransactions = New Global.System.Data.DataRelation("tblShifttblTransactions", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblTransactions)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblAccessRightsCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblAccessRightsDepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblAccessRightsLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblAccessRightsShift() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblAccessUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblDaily() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblDayParts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblDepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblHolidays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblJob() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblJury() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblMessages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblOvertime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetblPayType() As Boolean
        Return false
    End Function    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblDailyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDailyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblDayPartsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDayPartsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblDepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDepartmentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblHolidaysRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHolidaysRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblOvertimeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOvertimeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblPayTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProfileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblShiftRowChangeEventHandler(ByVal sender As Object, ByVal e As tblShiftRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblSystemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSystemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblTransactionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTransactionsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub tblWarningsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWarningsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAccessRightsCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccessRightsCompanyRow)
        
        Private columnptrAccessUser As Global.System.Data.DataColumn
        
        Private columnptrCompany As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAccessRightsCompany"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ptrAccessUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrAccessUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ptrCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnptrAccessUser = MyBase.Columns("ptrAccessUser")
            Me.columnptrCompany = MyBase.Columns("ptrCompany")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnptrAccessUser = New Global.System.Data.DataColumn("ptrAccessUser", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrAccessUser)
            Me.columnptrCompany = New Global.System.Data.DataColumn("ptrCompany", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrCompany)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAccessRightsDepartmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccessRightsDepartmentRow)
        
        Private columnptrAccessUser As Global.System.Data.DataColumn
        
        Private columnptrDepartment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAccessRightsDepartment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ptrAccessUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrAccessUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ptrDepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnptrAccessUser = MyBase.Columns("ptrAccessUser")
            Me.columnptrDepartment = MyBase.Columns("ptrDepartment")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnptrAccessUser = New Global.System.Data.DataColumn("ptrAccessUser", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrAccessUser)
            Me.columnptrDepartment = New Global.System.Data.DataColumn("ptrDepartment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDepartment)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAccessRightsLocationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccessRightsLocationRow)
        
        Private columnptrAccessUser As Global.System.Data.DataColumn
        
        Private columnptrLocation As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAccessRightsLocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ptrAccessUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrAccessUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ptrLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnptrAccessUser = MyBase.Columns("ptrAccessUser")
            Me.columnptrLocation = MyBase.Columns("ptrLocation")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnptrAccessUser = New Global.System.Data.DataColumn("ptrAccessUser", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrAccessUser)
            Me.columnptrLocation = New Global.System.Data.DataColumn("ptrLocation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrLocation)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAccessRightsShiftDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccessRightsShiftRow)
        
        Private columnptrAccessUser As Global.System.Data.DataColumn
        
        Private columnptrShift As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAccessRightsShift"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ptrAccessUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrAccessUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ptrShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnptrAccessUser = MyBase.Columns("ptrAccessUser")
            Me.columnptrShift = MyBase.Columns("ptrShift")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnptrAccessUser = New Global.System.Data.DataColumn("ptrAccessUser", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrAccessUser)
            Me.columnptrShift = New Global.System.Data.DataColumn("ptrShift", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrShift)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAccessUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccessUsersRow)
        
        Private columnidxAccessUser As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAccessUsers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property idxAccessUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxAccessUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxAccessUser = MyBase.Columns("idxAccessUser")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxAccessUser = New Global.System.Data.DataColumn("idxAccessUser", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxAccessUser)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxAccessUser}, true))
            Me.columnidxAccessUser.AllowDBNull = false
            Me.columnidxAccessUser.Unique = true
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCompanyRow)
        
        Private columnidxCompany As Global.System.Data.DataColumn
        
        Private columnNameCompany As Global.System.Data.DataColumn
        
        Private columnPaycycle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCompany"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property idxCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxCompany = MyBase.Columns("idxCompany")
            Me.columnNameCompany = MyBase.Columns("NameCompany")
            Me.columnPaycycle = MyBase.Columns("Paycycle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxCompany = New Global.System.Data.DataColumn("idxCompany", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxCompany)
            Me.columnNameCompany = New Global.System.Data.DataColumn("NameCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameCompany)
            Me.columnPaycycle = New Global.System.Data.DataColumn("Paycycle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaycycle)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxCompany}, true))
            Me.columnidxCompany.AllowDBNull = false
            Me.columnidxCompany.Unique = true
        End Sub
        
    End Class
    
End Class
