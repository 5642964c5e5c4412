Option Strict Off
Option Explicit On

Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingCheckBoxLabel_ProRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro005]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro005' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro006]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro006' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro007]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro007' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro008]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro008' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro009]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro009' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro010]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro010' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro011]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro011' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro012]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro012' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro013]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro013' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro014]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro014' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Pro015]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro015' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Pro")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Pro"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrganizationNull() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.OrganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrganizationNull()
            Me(Me.tableTrainingCheckBoxLabel_Pro.OrganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro001Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro001Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro002Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro002Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro003Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro003Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro004Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro004Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro005Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro005Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro006Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro006Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro007Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro007Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro008Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro008Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro009Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro009Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro010Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro010Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro011Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro011Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro012Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro012Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro013Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro013Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro014Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro014Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPro015Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Pro.Pro015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPro015Null()
            Me(Me.tableTrainingCheckBoxLabel_Pro.Pro015Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBoxLabel_RecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBoxLabel_Rec As TrainingCheckBoxLabel_RecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBoxLabel_Rec = CType(Me.Table,TrainingCheckBoxLabel_RecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [ID]() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Organization]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Rec001]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec001' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Rec002]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec002' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Rec003]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec003' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Rec004]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec004' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Rec005]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec005' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Rec006]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec006' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Rec007]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec007' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Rec008]() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec008' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec008Column) = value
            End Set
        End Property
        
    End Class
    
End Class
