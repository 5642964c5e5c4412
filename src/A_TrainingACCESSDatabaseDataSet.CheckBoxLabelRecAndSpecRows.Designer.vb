Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingCheckBoxLabel_RecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec009' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec010' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec011' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec012' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec013' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec014' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Rec.Rec015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec015' in table 'TrainingCheckBoxLabel_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Rec.Rec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Rec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Rec"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrganizationNull() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.OrganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrganizationNull()
            Me(Me.tableTrainingCheckBoxLabel_Rec.OrganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec001Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec001Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec002Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec002Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec003Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec003Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec004Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec004Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec005Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec005Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec006Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec006Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec007Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec007Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec008Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec008Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec009Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec009Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec010Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec010Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec011Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec011Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec012Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec012Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec013Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec013Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec014Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec014Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec015Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBoxLabel_Rec.Rec015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec015Null()
            Me(Me.tableTrainingCheckBoxLabel_Rec.Rec015Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBoxLabel_SpecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBoxLabel_Spec As TrainingCheckBoxLabel_SpecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBoxLabel_Spec = CType(Me.Table,TrainingCheckBoxLabel_SpecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBoxLabel_Spec' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec001' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec002' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec003' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec004' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec005' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec006' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec007' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec008() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec008' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec009' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec010' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec011' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec012' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec012Column) = value
            End Set
        End Property
        
    End Class
    
End Class
