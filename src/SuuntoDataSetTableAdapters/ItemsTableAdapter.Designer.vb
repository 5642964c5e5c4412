Option Strict Off
Option Explicit On

Namespace SuuntoDataSetTableAdapters
    
    Partial Public Class ItemsTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert( _
                    ByVal Type As Global.System.Nullable(Of Integer), _
                    ByVal IconID As Global.System.Nullable(Of Short), _
                    ByVal Parent As Global.System.Nullable(Of Integer), _
                    ByVal UserID As Global.System.Nullable(Of Integer), _
                    ByVal Name As String, _
                    ByVal StartTime As Global.System.Nullable(Of Date), _
                    ByVal EndTime As Global.System.Nullable(Of Date), _
                    ByVal Latitude As Global.System.Nullable(Of Double), _
                    ByVal Longitude As Global.System.Nullable(Of Double), _
                    ByVal AvgSpeed As Global.System.Nullable(Of Double), _
                    ByVal Distance As Global.System.Nullable(Of Double), _
                    ByVal MaxSpeed As Global.System.Nullable(Of Double), _
                    ByVal Altitude As Global.System.Nullable(Of Double), _
                    ByVal Notes As String, _
                    ByVal AllowDelete As Boolean, _
                    ByVal AllowMove As Boolean, _
                    ByVal i_custom1 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom2 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom3 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom4 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom5 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom6 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom7 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom8 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom9 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom10 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom11 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom12 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom13 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom14 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom15 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom16 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom17 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom18 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom19 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom20 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom21 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom22 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom23 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom24 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom25 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom26 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom27 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom28 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom29 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom30 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom31 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom32 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom33 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom34 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom35 As Global.System.Nullable(Of Integer), _
                    ByVal i_custom36 As Global.System.Nullable(Of Integer), _
                    ByVal t_custom1 As String, _
                    ByVal t_custom2 As String, _
                    ByVal t_custom3 As String, _
                    ByVal t_custom4 As String, _
                    ByVal t_custom5 As String, _
                    ByVal t_custom6 As String, _
                    ByVal t_custom7 As String, _
                    ByVal t_custom8 As String, _
                    ByVal t_custom9 As String, _
                    ByVal t_custom10 As String, _
                    ByVal t_custom11 As String, _
                    ByVal t_custom12 As String, _
                    ByVal t_custom13 As String, _
                    ByVal t_custom14 As String, _
                    ByVal t_custom15 As String, _
                    ByVal t_custom16 As String, _
                    ByVal d_custom1 As Global.System.Nullable(Of Double), _
                    ByVal d_custom2 As Global.System.Nullable(Of Double), _
                    ByVal d_custom3 As Global.System.Nullable(Of Double), _
                    ByVal d_custom4 As Global.System.Nullable(Of Double), _
                    ByVal d_custom5 As Global.System.Nullable(Of Double), _
                    ByVal d_custom6 As Global.System.Nullable(Of Double), _
                    ByVal d_custom7 As Global.System.Nullable(Of Double), _
                    ByVal d_custom8 As Global.System.Nullable(Of Double), _
                    ByVal d_custom9 As Global.System.Nullable(Of Double), _
                    ByVal d_custom10 As Global.System.Nullable(Of Double), _
                    ByVal d_custom11 As Global.System.Nullable(Of Double), _
                    ByVal d_custom12 As Global.System.Nullable(Of Double), _
                    ByVal d_custom13 As Global.System.Nullable(Of Double), _
                    ByVal d_custom14 As Global.System.Nullable(Of Double), _
                    ByVal d_custom15 As Global.System.Nullable(Of Double), _
                    ByVal d_custom16 As Global.System.Nullable(Of Double), _
                    ByVal d_custom17 As Global.System.Nullable(Of Double), _
                    ByVal d_custom18 As Global.System.Nullable(Of Double), _
                    ByVal d_custom19 As Global.System.Nullable(Of Double), _
                    ByVal d_custom20 As Global.System.Nullable(Of Double), _
                    ByVal d_custom21 As Global.System.Nullable(Of Double), _
                    ByVal d_custom22 As Global.System.Nullable(Of Double), _
                    ByVal d_custom23 As Global.System.Nullable(Of Double), _
                    ByVal d_custom24 As Global.System.Nullable(Of Double), _
                    ByVal d_custom25 As Global.System.Nullable(Of Double), _
                    ByVal b_custom1 As Boolean, _
                    ByVal b_custom2 As Boolean, _
                    ByVal b_custom3 As Boolean, _
                    ByVal b_custom4 As Boolean, _
                    ByVal b_custom5 As Boolean, _
                    ByVal memo As String) As Integer
            If (Type.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Type.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (IconID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(IconID.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Parent.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Parent.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (UserID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(UserID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Name, String)
            End If
            If (StartTime.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(StartTime.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (EndTime.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(EndTime.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Latitude.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Latitude.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Longitude.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Longitude.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AvgSpeed.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AvgSpeed.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Distance.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Distance.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MaxSpeed.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MaxSpeed.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Altitude.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Altitude.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Notes, String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(AllowDelete, Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(AllowMove, Boolean)
            If (i_custom1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(i_custom1.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (i_custom2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(i_custom2.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (i_custom3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(i_custom3.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (i_custom4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(i_custom4.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (i_custom5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(i_custom5.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (i_custom6.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(i_custom6.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (i_custom7.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(i_custom7.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (i_custom8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(i_custom8.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (i_custom9.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(i_custom9.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (i_custom10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(i_custom10.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (i_custom11.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(i_custom11.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (i_custom12.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(i_custom12.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (i_custom13.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(i_custom13.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (i_custom14.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(i_custom14.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (i_custom15.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(i_custom15.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (i_custom16.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(i_custom16.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (i_custom17.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(i_custom17.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (i_custom18.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(i_custom18.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (i_custom19.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(i_custom19.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (i_custom20.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(i_custom20.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (i_custom21.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(i_custom21.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (i_custom22.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(i_custom22.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (i_custom23.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(i_custom23.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (i_custom24.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(i_custom24.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (i_custom25.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(i_custom25.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (i_custom26.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(i_custom26.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (i_custom27.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(i_custom27.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (i_custom28.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(i_custom28.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (i_custom29.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(i_custom29.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (i_custom30.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(i_custom30.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (i_custom31.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(i_custom31.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (i_custom32.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(i_custom32.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (i_custom33.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(i_custom33.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (i_custom34.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(i_custom34.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (i_custom35.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(i_custom35.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (i_custom36.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(i_custom36.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (t_custom1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(t_custom1, String)
            End If
            If (t_custom2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(t_custom2, String)
            End If
            If (t_custom3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(t_custom3, String)
            End If
            If (t_custom4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(t_custom4, String)
            End If
            If (t_custom5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(t_custom5, String)
            End If
            If (t_custom6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(t_custom6, String)
            End If
            If (t_custom7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(t_custom7, String)
            End If
            If (t_custom8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(t_custom8, String)
            End If
            If (t_custom9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(t_custom9, String)
            End If
            If (t_custom10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(t_custom10, String)
            End If
            If (t_custom11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(t_custom11, String)
            End If
            If (t_custom12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(t_custom12, String)
            End If
            If (t_custom13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(t_custom13, String)
            End If
            If (t_custom14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(t_custom14, String)
            End If
            If (t_custom15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(t_custom15, String)
            End If
            If (t_custom16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(t_custom16, String)
            End If
            If (d_custom1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(d_custom1.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (d_custom2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(d_custom2.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (d_custom3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(d_custom3.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (d_custom4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(d_custom4.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (d_custom5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(d_custom5.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (d_custom6.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(d_custom6.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (d_custom7.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(d_custom7.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (d_custom8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(d_custom8.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (d_custom9.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(d_custom9.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (d_custom10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(d_custom10.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (d_custom11.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(d_custom11.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (d_custom12.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(d_custom12.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (d_custom13.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(d_custom13.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (d_custom14.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(d_custom14.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (d_custom15.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(d_custom15.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (d_custom16.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(d_custom16.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (d_custom17.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(d_custom17.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (d_custom18.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(d_custom18.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (d_custom19.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(d_custom19.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (d_custom20.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(d_custom20.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (d_custom21.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(d_custom21.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (d_custom22.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(d_custom22.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (d_custom23.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(d_custom23.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (d_custom24.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(d_custom24.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (d_custom25.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(d_custom25.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(b_custom1, Boolean)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(b_custom2, Boolean)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(b_custom3, Boolean)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(b_custom4, Boolean)
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(b_custom5, Boolean)
            If (memo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(memo, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class

End Namespace
