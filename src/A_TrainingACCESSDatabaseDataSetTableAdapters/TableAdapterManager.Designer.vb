Option Strict Off
Option Explicit On

Namespace A_TrainingACCESSDatabaseDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _qualTypeTableAdapter As QualTypeTableAdapter
        
        Private _trainingCertificateNumber_CavTableAdapter As TrainingCertificateNumber_CavTableAdapter
        
        Private _trainingCertificateNumber_ComTableAdapter As TrainingCertificateNumber_ComTableAdapter
        
        Private _trainingCertificateNumber_ProTableAdapter As TrainingCertificateNumber_ProTableAdapter
        
        Private _trainingCertificateNumber_RecTableAdapter As TrainingCertificateNumber_RecTableAdapter
        
        Private _trainingCertificateNumber_SpecTableAdapter As TrainingCertificateNumber_SpecTableAdapter
        
        Private _trainingCertificateNumber_TecTableAdapter As TrainingCertificateNumber_TecTableAdapter
        
        Private _trainingCheckBox_CavTableAdapter As TrainingCheckBox_CavTableAdapter
        
        Private _trainingCheckBox_ComTableAdapter As TrainingCheckBox_ComTableAdapter
        
        Private _trainingCheckBox_ProTableAdapter As TrainingCheckBox_ProTableAdapter
        
        Private _trainingCheckBox_RecTableAdapter As TrainingCheckBox_RecTableAdapter
        
        Private _trainingCheckBox_SpecTableAdapter As TrainingCheckBox_SpecTableAdapter
        
        Private _trainingCheckBox_TecTableAdapter As TrainingCheckBox_TecTableAdapter
        
        Private _trainingCheckBoxLabel_CavTableAdapter As TrainingCheckBoxLabel_CavTableAdapter
        
        Private _trainingCheckBoxLabel_ComTableAdapter As TrainingCheckBoxLabel_ComTableAdapter
        
        Private _trainingCheckBoxLabel_ProTableAdapter As TrainingCheckBoxLabel_ProTableAdapter
        
        Private _trainingCheckBoxLabel_RecTableAdapter As TrainingCheckBoxLabel_RecTableAdapter
        
        Private _trainingCheckBoxLabel_SpecTableAdapter As TrainingCheckBoxLabel_SpecTableAdapter
        
        Private _trainingCheckBoxLabel_TecTableAdapter As TrainingCheckBoxLabel_TecTableAdapter
        
        Private _trainingDate_CavTableAdapter As TrainingDate_CavTableAdapter
        
        Private _trainingDate_ComTableAdapter As TrainingDate_ComTableAdapter
        
        Private _trainingDate_ProTableAdapter As TrainingDate_ProTableAdapter
        
        Private _trainingDate_RecTableAdapter As TrainingDate_RecTableAdapter
        
        Private _trainingDate_SpecTableAdapter As TrainingDate_SpecTableAdapter
        
        Private _trainingDate_TecTableAdapter As TrainingDate_TecTableAdapter
        
        Private _buddyQualTableAdapter As BuddyQualTableAdapter
        
        Private _userDetailsTableAdapter As UserDetailsTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property QualTypeTableAdapter() As QualTypeTableAdapter
            Get
                Return Me._qualTypeTableAdapter
            End Get
            Set
                Me._qualTypeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCertificateNumber_CavTableAdapter() As TrainingCertificateNumber_CavTableAdapter
            Get
                Return Me._trainingCertificateNumber_CavTableAdapter
            End Get
            Set
                Me._trainingCertificateNumber_CavTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCertificateNumber_ComTableAdapter() As TrainingCertificateNumber_ComTableAdapter
            Get
                Return Me._trainingCertificateNumber_ComTableAdapter
            End Get
            Set
                Me._trainingCertificateNumber_ComTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCertificateNumber_ProTableAdapter() As TrainingCertificateNumber_ProTableAdapter
            Get
                Return Me._trainingCertificateNumber_ProTableAdapter
            End Get
            Set
                Me._trainingCertificateNumber_ProTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCertificateNumber_RecTableAdapter() As TrainingCertificateNumber_RecTableAdapter
            Get
                Return Me._trainingCertificateNumber_RecTableAdapter
            End Get
            Set
                Me._trainingCertificateNumber_RecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCertificateNumber_SpecTableAdapter() As TrainingCertificateNumber_SpecTableAdapter
            Get
                Return Me._trainingCertificateNumber_SpecTableAdapter
            End Get
            Set
                Me._trainingCertificateNumber_SpecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCertificateNumber_TecTableAdapter() As TrainingCertificateNumber_TecTableAdapter
            Get
                Return Me._trainingCertificateNumber_TecTableAdapter
            End Get
            Set
                Me._trainingCertificateNumber_TecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBox_CavTableAdapter() As TrainingCheckBox_CavTableAdapter
            Get
                Return Me._trainingCheckBox_CavTableAdapter
            End Get
            Set
                Me._trainingCheckBox_CavTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBox_ComTableAdapter() As TrainingCheckBox_ComTableAdapter
            Get
                Return Me._trainingCheckBox_ComTableAdapter
            End Get
            Set
                Me._trainingCheckBox_ComTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBox_ProTableAdapter() As TrainingCheckBox_ProTableAdapter
            Get
                Return Me._trainingCheckBox_ProTableAdapter
            End Get
            Set
                Me._trainingCheckBox_ProTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBox_RecTableAdapter() As TrainingCheckBox_RecTableAdapter
            Get
                Return Me._trainingCheckBox_RecTableAdapter
            End Get
            Set
                Me._trainingCheckBox_RecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBox_SpecTableAdapter() As TrainingCheckBox_SpecTableAdapter
            Get
                Return Me._trainingCheckBox_SpecTableAdapter
            End Get
            Set
                Me._trainingCheckBox_SpecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBox_TecTableAdapter() As TrainingCheckBox_TecTableAdapter
            Get
                Return Me._trainingCheckBox_TecTableAdapter
            End Get
            Set
                Me._trainingCheckBox_TecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBoxLabel_CavTableAdapter() As TrainingCheckBoxLabel_CavTableAdapter
            Get
                Return Me._trainingCheckBoxLabel_CavTableAdapter
            End Get
            Set
                Me._trainingCheckBoxLabel_CavTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBoxLabel_ComTableAdapter() As TrainingCheckBoxLabel_ComTableAdapter
            Get
                Return Me._trainingCheckBoxLabel_ComTableAdapter
            End Get
            Set
                Me._trainingCheckBoxLabel_ComTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBoxLabel_ProTableAdapter() As TrainingCheckBoxLabel_ProTableAdapter
            Get
                Return Me._trainingCheckBoxLabel_ProTableAdapter
            End Get
            Set
                Me._trainingCheckBoxLabel_ProTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBoxLabel_RecTableAdapter() As TrainingCheckBoxLabel_RecTableAdapter
            Get
                Return Me._trainingCheckBoxLabel_RecTableAdapter
            End Get
            Set
                Me._trainingCheckBoxLabel_RecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBoxLabel_SpecTableAdapter() As TrainingCheckBoxLabel_SpecTableAdapter
            Get
                Return Me._trainingCheckBoxLabel_SpecTableAdapter
            End Get
            Set
                Me._trainingCheckBoxLabel_SpecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingCheckBoxLabel_TecTableAdapter() As TrainingCheckBoxLabel_TecTableAdapter
            Get
                Return Me._trainingCheckBoxLabel_TecTableAdapter
            End Get
            Set
                Me._trainingCheckBoxLabel_TecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingDate_CavTableAdapter() As TrainingDate_CavTableAdapter
            Get
                Return Me._trainingDate_CavTableAdapter
            End Get
            Set
                Me._trainingDate_CavTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingDate_ComTableAdapter() As TrainingDate_ComTableAdapter
            Get
                Return Me._trainingDate_ComTableAdapter
            End Get
            Set
                Me._trainingDate_ComTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingDate_ProTableAdapter() As TrainingDate_ProTableAdapter
            Get
                Return Me._trainingDate_ProTableAdapter
            End Get
            Set
                Me._trainingDate_ProTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingDate_RecTableAdapter() As TrainingDate_RecTableAdapter
            Get
                Return Me._trainingDate_RecTableAdapter
            End Get
            Set
                Me._trainingDate_RecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingDate_SpecTableAdapter() As TrainingDate_SpecTableAdapter
            Get
                Return Me._trainingDate_SpecTableAdapter
            End Get
            Set
                Me._trainingDate_SpecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrainingDate_TecTableAdapter() As TrainingDate_TecTableAdapter
            Get
                Return Me._trainingDate_TecTableAdapter
            End Get
            Set
                Me._trainingDate_TecTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property BuddyQualTableAdapter() As BuddyQualTableAdapter
            Get
                Return Me._buddyQualTableAdapter
            End Get
            Set
                Me._buddyQualTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UserDetailsTableAdapter() As UserDetailsTableAdapter
            Get
                Return Me._userDetailsTableAdapter
            End Get
            Set
                Me._userDetailsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._qualTypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._qualTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._qualTypeTableAdapter.Connection
                End If
                If ((Not (Me._trainingCertificateNumber_CavTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCertificateNumber_CavTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCertificateNumber_CavTableAdapter.Connection
                End If
                If ((Not (Me._trainingCertificateNumber_ComTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCertificateNumber_ComTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCertificateNumber_ComTableAdapter.Connection
                End If
                If ((Not (Me._trainingCertificateNumber_ProTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCertificateNumber_ProTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCertificateNumber_ProTableAdapter.Connection
                End If
                If ((Not (Me._trainingCertificateNumber_RecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCertificateNumber_RecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCertificateNumber_RecTableAdapter.Connection
                End If
                If ((Not (Me._trainingCertificateNumber_SpecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCertificateNumber_SpecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCertificateNumber_SpecTableAdapter.Connection
                End If
                If ((Not (Me._trainingCertificateNumber_TecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCertificateNumber_TecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCertificateNumber_TecTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBox_CavTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBox_CavTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBox_CavTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBox_ComTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBox_ComTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBox_ComTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBox_ProTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBox_ProTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBox_ProTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBox_RecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBox_RecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBox_RecTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBox_SpecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBox_SpecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBox_SpecTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBox_TecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBox_TecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBox_TecTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBoxLabel_CavTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBoxLabel_CavTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBoxLabel_CavTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBoxLabel_ComTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBoxLabel_ComTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBoxLabel_ComTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBoxLabel_ProTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBoxLabel_ProTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBoxLabel_ProTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBoxLabel_RecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBoxLabel_RecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBoxLabel_RecTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBoxLabel_SpecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBoxLabel_SpecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBoxLabel_SpecTableAdapter.Connection
                End If
                If ((Not (Me._trainingCheckBoxLabel_TecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingCheckBoxLabel_TecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingCheckBoxLabel_TecTableAdapter.Connection
                End If
                If ((Not (Me._trainingDate_CavTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingDate_CavTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingDate_CavTableAdapter.Connection
                End If
                If ((Not (Me._trainingDate_ComTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingDate_ComTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingDate_ComTableAdapter.Connection
                End If
                If ((Not (Me._trainingDate_ProTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingDate_ProTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingDate_ProTableAdapter.Connection
                End If
                If ((Not (Me._trainingDate_RecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingDate_RecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingDate_RecTableAdapter.Connection
                End If
                If ((Not (Me._trainingDate_SpecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingDate_SpecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingDate_SpecTableAdapter.Connection
                End If
                If ((Not (Me._trainingDate_TecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingDate_TecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingDate_TecTableAdapter.Connection
                End If
                If ((Not (Me._buddyQualTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._buddyQualTableAdapter.Connection) Is Nothing)) Then
                    Return Me._buddyQualTableAdapter.Connection
                End If
                If ((Not (Me._userDetailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._userDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._userDetailsTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._qualTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCertificateNumber_CavTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCertificateNumber_ComTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCertificateNumber_ProTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCertificateNumber_RecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCertificateNumber_SpecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCertificateNumber_TecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBox_CavTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBox_ComTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBox_ProTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBox_RecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBox_SpecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBox_TecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBoxLabel_CavTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBoxLabel_ComTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBoxLabel_ProTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBoxLabel_RecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBoxLabel_SpecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingCheckBoxLabel_TecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingDate_CavTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingDate_ComTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingDate_ProTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingDate_RecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingDate_SpecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingDate_TecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._buddyQualTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._userDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As A_TrainingACCESSDatabaseDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._qualTypeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.QualType.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._qualTypeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_CavTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_CavTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_ComTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_ComTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_ProTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_ProTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_RecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_RecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_SpecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_SpecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_TecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_TecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_CavTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_CavTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_ComTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_ComTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_ProTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_ProTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_RecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_RecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_SpecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_SpecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_TecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_TecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_CavTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_CavTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_ComTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_ComTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_ProTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_ProTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_RecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_RecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_SpecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_SpecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_TecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_TecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingDate_CavTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingDate_CavTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingDate_ComTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingDate_ComTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingDate_ProTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingDate_ProTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingDate_RecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingDate_RecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingDate_SpecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingDate_SpecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trainingDate_TecTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trainingDate_TecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._buddyQualTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BuddyQual.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._buddyQualTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._userDetailsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.UserDetails.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._userDetailsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As A_TrainingACCESSDatabaseDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._qualTypeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.QualType.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._qualTypeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_CavTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_CavTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_ComTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_ComTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_ProTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_ProTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_RecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_RecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_SpecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_SpecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_TecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_TecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_CavTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_CavTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_ComTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_ComTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_ProTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_ProTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_RecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_RecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_SpecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_SpecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_TecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_TecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_CavTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_CavTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_ComTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_ComTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_ProTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_ProTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_RecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_RecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_SpecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_SpecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_TecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_TecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingDate_CavTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingDate_CavTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingDate_ComTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingDate_ComTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingDate_ProTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingDate_ProTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingDate_RecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingDate_RecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingDate_SpecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingDate_SpecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trainingDate_TecTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trainingDate_TecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._buddyQualTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.BuddyQual.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._buddyQualTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._userDetailsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.UserDetails.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._userDetailsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As A_TrainingACCESSDatabaseDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._userDetailsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.UserDetails.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._userDetailsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._buddyQualTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.BuddyQual.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._buddyQualTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingDate_TecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingDate_TecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingDate_SpecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingDate_SpecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingDate_RecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingDate_RecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingDate_ProTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingDate_ProTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingDate_ComTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingDate_ComTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingDate_CavTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingDate_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingDate_CavTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_TecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_TecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_SpecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_SpecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_RecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_RecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_ProTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_ProTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_ComTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_ComTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBoxLabel_CavTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBoxLabel_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBoxLabel_CavTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_TecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_TecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_SpecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_SpecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_RecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_RecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_ProTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_ProTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_ComTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_ComTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCheckBox_CavTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCheckBox_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCheckBox_CavTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_TecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Tec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_TecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_SpecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Spec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_SpecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_RecTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Rec.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_RecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_ProTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Pro.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_ProTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_ComTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Com.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_ComTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._trainingCertificateNumber_CavTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TrainingCertificateNumber_Cav.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trainingCertificateNumber_CavTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._qualTypeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.QualType.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._qualTypeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As A_TrainingACCESSDatabaseDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._qualTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._qualTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCertificateNumber_CavTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCertificateNumber_CavTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCertificateNumber_ComTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCertificateNumber_ComTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCertificateNumber_ProTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCertificateNumber_ProTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCertificateNumber_RecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCertificateNumber_RecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCertificateNumber_SpecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCertificateNumber_SpecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCertificateNumber_TecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCertificateNumber_TecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBox_CavTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBox_CavTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBox_ComTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBox_ComTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBox_ProTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBox_ProTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBox_RecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBox_RecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBox_SpecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBox_SpecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBox_TecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBox_TecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBoxLabel_CavTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBoxLabel_CavTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBoxLabel_ComTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBoxLabel_ComTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBoxLabel_ProTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBoxLabel_ProTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBoxLabel_RecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBoxLabel_RecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBoxLabel_SpecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBoxLabel_SpecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingCheckBoxLabel_TecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingCheckBoxLabel_TecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingDate_CavTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingDate_CavTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingDate_ComTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingDate_ComTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingDate_ProTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingDate_ProTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingDate_RecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingDate_RecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingDate_SpecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingDate_SpecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._trainingDate_TecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._trainingDate_TecTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._buddyQualTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._buddyQualTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._userDetailsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._userDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot start. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._qualTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._qualTypeTableAdapter, Me._qualTypeTableAdapter.Connection)
                    Me._qualTypeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._qualTypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._qualTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._qualTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._qualTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCertificateNumber_CavTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCertificateNumber_CavTableAdapter, Me._trainingCertificateNumber_CavTableAdapter.Connection)
                    Me._trainingCertificateNumber_CavTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_CavTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCertificateNumber_CavTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCertificateNumber_CavTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCertificateNumber_CavTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCertificateNumber_ComTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCertificateNumber_ComTableAdapter, Me._trainingCertificateNumber_ComTableAdapter.Connection)
                    Me._trainingCertificateNumber_ComTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_ComTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCertificateNumber_ComTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCertificateNumber_ComTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCertificateNumber_ComTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCertificateNumber_ProTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCertificateNumber_ProTableAdapter, Me._trainingCertificateNumber_ProTableAdapter.Connection)
                    Me._trainingCertificateNumber_ProTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_ProTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCertificateNumber_ProTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCertificateNumber_ProTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCertificateNumber_ProTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCertificateNumber_RecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCertificateNumber_RecTableAdapter, Me._trainingCertificateNumber_RecTableAdapter.Connection)
                    Me._trainingCertificateNumber_RecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_RecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCertificateNumber_RecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCertificateNumber_RecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCertificateNumber_RecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCertificateNumber_SpecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCertificateNumber_SpecTableAdapter, Me._trainingCertificateNumber_SpecTableAdapter.Connection)
                    Me._trainingCertificateNumber_SpecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_SpecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCertificateNumber_SpecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCertificateNumber_SpecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCertificateNumber_SpecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCertificateNumber_TecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCertificateNumber_TecTableAdapter, Me._trainingCertificateNumber_TecTableAdapter.Connection)
                    Me._trainingCertificateNumber_TecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_TecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCertificateNumber_TecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCertificateNumber_TecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCertificateNumber_TecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBox_CavTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBox_CavTableAdapter, Me._trainingCheckBox_CavTableAdapter.Connection)
                    Me._trainingCheckBox_CavTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_CavTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBox_CavTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBox_CavTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBox_CavTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBox_ComTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBox_ComTableAdapter, Me._trainingCheckBox_ComTableAdapter.Connection)
                    Me._trainingCheckBox_ComTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_ComTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBox_ComTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBox_ComTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBox_ComTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBox_ProTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBox_ProTableAdapter, Me._trainingCheckBox_ProTableAdapter.Connection)
                    Me._trainingCheckBox_ProTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_ProTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBox_ProTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBox_ProTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBox_ProTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBox_RecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBox_RecTableAdapter, Me._trainingCheckBox_RecTableAdapter.Connection)
                    Me._trainingCheckBox_RecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_RecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBox_RecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBox_RecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBox_RecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBox_SpecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBox_SpecTableAdapter, Me._trainingCheckBox_SpecTableAdapter.Connection)
                    Me._trainingCheckBox_SpecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_SpecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBox_SpecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBox_SpecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBox_SpecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBox_TecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBox_TecTableAdapter, Me._trainingCheckBox_TecTableAdapter.Connection)
                    Me._trainingCheckBox_TecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_TecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBox_TecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBox_TecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBox_TecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBoxLabel_CavTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBoxLabel_CavTableAdapter, Me._trainingCheckBoxLabel_CavTableAdapter.Connection)
                    Me._trainingCheckBoxLabel_CavTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_CavTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBoxLabel_CavTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBoxLabel_CavTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBoxLabel_CavTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBoxLabel_ComTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBoxLabel_ComTableAdapter, Me._trainingCheckBoxLabel_ComTableAdapter.Connection)
                    Me._trainingCheckBoxLabel_ComTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_ComTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBoxLabel_ComTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBoxLabel_ComTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBoxLabel_ComTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBoxLabel_ProTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBoxLabel_ProTableAdapter, Me._trainingCheckBoxLabel_ProTableAdapter.Connection)
                    Me._trainingCheckBoxLabel_ProTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_ProTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBoxLabel_ProTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBoxLabel_ProTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBoxLabel_ProTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBoxLabel_RecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBoxLabel_RecTableAdapter, Me._trainingCheckBoxLabel_RecTableAdapter.Connection)
                    Me._trainingCheckBoxLabel_RecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_RecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBoxLabel_RecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBoxLabel_RecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBoxLabel_RecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBoxLabel_SpecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBoxLabel_SpecTableAdapter, Me._trainingCheckBoxLabel_SpecTableAdapter.Connection)
                    Me._trainingCheckBoxLabel_SpecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_SpecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBoxLabel_SpecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBoxLabel_SpecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBoxLabel_SpecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingCheckBoxLabel_TecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingCheckBoxLabel_TecTableAdapter, Me._trainingCheckBoxLabel_TecTableAdapter.Connection)
                    Me._trainingCheckBoxLabel_TecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_TecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingCheckBoxLabel_TecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingCheckBoxLabel_TecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingCheckBoxLabel_TecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingDate_CavTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingDate_CavTableAdapter, Me._trainingDate_CavTableAdapter.Connection)
                    Me._trainingDate_CavTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_CavTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingDate_CavTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingDate_CavTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingDate_CavTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingDate_ComTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingDate_ComTableAdapter, Me._trainingDate_ComTableAdapter.Connection)
                    Me._trainingDate_ComTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_ComTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingDate_ComTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingDate_ComTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingDate_ComTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingDate_ProTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingDate_ProTableAdapter, Me._trainingDate_ProTableAdapter.Connection)
                    Me._trainingDate_ProTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_ProTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingDate_ProTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingDate_ProTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingDate_ProTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingDate_RecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingDate_RecTableAdapter, Me._trainingDate_RecTableAdapter.Connection)
                    Me._trainingDate_RecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_RecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingDate_RecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingDate_RecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingDate_RecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingDate_SpecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingDate_SpecTableAdapter, Me._trainingDate_SpecTableAdapter.Connection)
                    Me._trainingDate_SpecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_SpecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingDate_SpecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingDate_SpecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingDate_SpecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingDate_TecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingDate_TecTableAdapter, Me._trainingDate_TecTableAdapter.Connection)
                    Me._trainingDate_TecTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_TecTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._trainingDate_TecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trainingDate_TecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingDate_TecTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._buddyQualTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._buddyQualTableAdapter, Me._buddyQualTableAdapter.Connection)
                    Me._buddyQualTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._buddyQualTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._buddyQualTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._buddyQualTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._buddyQualTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._userDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._userDetailsTableAdapter, Me._userDetailsTableAdapter.Connection)
                    Me._userDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._userDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._userDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._userDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._userDetailsTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._qualTypeTableAdapter) Is Nothing) Then
                    Me._qualTypeTableAdapter.Connection = CType(revertConnections(Me._qualTypeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._qualTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCertificateNumber_CavTableAdapter) Is Nothing) Then
                    Me._trainingCertificateNumber_CavTableAdapter.Connection = CType(revertConnections(Me._trainingCertificateNumber_CavTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_CavTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCertificateNumber_ComTableAdapter) Is Nothing) Then
                    Me._trainingCertificateNumber_ComTableAdapter.Connection = CType(revertConnections(Me._trainingCertificateNumber_ComTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_ComTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCertificateNumber_ProTableAdapter) Is Nothing) Then
                    Me._trainingCertificateNumber_ProTableAdapter.Connection = CType(revertConnections(Me._trainingCertificateNumber_ProTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_ProTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCertificateNumber_RecTableAdapter) Is Nothing) Then
                    Me._trainingCertificateNumber_RecTableAdapter.Connection = CType(revertConnections(Me._trainingCertificateNumber_RecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_RecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCertificateNumber_SpecTableAdapter) Is Nothing) Then
                    Me._trainingCertificateNumber_SpecTableAdapter.Connection = CType(revertConnections(Me._trainingCertificateNumber_SpecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_SpecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCertificateNumber_TecTableAdapter) Is Nothing) Then
                    Me._trainingCertificateNumber_TecTableAdapter.Connection = CType(revertConnections(Me._trainingCertificateNumber_TecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCertificateNumber_TecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBox_CavTableAdapter) Is Nothing) Then
                    Me._trainingCheckBox_CavTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBox_CavTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_CavTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBox_ComTableAdapter) Is Nothing) Then
                    Me._trainingCheckBox_ComTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBox_ComTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_ComTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBox_ProTableAdapter) Is Nothing) Then
                    Me._trainingCheckBox_ProTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBox_ProTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_ProTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBox_RecTableAdapter) Is Nothing) Then
                    Me._trainingCheckBox_RecTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBox_RecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_RecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBox_SpecTableAdapter) Is Nothing) Then
                    Me._trainingCheckBox_SpecTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBox_SpecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_SpecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBox_TecTableAdapter) Is Nothing) Then
                    Me._trainingCheckBox_TecTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBox_TecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBox_TecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBoxLabel_CavTableAdapter) Is Nothing) Then
                    Me._trainingCheckBoxLabel_CavTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBoxLabel_CavTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_CavTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBoxLabel_ComTableAdapter) Is Nothing) Then
                    Me._trainingCheckBoxLabel_ComTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBoxLabel_ComTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_ComTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBoxLabel_ProTableAdapter) Is Nothing) Then
                    Me._trainingCheckBoxLabel_ProTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBoxLabel_ProTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_ProTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBoxLabel_RecTableAdapter) Is Nothing) Then
                    Me._trainingCheckBoxLabel_RecTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBoxLabel_RecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_RecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBoxLabel_SpecTableAdapter) Is Nothing) Then
                    Me._trainingCheckBoxLabel_SpecTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBoxLabel_SpecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_SpecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingCheckBoxLabel_TecTableAdapter) Is Nothing) Then
                    Me._trainingCheckBoxLabel_TecTableAdapter.Connection = CType(revertConnections(Me._trainingCheckBoxLabel_TecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingCheckBoxLabel_TecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingDate_CavTableAdapter) Is Nothing) Then
                    Me._trainingDate_CavTableAdapter.Connection = CType(revertConnections(Me._trainingDate_CavTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_CavTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingDate_ComTableAdapter) Is Nothing) Then
                    Me._trainingDate_ComTableAdapter.Connection = CType(revertConnections(Me._trainingDate_ComTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_ComTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingDate_ProTableAdapter) Is Nothing) Then
                    Me._trainingDate_ProTableAdapter.Connection = CType(revertConnections(Me._trainingDate_ProTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_ProTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingDate_RecTableAdapter) Is Nothing) Then
                    Me._trainingDate_RecTableAdapter.Connection = CType(revertConnections(Me._trainingDate_RecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_RecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingDate_SpecTableAdapter) Is Nothing) Then
                    Me._trainingDate_SpecTableAdapter.Connection = CType(revertConnections(Me._trainingDate_SpecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_SpecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingDate_TecTableAdapter) Is Nothing) Then
                    Me._trainingDate_TecTableAdapter.Connection = CType(revertConnections(Me._trainingDate_TecTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._trainingDate_TecTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._buddyQualTableAdapter) Is Nothing) Then
                    Me._buddyQualTableAdapter.Connection = CType(revertConnections(Me._buddyQualTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._buddyQualTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._userDetailsTableAdapter) Is Nothing) Then
                    Me._userDetailsTableAdapter.Connection = CType(revertConnections(Me._userDetailsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._userDetailsTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
