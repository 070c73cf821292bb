Option Strict Off
Option Explicit On

Namespace valsaRixDataSetTableAdapters
    
    Partial Public Class tblDayPartsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal idxDayPart As Global.System.Nullable(Of Double), ByVal PayrateIndex As Global.System.Nullable(Of Integer), ByVal PayrateName As String, ByVal PayRateMult As Global.System.Nullable(Of Double), ByVal PayRateAddition As Global.System.Nullable(Of Double), ByVal Enable1Mon As Boolean, ByVal Enable1Tue As Boolean, ByVal Enable1Wed As Boolean, ByVal Enable1Thu As Boolean, ByVal Enable1Fri As Boolean, ByVal Enable1Sat As Boolean, ByVal Enable1Sun As Boolean, ByVal Enable1Hol As Boolean, ByVal Start1Mon As Global.System.Nullable(Of Date), ByVal Start1Tue As Global.System.Nullable(Of Date), ByVal Start1Wed As Global.System.Nullable(Of Date), ByVal Start1Thu As Global.System.Nullable(Of Date), ByVal Start1Fri As Global.System.Nullable(Of Date), ByVal Start1Sat As Global.System.Nullable(Of Date), ByVal Start1Sun As Global.System.Nullable(Of Date), ByVal Start1Hol As Global.System.Nullable(Of Date), ByVal End1Mon As Global.System.Nullable(Of Date), ByVal End1Tue As Global.System.Nullable(Of Date), ByVal End1Wed As Global.System.Nullable(Of Date), ByVal End1Thu As Global.System.Nullable(Of Date), ByVal End1Fri As Global.System.Nullable(Of Date), ByVal End1Sat As Global.System.Nullable(Of Date), ByVal End1Sun As Global.System.Nullable(Of Date), ByVal End1Hol As Global.System.Nullable(Of Date), ByVal Enable2Mon As Boolean, ByVal Enable2Tue As Boolean, ByVal Enable2Wed As Boolean, ByVal Enable2Thu As Boolean, ByVal Enable2Fri As Boolean, ByVal Enable2Sat As Boolean, ByVal Enable2Sun As Boolean, ByVal Enable2Hol As Boolean, ByVal Start2Mon As Global.System.Nullable(Of Date), ByVal Start2Tue As Global.System.Nullable(Of Date), ByVal Start2Wed As Global.System.Nullable(Of Date), ByVal Start2Thu As Global.System.Nullable(Of Date), ByVal Start2Fri As Global.System.Nullable(Of Date), ByVal Start2Sat As Global.System.Nullable(Of Date), ByVal Start2Sun As Global.System.Nullable(Of Date), ByVal Start2Hol As Global.System.Nullable(Of Date), ByVal End2Mon As Global.System.Nullable(Of Date), ByVal End2Tue As Global.System.Nullable(Of Date), ByVal End2Wed As Global.System.Nullable(Of Date), ByVal End2Thu As Global.System.Nullable(Of Date), ByVal End2Fri As Global.System.Nullable(Of Date), ByVal End2Sat As Global.System.Nullable(Of Date), ByVal End2Sun As Global.System.Nullable(Of Date), ByVal End2Hol As Global.System.Nullable(Of Date)) As Integer
            If (idxDayPart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(idxDayPart.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (PayrateIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(PayrateIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (PayrateName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PayrateName,String)
            End If
            If (PayRateMult.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PayRateMult.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PayRateAddition.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PayRateAddition.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Enable1Mon,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Enable1Tue,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Enable1Wed,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Enable1Thu,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Enable1Fri,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Enable1Sat,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Enable1Sun,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Enable1Hol,Boolean)
            If (Start1Mon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Start1Mon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Start1Tue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Start1Tue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Start1Wed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Start1Wed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Start1Thu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Start1Thu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Start1Fri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Start1Fri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Start1Sat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Start1Sat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Start1Sun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Start1Sun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Start1Hol.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Start1Hol.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (End1Mon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(End1Mon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (End1Tue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(End1Tue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (End1Wed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(End1Wed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (End1Thu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(End1Thu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (End1Fri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(End1Fri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (End1Sat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(End1Sat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (End1Sun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(End1Sun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (End1Hol.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(End1Hol.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Enable2Mon,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Enable2Tue,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Enable2Wed,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Enable2Thu,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Enable2Fri,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Enable2Sat,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Enable2Sun,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Enable2Hol,Boolean)
            If (Start2Mon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Start2Mon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Start2Tue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Start2Tue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Start2Wed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Start2Wed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Start2Thu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Start2Thu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Start2Fri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Start2Fri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Start2Sat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Start2Sat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Start2Sun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Start2Sun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Start2Hol.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Start2Hol.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (End2Mon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(End2Mon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (End2Tue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(End2Tue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (End2Wed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(End2Wed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (End2Thu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(End2Thu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (End2Fri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(End2Fri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (End2Sat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(End2Sat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (End2Sun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(End2Sun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (End2Hol.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(End2Hol.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
