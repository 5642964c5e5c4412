Option Strict Off
Option Explicit On

Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingCheckBoxLabel_SpecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec025Null()
            Me(Me.tableTrainingCheckBoxLabel_Spec.Spec025Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec026Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Spec.Spec026Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec026Null()
            Me(Me.tableTrainingCheckBoxLabel_Spec.Spec026Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TrainingCheckBoxLabel_TecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBoxLabel_Tec As TrainingCheckBoxLabel_TecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBoxLabel_Tec = CType(Me.Table,TrainingCheckBoxLabel_TecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec001' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec002' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec003' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec004' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec005' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec006' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec007' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec008() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec008' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec009' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec010' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec011' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec012' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec013' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec014' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Tec.Tec015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec015' in table 'TrainingCheckBoxLabel_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Tec.Tec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Tec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Tec"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrganizationNull() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.OrganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrganizationNull()
            Me(Me.tableTrainingCheckBoxLabel_Tec.OrganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec001Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec001Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec002Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec002Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec003Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec003Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec004Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec004Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec005Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec005Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec006Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec006Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec007Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec007Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec008Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec008Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec009Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec009Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec010Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec010Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec011Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec011Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec012Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec012Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec013Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec013Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec014Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec014Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTec015Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Tec.Tec015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTec015Null()
            Me(Me.tableTrainingCheckBoxLabel_Tec.Tec015Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingDate_CavRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingDate_Cav As TrainingDate_CavDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingDate_Cav = CType(Me.Table,TrainingDate_CavDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingDate_Cav.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingDate_Cav.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Cav.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingDate_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Cav.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav001() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Cav.Cav001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav001' in table 'TrainingDate_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Cav.Cav001Column) = value
            End Set
        End Property
        
    End Class
    
End Class
