Option Strict Off
Option Explicit On

Namespace valsaRixDataSetTableAdapters
    
    Partial Public Class tblOvertimeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal idxOvertime As Double, ByVal NameOvertime As String, ByVal IncludeVacation As Boolean, ByVal IncludeSick As Boolean, ByVal IncludeHoliday As Boolean, ByVal IncludePTO As Boolean, ByVal IncludeJury As Boolean, ByVal IncludeBereavement As Boolean, ByVal Rate1Multiplier As Global.System.Nullable(Of Double), ByVal Rate1DayEnable As Boolean, ByVal Rate1DayHours As Global.System.Nullable(Of Integer), ByVal Rate1WeekEnable As Boolean, ByVal Rate1WeekHours As Global.System.Nullable(Of Integer), ByVal Rate1HolidayEnable As Boolean, ByVal Rate1HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate17thDayEnable As Boolean, ByVal Rate17thDayHours As Global.System.Nullable(Of Integer), ByVal Rate16thDayEnable As Boolean, ByVal Rate16thDayHours As Global.System.Nullable(Of Integer), ByVal Rate1SatEnable As Boolean, ByVal Rate1SatHours As Global.System.Nullable(Of Integer), ByVal Rate1SunEnable As Boolean, ByVal Rate1SunHours As Global.System.Nullable(Of Integer), ByVal Rate2Multiplier As Global.System.Nullable(Of Double), ByVal Rate2DayEnable As Boolean, ByVal Rate2DayHours As Global.System.Nullable(Of Integer), ByVal Rate2WeekEnable As Boolean, ByVal Rate2WeekHours As Global.System.Nullable(Of Integer), ByVal Rate2HolidayEnable As Boolean, ByVal Rate2HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate27thDayEnable As Boolean, ByVal Rate27thDayHours As Global.System.Nullable(Of Integer), ByVal Rate26thDayEnable As Boolean, ByVal Rate26thDayHours As Global.System.Nullable(Of Integer), ByVal Rate2SatEnable As Boolean, ByVal Rate2SatHours As Global.System.Nullable(Of Integer), ByVal Rate2SunEnable As Boolean, ByVal Rate2SunHours As Global.System.Nullable(Of Integer), ByVal Rate3Multiplier As Global.System.Nullable(Of Double), ByVal Rate3DayEnable As Boolean, ByVal Rate3DayHours As Global.System.Nullable(Of Integer), ByVal Rate3WeekEnable As Boolean, ByVal Rate3WeekHours As Global.System.Nullable(Of Integer), ByVal Rate3HolidayEnable As Boolean, ByVal Rate3HolidayHours As Global.System.Nullable(Of Integer), ByVal Rate37thDayEnable As Boolean, ByVal Rate37thDayHours As Global.System.Nullable(Of Integer), ByVal Rate36thDayEnable As Boolean, ByVal Rate36thDayHours As Global.System.Nullable(Of Integer), ByVal Rate3SatEnable As Boolean, ByVal Rate3SatHours As Global.System.Nullable(Of Integer), ByVal Rate3SunEnable As Boolean, ByVal Rate3SunHours As Global.System.Nullable(Of Integer), ByVal SortPriority As Integer, ByVal EnableDayPart1 As Boolean, ByVal EnableDayPart2 As Boolean, ByVal EnableDayPart3 As Boolean, ByVal EnableDayPart4 As Boolean, ByVal EnableDayPart5 As Boolean, ByVal EnableDayPart6 As Boolean, ByVal ptrDayPart1 As Global.System.Nullable(Of Double), ByVal ptrDayPart2 As Global.System.Nullable(Of Double), ByVal ptrDayPart3 As Global.System.Nullable(Of Double), ByVal ptrDayPart4 As Global.System.Nullable(Of Double), ByVal ptrDayPart5 As Global.System.Nullable(Of Double), ByVal ptrDayPart6 As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(idxOvertime,Double)
            If (NameOvertime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NameOvertime,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(IncludeVacation,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(IncludeSick,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(IncludeHoliday,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(IncludePTO,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(IncludeJury,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(IncludeBereavement,Boolean)
            If (Rate1Multiplier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Rate1Multiplier.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Rate1DayEnable,Boolean)
            If (Rate1DayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Rate1DayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Rate1WeekEnable,Boolean)
            If (Rate1WeekHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Rate1WeekHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Rate1HolidayEnable,Boolean)
            If (Rate1HolidayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Rate1HolidayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Rate17thDayEnable,Boolean)
            If (Rate17thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Rate17thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Rate16thDayEnable,Boolean)
            If (Rate16thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Rate16thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Rate1SatEnable,Boolean)
            If (Rate1SatHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Rate1SatHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Rate1SunEnable,Boolean)
            If (Rate1SunHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Rate1SunHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Rate2Multiplier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Rate2Multiplier.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Rate2DayEnable,Boolean)
            If (Rate2DayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Rate2DayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Rate2WeekEnable,Boolean)
            If (Rate2WeekHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Rate2WeekHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Rate2HolidayEnable,Boolean)
            If (Rate2HolidayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Rate2HolidayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Rate27thDayEnable,Boolean)
            If (Rate27thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Rate27thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Rate26thDayEnable,Boolean)
            If (Rate26thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Rate26thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Rate2SatEnable,Boolean)
            If (Rate2SatHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Rate2SatHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Rate2SunEnable,Boolean)
            If (Rate2SunHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Rate2SunHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Rate3Multiplier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Rate3Multiplier.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Rate3DayEnable,Boolean)
            If (Rate3DayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Rate3DayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Rate3WeekEnable,Boolean)
            If (Rate3WeekHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Rate3WeekHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Rate3HolidayEnable,Boolean)
            If (Rate3HolidayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Rate3HolidayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Rate37thDayEnable,Boolean)
            If (Rate37thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Rate37thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Rate36thDayEnable,Boolean)
            If (Rate36thDayHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Rate36thDayHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Rate3SatEnable,Boolean)
            If (Rate3SatHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Rate3SatHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Rate3SunEnable,Boolean)
            If (Rate3SunHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Rate3SunHours.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(SortPriority,Integer)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(EnableDayPart1,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(EnableDayPart2,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(EnableDayPart3,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(EnableDayPart4,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(EnableDayPart5,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(EnableDayPart6,Boolean)
            If (ptrDayPart1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ptrDayPart1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ptrDayPart2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ptrDayPart3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ptrDayPart4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ptrDayPart5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ptrDayPart6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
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
