Option Strict Off
Option Explicit On

Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingDate_RecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingDate_Rec As TrainingDate_RecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec004Null()
            Me(Me.tableTrainingDate_Rec.Rec004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec005Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec005Null()
            Me(Me.tableTrainingDate_Rec.Rec005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec006Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec006Null()
            Me(Me.tableTrainingDate_Rec.Rec006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec007Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec007Null()
            Me(Me.tableTrainingDate_Rec.Rec007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec008Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec008Null()
            Me(Me.tableTrainingDate_Rec.Rec008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec009Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec009Null()
            Me(Me.tableTrainingDate_Rec.Rec009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec010Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec010Null()
            Me(Me.tableTrainingDate_Rec.Rec010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec011Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec011Null()
            Me(Me.tableTrainingDate_Rec.Rec011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec012Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec012Null()
            Me(Me.tableTrainingDate_Rec.Rec012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec013Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec013Null()
            Me(Me.tableTrainingDate_Rec.Rec013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec014Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec014Null()
            Me(Me.tableTrainingDate_Rec.Rec014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec015Null() As Boolean
            Return Me.IsNull(Me.tableTrainingDate_Rec.Rec015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec015Null()
            Me(Me.tableTrainingDate_Rec.Rec015Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingDate_SpecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingDate_Spec As TrainingDate_SpecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingDate_Spec = CType(Me.Table,TrainingDate_SpecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID As Integer
            Get
                Return CType(Me(Me.tableTrainingDate_Spec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec001 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec001' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec002 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec002' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec003 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec003Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec003' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec004 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec004Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec004' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec005 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec005Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec005' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec006 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec006Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec006' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec007 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec007Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec007' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec008 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec008Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec008' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec009 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec009Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec009' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec010 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec010Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec010' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec011 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec011Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec011' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec012 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec012Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec012' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec013 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec013Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec013' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec014 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec014Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec014' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec015 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec015Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec015' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec016 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec016Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec016' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec017 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec017Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec017' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec018 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec018Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec018' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec019 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec019Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec019' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec020 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec020Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec020' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec021 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec021Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec021' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec022 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec022Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec022' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec023 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec023Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec023' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec024 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec024Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec024' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec025 As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec025Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec025' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec025Column) = value
            End Set
        End Property
        
    End Class
    
End Class
