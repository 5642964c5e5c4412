Option Strict Off
Option Explicit On

Namespace SmartTRAKDataSetTableAdapters
    
    Partial Public Class DivesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal DiveNumber As Global.System.Nullable(Of Integer),  _
                    ByVal _Date As Global.System.Nullable(Of Date),  _
                    ByVal Immersion As Global.System.Nullable(Of Date),  _
                    ByVal Intvl As Global.System.Nullable(Of Date),  _
                    ByVal DiveTime As Global.System.Nullable(Of Date),  _
                    ByVal OutTime As Global.System.Nullable(Of Date),  _
                    ByVal DesatBefore As Global.System.Nullable(Of Date),  _
                    ByVal DesatAfter As Global.System.Nullable(Of Date),  _
                    ByVal NoFlyBefore As Global.System.Nullable(Of Date),  _
                    ByVal NoFly As Global.System.Nullable(Of Date),  _
                    ByVal NostopDeco As Global.System.Nullable(Of Integer),  _
                    ByVal MaxDepth As Global.System.Nullable(Of Double),  _
                    ByVal Visibility As Global.System.Nullable(Of Double),  _
                    ByVal Weight As Global.System.Nullable(Of Double),  _
                    ByVal O2Fraction As Global.System.Nullable(Of Double),  _
                    ByVal O2Fraction2 As Global.System.Nullable(Of Double),  _
                    ByVal O2Fraction3 As Global.System.Nullable(Of Double),  _
                    ByVal PStart As Global.System.Nullable(Of Double),  _
                    ByVal PEnd As Global.System.Nullable(Of Double),  _
                    ByVal PStart2 As Global.System.Nullable(Of Double),  _
                    ByVal PEnd2 As Global.System.Nullable(Of Double),  _
                    ByVal PStart3 As Global.System.Nullable(Of Double),  _
                    ByVal PEnd3 As Global.System.Nullable(Of Double),  _
                    ByVal AirTemperature As Global.System.Nullable(Of Double),  _
                    ByVal MinWaterTemperature As Global.System.Nullable(Of Double),  _
                    ByVal MaxWaterTemperature As Global.System.Nullable(Of Double),  _
                    ByVal SecFact As Global.System.Nullable(Of Short),  _
                    ByVal Alarms As Global.System.Nullable(Of Integer),  _
                    ByVal Mode As Global.System.Nullable(Of Integer),  _
                    ByVal Remarks As String,  _
                    ByVal DiveComputerNumber As Global.System.Nullable(Of Integer),  _
                    ByVal DiveComputerType As Global.System.Nullable(Of Integer),  _
                    ByVal DiveTimeCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Log() As Byte,  _
                    ByVal Profile() As Byte,  _
                    ByVal SiteIdx As Global.System.Nullable(Of Integer),  _
                    ByVal AltitudeIdx As Global.System.Nullable(Of Integer),  _
                    ByVal SuitIdx As Global.System.Nullable(Of Integer),  _
                    ByVal WeatherIdx As Global.System.Nullable(Of Integer),  _
                    ByVal SurfaceIdx As Global.System.Nullable(Of Integer),  _
                    ByVal UnderwaterIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Tank1Idx As Global.System.Nullable(Of Integer),  _
                    ByVal Tank2Idx As Global.System.Nullable(Of Integer),  _
                    ByVal Tank3Idx As Global.System.Nullable(Of Integer),  _
                    ByVal DepthLimit As Global.System.Nullable(Of Double),  _
                    ByVal TimeLimit As Global.System.Nullable(Of Short),  _
                    ByVal PPO2Limit As Global.System.Nullable(Of Double),  _
                    ByVal PPO2Limit2 As Global.System.Nullable(Of Double),  _
                    ByVal PPO2Limit3 As Global.System.Nullable(Of Double),  _
                    ByVal TankPressureLimit As Global.System.Nullable(Of Double),  _
                    ByVal PReserveLimit As Global.System.Nullable(Of Double),  _
                    ByVal WorkSensitivity As Global.System.Nullable(Of Double),  _
                    ByVal RepetitiveNo As Global.System.Nullable(Of Short),  _
                    ByVal BatteryQ As Global.System.Nullable(Of Short),  _
                    ByVal Current As Global.System.Nullable(Of Double),  _
                    ByVal Purpose As Global.System.Nullable(Of Short),  _
                    ByVal Program As Global.System.Nullable(Of Short),  _
                    ByVal Environment As Global.System.Nullable(Of Short),  _
                    ByVal Platform As Global.System.Nullable(Of Short),  _
                    ByVal DivePlan As Global.System.Nullable(Of Short),  _
                    ByVal DiveTable As Global.System.Nullable(Of Short),  _
                    ByVal Dress As Global.System.Nullable(Of Short),  _
                    ByVal Apparatus As Global.System.Nullable(Of Short),  _
                    ByVal GasSource As Global.System.Nullable(Of Short),  _
                    ByVal BreathingGas As Global.System.Nullable(Of Short),  _
                    ByVal Decompression As Global.System.Nullable(Of Short),  _
                    ByVal RestBeforeDive As Global.System.Nullable(Of Short),  _
                    ByVal AlcoholBeforeDive As Global.System.Nullable(Of Short),  _
                    ByVal ExerciseBeforeDive As Global.System.Nullable(Of Short),  _
                    ByVal ThermalComfort As Global.System.Nullable(Of Short),  _
                    ByVal Workload As Global.System.Nullable(Of Short),  _
                    ByVal Problems As Global.System.Nullable(Of Short),  _
                    ByVal Malfunctions As Global.System.Nullable(Of Short),  _
                    ByVal Symptoms As Boolean,  _
                    ByVal ExposureToAltitude As Global.System.Nullable(Of Short),  _
                    ByVal Medication As String,  _
                    ByVal TrakID As String,  _
                    ByVal Original_Idx As Integer,  _
                    ByVal Original_DiveNumber As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_Immersion As Global.System.Nullable(Of Date),  _
                    ByVal Original_Intvl As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_OutTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesatBefore As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesatAfter As Global.System.Nullable(Of Date),  _
                    ByVal Original_NoFlyBefore As Global.System.Nullable(Of Date),  _
                    ByVal Original_NoFly As Global.System.Nullable(Of Date),  _
                    ByVal Original_NostopDeco As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MaxDepth As Global.System.Nullable(Of Double),  _
                    ByVal Original_Visibility As Global.System.Nullable(Of Double),  _
                    ByVal Original_Weight As Global.System.Nullable(Of Double),  _
                    ByVal Original_O2Fraction As Global.System.Nullable(Of Double),  _
                    ByVal Original_O2Fraction2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_O2Fraction3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PStart As Global.System.Nullable(Of Double),  _
                    ByVal Original_PEnd As Global.System.Nullable(Of Double),  _
                    ByVal Original_PStart2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PEnd2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PStart3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PEnd3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirTemperature As Global.System.Nullable(Of Double),  _
                    ByVal Original_MinWaterTemperature As Global.System.Nullable(Of Double),  _
                    ByVal Original_MaxWaterTemperature As Global.System.Nullable(Of Double),  _
                    ByVal Original_SecFact As Global.System.Nullable(Of Short),  _
                    ByVal Original_Alarms As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Mode As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveComputerNumber As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveComputerType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveTimeCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SiteIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AltitudeIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SuitIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeatherIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SurfaceIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UnderwaterIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Tank1Idx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Tank2Idx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Tank3Idx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DepthLimit As Global.System.Nullable(Of Double),  _
                    ByVal Original_TimeLimit As Global.System.Nullable(Of Short),  _
                    ByVal Original_PPO2Limit As Global.System.Nullable(Of Double),  _
                    ByVal Original_PPO2Limit2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PPO2Limit3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_TankPressureLimit As Global.System.Nullable(Of Double),  _
                    ByVal Original_PReserveLimit As Global.System.Nullable(Of Double),  _
                    ByVal Original_WorkSensitivity As Global.System.Nullable(Of Double),  _
                    ByVal Original_RepetitiveNo As Global.System.Nullable(Of Short),  _
                    ByVal Original_BatteryQ As Global.System.Nullable(Of Short),  _
                    ByVal Original_Current As Global.System.Nullable(Of Double),  _
                    ByVal Original_Purpose As Global.System.Nullable(Of Short),  _
                    ByVal Original_Program As Global.System.Nullable(Of Short),  _
                    ByVal Original_Environment As Global.System.Nullable(Of Short),  _
                    ByVal Original_Platform As Global.System.Nullable(Of Short),  _
                    ByVal Original_DivePlan As Global.System.Nullable(Of Short),  _
                    ByVal Original_DiveTable As Global.System.Nullable(Of Short),  _
                    ByVal Original_Dress As Global.System.Nullable(Of Short),  _
                    ByVal Original_Apparatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_GasSource As Global.System.Nullable(Of Short),  _
                    ByVal Original_BreathingGas As Global.System.Nullable(Of Short),  _
                    ByVal Original_Decompression As Global.System.Nullable(Of Short),  _
                    ByVal Original_RestBeforeDive As Global.System.Nullable(Of Short),  _
                    ByVal Original_AlcoholBeforeDive As Global.System.Nullable(Of Short),  _
                    ByVal Original_ExerciseBeforeDive As Global.System.Nullable(Of Short),  _
                    ByVal Original_ThermalComfort As Global.System.Nullable(Of Short),  _
                    ByVal Original_Workload As Global.System.Nullable(Of Short),  _
                    ByVal Original_Problems As Global.System.Nullable(Of Short),  _
                    ByVal Original_Malfunctions As Global.System.Nullable(Of Short),  _
                    ByVal Original_Symptoms As Boolean,  _
                    ByVal Original_ExposureToAltitude As Global.System.Nullable(Of Short),  _
                    ByVal Original_Medication As String,  _
                    ByVal Original_TrakID As String) As Integer
            If (DiveNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DiveNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Immersion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Immersion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Intvl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Intvl.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DiveTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DiveTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OutTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(OutTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DesatBefore.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DesatBefore.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DesatAfter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DesatAfter.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (NoFlyBefore.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NoFlyBefore.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (NoFly.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(NoFly.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (NostopDeco.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(NostopDeco.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MaxDepth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MaxDepth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Visibility.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Visibility.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Weight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (O2Fraction.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(O2Fraction.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (O2Fraction2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(O2Fraction2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (O2Fraction3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(O2Fraction3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (PStart.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PStart.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PEnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PEnd.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PStart2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PStart2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PEnd2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PEnd2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (PStart3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PStart3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PEnd3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PEnd3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AirTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(AirTemperature.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (MinWaterTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(MinWaterTemperature.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (MaxWaterTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(MaxWaterTemperature.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SecFact.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SecFact.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Alarms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Alarms.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Mode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Mode.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Remarks Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Remarks,String)
            End If
            If (DiveComputerNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DiveComputerNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DiveComputerType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DiveComputerType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiveTimeCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DiveTimeCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Log Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Log,Byte())
            End If
            If (Profile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Profile,Byte())
            End If
            If (SiteIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(SiteIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (AltitudeIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(AltitudeIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SuitIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(SuitIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (WeatherIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(WeatherIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (SurfaceIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(SurfaceIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (UnderwaterIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(UnderwaterIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Tank1Idx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Tank1Idx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Tank2Idx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Tank2Idx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Tank3Idx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Tank3Idx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DepthLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DepthLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TimeLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TimeLimit.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PPO2Limit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(PPO2Limit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PPO2Limit2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PPO2Limit2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PPO2Limit3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PPO2Limit3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (TankPressureLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(TankPressureLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PReserveLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(PReserveLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (WorkSensitivity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(WorkSensitivity.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RepetitiveNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(RepetitiveNo.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (BatteryQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(BatteryQ.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Current.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Current.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Purpose.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Purpose.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Program.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Program.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Environment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Environment.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Platform.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Platform.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DivePlan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(DivePlan.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DiveTable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DiveTable.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Dress.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Dress.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Apparatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Apparatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (GasSource.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(GasSource.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (BreathingGas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(BreathingGas.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Decompression.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Decompression.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (RestBeforeDive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(RestBeforeDive.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (AlcoholBeforeDive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(AlcoholBeforeDive.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ExerciseBeforeDive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(ExerciseBeforeDive.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ThermalComfort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(ThermalComfort.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Workload.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Workload.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Problems.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Problems.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Malfunctions.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Malfunctions.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Symptoms,Boolean)
            If (ExposureToAltitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(ExposureToAltitude.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Medication Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Medication,String)
            End If
            If (TrakID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(TrakID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Idx,Integer)
            If (Original_DiveNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_DiveNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_Immersion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Immersion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_Intvl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Intvl.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_DiveTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_OutTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_OutTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_DesatBefore.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_DesatBefore.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_DesatAfter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_DesatAfter.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_NoFlyBefore.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_NoFlyBefore.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_NoFly.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_NoFly.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_NostopDeco.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_NostopDeco.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxDepth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_MaxDepth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_Visibility.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Visibility.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_Weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Weight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_O2Fraction.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_O2Fraction.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_O2Fraction2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_O2Fraction2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_O2Fraction3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_O2Fraction3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_PStart.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_PStart.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_PEnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_PEnd.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_PStart2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_PStart2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_PEnd2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_PEnd2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_PStart3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_PStart3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_PEnd3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_PEnd3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_AirTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_AirTemperature.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_MinWaterTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_MinWaterTemperature.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxWaterTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_MaxWaterTemperature.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_SecFact.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_SecFact.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_Alarms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Alarms.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_Mode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Mode.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveComputerNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_DiveComputerNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveComputerType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_DiveComputerType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveTimeCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_DiveTimeCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_SiteIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_AltitudeIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_AltitudeIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_SuitIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_SuitIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_WeatherIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_WeatherIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_SurfaceIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_SurfaceIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_UnderwaterIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_UnderwaterIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_Tank1Idx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Tank1Idx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_Tank2Idx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Tank2Idx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_Tank3Idx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Tank3Idx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_DepthLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_DepthLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_TimeLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_TimeLimit.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_PPO2Limit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_PPO2Limit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_PPO2Limit2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_PPO2Limit2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_PPO2Limit3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_PPO2Limit3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_TankPressureLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_TankPressureLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_PReserveLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_PReserveLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_WorkSensitivity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_WorkSensitivity.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_RepetitiveNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_RepetitiveNo.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_BatteryQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_BatteryQ.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_Current.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Current.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_Purpose.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_Purpose.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_Program.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_Program.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_Environment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Environment.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_Platform.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Platform.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_DivePlan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_DivePlan.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveTable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_DiveTable.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_Dress.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Dress.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_Apparatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Apparatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_GasSource.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_GasSource.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_BreathingGas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_BreathingGas.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_Decompression.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Decompression.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_RestBeforeDive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_RestBeforeDive.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_AlcoholBeforeDive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_AlcoholBeforeDive.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_ExerciseBeforeDive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_ExerciseBeforeDive.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_ThermalComfort.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_ThermalComfort.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_Workload.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Workload.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_Problems.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Problems.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_Malfunctions.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Malfunctions.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Symptoms,Boolean)
            If (Original_ExposureToAltitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_ExposureToAltitude.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_Medication Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Medication,String)
            End If
            If (Original_TrakID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_TrakID,String)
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
