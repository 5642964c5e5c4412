Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveKitTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID As Global.System.Nullable(Of Integer), ByVal DiveID As Global.System.Nullable(Of Integer), ByVal DiveKitHood As Boolean, ByVal DiveKitMask As Boolean, ByVal DiveKitSnorkel As Boolean, ByVal DiveKitSwim As Boolean, ByVal DiveKitHalfWet As Boolean, ByVal DiveKitFullWet As Boolean, ByVal DiveKitSemiDry As Boolean, ByVal DiveKitDry As Boolean, ByVal DiveKitThermals As Boolean, ByVal DiveKitGloves As Boolean, ByVal DiveKitMittens As Boolean, ByVal DiveKitSPG As Boolean, ByVal DiveKitComputer As Boolean, ByVal DiveKitKnife As Boolean, ByVal DiveKitBoots As Boolean, ByVal DiveKitFins As Boolean, ByVal DiveKitBCD As Boolean, ByVal DiveKitTank01 As Boolean, ByVal DiveKitTank02 As Boolean, ByVal DiveKitPony As Boolean, ByVal DiveKitDC01 As Boolean, ByVal DiveKitDC02 As Boolean, ByVal DiveKitWeights As Boolean, ByVal DiveKitWeightBelt As Boolean, ByVal DiveKitWeightIntergrated As Boolean, ByVal DiveKitMarkerBuoy As Boolean, ByVal DiveKitTorch01 As Boolean, ByVal DiveKitTorch02 As Boolean, ByVal DiveKitReel As Boolean, ByVal DiveKitSpearGun As Boolean, ByVal DiveKit1stStageRegulator01 As Boolean, ByVal DiveKit1stStageRegulator02 As Boolean, ByVal DiveKit1stStageRegulator03 As Boolean, ByVal DiveKit1stStageRegulator04 As Boolean, ByVal DiveKit1stStageRegulator05 As Boolean, ByVal DiveKit2ndStageRegulator01 As Boolean, ByVal DiveKit2ndStageRegulator02 As Boolean, ByVal DiveKit2ndStageRegulator03 As Boolean, ByVal DiveKit2ndStageRegulator04 As Boolean, ByVal DiveKit2ndStageRegulator05 As Boolean, ByVal DiveKitSlate As Boolean, ByVal DiveKitCamera As Boolean, ByVal DiveKitVideo As Boolean, ByVal DiveKitNet As Boolean, ByVal DiveKitFlag As Boolean, ByVal DiveKitBuddyLine As Boolean, ByVal DiveKitScooter As Boolean, ByVal DiveKitCPRMask As Boolean, ByVal DiveKitStrobe As Boolean, ByVal DiveKitDepthGuage As Boolean, ByVal DiveKitCompass As Boolean, ByVal DiveKitWeightValue As Global.System.Nullable(Of Single), ByVal DiveKitDCSize01 As Global.System.Nullable(Of Single), ByVal DiveKitDCSize02 As Global.System.Nullable(Of Single), ByVal DiveKitDCWP01 As Global.System.Nullable(Of Single), ByVal DiveKitDCWP02 As Global.System.Nullable(Of Single), ByVal DiveKitPonySize As Global.System.Nullable(Of Single), ByVal DiveKitPonyWp As Global.System.Nullable(Of Single), ByVal DiveKitTankSize01 As Global.System.Nullable(Of Single), ByVal DiveKitTankSize02 As Global.System.Nullable(Of Single), ByVal DiveKitTankWP01 As Global.System.Nullable(Of Single), ByVal DiveKitTankWP02 As Global.System.Nullable(Of Single), ByVal Original_ID As Global.System.Nullable(Of Integer), ByVal Original_DiveID As Global.System.Nullable(Of Integer), ByVal Original_DiveKitHood As Boolean, ByVal Original_DiveKitMask As Boolean, ByVal Original_DiveKitSnorkel As Boolean, ByVal Original_DiveKitSwim As Boolean, ByVal Original_DiveKitHalfWet As Boolean, ByVal Original_DiveKitFullWet As Boolean, ByVal Original_DiveKitSemiDry As Boolean, ByVal Original_DiveKitDry As Boolean, ByVal Original_DiveKitThermals As Boolean, ByVal Original_DiveKitGloves As Boolean, ByVal Original_DiveKitMittens As Boolean, ByVal Original_DiveKitSPG As Boolean, ByVal Original_DiveKitComputer As Boolean, ByVal Original_DiveKitKnife As Boolean, ByVal Original_DiveKitBoots As Boolean, ByVal Original_DiveKitFins As Boolean, ByVal Original_DiveKitBCD As Boolean, ByVal Original_DiveKitTank01 As Boolean, ByVal Original_DiveKitTank02 As Boolean, ByVal Original_DiveKitPony As Boolean, ByVal Original_DiveKitDC01 As Boolean, ByVal Original_DiveKitDC02 As Boolean, ByVal Original_DiveKitWeights As Boolean, ByVal Original_DiveKitWeightBelt As Boolean, ByVal Original_DiveKitWeightIntergrated As Boolean, ByVal Original_DiveKitMarkerBuoy As Boolean, ByVal Original_DiveKitTorch01 As Boolean, ByVal Original_DiveKitTorch02 As Boolean, ByVal Original_DiveKitReel As Boolean, ByVal Original_DiveKitSpearGun As Boolean, ByVal Original_DiveKit1stStageRegulator01 As Boolean, ByVal Original_DiveKit1stStageRegulator02 As Boolean, ByVal Original_DiveKit1stStageRegulator03 As Boolean, ByVal Original_DiveKit1stStageRegulator04 As Boolean, ByVal Original_DiveKit1stStageRegulator05 As Boolean, ByVal Original_DiveKit2ndStageRegulator01 As Boolean, ByVal Original_DiveKit2ndStageRegulator02 As Boolean, ByVal Original_DiveKit2ndStageRegulator03 As Boolean, ByVal Original_DiveKit2ndStageRegulator04 As Boolean, ByVal Original_DiveKit2ndStageRegulator05 As Boolean, ByVal Original_DiveKitSlate As Boolean, ByVal Original_DiveKitCamera As Boolean, ByVal Original_DiveKitVideo As Boolean, ByVal Original_DiveKitNet As Boolean, ByVal Original_DiveKitFlag As Boolean, ByVal Original_DiveKitBuddyLine As Boolean, ByVal Original_DiveKitScooter As Boolean, ByVal Original_DiveKitCPRMask As Boolean, ByVal Original_DiveKitStrobe As Boolean, ByVal Original_DiveKitDepthGuage As Boolean, ByVal Original_DiveKitCompass As Boolean, ByVal Original_DiveKitWeightValue As Global.System.Nullable(Of Single), ByVal Original_DiveKitDCSize01 As Global.System.Nullable(Of Single), ByVal Original_DiveKitDCSize02 As Global.System.Nullable(Of Single), ByVal Original_DiveKitDCWP01 As Global.System.Nullable(Of Single), ByVal Original_DiveKitDCWP02 As Global.System.Nullable(Of Single), ByVal Original_DiveKitPonySize As Global.System.Nullable(Of Single), ByVal Original_DiveKitPonyWp As Global.System.Nullable(Of Single), ByVal Original_DiveKitTankSize01 As Global.System.Nullable(Of Single), ByVal Original_DiveKitTankSize02 As Global.System.Nullable(Of Single), ByVal Original_DiveKitTankWP01 As Global.System.Nullable(Of Single), ByVal Original_DiveKitTankWP02 As Global.System.Nullable(Of Single)) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DiveID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DiveID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DiveKitHood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DiveKitMask,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DiveKitSnorkel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DiveKitSwim,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DiveKitHalfWet,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DiveKitFullWet,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DiveKitSemiDry,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DiveKitDry,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DiveKitThermals,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DiveKitGloves,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DiveKitMittens,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DiveKitSPG,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DiveKitComputer,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DiveKitKnife,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DiveKitBoots,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DiveKitFins,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DiveKitBCD,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DiveKitTank01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DiveKitTank02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DiveKitPony,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DiveKitDC01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DiveKitDC02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DiveKitWeights,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DiveKitWeightBelt,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DiveKitWeightIntergrated,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DiveKitMarkerBuoy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DiveKitTorch01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DiveKitTorch02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DiveKitReel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DiveKitSpearGun,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DiveKit1stStageRegulator01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DiveKit1stStageRegulator02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DiveKit1stStageRegulator03,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DiveKit1stStageRegulator04,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DiveKit1stStageRegulator05,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DiveKit2ndStageRegulator01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(DiveKit2ndStageRegulator02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DiveKit2ndStageRegulator03,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DiveKit2ndStageRegulator04,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DiveKit2ndStageRegulator05,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DiveKitSlate,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(DiveKitCamera,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DiveKitVideo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(DiveKitNet,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DiveKitFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DiveKitBuddyLine,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DiveKitScooter,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(DiveKitCPRMask,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(DiveKitStrobe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DiveKitDepthGuage,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DiveKitCompass,Boolean)
            If (DiveKitWeightValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(DiveKitWeightValue.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCSize01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DiveKitDCSize01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCSize02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DiveKitDCSize02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCWP01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(DiveKitDCWP01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCWP02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(DiveKitDCWP02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPonySize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(DiveKitPonySize.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPonyWp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(DiveKitPonyWp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankSize01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DiveKitTankSize01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankSize02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(DiveKitTankSize02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankWP01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(DiveKitTankWP01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankWP02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(DiveKitTankWP02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_DiveID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_DiveKitHood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_DiveKitMask,Boolean)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_DiveKitSnorkel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_DiveKitSwim,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_DiveKitHalfWet,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_DiveKitFullWet,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_DiveKitSemiDry,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_DiveKitDry,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_DiveKitThermals,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_DiveKitGloves,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_DiveKitMittens,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_DiveKitSPG,Boolean)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_DiveKitComputer,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_DiveKitKnife,Boolean)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_DiveKitBoots,Boolean)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DiveKitFins,Boolean)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DiveKitBCD,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DiveKitTank01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DiveKitTank02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_DiveKitPony,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DiveKitDC01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DiveKitDC02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_DiveKitWeights,Boolean)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_DiveKitWeightBelt,Boolean)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DiveKitWeightIntergrated,Boolean)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DiveKitMarkerBuoy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_DiveKitTorch01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_DiveKitTorch02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_DiveKitReel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_DiveKitSpearGun,Boolean)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_DiveKit1stStageRegulator01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_DiveKit1stStageRegulator02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_DiveKit1stStageRegulator03,Boolean)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_DiveKit1stStageRegulator04,Boolean)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_DiveKit1stStageRegulator05,Boolean)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_DiveKit2ndStageRegulator01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_DiveKit2ndStageRegulator02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_DiveKit2ndStageRegulator03,Boolean)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_DiveKit2ndStageRegulator04,Boolean)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_DiveKit2ndStageRegulator05,Boolean)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_DiveKitSlate,Boolean)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_DiveKitCamera,Boolean)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_DiveKitVideo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_DiveKitNet,Boolean)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_DiveKitFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_DiveKitBuddyLine,Boolean)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_DiveKitScooter,Boolean)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_DiveKitCPRMask,Boolean)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_DiveKitStrobe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_DiveKitDepthGuage,Boolean)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_DiveKitCompass,Boolean)
            If (Original_DiveKitWeightValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_DiveKitWeightValue.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDCSize01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_DiveKitDCSize01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDCSize02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_DiveKitDCSize02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDCWP01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_DiveKitDCWP01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDCWP02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_DiveKitDCWP02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitPonySize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_DiveKitPonySize.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitPonyWp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_DiveKitPonyWp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTankSize01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_DiveKitTankSize01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTankSize02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_DiveKitTankSize02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTankWP01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_DiveKitTankWP01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTankWP02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_DiveKitTankWP02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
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
