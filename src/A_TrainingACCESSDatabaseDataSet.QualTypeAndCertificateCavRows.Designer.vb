Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QualTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableQualType As QualTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRecreationalNull()
            Me(Me.tableQualType.RecreationalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfesionalNull() As Boolean
            Return Me.IsNull(Me.tableQualType.ProfesionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfesionalNull()
            Me(Me.tableQualType.ProfesionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTecnicalNull() As Boolean
            Return Me.IsNull(Me.tableQualType.TecnicalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTecnicalNull()
            Me(Me.tableQualType.TecnicalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCaveNull() As Boolean
            Return Me.IsNull(Me.tableQualType.CaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCaveNull()
            Me(Me.tableQualType.CaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpecialitiesNull() As Boolean
            Return Me.IsNull(Me.tableQualType.SpecialitiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpecialitiesNull()
            Me(Me.tableQualType.SpecialitiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingDate_TecRows() As TrainingDate_TecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingDate_Tec") Is Nothing) Then
                Return New TrainingDate_TecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingDate_Tec")),TrainingDate_TecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingDate_SpecRows() As TrainingDate_SpecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingDate_Spec") Is Nothing) Then
                Return New TrainingDate_SpecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingDate_Spec")),TrainingDate_SpecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingDate_RecRows() As TrainingDate_RecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingDate_Rec") Is Nothing) Then
                Return New TrainingDate_RecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingDate_Rec")),TrainingDate_RecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingDate_ProRows() As TrainingDate_ProRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingDate_Pro") Is Nothing) Then
                Return New TrainingDate_ProRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingDate_Pro")),TrainingDate_ProRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingDate_ComRows() As TrainingDate_ComRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingDate_Com") Is Nothing) Then
                Return New TrainingDate_ComRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingDate_Com")),TrainingDate_ComRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingDate_CavRows() As TrainingDate_CavRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingDate_Cav") Is Nothing) Then
                Return New TrainingDate_CavRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingDate_Cav")),TrainingDate_CavRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBoxLabel_TecRows() As TrainingCheckBoxLabel_TecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Tec") Is Nothing) Then
                Return New TrainingCheckBoxLabel_TecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Tec")),TrainingCheckBoxLabel_TecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBoxLabel_SpecRows() As TrainingCheckBoxLabel_SpecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Spec") Is Nothing) Then
                Return New TrainingCheckBoxLabel_SpecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Spec")),TrainingCheckBoxLabel_SpecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBoxLabel_RecRows() As TrainingCheckBoxLabel_RecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Rec") Is Nothing) Then
                Return New TrainingCheckBoxLabel_RecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Rec")),TrainingCheckBoxLabel_RecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBoxLabel_ProRows() As TrainingCheckBoxLabel_ProRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Pro") Is Nothing) Then
                Return New TrainingCheckBoxLabel_ProRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Pro")),TrainingCheckBoxLabel_ProRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBoxLabel_ComRows() As TrainingCheckBoxLabel_ComRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Com") Is Nothing) Then
                Return New TrainingCheckBoxLabel_ComRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Com")),TrainingCheckBoxLabel_ComRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBoxLabel_CavRows() As TrainingCheckBoxLabel_CavRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Cav") Is Nothing) Then
                Return New TrainingCheckBoxLabel_CavRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBoxLabel_Cav")),TrainingCheckBoxLabel_CavRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBox_TecRows() As TrainingCheckBox_TecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Tec") Is Nothing) Then
                Return New TrainingCheckBox_TecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Tec")),TrainingCheckBox_TecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBox_SpecRows() As TrainingCheckBox_SpecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Spec") Is Nothing) Then
                Return New TrainingCheckBox_SpecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Spec")),TrainingCheckBox_SpecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBox_RecRows() As TrainingCheckBox_RecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Rec") Is Nothing) Then
                Return New TrainingCheckBox_RecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Rec")),TrainingCheckBox_RecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBox_ProRows() As TrainingCheckBox_ProRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Pro") Is Nothing) Then
                Return New TrainingCheckBox_ProRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Pro")),TrainingCheckBox_ProRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBox_ComRows() As TrainingCheckBox_ComRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Com") Is Nothing) Then
                Return New TrainingCheckBox_ComRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Com")),TrainingCheckBox_ComRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCheckBox_CavRows() As TrainingCheckBox_CavRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Cav") Is Nothing) Then
                Return New TrainingCheckBox_CavRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCheckBox_Cav")),TrainingCheckBox_CavRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCertificateNumber_TecRows() As TrainingCertificateNumber_TecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Tec") Is Nothing) Then
                Return New TrainingCertificateNumber_TecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Tec")),TrainingCertificateNumber_TecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCertificateNumber_SpecRows() As TrainingCertificateNumber_SpecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Spec") Is Nothing) Then
                Return New TrainingCertificateNumber_SpecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Spec")),TrainingCertificateNumber_SpecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCertificateNumber_RecRows() As TrainingCertificateNumber_RecRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Rec") Is Nothing) Then
                Return New TrainingCertificateNumber_RecRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Rec")),TrainingCertificateNumber_RecRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCertificateNumber_ProRows() As TrainingCertificateNumber_ProRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Pro") Is Nothing) Then
                Return New TrainingCertificateNumber_ProRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Pro")),TrainingCertificateNumber_ProRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCertificateNumber_ComRows() As TrainingCertificateNumber_ComRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Com") Is Nothing) Then
                Return New TrainingCertificateNumber_ComRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Com")),TrainingCertificateNumber_ComRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTrainingCertificateNumber_CavRows() As TrainingCertificateNumber_CavRow()
            If (Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Cav") Is Nothing) Then
                Return New TrainingCertificateNumber_CavRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_QualType_TrainingCertificateNumber_Cav")),TrainingCertificateNumber_CavRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetBuddyQualRows() As BuddyQualRow()
            If (Me.Table.ChildRelations("QualTypeBuddyQual") Is Nothing) Then
                Return New BuddyQualRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("QualTypeBuddyQual")),BuddyQualRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrainingCertificateNumber_CavRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingCertificateNumber_Cav As TrainingCertificateNumber_CavDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingCertificateNumber_Cav = CType(Me.Table,TrainingCertificateNumber_CavDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTrainingCertificateNumber_Cav.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization' in table 'TrainingCertificateNumber_Cav' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav001() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav001' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav002' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav003' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav004' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav005' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav006' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav007' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav008() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav008' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cav009() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingCertificateNumber_Cav.Cav009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cav009' in table 'TrainingCertificateNumber_Cav' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingCertificateNumber_Cav.Cav009Column) = value
            End Set
        End Property
        
    End Class
    
End Class
