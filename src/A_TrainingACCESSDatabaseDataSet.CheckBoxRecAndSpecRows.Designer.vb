Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingCheckBox_RecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBox_Rec As TrainingCheckBox_RecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec001' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec002' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec003() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec003Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec003' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec004() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec004Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec004' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec005() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec005Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec005' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec006() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec006Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec006' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec007() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec007Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec007' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec008() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec008Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec008' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec009() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec009Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec009' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec010() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec010Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec010' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec011() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec011Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec011' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec012() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec012Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec012' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec013() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec013Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec013' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec014() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec014Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec014' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec015() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Rec.Rec015Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec015' in table 'TrainingCheckBox_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.Rec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Rec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Rec"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrganizationNull() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.OrganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrganizationNull()
            Me(Me.tableTrainingCheckBox_Rec.OrganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec001Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec001Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec002Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec002Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec003Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec003Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec004Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec004Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec005Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec005Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec006Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec006Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec007Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec007Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec008Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec008Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec009Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec009Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec010Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec010Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec011Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec011Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec012Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec012Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec013Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec013Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec014Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec014Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec015Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Rec.Rec015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec015Null()
            Me(Me.tableTrainingCheckBox_Rec.Rec015Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBox_SpecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBox_Spec As TrainingCheckBox_SpecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBox_Spec = CType(Me.Table,TrainingCheckBox_SpecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBox_Spec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec001' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec002' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec003() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec003Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec003' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec004() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec004Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec004' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec004Column) = value
            End Set
        End Property
        
    End Class
    
End Class
