'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("A_TrainingACCESSDatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableQualType As QualTypeDataTable
    
    Private tableTrainingCertificateNumber_Cav As TrainingCertificateNumber_CavDataTable
    
    Private tableTrainingCertificateNumber_Com As TrainingCertificateNumber_ComDataTable
    
    Private tableTrainingCertificateNumber_Pro As TrainingCertificateNumber_ProDataTable
    
    Private tableTrainingCertificateNumber_Rec As TrainingCertificateNumber_RecDataTable
    
    Private tableTrainingCertificateNumber_Spec As TrainingCertificateNumber_SpecDataTable
    
    Private tableTrainingCertificateNumber_Tec As TrainingCertificateNumber_TecDataTable
    
    Private tableTrainingCheckBox_Cav As TrainingCheckBox_CavDataTable
    
    Private tableTrainingCheckBox_Com As TrainingCheckBox_ComDataTable
    
    Private tableTrainingCheckBox_Pro As TrainingCheckBox_ProDataTable
    
    Private tableTrainingCheckBox_Rec As TrainingCheckBox_RecDataTable
    
    Private tableTrainingCheckBox_Spec As TrainingCheckBox_SpecDataTable
    
    Private tableTrainingCheckBox_Tec As TrainingCheckBox_TecDataTable
    
    Private tableTrainingCheckBoxLabel_Cav As TrainingCheckBoxLabel_CavDataTable
    
    Private tableTrainingCheckBoxLabel_Com As TrainingCheckBoxLabel_ComDataTable
    
    Private tableTrainingCheckBoxLabel_Pro As TrainingCheckBoxLabel_ProDataTable
    
    Private tableTrainingCheckBoxLabel_Rec As TrainingCheckBoxLabel_RecDataTable
    
    Private tableTrainingCheckBoxLabel_Spec As TrainingCheckBoxLabel_SpecDataTable
    
    Private tableTrainingCheckBoxLabel_Tec As TrainingCheckBoxLabel_TecDataTable
    
    Private tableTrainingDate_Cav As TrainingDate_CavDataTable
    
    Private tableTrainingDate_Com As TrainingDate_ComDataTable
    
    Private tableTrainingDate_Pro As TrainingDate_ProDataTable
    
    Private tableTrainingDate_Rec As TrainingDate_RecDataTable
    
    Private tableTrainingDate_Spec As TrainingDate_SpecDataTable
    
    Private tableTrainingDate_Tec As TrainingDate_TecDataTable
    
    Private tableUserDetails As UserDetailsDataTable
    
    Private tableBuddyQual As BuddyQualDataTable
    
    Private relationFK_QualType_TrainingCertificateNumber_Cav As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCertificateNumber_Com As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCertificateNumber_Pro As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCertificateNumber_Rec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCertificateNumber_Spec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCertificateNumber_Tec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBox_Cav As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBox_Com As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBox_Pro As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBox_Rec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBox_Spec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBox_Tec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBoxLabel_Cav As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBoxLabel_Com As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBoxLabel_Pro As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBoxLabel_Rec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBoxLabel_Spec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingCheckBoxLabel_Tec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingDate_Cav As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingDate_Com As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingDate_Pro As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingDate_Rec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingDate_Spec As Global.System.Data.DataRelation
    
    Private relationFK_QualType_TrainingDate_Tec As Global.System.Data.DataRelation
    
    Private relationQualTypeBuddyQual As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("QualType")) Is Nothing) Then
                MyBase.Tables.Add(New QualTypeDataTable(ds.Tables("QualType")))
            End If
            If (Not (ds.Tables("TrainingCertificateNumber_Cav")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCertificateNumber_CavDataTable(ds.Tables("TrainingCertificateNumber_Cav")))
            End If
            If (Not (ds.Tables("TrainingCertificateNumber_Com")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCertificateNumber_ComDataTable(ds.Tables("TrainingCertificateNumber_Com")))
            End If
            If (Not (ds.Tables("TrainingCertificateNumber_Pro")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCertificateNumber_ProDataTable(ds.Tables("TrainingCertificateNumber_Pro")))
            End If
            If (Not (ds.Tables("TrainingCertificateNumber_Rec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCertificateNumber_RecDataTable(ds.Tables("TrainingCertificateNumber_Rec")))
            End If
            If (Not (ds.Tables("TrainingCertificateNumber_Spec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCertificateNumber_SpecDataTable(ds.Tables("TrainingCertificateNumber_Spec")))
            End If
            If (Not (ds.Tables("TrainingCertificateNumber_Tec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCertificateNumber_TecDataTable(ds.Tables("TrainingCertificateNumber_Tec")))
            End If
            If (Not (ds.Tables("TrainingCheckBox_Cav")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBox_CavDataTable(ds.Tables("TrainingCheckBox_Cav")))
            End If
            If (Not (ds.Tables("TrainingCheckBox_Com")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBox_ComDataTable(ds.Tables("TrainingCheckBox_Com")))
            End If
            If (Not (ds.Tables("TrainingCheckBox_Pro")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBox_ProDataTable(ds.Tables("TrainingCheckBox_Pro")))
            End If
            If (Not (ds.Tables("TrainingCheckBox_Rec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBox_RecDataTable(ds.Tables("TrainingCheckBox_Rec")))
            End If
            If (Not (ds.Tables("TrainingCheckBox_Spec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBox_SpecDataTable(ds.Tables("TrainingCheckBox_Spec")))
            End If
            If (Not (ds.Tables("TrainingCheckBox_Tec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBox_TecDataTable(ds.Tables("TrainingCheckBox_Tec")))
            End If
            If (Not (ds.Tables("TrainingCheckBoxLabel_Cav")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBoxLabel_CavDataTable(ds.Tables("TrainingCheckBoxLabel_Cav")))
            End If
            If (Not (ds.Tables("TrainingCheckBoxLabel_Com")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBoxLabel_ComDataTable(ds.Tables("TrainingCheckBoxLabel_Com")))
            End If
            If (Not (ds.Tables("TrainingCheckBoxLabel_Pro")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBoxLabel_ProDataTable(ds.Tables("TrainingCheckBoxLabel_Pro")))
            End If
            If (Not (ds.Tables("TrainingCheckBoxLabel_Rec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBoxLabel_RecDataTable(ds.Tables("TrainingCheckBoxLabel_Rec")))
            End If
            If (Not (ds.Tables("TrainingCheckBoxLabel_Spec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBoxLabel_SpecDataTable(ds.Tables("TrainingCheckBoxLabel_Spec")))
            End If
            If (Not (ds.Tables("TrainingCheckBoxLabel_Tec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingCheckBoxLabel_TecDataTable(ds.Tables("TrainingCheckBoxLabel_Tec")))
            End If
            If (Not (ds.Tables("TrainingDate_Cav")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDate_CavDataTable(ds.Tables("TrainingDate_Cav")))
            End If
            If (Not (ds.Tables("TrainingDate_Com")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDate_ComDataTable(ds.Tables("TrainingDate_Com")))
            End If
            If (Not (ds.Tables("TrainingDate_Pro")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDate_ProDataTable(ds.Tables("TrainingDate_Pro")))
            End If
            If (Not (ds.Tables("TrainingDate_Rec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDate_RecDataTable(ds.Tables("TrainingDate_Rec")))
            End If
            If (Not (ds.Tables("TrainingDate_Spec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDate_SpecDataTable(ds.Tables("TrainingDate_Spec")))
            End If
            If (Not (ds.Tables("TrainingDate_Tec")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDate_TecDataTable(ds.Tables("TrainingDate_Tec")))
            End If
            If (Not (ds.Tables("UserDetails")) Is Nothing) Then
                MyBase.Tables.Add(New UserDetailsDataTable(ds.Tables("UserDetails")))
            End If
            If (Not (ds.Tables("BuddyQual")) Is Nothing) Then
                MyBase.Tables.Add(New BuddyQualDataTable(ds.Tables("BuddyQual")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QualType() As QualTypeDataTable
        Get
            Return Me.tableQualType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCertificateNumber_Cav() As TrainingCertificateNumber_CavDataTable
        Get
            Return Me.tableTrainingCertificateNumber_Cav
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCertificateNumber_Com() As TrainingCertificateNumber_ComDataTable
        Get
            Return Me.tableTrainingCertificateNumber_Com
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCertificateNumber_Pro() As TrainingCertificateNumber_ProDataTable
        Get
            Return Me.tableTrainingCertificateNumber_Pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCertificateNumber_Rec() As TrainingCertificateNumber_RecDataTable
        Get
            Return Me.tableTrainingCertificateNumber_Rec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCertificateNumber_Spec() As TrainingCertificateNumber_SpecDataTable
        Get
            Return Me.tableTrainingCertificateNumber_Spec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCertificateNumber_Tec() As TrainingCertificateNumber_TecDataTable
        Get
            Return Me.tableTrainingCertificateNumber_Tec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBox_Cav() As TrainingCheckBox_CavDataTable
        Get
            Return Me.tableTrainingCheckBox_Cav
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBox_Com() As TrainingCheckBox_ComDataTable
        Get
            Return Me.tableTrainingCheckBox_Com
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBox_Pro() As TrainingCheckBox_ProDataTable
        Get
            Return Me.tableTrainingCheckBox_Pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBox_Rec() As TrainingCheckBox_RecDataTable
        Get
            Return Me.tableTrainingCheckBox_Rec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBox_Spec() As TrainingCheckBox_SpecDataTable
        Get
            Return Me.tableTrainingCheckBox_Spec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBox_Tec() As TrainingCheckBox_TecDataTable
        Get
            Return Me.tableTrainingCheckBox_Tec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBoxLabel_Cav() As TrainingCheckBoxLabel_CavDataTable
        Get
            Return Me.tableTrainingCheckBoxLabel_Cav
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBoxLabel_Com() As TrainingCheckBoxLabel_ComDataTable
        Get
            Return Me.tableTrainingCheckBoxLabel_Com
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBoxLabel_Pro() As TrainingCheckBoxLabel_ProDataTable
        Get
            Return Me.tableTrainingCheckBoxLabel_Pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBoxLabel_Rec() As TrainingCheckBoxLabel_RecDataTable
        Get
            Return Me.tableTrainingCheckBoxLabel_Rec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBoxLabel_Spec() As TrainingCheckBoxLabel_SpecDataTable
        Get
            Return Me.tableTrainingCheckBoxLabel_Spec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingCheckBoxLabel_Tec() As TrainingCheckBoxLabel_TecDataTable
        Get
            Return Me.tableTrainingCheckBoxLabel_Tec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingDate_Cav() As TrainingDate_CavDataTable
        Get
            Return Me.tableTrainingDate_Cav
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingDate_Com() As TrainingDate_ComDataTable
        Get
            Return Me.tableTrainingDate_Com
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingDate_Pro() As TrainingDate_ProDataTable
        Get
            Return Me.tableTrainingDate_Pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingDate_Rec() As TrainingDate_RecDataTable
        Get
            Return Me.tableTrainingDate_Rec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingDate_Spec() As TrainingDate_SpecDataTable
        Get
            Return Me.tableTrainingDate_Spec
        End Get
    End Property
    
End Class
