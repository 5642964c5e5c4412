Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveNStopLimit1Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveNStopLimit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveNStopLimit1Null()
            Me(Me.tableDiveProfile.DiveNStopLimit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveNStopLimit2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveNStopLimit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveNStopLimit2Null()
            Me(Me.tableDiveProfile.DiveNStopLimit2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveNStopLimit3Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveNStopLimit3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveNStopLimit3Null()
            Me(Me.tableDiveProfile.DiveNStopLimit3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveWStopLimit1Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveWStopLimit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveWStopLimit1Null()
            Me(Me.tableDiveProfile.DiveWStopLimit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveWStopLimit2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveWStopLimit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveWStopLimit2Null()
            Me(Me.tableDiveProfile.DiveWStopLimit2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveWStopLimit3Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveWStopLimit3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveWStopLimit3Null()
            Me(Me.tableDiveProfile.DiveWStopLimit3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileNumberInteger001Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveProfileNumberInteger001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileNumberInteger001Null()
            Me(Me.tableDiveProfile.DiveProfileNumberInteger001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileNumberInteger002Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveProfileNumberInteger002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileNumberInteger002Null()
            Me(Me.tableDiveProfile.DiveProfileNumberInteger002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileSafetyStopDepthNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveProfileSafetyStopDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileSafetyStopDepthNull()
            Me(Me.tableDiveProfile.DiveProfileSafetyStopDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileDecoDepth001Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveProfileDecoDepth001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileDecoDepth001Null()
            Me(Me.tableDiveProfile.DiveProfileDecoDepth001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveRNT1Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveRNT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveRNT1Null()
            Me(Me.tableDiveProfile.DiveRNT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveRNT2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveRNT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveRNT2Null()
            Me(Me.tableDiveProfile.DiveRNT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveRNT3Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.DiveRNT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveRNT3Null()
            Me(Me.tableDiveProfile.DiveRNT3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DiveSiteRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveSite As DiveSiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveSite = CType(Me.Table,DiveSiteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDiveSite.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDiveSite.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveID' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveDate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveNumber' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteName' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteDiscription() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteDiscriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteDiscription' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteDiscriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType01' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType02' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType03' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType03Column) = value
            End Set
        End Property
        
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
        Public Property DiveSiteBuddyOrganization() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteBuddyOrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteBuddyOrganization' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteBuddyOrganizationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
