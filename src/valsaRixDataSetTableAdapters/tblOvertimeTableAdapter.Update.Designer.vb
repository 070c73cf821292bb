Option Strict Off
Option Explicit On

Namespace valsaRixDataSetTableAdapters
    
    Partial Public Class tblOvertimeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal idxOvertime As Double,  _
                    ByVal NameOvertime As String,  _
                    ByVal IncludeVacation As Boolean,  _
                    ByVal IncludeSick As Boolean,  _
                    ByVal IncludeHoliday As Boolean,  _
                    ByVal IncludePTO As Boolean,  _
                    ByVal IncludeJury As Boolean,  _
                    ByVal IncludeBereavement As Boolean,  _
                    ByVal Rate1Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Rate1DayEnable As Boolean,  _
                    ByVal Rate1DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate1WeekEnable As Boolean,  _
                    ByVal Rate1WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate1HolidayEnable As Boolean,  _
                    ByVal Rate1HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate17thDayEnable As Boolean,  _
                    ByVal Rate17thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate16thDayEnable As Boolean,  _
                    ByVal Rate16thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate1SatEnable As Boolean,  _
                    ByVal Rate1SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate1SunEnable As Boolean,  _
                    ByVal Rate1SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Rate2DayEnable As Boolean,  _
                    ByVal Rate2DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2WeekEnable As Boolean,  _
                    ByVal Rate2WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2HolidayEnable As Boolean,  _
                    ByVal Rate2HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate27thDayEnable As Boolean,  _
                    ByVal Rate27thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate26thDayEnable As Boolean,  _
                    ByVal Rate26thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2SatEnable As Boolean,  _
                    ByVal Rate2SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate2SunEnable As Boolean,  _
                    ByVal Rate2SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Rate3DayEnable As Boolean,  _
                    ByVal Rate3DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3WeekEnable As Boolean,  _
                    ByVal Rate3WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3HolidayEnable As Boolean,  _
                    ByVal Rate3HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate37thDayEnable As Boolean,  _
                    ByVal Rate37thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate36thDayEnable As Boolean,  _
                    ByVal Rate36thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3SatEnable As Boolean,  _
                    ByVal Rate3SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Rate3SunEnable As Boolean,  _
                    ByVal Rate3SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal SortPriority As Integer,  _
                    ByVal EnableDayPart1 As Boolean,  _
                    ByVal EnableDayPart2 As Boolean,  _
                    ByVal EnableDayPart3 As Boolean,  _
                    ByVal EnableDayPart4 As Boolean,  _
                    ByVal EnableDayPart5 As Boolean,  _
                    ByVal EnableDayPart6 As Boolean,  _
                    ByVal ptrDayPart1 As Global.System.Nullable(Of Double),  _
                    ByVal ptrDayPart2 As Global.System.Nullable(Of Double),  _
                    ByVal ptrDayPart3 As Global.System.Nullable(Of Double),  _
                    ByVal ptrDayPart4 As Global.System.Nullable(Of Double),  _
                    ByVal ptrDayPart5 As Global.System.Nullable(Of Double),  _
                    ByVal ptrDayPart6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_idxOvertime As Double,  _
                    ByVal Original_NameOvertime As String,  _
                    ByVal Original_IncludeVacation As Boolean,  _
                    ByVal Original_IncludeSick As Boolean,  _
                    ByVal Original_IncludeHoliday As Boolean,  _
                    ByVal Original_IncludePTO As Boolean,  _
                    ByVal Original_IncludeJury As Boolean,  _
                    ByVal Original_IncludeBereavement As Boolean,  _
                    ByVal Original_Rate1Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Original_Rate1DayEnable As Boolean,  _
                    ByVal Original_Rate1DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate1WeekEnable As Boolean,  _
                    ByVal Original_Rate1WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate1HolidayEnable As Boolean,  _
                    ByVal Original_Rate1HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate17thDayEnable As Boolean,  _
                    ByVal Original_Rate17thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate16thDayEnable As Boolean,  _
                    ByVal Original_Rate16thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate1SatEnable As Boolean,  _
                    ByVal Original_Rate1SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate1SunEnable As Boolean,  _
                    ByVal Original_Rate1SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Original_Rate2DayEnable As Boolean,  _
                    ByVal Original_Rate2DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2WeekEnable As Boolean,  _
                    ByVal Original_Rate2WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2HolidayEnable As Boolean,  _
                    ByVal Original_Rate2HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate27thDayEnable As Boolean,  _
                    ByVal Original_Rate27thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate26thDayEnable As Boolean,  _
                    ByVal Original_Rate26thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2SatEnable As Boolean,  _
                    ByVal Original_Rate2SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate2SunEnable As Boolean,  _
                    ByVal Original_Rate2SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3Multiplier As Global.System.Nullable(Of Double),  _
                    ByVal Original_Rate3DayEnable As Boolean,  _
                    ByVal Original_Rate3DayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3WeekEnable As Boolean,  _
                    ByVal Original_Rate3WeekHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3HolidayEnable As Boolean,  _
                    ByVal Original_Rate3HolidayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate37thDayEnable As Boolean,  _
                    ByVal Original_Rate37thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate36thDayEnable As Boolean,  _
                    ByVal Original_Rate36thDayHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3SatEnable As Boolean,  _
                    ByVal Original_Rate3SatHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Rate3SunEnable As Boolean,  _
                    ByVal Original_Rate3SunHours As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SortPriority As Integer,  _
                    ByVal Original_EnableDayPart1 As Boolean,  _
                    ByVal Original_EnableDayPart2 As Boolean,  _
                    ByVal Original_EnableDayPart3 As Boolean,  _
                    ByVal Original_EnableDayPart4 As Boolean,  _
                    ByVal Original_EnableDayPart5 As Boolean,  _
                    ByVal Original_EnableDayPart6 As Boolean,  _
                    ByVal Original_ptrDayPart1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ptrDayPart2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ptrDayPart3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ptrDayPart4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ptrDayPart5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ptrDayPart6 As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idxOvertime,Double)
            If (NameOvertime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NameOvertime,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IncludeVacation,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IncludeSick,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IncludeHoliday,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IncludePTO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IncludeJury,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IncludeBereavement,Boolean)
            If (Rate1Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Rate1Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Rate1DayEnable,Boolean)
            If (Rate1DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Rate1DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Rate1WeekEnable,Boolean)
            If (Rate1WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Rate1WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Rate1HolidayEnable,Boolean)
            If (Rate1HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Rate1HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Rate17thDayEnable,Boolean)
            If (Rate17thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Rate17thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Rate16thDayEnable,Boolean)
            If (Rate16thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Rate16thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Rate1SatEnable,Boolean)
            If (Rate1SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Rate1SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Rate1SunEnable,Boolean)
            If (Rate1SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Rate1SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Rate2Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Rate2Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Rate2DayEnable,Boolean)
            If (Rate2DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Rate2DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Rate2WeekEnable,Boolean)
            If (Rate2WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Rate2WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Rate2HolidayEnable,Boolean)
            If (Rate2HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Rate2HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Rate27thDayEnable,Boolean)
            If (Rate27thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Rate27thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Rate26thDayEnable,Boolean)
            If (Rate26thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Rate26thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Rate2SatEnable,Boolean)
            If (Rate2SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Rate2SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Rate2SunEnable,Boolean)
            If (Rate2SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Rate2SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Rate3Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Rate3Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Rate3DayEnable,Boolean)
            If (Rate3DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Rate3DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Rate3WeekEnable,Boolean)
            If (Rate3WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Rate3WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Rate3HolidayEnable,Boolean)
            If (Rate3HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Rate3HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Rate37thDayEnable,Boolean)
            If (Rate37thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Rate37thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Rate36thDayEnable,Boolean)
            If (Rate36thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Rate36thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Rate3SatEnable,Boolean)
            If (Rate3SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Rate3SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Rate3SunEnable,Boolean)
            If (Rate3SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Rate3SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(SortPriority,Integer)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(EnableDayPart1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(EnableDayPart2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(EnableDayPart3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(EnableDayPart4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(EnableDayPart5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(EnableDayPart6,Boolean)
            If (ptrDayPart1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ptrDayPart1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ptrDayPart2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ptrDayPart3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ptrDayPart4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(ptrDayPart5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ptrDayPart6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(ptrDayPart6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_idxOvertime,Double)
            If (Original_NameOvertime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_NameOvertime,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_IncludeVacation,Boolean)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_IncludeSick,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_IncludeHoliday,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_IncludePTO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_IncludeJury,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_IncludeBereavement,Boolean)
            If (Original_Rate1Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Rate1Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Rate1DayEnable,Boolean)
            If (Original_Rate1DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Rate1DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Rate1WeekEnable,Boolean)
            If (Original_Rate1WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Rate1WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Rate1HolidayEnable,Boolean)
            If (Original_Rate1HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Rate1HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Rate17thDayEnable,Boolean)
            If (Original_Rate17thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Rate17thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Rate16thDayEnable,Boolean)
            If (Original_Rate16thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Rate16thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Rate1SatEnable,Boolean)
            If (Original_Rate1SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Rate1SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Rate1SunEnable,Boolean)
            If (Original_Rate1SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Rate1SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_Rate2Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Rate2Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Rate2DayEnable,Boolean)
            If (Original_Rate2DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Rate2DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Rate2WeekEnable,Boolean)
            If (Original_Rate2WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Rate2WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Rate2HolidayEnable,Boolean)
            If (Original_Rate2HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Rate2HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Rate27thDayEnable,Boolean)
            If (Original_Rate27thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Rate27thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Rate26thDayEnable,Boolean)
            If (Original_Rate26thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Rate26thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Rate2SatEnable,Boolean)
            If (Original_Rate2SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Rate2SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Rate2SunEnable,Boolean)
            If (Original_Rate2SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Rate2SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_Rate3Multiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Rate3Multiplier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Rate3DayEnable,Boolean)
            If (Original_Rate3DayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Rate3DayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Rate3WeekEnable,Boolean)
            If (Original_Rate3WeekHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Rate3WeekHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Rate3HolidayEnable,Boolean)
            If (Original_Rate3HolidayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Rate3HolidayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Rate37thDayEnable,Boolean)
            If (Original_Rate37thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Rate37thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Rate36thDayEnable,Boolean)
            If (Original_Rate36thDayHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Rate36thDayHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Rate3SatEnable,Boolean)
            If (Original_Rate3SatHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Rate3SatHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Rate3SunEnable,Boolean)
            If (Original_Rate3SunHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Rate3SunHours.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_SortPriority,Integer)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_EnableDayPart1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_EnableDayPart2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_EnableDayPart3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_EnableDayPart4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_EnableDayPart5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_EnableDayPart6,Boolean)
            If (Original_ptrDayPart1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_ptrDayPart1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrDayPart2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_ptrDayPart2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrDayPart3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_ptrDayPart3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrDayPart4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_ptrDayPart4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrDayPart5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_ptrDayPart5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrDayPart6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_ptrDayPart6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
