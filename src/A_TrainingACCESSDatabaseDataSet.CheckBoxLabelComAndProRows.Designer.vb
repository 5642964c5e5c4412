Option Strict Off
Option Explicit On

Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingCheckBoxLabel_ComRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBoxLabel_Com As TrainingCheckBoxLabel_ComDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com001' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com002' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com003' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com004' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com005' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com006' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com007' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com008() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com008' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com009' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com010' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com011' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com012' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com013' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com014' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.Com015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com015' in table 'TrainingCheckBoxLabel_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.Com015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Com")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Com"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrganizationNull() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.OrganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrganizationNull()
            Me(Me.tableTrainingCheckBoxLabel_Com.OrganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom001Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom001Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom002Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom002Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom003Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom003Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom004Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom004Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom005Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom005Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom006Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom006Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom007Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom007Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom008Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom008Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom009Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom009Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom010Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom010Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom011Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom011Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom012Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom012Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom013Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom013Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom014Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom014Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCom015Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Com.Com015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCom015Null()
            Me(Me.tableTrainingCheckBoxLabel_Com.Com015Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBoxLabel_ProRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBoxLabel_Pro As TrainingCheckBoxLabel_ProDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBoxLabel_Pro = CType(Me.Table,TrainingCheckBoxLabel_ProDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro001' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro002' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro003' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Pro.Pro004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro004' in table 'TrainingCheckBoxLabel_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Pro.Pro004Column) = value
            End Set
        End Property
        
    End Class
    
End Class
