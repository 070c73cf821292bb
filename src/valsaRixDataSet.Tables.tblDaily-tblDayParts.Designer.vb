Option Strict Off
Option Explicit On

Partial Public Class valsaRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDailyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDailyRow)
        
        Private columnidxDay As Global.System.Data.DataColumn
        
        Private columnDayDate As Global.System.Data.DataColumn
        
        Private columnTrans1 As Global.System.Data.DataColumn
        
        Private columnTrans2 As Global.System.Data.DataColumn
        
        Private columnTrans3 As Global.System.Data.DataColumn
        
        Private columnTrans4 As Global.System.Data.DataColumn
        
        Private columnIn1Time As Global.System.Data.DataColumn
        
        Private columnOut1Time As Global.System.Data.DataColumn
        
        Private columnIn2Time As Global.System.Data.DataColumn
        
        Private columnOut2Time As Global.System.Data.DataColumn
        
        Private columnIn3Time As Global.System.Data.DataColumn
        
        Private columnOut3Time As Global.System.Data.DataColumn
        
        Private columnIn4Time As Global.System.Data.DataColumn
        
        Private columnOut4Time As Global.System.Data.DataColumn
        
        Private columnReg As Global.System.Data.DataColumn
        
        Private columnVac As Global.System.Data.DataColumn
        
        Private columnHol As Global.System.Data.DataColumn
        
        Private columnSick As Global.System.Data.DataColumn
        
        Private columnPTO As Global.System.Data.DataColumn
        
        Private columnBerv As Global.System.Data.DataColumn
        
        Private columnJury As Global.System.Data.DataColumn
        
        Private columnOT1 As Global.System.Data.DataColumn
        
        Private columnOT2 As Global.System.Data.DataColumn
        
        Private columnOT3 As Global.System.Data.DataColumn
        
        Private columnPR4 As Global.System.Data.DataColumn
        
        Private columnPR5 As Global.System.Data.DataColumn
        
        Private columnPR6 As Global.System.Data.DataColumn
        
        Private columnAbsent As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDaily"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tblDailyRowChanging As tblDailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tblDailyRowChanged As tblDailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tblDailyRowDeleting As tblDailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tblDailyRowDeleted As tblDailyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddtblDailyRow(ByVal row As tblDailyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddtblDailyRow( _
                    ByVal idxDay As Double,  _
                    ByVal DayDate As Date,  _
                    ByVal Trans1 As String,  _
                    ByVal Trans2 As String,  _
                    ByVal Trans3 As String,  _
                    ByVal Trans4 As String,  _
                    ByVal In1Time As String,  _
                    ByVal Out1Time As String,  _
                    ByVal In2Time As String,  _
                    ByVal Out2Time As String,  _
                    ByVal In3Time As String,  _
                    ByVal Out3Time As String,  _
                    ByVal In4Time As String,  _
                    ByVal Out4Time As String,  _
                    ByVal Reg As String,  _
                    ByVal Vac As String,  _
                    ByVal Hol As String,  _
                    ByVal Sick As String,  _
                    ByVal PTO As String,  _
                    ByVal Berv As String,  _
                    ByVal Jury As String,  _
                    ByVal OT1 As String,  _
                    ByVal OT2 As String,  _
                    ByVal OT3 As String,  _
                    ByVal PR4 As String,  _
                    ByVal PR5 As String,  _
                    ByVal PR6 As String,  _
                    ByVal Absent As String) As tblDailyRow
            Dim tblDailyRowTemp As tblDailyRow = CType(Me.NewRow,tblDailyRow)
            Dim columnValuesArray() As Object = New Object() {idxDay, DayDate, Trans1, Trans2, Trans3, Trans4, In1Time, Out1Time, In2Time, Out2Time, In3Time, Out3Time, In4Time, Out4Time, Reg, Vac, Hol, Sick, PTO, Berv, Jury, OT1, OT2, OT3, PR4, PR5, PR6, Absent}
            tblDailyRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(tblDailyRowTemp)
            Return tblDailyRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByidxDay(ByVal idxDay As Double) As tblDailyRow
            Return CType(Me.Rows.Find(New Object() {idxDay}),tblDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDailyDataTable = CType(MyBase.Clone,tblDailyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDailyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxDay = MyBase.Columns("idxDay")
            Me.columnDayDate = MyBase.Columns("DayDate")
            Me.columnTrans1 = MyBase.Columns("Trans1")
            Me.columnTrans2 = MyBase.Columns("Trans2")
            Me.columnTrans3 = MyBase.Columns("Trans3")
            Me.columnTrans4 = MyBase.Columns("Trans4")
            Me.columnIn1Time = MyBase.Columns("In1Time")
            Me.columnOut1Time = MyBase.Columns("Out1Time")
            Me.columnIn2Time = MyBase.Columns("In2Time")
            Me.columnOut2Time = MyBase.Columns("Out2Time")
            Me.columnIn3Time = MyBase.Columns("In3Time")
            Me.columnOut3Time = MyBase.Columns("Out3Time")
            Me.columnIn4Time = MyBase.Columns("In4Time")
            Me.columnOut4Time = MyBase.Columns("Out4Time")
            Me.columnReg = MyBase.Columns("Reg")
            Me.columnVac = MyBase.Columns("Vac")
            Me.columnHol = MyBase.Columns("Hol")
            Me.columnSick = MyBase.Columns("Sick")
            Me.columnPTO = MyBase.Columns("PTO")
            Me.columnBerv = MyBase.Columns("Berv")
            Me.columnJury = MyBase.Columns("Jury")
            Me.columnOT1 = MyBase.Columns("OT1")
            Me.columnOT2 = MyBase.Columns("OT2")
            Me.columnOT3 = MyBase.Columns("OT3")
            Me.columnPR4 = MyBase.Columns("PR4")
            Me.columnPR5 = MyBase.Columns("PR5")
            Me.columnPR6 = MyBase.Columns("PR6")
            Me.columnAbsent = MyBase.Columns("Absent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxDay = New Global.System.Data.DataColumn("idxDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxDay)
            Me.columnDayDate = New Global.System.Data.DataColumn("DayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayDate)
            Me.columnTrans1 = New Global.System.Data.DataColumn("Trans1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrans1)
            Me.columnTrans2 = New Global.System.Data.DataColumn("Trans2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrans2)
            Me.columnTrans3 = New Global.System.Data.DataColumn("Trans3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrans3)
            Me.columnTrans4 = New Global.System.Data.DataColumn("Trans4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrans4)
            Me.columnIn1Time = New Global.System.Data.DataColumn("In1Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn1Time)
            Me.columnOut1Time = New Global.System.Data.DataColumn("Out1Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut1Time)
            Me.columnIn2Time = New Global.System.Data.DataColumn("In2Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn2Time)
            Me.columnOut2Time = New Global.System.Data.DataColumn("Out2Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut2Time)
            Me.columnIn3Time = New Global.System.Data.DataColumn("In3Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn3Time)
            Me.columnOut3Time = New Global.System.Data.DataColumn("Out3Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut3Time)
            Me.columnIn4Time = New Global.System.Data.DataColumn("In4Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn4Time)
            Me.columnOut4Time = New Global.System.Data.DataColumn("Out4Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut4Time)
            Me.columnReg = New Global.System.Data.DataColumn("Reg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReg)
            Me.columnVac = New Global.System.Data.DataColumn("Vac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVac)
            Me.columnHol = New Global.System.Data.DataColumn("Hol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHol)
            Me.columnSick = New Global.System.Data.DataColumn("Sick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSick)
            Me.columnPTO = New Global.System.Data.DataColumn("PTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTO)
            Me.columnBerv = New Global.System.Data.DataColumn("Berv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBerv)
            Me.columnJury = New Global.System.Data.DataColumn("Jury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJury)
            Me.columnOT1 = New Global.System.Data.DataColumn("OT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1)
            Me.columnOT2 = New Global.System.Data.DataColumn("OT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2)
            Me.columnOT3 = New Global.System.Data.DataColumn("OT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3)
            Me.columnPR4 = New Global.System.Data.DataColumn("PR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR4)
            Me.columnPR5 = New Global.System.Data.DataColumn("PR5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR5)
            Me.columnPR6 = New Global.System.Data.DataColumn("PR6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR6)
            Me.columnAbsent = New Global.System.Data.DataColumn("Absent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbsent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxDay}, true))
            Me.columnidxDay.AllowDBNull = false
            Me.columnidxDay.Unique = true
            Me.columnTrans1.MaxLength = 7
            Me.columnTrans2.MaxLength = 7
            Me.columnTrans3.MaxLength = 7
            Me.columnTrans4.MaxLength = 7
            Me.columnIn1Time.MaxLength = 10
            Me.columnOut1Time.MaxLength = 10
            Me.columnIn2Time.MaxLength = 10
            Me.columnOut2Time.MaxLength = 10
            Me.columnIn3Time.MaxLength = 10
            Me.columnOut3Time.MaxLength = 10
            Me.columnIn4Time.MaxLength = 10
            Me.columnOut4Time.MaxLength = 10
            Me.columnReg.MaxLength = 7
            Me.columnVac.MaxLength = 7
            Me.columnHol.MaxLength = 7
            Me.columnSick.MaxLength = 7
            Me.columnPTO.MaxLength = 7
            Me.columnBerv.MaxLength = 7
            Me.columnJury.MaxLength = 7
            Me.columnOT1.MaxLength = 7
            Me.columnOT2.MaxLength = 7
            Me.columnOT3.MaxLength = 7
            Me.columnPR4.MaxLength = 7
            Me.columnPR5.MaxLength = 7
            Me.columnPR6.MaxLength = 7
            Me.columnAbsent.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewtblDailyRow() As tblDailyRow
            Return CType(Me.NewRow,tblDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDailyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDailyRowChanged(Me, New tblDailyRowChangeEvent(CType(e.Row,tblDailyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDailyRowChanging(Me, New tblDailyRowChangeEvent(CType(e.Row,tblDailyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDailyRowDeleted(Me, New tblDailyRowChangeEvent(CType(e.Row,tblDailyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDailyRowDeleting(Me, New tblDailyRowChangeEvent(CType(e.Row,tblDailyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovetblDailyRow(ByVal row As tblDailyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As valsaRixDataSet = New valsaRixDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblDailyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblDayPartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDayPartsRow)
        
        Private columnidxDayPart As Global.System.Data.DataColumn
        
        Private columnPayrateIndex As Global.System.Data.DataColumn
        
        Private columnPayrateName As Global.System.Data.DataColumn
        
        Private columnPayRateMult As Global.System.Data.DataColumn
        
        Private columnPayRateAddition As Global.System.Data.DataColumn
        
        Private columnEnable1Mon As Global.System.Data.DataColumn
        
        Private columnEnable1Tue As Global.System.Data.DataColumn
        
        Private columnEnable1Wed As Global.System.Data.DataColumn
        
        Private columnEnable1Thu As Global.System.Data.DataColumn
        
        Private columnEnable1Fri As Global.System.Data.DataColumn
        
        Private columnEnable1Sat As Global.System.Data.DataColumn
        
        Private columnEnable1Sun As Global.System.Data.DataColumn
        
        Private columnEnable1Hol As Global.System.Data.DataColumn
        
        Private columnStart1Mon As Global.System.Data.DataColumn
        
        Private columnStart1Tue As Global.System.Data.DataColumn
        
        Private columnStart1Wed As Global.System.Data.DataColumn
        
        Private columnStart1Thu As Global.System.Data.DataColumn
        
        Private columnStart1Fri As Global.System.Data.DataColumn
        
        Private columnStart1Sat As Global.System.Data.DataColumn
        
        Private columnStart1Sun As Global.System.Data.DataColumn
        
        Private columnStart1Hol As Global.System.Data.DataColumn
        
        Private columnEnd1Mon As Global.System.Data.DataColumn
        
        Private columnEnd1Tue As Global.System.Data.DataColumn
        
        Private columnEnd1Wed As Global.System.Data.DataColumn
        
        Private columnEnd1Thu As Global.System.Data.DataColumn
        
        Private columnEnd1Fri As Global.System.Data.DataColumn
        
        Private columnEnd1Sat As Global.System.Data.DataColumn
        
        Private columnEnd1Sun As Global.System.Data.DataColumn
        
        Private columnEnd1Hol As Global.System.Data.DataColumn
        
        Private columnEnable2Mon As Global.System.Data.DataColumn
        
        Private columnEnable2Tue As Global.System.Data.DataColumn
        
        Private columnEnable2Wed As Global.System.Data.DataColumn
        
        Private columnEnable2Thu As Global.System.Data.DataColumn
        
        Private columnEnable2Fri As Global.System.Data.DataColumn
        
        Private columnEnable2Sat As Global.System.Data.DataColumn
        
        Private columnEnable2Sun As Global.System.Data.DataColumn
        
        Private columnEnable2Hol As Global.System.Data.DataColumn
        
        Private columnStart2Mon As Global.System.Data.DataColumn
        
        Private columnStart2Tue As Global.System.Data.DataColumn
        
        Private columnStart2Wed As Global.System.Data.DataColumn
        
        Private columnStart2Thu As Global.System.Data.DataColumn
        
        Private columnStart2Fri As Global.System.Data.DataColumn
        
        Private columnStart2Sat As Global.System.Data.DataColumn
        
        Private columnStart2Sun As Global.System.Data.DataColumn
        
        Private columnStart2Hol As Global.System.Data.DataColumn
        
        Private columnEnd2Mon As Global.System.Data.DataColumn
        
        Private columnEnd2Tue As Global.System.Data.DataColumn
        
        Private columnEnd2Wed As Global.System.Data.DataColumn
        
        Private columnEnd2Thu As Global.System.Data.DataColumn
        
        Private columnEnd2Fri As Global.System.Data.DataColumn
        
        Private columnEnd2Sat As Global.System.Data.DataColumn
        
        Private columnEnd2Sun As Global.System.Data.DataColumn
        
        Private columnEnd2Hol As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDayParts"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property idxDayPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxDayPart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayrateIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrateIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayrateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayRateMultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRateMult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayRateAdditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRateAddition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enable1MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enable1TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Tue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enable1WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Wed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enable1ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Thu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enable1FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Fri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enable1SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Sat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enable1SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Sun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enable1HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Hol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Start1MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Start1TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Tue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Start1WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Wed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Start1ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Thu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Start1FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Fri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Start1SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Sat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Start1SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Sun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Start1HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Hol
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tblDayPartsRowChanging As tblDayPartsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tblDayPartsRowChanged As tblDayPartsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tblDayPartsRowDeleting As tblDayPartsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tblDayPartsRowDeleted As tblDayPartsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxDayPart = MyBase.Columns("idxDayPart")
            Me.columnPayrateIndex = MyBase.Columns("PayrateIndex")
            Me.columnPayrateName = MyBase.Columns("PayrateName")
            Me.columnPayRateMult = MyBase.Columns("PayRateMult")
            Me.columnPayRateAddition = MyBase.Columns("PayRateAddition")
            Me.columnEnable1Mon = MyBase.Columns("Enable1Mon")
            Me.columnEnable1Tue = MyBase.Columns("Enable1Tue")
            Me.columnEnable1Wed = MyBase.Columns("Enable1Wed")
            Me.columnEnable1Thu = MyBase.Columns("Enable1Thu")
            Me.columnEnable1Fri = MyBase.Columns("Enable1Fri")
            Me.columnEnable1Sat = MyBase.Columns("Enable1Sat")
            Me.columnEnable1Sun = MyBase.Columns("Enable1Sun")
            Me.columnEnable1Hol = MyBase.Columns("Enable1Hol")
            Me.columnStart1Mon = MyBase.Columns("Start1Mon")
            Me.columnStart1Tue = MyBase.Columns("Start1Tue")
            Me.columnStart1Wed = MyBase.Columns("Start1Wed")
            Me.columnStart1Thu = MyBase.Columns("Start1Thu")
            Me.columnStart1Fri = MyBase.Columns("Start1Fri")
            Me.columnStart1Sat = MyBase.Columns("Start1Sat")
            Me.columnStart1Sun = MyBase.Columns("Start1Sun")
            Me.columnStart1Hol = MyBase.Columns("Start1Hol")
            Me.columnEnd1Mon = MyBase.Columns("End1Mon")
            Me.columnEnd1Tue = MyBase.Columns("End1Tue")
            Me.columnEnd1Wed = MyBase.Columns("End1Wed")
            Me.columnEnd1Thu = MyBase.Columns("End1Thu")
            Me.columnEnd1Fri = MyBase.Columns("End1Fri")
            Me.columnEnd1Sat = MyBase.Columns("End1Sat")
            Me.columnEnd1Sun = MyBase.Columns("End1Sun")
            Me.columnEnd1Hol = MyBase.Columns("End1Hol")
            Me.columnEnable2Mon = MyBase.Columns("Enable2Mon")
            Me.columnEnable2Tue = MyBase.Columns("Enable2Tue")
            Me.columnEnable2Wed = MyBase.Columns("Enable2Wed")
            Me.columnEnable2Thu = MyBase.Columns("Enable2Thu")
            Me.columnEnable2Fri = MyBase.Columns("Enable2Fri")
            Me.columnEnable2Sat = MyBase.Columns("Enable2Sat")
            Me.columnEnable2Sun = MyBase.Columns("Enable2Sun")
            Me.columnEnable2Hol = MyBase.Columns("Enable2Hol")
            Me.columnStart2Mon = MyBase.Columns("Start2Mon")
            Me.columnStart2Tue = MyBase.Columns("Start2Tue")
            Me.columnStart2Wed = MyBase.Columns("Start2Wed")
            Me.columnStart2Thu = MyBase.Columns("Start2Thu")
            Me.columnStart2Fri = MyBase.Columns("Start2Fri")
            Me.columnStart2Sat = MyBase.Columns("Start2Sat")
            Me.columnStart2Sun = MyBase.Columns("Start2Sun")
            Me.columnStart2Hol = MyBase.Columns("Start2Hol")
            Me.columnEnd2Mon = MyBase.Columns("End2Mon")
            Me.columnEnd2Tue = MyBase.Columns("End2Tue")
            Me.columnEnd2Wed = MyBase.Columns("End2Wed")
            Me.columnEnd2Thu = MyBase.Columns("End2Thu")
            Me.columnEnd2Fri = MyBase.Columns("End2Fri")
            Me.columnEnd2Sat = MyBase.Columns("End2Sat")
            Me.columnEnd2Sun = MyBase.Columns("End2Sun")
            Me.columnEnd2Hol = MyBase.Columns("End2Hol")
        End Sub
    End Class
    
End Class
