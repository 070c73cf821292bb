Imports System.Reflection
Imports Exp_RunByADP.valsaRixDataSetTableAdapters

''' <summary>
''' Insert and Update through the table adapters, on a pay period's database made by the host
''' stand-in, called as a caller calls them: one value per column, in the methods' own order.
''' </summary>
Public Class TableAdapterTests

    ''' <summary>A value of the parameter's type (or of the type it makes nullable), picked by seed.</summary>
    Private Shared Function ValueFor(type As Type, seed As Integer) As Object
        type = If(Nullable.GetUnderlyingType(type), type)
        Select Case type
            Case GetType(Double) : Return seed + 0.5
            Case GetType(Integer) : Return seed * 7
            Case GetType(Short) : Return CShort(seed)
            Case GetType(Decimal) : Return seed + 0.25D
            Case GetType(Boolean) : Return seed Mod 2 = 0
            Case GetType(Date) : Return New Date(2026, 12, 1 + seed Mod 28, 8, seed Mod 60, 0)
            Case Else : Return "text " & seed
        End Select
    End Function

    ''' <summary>Points the adapters at a new period database.</summary>
    Private Shared Sub UseNewPeriodDatabase()
        Dim database As String = PeriodDatabase(NewDataFolder(), "12-01-2026 to 12-14-2026")
        Exp_RunByADP.My.MySettings.Default.valsaRixConnectionString = Exp_RunByADP.Form1.TPChangeMDBDataSource("", database)
    End Sub

    Private Shared Function Method(adapter As Object, name As String, Optional withKey As Boolean = True) As MethodInfo
        Return adapter.GetType().GetMethods().Where(Function(m) m.Name = name AndAlso m.GetParameters().Length > 2).
            OrderBy(Function(m) If(withKey, -1, 1) * m.GetParameters().Length).First()
    End Function

    ''' <summary>Calls Insert with a value for each column; returns the values by column.</summary>
    Private Shared Function Insert(adapter As Object, seed As Integer) As Dictionary(Of String, Object)
        Dim insertMethod As MethodInfo = Method(adapter, "Insert")
        Dim values = insertMethod.GetParameters().ToDictionary(Function(p) p.Name, Function(p) ValueFor(p.ParameterType, seed + p.Position))
        Assert.Equal(1, insertMethod.Invoke(adapter, values.Values.ToArray()))
        Return values
    End Function

    ''' <summary>Calls the Update overload named: new values for the columns, the originals given.</summary>
    Private Shared Function CallUpdate(adapter As Object, update As MethodInfo, originals As Dictionary(Of String, Object), seed As Integer) As (Count As Integer, Changed As Dictionary(Of String, Object))
        Dim changed As New Dictionary(Of String, Object)
        Dim args = update.GetParameters().Select(
            Function(p)
                If p.Name.StartsWith("Original_") Then Return originals(p.Name.Substring(9))
                Dim value As Object = If(p.Name.StartsWith("idx"), originals(p.Name), ValueFor(p.ParameterType, seed + p.Position))
                changed(p.Name) = value
                Return value
            End Function).ToArray()
        Return (CInt(update.Invoke(adapter, args)), changed)
    End Function

    ''' <summary>The table's only row, read back through the adapter's own connection.</summary>
    Private Shared Function ReadBack(adapter As Object, table As String) As DataRow
        Dim connection = DirectCast(adapter.GetType().GetProperty("Connection", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(adapter), Common.DbConnection)
        Dim command = connection.CreateCommand()
        command.CommandText = "SELECT * FROM " & table
        connection.Open()
        Try
            Dim rows As New DataTable()
            rows.Load(command.ExecuteReader())
            Return rows.Rows.Cast(Of DataRow)().Single()
        Finally
            connection.Close()
        End Try
    End Function

    Private Shared Sub AssertRowHolds(row As DataRow, values As Dictionary(Of String, Object))
        For Each pair In values
            Dim expected As Object = pair.Value
            Assert.Equal(expected, Convert.ChangeType(row(pair.Key), expected.GetType()))
        Next
    End Sub

    Private Shared Sub InsertThenUpdate(adapter As Object, table As String, update As MethodInfo)
        UseNewPeriodDatabase()
        Dim inserted = Insert(adapter, 1)
        AssertRowHolds(ReadBack(adapter, table), inserted)
        Dim result = CallUpdate(adapter, update, inserted, 100)
        Assert.Equal(1, result.Count)
        AssertRowHolds(ReadBack(adapter, table), result.Changed)
    End Sub

    <Fact>
    Public Sub TransactionsInsertReadsBack()
        UseNewPeriodDatabase()
        Dim adapter As New tblTransactionsTableAdapter()
        Dim inserted = Insert(adapter, 1)
        AssertRowHolds(ReadBack(adapter, "tblTransactions"), inserted)
    End Sub

    <Fact>
    Public Sub OvertimeInsertThenUpdate()
        Dim adapter As New tblOvertimeTableAdapter()
        InsertThenUpdate(adapter, "tblOvertime", Method(adapter, "Update"))
    End Sub

    <Fact>
    Public Sub DayPartsInsertThenUpdate()
        ' The short Update, which hands on to the full one.
        Dim adapter As New tblDayPartsTableAdapter()
        InsertThenUpdate(adapter, "tblDayParts", Method(adapter, "Update", withKey:=False))
    End Sub

    <Fact>
    Public Sub UpdateWithAStaleOriginalChangesNothing()
        UseNewPeriodDatabase()
        Dim adapter As New tblOvertimeTableAdapter()
        Dim inserted = Insert(adapter, 1)
        Dim stale As New Dictionary(Of String, Object)(inserted)
        stale("Rate1DayHours") = CInt(stale("Rate1DayHours")) + 1
        Assert.Equal(0, CallUpdate(adapter, Method(adapter, "Update"), stale, 100).Count)
        AssertRowHolds(ReadBack(adapter, "tblOvertime"), inserted)
    End Sub

End Class
