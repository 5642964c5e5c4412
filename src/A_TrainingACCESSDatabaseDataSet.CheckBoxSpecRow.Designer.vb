Option Strict Off
Option Explicit On

Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingCheckBox_SpecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec005() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec005Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec005' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec006() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec006Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec006' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec007() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec007Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec007' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec008() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec008Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec008' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec009() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec009Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec009' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec010() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec010Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec010' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec011() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec011Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec011' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec012() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec012Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec012' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec013() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec013Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec013' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec014() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec014Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec014' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec015() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec015Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec015' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec016() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec016Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec016' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec017() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec017Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec017' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec018() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec018Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec018' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec019() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec019Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec019' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec020() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec020Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec020' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec021() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec021Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec021' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec022() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec022Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec022' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec023() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec023Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec023' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec024() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec024Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec024' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec025() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec025Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec025' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec025Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec026() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Spec.Spec026Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec026' in table 'TrainingCheckBox_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Spec.Spec026Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Spec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Spec"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrganizationNull() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.OrganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrganizationNull()
            Me(Me.tableTrainingCheckBox_Spec.OrganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec001Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec001Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec002Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec002Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec003Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec003Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec004Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec004Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec005Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec005Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec006Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec006Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec007Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec007Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec008Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec008Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec009Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec009Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec010Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec010Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec011Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec011Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec012Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec012Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec013Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec013Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec014Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec014Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec015Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec015Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec015Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpec016Null() As Boolean
            Return Me.IsNull(Me.tableTrainingCheckBox_Spec.Spec016Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpec016Null()
            Me(Me.tableTrainingCheckBox_Spec.Spec016Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
