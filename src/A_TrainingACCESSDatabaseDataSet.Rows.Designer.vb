Option Strict Off
Option Explicit On

Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class QualTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQualType = CType(Me.Table,QualTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableQualType.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableQualType.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableQualType.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'QualType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQualType.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQualType.EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enabled' in table 'QualType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQualType.EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Commercial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQualType.CommercialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commercial' in table 'QualType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQualType.CommercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Recreational() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQualType.RecreationalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recreational' in table 'QualType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQualType.RecreationalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Profesional() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQualType.ProfesionalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profesional' in table 'QualType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQualType.ProfesionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tecnical() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQualType.TecnicalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tecnical' in table 'QualType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQualType.TecnicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cave() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQualType.CaveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cave' in table 'QualType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQualType.CaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Specialities() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQualType.SpecialitiesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Specialities' in table 'QualType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQualType.SpecialitiesColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCertificateNumber_ComRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Com.Com015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com015' in table 'TrainingCertificateNumber_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Com.Com015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCertificateNumber_Com")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCertificateNumber_Com"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCertificateNumber_ProRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCertificateNumber_Pro As TrainingCertificateNumber_ProDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCertificateNumber_Pro = CType(Me.Table,TrainingCertificateNumber_ProDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCertificateNumber_Pro.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro001' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro002' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro003' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro004' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro005' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro006' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro007' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro008() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro008' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro009' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro010' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro011' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro012' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro013' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro014' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Pro.Pro015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro015' in table 'TrainingCertificateNumber_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Pro.Pro015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCertificateNumber_Pro")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCertificateNumber_Pro"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCertificateNumber_RecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCertificateNumber_Rec = CType(Me.Table,TrainingCertificateNumber_RecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCertificateNumber_Rec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec001' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec002' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec003' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec004' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec005' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec006' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec007' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec008() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec008' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec009' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec010' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec011' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec012' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec013' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec014' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Rec.Rec015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec015' in table 'TrainingCertificateNumber_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Rec.Rec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCertificateNumber_Rec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCertificateNumber_Rec"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCertificateNumber_TecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCertificateNumber_Tec As TrainingCertificateNumber_TecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCertificateNumber_Tec = CType(Me.Table,TrainingCertificateNumber_TecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCertificateNumber_Tec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec001' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec002' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec003' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec004' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec005' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec006' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec007' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec008() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec008' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec009' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec010' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec011' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec012' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec013' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec014' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Tec.Tec015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec015' in table 'TrainingCertificateNumber_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Tec.Tec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCertificateNumber_Tec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCertificateNumber_Tec"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBox_CavRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBox_Cav As TrainingCheckBox_CavDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBox_Cav = CType(Me.Table,TrainingCheckBox_CavDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBox_Cav.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav001' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav002' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav003() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav003Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav003' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav004() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav004Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav004' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav005() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav005Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav005' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav006() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav006Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav006' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav007() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav007Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav007' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav008() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav008Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav008' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav009() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav009Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav009' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav010() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav010Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav010' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav011() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav011Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav011' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav012() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav012Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav012' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav013() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav013Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav013' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav014() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav014Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav014' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav015() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Cav.Cav015Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav015' in table 'TrainingCheckBox_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Cav.Cav015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Cav")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Cav"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBox_ComRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBox_Com As TrainingCheckBox_ComDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBox_Com = CType(Me.Table,TrainingCheckBox_ComDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBox_Com.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com001' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com002' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com003() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com003Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com003' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com004() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com004Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com004' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com005() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com005Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com005' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com006() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com006Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com006' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com007() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com007Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com007' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com008() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com008Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com008' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com009() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com009Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com009' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com010() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com010Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com010' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com011() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com011Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com011' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com012() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com012Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com012' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com013() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com013Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com013' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com014() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com014Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com014' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com015() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Com.Com015Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com015' in table 'TrainingCheckBox_Com' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Com.Com015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Com")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Com"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBox_ProRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBox_Pro As TrainingCheckBox_ProDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBox_Pro = CType(Me.Table,TrainingCheckBox_ProDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBox_Pro.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro001' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro002' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro003() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro003Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro003' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro004() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro004Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro004' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro005() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro005Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro005' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro006() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro006Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro006' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro007() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro007Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro007' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro008() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro008Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro008' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro009() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro009Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro009' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro010() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro010Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro010' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro011() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro011Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro011' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro012() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro012Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro012' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro013() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro013Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro013' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro014() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro014Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro014' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro015() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Pro.Pro015Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro015' in table 'TrainingCheckBox_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Pro.Pro015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Pro")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Pro"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBox_RecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBox_Rec = CType(Me.Table,TrainingCheckBox_RecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBox_Rec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Rec.IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBox_TecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBox_Tec As TrainingCheckBox_TecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBox_Tec = CType(Me.Table,TrainingCheckBox_TecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBox_Tec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec001' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec002' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec003() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec003Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec003' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec004() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec004Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec004' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec005() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec005Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec005' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec006() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec006Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec006' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec007() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec007Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec007' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec008() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec008Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec008' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec009() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec009Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec009' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec010() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec010Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec010' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec011() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec011Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec011' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec012() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec012Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec012' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec013() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec013Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec013' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec014() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec014Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec014' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec015() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBox_Tec.Tec015Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec015' in table 'TrainingCheckBox_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBox_Tec.Tec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Tec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBox_Tec"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBoxLabel_CavRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCheckBoxLabel_Cav As TrainingCheckBoxLabel_CavDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBoxLabel_Cav = CType(Me.Table,TrainingCheckBoxLabel_CavDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav001' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav002' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav003' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav004' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav005' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav006' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav007' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav008() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav008' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav009' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav010' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav011() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav011' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav012() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav012' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav013' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav014' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Cav.Cav015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav015' in table 'TrainingCheckBoxLabel_Cav' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Cav.Cav015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Cav")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Cav"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBoxLabel_ComRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCheckBoxLabel_Com = CType(Me.Table,TrainingCheckBoxLabel_ComDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCheckBoxLabel_Com.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Com.IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCheckBoxLabel_SpecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec013() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec013' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec014() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec014' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec015' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec016() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec016Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec016' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec017() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec017Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec017' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec018() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec018Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec018' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec019() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec019Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec019' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec020() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec020Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec020' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec021() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec021Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec021' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec022() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec022Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec022' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec023() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec023Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec023' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec024() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec024Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec024' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec025() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec025Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec025' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec025Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec026() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCheckBoxLabel_Spec.Spec026Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec026' in table 'TrainingCheckBoxLabel_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCheckBoxLabel_Spec.Spec026Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Spec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingCheckBoxLabel_Spec"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingDate_ProRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro014() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Pro.Pro014Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro014' in table 'TrainingDate_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Pro.Pro014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pro015() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Pro.Pro015Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pro015' in table 'TrainingDate_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Pro.Pro015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingDate_Pro")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingDate_Pro"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingDate_RecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingDate_Rec = CType(Me.Table,TrainingDate_RecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingDate_Rec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec001() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec001' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec002() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec002' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec003() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec003Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec003' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec004() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec004Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec004' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec005() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec005Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec005' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec006() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec006Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec006' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec007() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec007Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec007' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec008() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec008Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec008' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec009() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec009Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec009' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec010() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec010Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec010' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec011() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec011Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec011' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec012() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec012Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec012' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec013() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec013Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec013' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec014() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec014Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec014' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rec015() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Rec.Rec015Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rec015' in table 'TrainingDate_Rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Rec.Rec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingDate_Rec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingDate_Rec"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingDate_SpecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spec026() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Spec.Spec026Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spec026' in table 'TrainingDate_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Spec.Spec026Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingDate_Spec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingDate_Spec"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingDate_TecRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingDate_Tec As TrainingDate_TecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingDate_Tec = CType(Me.Table,TrainingDate_TecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingDate_Tec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec001() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec001' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec002() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec002' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec003() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec003Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec003' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec004() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec004Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec004' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec005() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec005Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec005' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec006() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec006Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec006' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec007() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec007Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec007' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec008() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec008Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec008' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec009() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec009Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec009' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec010() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec010Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec010' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec011() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec011Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec011' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec012() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec012Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec012' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec013() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec013Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec013' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec014() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec014Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec014' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec015() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrainingDate_Tec.Tec015Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec015' in table 'TrainingDate_Tec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingDate_Tec.Tec015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_QualType_TrainingDate_Tec")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_QualType_TrainingDate_Tec"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UserDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserDetails As UserDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserDetails = CType(Me.Table,UserDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableUserDetails.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableUserDetails.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserDetails.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'UserDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserDetails.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserDetails.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'UserDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserDetails.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserDetails.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'UserDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserDetails.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserDetails.PhoneNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNumber' in table 'UserDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserDetails.PhoneNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MobileNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserDetails.MobileNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileNumber' in table 'UserDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserDetails.MobileNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserDetails.EMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail' in table 'UserDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserDetails.EMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserDetails.SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table 'UserDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserDetails.SerialNumberColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BuddyQualRow
        Inherits Global.System.Data.DataRow
        
        Private tableBuddyQual As BuddyQualDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBuddyQual = CType(Me.Table,BuddyQualDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBuddyQual.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBuddyQual.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyQual.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'BuddyQual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyQual.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qualification() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyQual.QualificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qualification' in table 'BuddyQual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyQual.QualificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualTypeRow() As QualTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("QualTypeBuddyQual")),QualTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("QualTypeBuddyQual"))
            End Set
        End Property
    End Class
    
End Class
