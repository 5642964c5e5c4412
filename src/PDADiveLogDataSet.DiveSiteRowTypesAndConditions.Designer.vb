Option Strict Off
Option Explicit On

Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveSiteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType04' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType05() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType05Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType05' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType06() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType06Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType06' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType07() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType07Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType07' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType08() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType08Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType08' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteVisibility01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteVisibility01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteVisibility01' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteVisibility01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteVisibility02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteVisibility02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteVisibility02' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteVisibility02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteVisibility03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteVisibility03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteVisibility03' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteVisibility03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteVisibility04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteVisibility04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteVisibility04' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteVisibility04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteVisibility05() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteVisibility05Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteVisibility05' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteVisibility05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteVisibility06() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteVisibility06Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteVisibility06' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteVisibility06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteVisibility07() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteVisibility07Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteVisibility07' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteVisibility07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteVisibility08() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteVisibility08Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteVisibility08' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteVisibility08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteBuddyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteBuddyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteBuddyName' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteBuddyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteBuddyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteBuddyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteBuddyNumber' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteBuddyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteQualification01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteQualification01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteQualification01' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteQualification01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteQualification02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteQualification02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteQualification02' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteQualification02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteQualification03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteQualification03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteQualification03' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteQualification03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteQualification04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteQualification04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteQualification04' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteQualification04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteAirTemp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteAirTempColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteAirTemp' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteAirTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteSurfaceTemp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteSurfaceTempColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteSurfaceTemp' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteSurfaceTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteBottomTemp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteBottomTempColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteBottomTemp' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteBottomTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteNorthCoordinate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteNorthCoordinateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteNorthCoordinate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteNorthCoordinateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteEastCoordinate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteEastCoordinateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteEastCoordinate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteEastCoordinateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteAltitude() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteAltitudeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteAltitude' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteSataliteView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteSataliteViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteSataliteView' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteSataliteViewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteNumberAndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteNumberAndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteNumberAndDate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteNumberAndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteNotes' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveIDNull() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveIDNull()
            Me(Me.tableDiveSite.DiveIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveDateNull() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveDateNull()
            Me(Me.tableDiveSite.DiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveNumberNull() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveNumberNull()
            Me(Me.tableDiveSite.DiveNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveSiteNameNull() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveSiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveSiteNameNull()
            Me(Me.tableDiveSite.DiveSiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveSiteDiscriptionNull() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveSiteDiscriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveSiteDiscriptionNull()
            Me(Me.tableDiveSite.DiveSiteDiscriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveSiteType01Null() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveSiteType01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveSiteType01Null()
            Me(Me.tableDiveSite.DiveSiteType01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveSiteType02Null() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveSiteType02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveSiteType02Null()
            Me(Me.tableDiveSite.DiveSiteType02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveSiteType03Null() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveSiteType03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveSiteType03Null()
            Me(Me.tableDiveSite.DiveSiteType03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveSiteType04Null() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveSiteType04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveSiteType04Null()
            Me(Me.tableDiveSite.DiveSiteType04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveSiteType05Null() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveSiteType05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveSiteType05Null()
            Me(Me.tableDiveSite.DiveSiteType05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveSiteType06Null() As Boolean
            Return Me.IsNull(Me.tableDiveSite.DiveSiteType06Column)
        End Function
        
    End Class
    
End Class
