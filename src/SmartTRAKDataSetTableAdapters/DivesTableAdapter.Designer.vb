Option Strict Off
Option Explicit On

Namespace SmartTRAKDataSetTableAdapters
    
    Partial Public Class DivesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DiveNumber As Global.System.Nullable(Of Integer), ByVal _Date As Global.System.Nullable(Of Date), ByVal Immersion As Global.System.Nullable(Of Date), ByVal Intvl As Global.System.Nullable(Of Date), ByVal DiveTime As Global.System.Nullable(Of Date), ByVal OutTime As Global.System.Nullable(Of Date), ByVal DesatBefore As Global.System.Nullable(Of Date), ByVal DesatAfter As Global.System.Nullable(Of Date), ByVal NoFlyBefore As Global.System.Nullable(Of Date), ByVal NoFly As Global.System.Nullable(Of Date), ByVal NostopDeco As Global.System.Nullable(Of Integer), ByVal MaxDepth As Global.System.Nullable(Of Double), ByVal Visibility As Global.System.Nullable(Of Double), ByVal Weight As Global.System.Nullable(Of Double), ByVal O2Fraction As Global.System.Nullable(Of Double), ByVal O2Fraction2 As Global.System.Nullable(Of Double), ByVal O2Fraction3 As Global.System.Nullable(Of Double), ByVal PStart As Global.System.Nullable(Of Double), ByVal PEnd As Global.System.Nullable(Of Double), ByVal PStart2 As Global.System.Nullable(Of Double), ByVal PEnd2 As Global.System.Nullable(Of Double), ByVal PStart3 As Global.System.Nullable(Of Double), ByVal PEnd3 As Global.System.Nullable(Of Double), ByVal AirTemperature As Global.System.Nullable(Of Double), ByVal MinWaterTemperature As Global.System.Nullable(Of Double), ByVal MaxWaterTemperature As Global.System.Nullable(Of Double), ByVal SecFact As Global.System.Nullable(Of Short), ByVal Alarms As Global.System.Nullable(Of Integer), ByVal Mode As Global.System.Nullable(Of Integer), ByVal Remarks As String, ByVal DiveComputerNumber As Global.System.Nullable(Of Integer), ByVal DiveComputerType As Global.System.Nullable(Of Integer), ByVal DiveTimeCounter As Global.System.Nullable(Of Integer), ByVal Log() As Byte, ByVal Profile() As Byte, ByVal SiteIdx As Global.System.Nullable(Of Integer), ByVal AltitudeIdx As Global.System.Nullable(Of Integer), ByVal SuitIdx As Global.System.Nullable(Of Integer), ByVal WeatherIdx As Global.System.Nullable(Of Integer), ByVal SurfaceIdx As Global.System.Nullable(Of Integer), ByVal UnderwaterIdx As Global.System.Nullable(Of Integer), ByVal Tank1Idx As Global.System.Nullable(Of Integer), ByVal Tank2Idx As Global.System.Nullable(Of Integer), ByVal Tank3Idx As Global.System.Nullable(Of Integer), ByVal DepthLimit As Global.System.Nullable(Of Double), ByVal TimeLimit As Global.System.Nullable(Of Short), ByVal PPO2Limit As Global.System.Nullable(Of Double), ByVal PPO2Limit2 As Global.System.Nullable(Of Double), ByVal PPO2Limit3 As Global.System.Nullable(Of Double), ByVal TankPressureLimit As Global.System.Nullable(Of Double), ByVal PReserveLimit As Global.System.Nullable(Of Double), ByVal WorkSensitivity As Global.System.Nullable(Of Double), ByVal RepetitiveNo As Global.System.Nullable(Of Short), ByVal BatteryQ As Global.System.Nullable(Of Short), ByVal Current As Global.System.Nullable(Of Double), ByVal Purpose As Global.System.Nullable(Of Short), ByVal Program As Global.System.Nullable(Of Short), ByVal Environment As Global.System.Nullable(Of Short), ByVal Platform As Global.System.Nullable(Of Short), ByVal DivePlan As Global.System.Nullable(Of Short), ByVal DiveTable As Global.System.Nullable(Of Short), ByVal Dress As Global.System.Nullable(Of Short), ByVal Apparatus As Global.System.Nullable(Of Short), ByVal GasSource As Global.System.Nullable(Of Short), ByVal BreathingGas As Global.System.Nullable(Of Short), ByVal Decompression As Global.System.Nullable(Of Short), ByVal RestBeforeDive As Global.System.Nullable(Of Short), ByVal AlcoholBeforeDive As Global.System.Nullable(Of Short), ByVal ExerciseBeforeDive As Global.System.Nullable(Of Short), ByVal ThermalComfort As Global.System.Nullable(Of Short), ByVal Workload As Global.System.Nullable(Of Short), ByVal Problems As Global.System.Nullable(Of Short), ByVal Malfunctions As Global.System.Nullable(Of Short), ByVal Symptoms As Boolean, ByVal ExposureToAltitude As Global.System.Nullable(Of Short), ByVal Medication As String, ByVal TrakID As String) As Integer
            If (DiveNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DiveNumber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Immersion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Immersion.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Intvl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Intvl.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DiveTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DiveTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OutTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(OutTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DesatBefore.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DesatBefore.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DesatAfter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DesatAfter.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (NoFlyBefore.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NoFlyBefore.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (NoFly.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(NoFly.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (NostopDeco.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(NostopDeco.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MaxDepth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MaxDepth.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Visibility.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Visibility.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Weight.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (O2Fraction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(O2Fraction.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (O2Fraction2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(O2Fraction2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (O2Fraction3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(O2Fraction3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (PStart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(PStart.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PEnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PEnd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PStart2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PStart2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PEnd2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PEnd2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (PStart3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PStart3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PEnd3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PEnd3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AirTemperature.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(AirTemperature.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (MinWaterTemperature.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MinWaterTemperature.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (MaxWaterTemperature.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MaxWaterTemperature.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SecFact.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SecFact.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Alarms.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Alarms.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Mode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Mode.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Remarks Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Remarks,String)
            End If
            If (DiveComputerNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DiveComputerNumber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DiveComputerType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DiveComputerType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiveTimeCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DiveTimeCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Log Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Log,Byte())
            End If
            If (Profile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Profile,Byte())
            End If
            If (SiteIdx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SiteIdx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (AltitudeIdx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(AltitudeIdx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SuitIdx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(SuitIdx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (WeatherIdx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(WeatherIdx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (SurfaceIdx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(SurfaceIdx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (UnderwaterIdx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(UnderwaterIdx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Tank1Idx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Tank1Idx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Tank2Idx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Tank2Idx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Tank3Idx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Tank3Idx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DepthLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DepthLimit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TimeLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(TimeLimit.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PPO2Limit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PPO2Limit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PPO2Limit2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PPO2Limit2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PPO2Limit3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PPO2Limit3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (TankPressureLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(TankPressureLimit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PReserveLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PReserveLimit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (WorkSensitivity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(WorkSensitivity.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RepetitiveNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(RepetitiveNo.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (BatteryQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(BatteryQ.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Current.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Current.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Purpose.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Purpose.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Program.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Program.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Environment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Environment.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Platform.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Platform.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DivePlan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DivePlan.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DiveTable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DiveTable.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Dress.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Dress.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Apparatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Apparatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (GasSource.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(GasSource.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (BreathingGas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(BreathingGas.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Decompression.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Decompression.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (RestBeforeDive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(RestBeforeDive.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (AlcoholBeforeDive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(AlcoholBeforeDive.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ExerciseBeforeDive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(ExerciseBeforeDive.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ThermalComfort.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(ThermalComfort.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Workload.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Workload.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Problems.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Problems.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Malfunctions.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Malfunctions.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Symptoms,Boolean)
            If (ExposureToAltitude.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ExposureToAltitude.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Medication Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Medication,String)
            End If
            If (TrakID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(TrakID,String)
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
