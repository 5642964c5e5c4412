Namespace IRISDataSetTableAdapters
    
    Partial Public Class DIVETableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal FILE_ID As Global.System.Nullable(Of Integer), ByVal SAMPLE As String, ByVal DIVER As String, ByVal DATETIME As Date, ByVal LOCATION As String, ByVal POINT As String, ByVal INSTRUCTOR As String, ByVal DIVEMASTER As String, ByVal _FRIEND As String, ByVal ACTIVITY As Short, ByVal WEATHER As Short, ByVal WETSUIT As Short, ByVal WEIGHT As String, ByVal AIR_TEMPERATURE As String, ByVal DIVE_TIME As Global.System.Nullable(Of Short), ByVal MAX_DEPTH As Global.System.Nullable(Of Single), ByVal MIN_TEMP As Global.System.Nullable(Of Short), ByVal WATER_MODE As Global.System.Nullable(Of Short), ByVal ASCENT_MODE As Global.System.Nullable(Of Short), ByVal BUZZER_FLAG As Global.System.Nullable(Of Short), ByVal STOP_MODE As Global.System.Nullable(Of Short), ByVal ALTITUDE_FLAG As Global.System.Nullable(Of Short), ByVal DIVE_MODE As Global.System.Nullable(Of Short), ByVal VRIS_FLAG As Global.System.Nullable(Of Short), ByVal DECO_FLAG As Global.System.Nullable(Of Short), ByVal VIOLATION_STOP_FLAG As Global.System.Nullable(Of Short), ByVal ASCENT_FLAG As Global.System.Nullable(Of Short), ByVal DECO_STOP_FLAG As Global.System.Nullable(Of Short), ByVal MIX_NITROX As Global.System.Nullable(Of Short), ByVal PPO2 As Global.System.Nullable(Of Single), ByVal START_CNS As Global.System.Nullable(Of Short), ByVal MAX_CNS As Global.System.Nullable(Of Short), ByVal TISSUE_1 As Global.System.Nullable(Of Short), ByVal TISSUE_2 As Global.System.Nullable(Of Short), ByVal TISSUE_3 As Global.System.Nullable(Of Short), ByVal TISSUE_4 As Global.System.Nullable(Of Short), ByVal TISSUE_5 As Global.System.Nullable(Of Short), ByVal TISSUE_6 As Global.System.Nullable(Of Short), ByVal TISSUE_7 As Global.System.Nullable(Of Short), ByVal TISSUE_8 As Global.System.Nullable(Of Short), ByVal TISSUE_9 As Global.System.Nullable(Of Short), ByVal TISSUE_10 As Global.System.Nullable(Of Short), ByVal TISSUE_11 As Global.System.Nullable(Of Short), ByVal PICTURE() As Byte, ByVal MEMO As String, ByVal AUTOZERO As Global.System.Nullable(Of Short), ByVal AIRTIME_FLAG As Global.System.Nullable(Of Short), ByVal VOLUME_MEASURE As Global.System.Nullable(Of Short), ByVal RESERVE100_FLAG As Global.System.Nullable(Of Short), ByVal DEPTH_M_PREC As Global.System.Nullable(Of Short), ByVal DEPTH_M As Global.System.Nullable(Of Short), ByVal DIVE_DAYS As Global.System.Nullable(Of Short), ByVal TSR As Global.System.Nullable(Of Short), ByVal TANK_VOLUME As Global.System.Nullable(Of Short), ByVal TANK_PRESSURE As Global.System.Nullable(Of Short), ByVal TANK_USE As Global.System.Nullable(Of Short), ByVal START_TANK_PRESSURE As Global.System.Nullable(Of Short), ByVal STOP_TANK_PRESSURE As Global.System.Nullable(Of Short), ByVal RESERVE50 As Global.System.Nullable(Of Short), ByVal RESERVE100 As Global.System.Nullable(Of Short), ByVal DEEP_STOP_1 As Global.System.Nullable(Of Short), ByVal DEEP_STOP_2 As Global.System.Nullable(Of Short), ByVal IS_SIMUL As Boolean) As Integer
            If (FILE_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(FILE_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SAMPLE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SAMPLE,String)
            End If
            If (DIVER Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DIVER,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(DATETIME,Date)
            If (LOCATION Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LOCATION,String)
            End If
            If (POINT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(POINT,String)
            End If
            If (INSTRUCTOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(INSTRUCTOR,String)
            End If
            If (DIVEMASTER Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DIVEMASTER,String)
            End If
            If (_FRIEND Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(_FRIEND,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ACTIVITY,Short)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(WEATHER,Short)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(WETSUIT,Short)
            If (WEIGHT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(WEIGHT,String)
            End If
            If (AIR_TEMPERATURE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(AIR_TEMPERATURE,String)
            End If
            If (DIVE_TIME.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DIVE_TIME.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MAX_DEPTH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MAX_DEPTH.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MIN_TEMP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MIN_TEMP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (WATER_MODE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(WATER_MODE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ASCENT_MODE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ASCENT_MODE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (BUZZER_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(BUZZER_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (STOP_MODE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(STOP_MODE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ALTITUDE_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ALTITUDE_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DIVE_MODE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DIVE_MODE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (VRIS_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(VRIS_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DECO_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DECO_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (VIOLATION_STOP_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(VIOLATION_STOP_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ASCENT_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ASCENT_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DECO_STOP_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DECO_STOP_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (MIX_NITROX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MIX_NITROX.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PPO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PPO2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (START_CNS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(START_CNS.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (MAX_CNS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MAX_CNS.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TISSUE_1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(TISSUE_2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(TISSUE_3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TISSUE_4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(TISSUE_5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(TISSUE_6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(TISSUE_7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(TISSUE_8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(TISSUE_9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(TISSUE_10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (TISSUE_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(TISSUE_11.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (PICTURE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(PICTURE,Byte())
            End If
            If (MEMO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(MEMO,String)
            End If
            If (AUTOZERO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(AUTOZERO.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (AIRTIME_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(AIRTIME_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (VOLUME_MEASURE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(VOLUME_MEASURE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (RESERVE100_FLAG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(RESERVE100_FLAG.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DEPTH_M_PREC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DEPTH_M_PREC.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DEPTH_M.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DEPTH_M.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DIVE_DAYS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DIVE_DAYS.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TSR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(TSR.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TANK_VOLUME.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(TANK_VOLUME.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (TANK_PRESSURE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TANK_PRESSURE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TANK_USE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(TANK_USE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (START_TANK_PRESSURE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(START_TANK_PRESSURE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (STOP_TANK_PRESSURE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(STOP_TANK_PRESSURE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (RESERVE50.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(RESERVE50.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (RESERVE100.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(RESERVE100.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DEEP_STOP_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DEEP_STOP_1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DEEP_STOP_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(DEEP_STOP_2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(IS_SIMUL,Boolean)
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
