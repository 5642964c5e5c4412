Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveKitLabelsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ID As Global.System.Nullable(Of Integer),  _
                    ByVal DiveID As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitHood As String,  _
                    ByVal DiveKitMask As String,  _
                    ByVal DiveKitSnorkel As String,  _
                    ByVal DiveKitSwim As String,  _
                    ByVal DiveKitHalfWet As String,  _
                    ByVal DiveKitFullWet As String,  _
                    ByVal DiveKitSemiDry As String,  _
                    ByVal DiveKitDry As String,  _
                    ByVal DiveKitThermals As String,  _
                    ByVal DiveKitCompass As String,  _
                    ByVal DiveKitGloves As String,  _
                    ByVal DiveKitMittens As String,  _
                    ByVal DiveKitSPG As String,  _
                    ByVal DiveKitComputer As String,  _
                    ByVal DiveKitKnife As String,  _
                    ByVal DiveKitBoots As String,  _
                    ByVal DiveKitFins As String,  _
                    ByVal DiveKitBCD As String,  _
                    ByVal DiveKitTank01 As String,  _
                    ByVal DiveKitTank02 As String,  _
                    ByVal DiveKitPony As String,  _
                    ByVal DiveKitDC01 As String,  _
                    ByVal DiveKitDC02 As String,  _
                    ByVal DiveKitWeights As String,  _
                    ByVal DiveKitWeightBelt As String,  _
                    ByVal DiveKitWeightIntegrated As String,  _
                    ByVal DiveKitWeightValue As String,  _
                    ByVal DiveKitMarkBuoy As String,  _
                    ByVal DiveKitTorch01 As String,  _
                    ByVal DiveKitTorch02 As String,  _
                    ByVal DiveKitReel As String,  _
                    ByVal DiveKitSpearGun As String,  _
                    ByVal DiveKit1stStageRegulator01 As String,  _
                    ByVal DiveKit1stStageRegulator02 As String,  _
                    ByVal DiveKit1stStageRegulator03 As String,  _
                    ByVal DiveKit1stStageRegulator04 As String,  _
                    ByVal DiveKit1stStageRegulator05 As String,  _
                    ByVal DiveKit2ndStageRegulator01 As String,  _
                    ByVal DiveKit2ndStageRegulator02 As String,  _
                    ByVal DiveKit2ndStageRegulator03 As String,  _
                    ByVal DiveKit2ndStageRegulator04 As String,  _
                    ByVal DiveKit2ndStageRegulator05 As String,  _
                    ByVal DiveKitSlate As String,  _
                    ByVal DiveKitCamera As String,  _
                    ByVal DiveKitVideo As String,  _
                    ByVal DiveKitNet As String,  _
                    ByVal DiveKitFlag As String,  _
                    ByVal DiveKitBuddyLine As String,  _
                    ByVal DiveKitScooter As String,  _
                    ByVal DiveKitCPRMask As String,  _
                    ByVal DiveKitStrobe As String,  _
                    ByVal DiveKitDepthGuage As String,  _
                    ByVal DiveKitTankWP01 As String,  _
                    ByVal DiveKitTankWP02 As String,  _
                    ByVal DiveKitPonyWP As String,  _
                    ByVal DiveKitDCWP01 As String,  _
                    ByVal DiveKitDCWP02 As String,  _
                    ByVal DiveKitTankSize01 As String,  _
                    ByVal DiveKitTankSize02 As String,  _
                    ByVal DiveKitPonySize As String,  _
                    ByVal DiveKitDCSize01 As String,  _
                    ByVal DiveKitDCSize02 As String) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DiveID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DiveID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DiveKitHood Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DiveKitHood,String)
            End If
            If (DiveKitMask Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DiveKitMask,String)
            End If
            If (DiveKitSnorkel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DiveKitSnorkel,String)
            End If
            If (DiveKitSwim Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DiveKitSwim,String)
            End If
            If (DiveKitHalfWet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DiveKitHalfWet,String)
            End If
            If (DiveKitFullWet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DiveKitFullWet,String)
            End If
            If (DiveKitSemiDry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DiveKitSemiDry,String)
            End If
            If (DiveKitDry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DiveKitDry,String)
            End If
            If (DiveKitThermals Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DiveKitThermals,String)
            End If
            If (DiveKitCompass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DiveKitCompass,String)
            End If
            If (DiveKitGloves Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DiveKitGloves,String)
            End If
            If (DiveKitMittens Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DiveKitMittens,String)
            End If
            If (DiveKitSPG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DiveKitSPG,String)
            End If
            If (DiveKitComputer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DiveKitComputer,String)
            End If
            If (DiveKitKnife Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DiveKitKnife,String)
            End If
            If (DiveKitBoots Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DiveKitBoots,String)
            End If
            If (DiveKitFins Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DiveKitFins,String)
            End If
            If (DiveKitBCD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DiveKitBCD,String)
            End If
            If (DiveKitTank01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DiveKitTank01,String)
            End If
            If (DiveKitTank02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DiveKitTank02,String)
            End If
            If (DiveKitPony Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DiveKitPony,String)
            End If
            If (DiveKitDC01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DiveKitDC01,String)
            End If
            If (DiveKitDC02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DiveKitDC02,String)
            End If
            If (DiveKitWeights Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DiveKitWeights,String)
            End If
            If (DiveKitWeightBelt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiveKitWeightBelt,String)
            End If
            If (DiveKitWeightIntegrated Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DiveKitWeightIntegrated,String)
            End If
            If (DiveKitWeightValue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DiveKitWeightValue,String)
            End If
            If (DiveKitMarkBuoy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DiveKitMarkBuoy,String)
            End If
            If (DiveKitTorch01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DiveKitTorch01,String)
            End If
            If (DiveKitTorch02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DiveKitTorch02,String)
            End If
            If (DiveKitReel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DiveKitReel,String)
            End If
            If (DiveKitSpearGun Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DiveKitSpearGun,String)
            End If
            If (DiveKit1stStageRegulator01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DiveKit1stStageRegulator01,String)
            End If
            If (DiveKit1stStageRegulator02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DiveKit1stStageRegulator02,String)
            End If
            If (DiveKit1stStageRegulator03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DiveKit1stStageRegulator03,String)
            End If
            If (DiveKit1stStageRegulator04 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DiveKit1stStageRegulator04,String)
            End If
            If (DiveKit1stStageRegulator05 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(DiveKit1stStageRegulator05,String)
            End If
            If (DiveKit2ndStageRegulator01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DiveKit2ndStageRegulator01,String)
            End If
            If (DiveKit2ndStageRegulator02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DiveKit2ndStageRegulator02,String)
            End If
            If (DiveKit2ndStageRegulator03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DiveKit2ndStageRegulator03,String)
            End If
            If (DiveKit2ndStageRegulator04 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DiveKit2ndStageRegulator04,String)
            End If
            If (DiveKit2ndStageRegulator05 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DiveKit2ndStageRegulator05,String)
            End If
            If (DiveKitSlate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DiveKitSlate,String)
            End If
            If (DiveKitCamera Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DiveKitCamera,String)
            End If
            If (DiveKitVideo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DiveKitVideo,String)
            End If
            If (DiveKitNet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DiveKitNet,String)
            End If
            If (DiveKitFlag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DiveKitFlag,String)
            End If
            If (DiveKitBuddyLine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DiveKitBuddyLine,String)
            End If
            If (DiveKitScooter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DiveKitScooter,String)
            End If
            If (DiveKitCPRMask Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DiveKitCPRMask,String)
            End If
            If (DiveKitStrobe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DiveKitStrobe,String)
            End If
            If (DiveKitDepthGuage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DiveKitDepthGuage,String)
            End If
            If (DiveKitTankWP01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DiveKitTankWP01,String)
            End If
            If (DiveKitTankWP02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DiveKitTankWP02,String)
            End If
            If (DiveKitPonyWP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DiveKitPonyWP,String)
            End If
            If (DiveKitDCWP01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DiveKitDCWP01,String)
            End If
            If (DiveKitDCWP02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(DiveKitDCWP02,String)
            End If
            If (DiveKitTankSize01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DiveKitTankSize01,String)
            End If
            If (DiveKitTankSize02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DiveKitTankSize02,String)
            End If
            If (DiveKitPonySize Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(DiveKitPonySize,String)
            End If
            If (DiveKitDCSize01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DiveKitDCSize01,String)
            End If
            If (DiveKitDCSize02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(DiveKitDCSize02,String)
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
