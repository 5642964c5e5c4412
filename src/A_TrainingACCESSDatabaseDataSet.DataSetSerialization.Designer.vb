Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingDate_Tec() As TrainingDate_TecDataTable
        Get
            Return Me.tableTrainingDate_Tec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserDetails() As UserDetailsDataTable
        Get
            Return Me.tableUserDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BuddyQual() As BuddyQualDataTable
        Get
            Return Me.tableBuddyQual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As A_TrainingACCESSDatabaseDataSet = CType(MyBase.Clone,A_TrainingACCESSDatabaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableQualType = CType(MyBase.Tables("QualType"),QualTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQualType) Is Nothing) Then
                Me.tableQualType.InitVars
            End If
        End If
        Me.tableTrainingCertificateNumber_Cav = CType(MyBase.Tables("TrainingCertificateNumber_Cav"),TrainingCertificateNumber_CavDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCertificateNumber_Cav) Is Nothing) Then
                Me.tableTrainingCertificateNumber_Cav.InitVars
            End If
        End If
        Me.tableTrainingCertificateNumber_Com = CType(MyBase.Tables("TrainingCertificateNumber_Com"),TrainingCertificateNumber_ComDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCertificateNumber_Com) Is Nothing) Then
                Me.tableTrainingCertificateNumber_Com.InitVars
            End If
        End If
        Me.tableTrainingCertificateNumber_Pro = CType(MyBase.Tables("TrainingCertificateNumber_Pro"),TrainingCertificateNumber_ProDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCertificateNumber_Pro) Is Nothing) Then
                Me.tableTrainingCertificateNumber_Pro.InitVars
            End If
        End If
        Me.tableTrainingCertificateNumber_Rec = CType(MyBase.Tables("TrainingCertificateNumber_Rec"),TrainingCertificateNumber_RecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCertificateNumber_Rec) Is Nothing) Then
                Me.tableTrainingCertificateNumber_Rec.InitVars
            End If
        End If
        Me.tableTrainingCertificateNumber_Spec = CType(MyBase.Tables("TrainingCertificateNumber_Spec"),TrainingCertificateNumber_SpecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCertificateNumber_Spec) Is Nothing) Then
                Me.tableTrainingCertificateNumber_Spec.InitVars
            End If
        End If
        Me.tableTrainingCertificateNumber_Tec = CType(MyBase.Tables("TrainingCertificateNumber_Tec"),TrainingCertificateNumber_TecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCertificateNumber_Tec) Is Nothing) Then
                Me.tableTrainingCertificateNumber_Tec.InitVars
            End If
        End If
        Me.tableTrainingCheckBox_Cav = CType(MyBase.Tables("TrainingCheckBox_Cav"),TrainingCheckBox_CavDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBox_Cav) Is Nothing) Then
                Me.tableTrainingCheckBox_Cav.InitVars
            End If
        End If
        Me.tableTrainingCheckBox_Com = CType(MyBase.Tables("TrainingCheckBox_Com"),TrainingCheckBox_ComDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBox_Com) Is Nothing) Then
                Me.tableTrainingCheckBox_Com.InitVars
            End If
        End If
        Me.tableTrainingCheckBox_Pro = CType(MyBase.Tables("TrainingCheckBox_Pro"),TrainingCheckBox_ProDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBox_Pro) Is Nothing) Then
                Me.tableTrainingCheckBox_Pro.InitVars
            End If
        End If
        Me.tableTrainingCheckBox_Rec = CType(MyBase.Tables("TrainingCheckBox_Rec"),TrainingCheckBox_RecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBox_Rec) Is Nothing) Then
                Me.tableTrainingCheckBox_Rec.InitVars
            End If
        End If
        Me.tableTrainingCheckBox_Spec = CType(MyBase.Tables("TrainingCheckBox_Spec"),TrainingCheckBox_SpecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBox_Spec) Is Nothing) Then
                Me.tableTrainingCheckBox_Spec.InitVars
            End If
        End If
        Me.tableTrainingCheckBox_Tec = CType(MyBase.Tables("TrainingCheckBox_Tec"),TrainingCheckBox_TecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBox_Tec) Is Nothing) Then
                Me.tableTrainingCheckBox_Tec.InitVars
            End If
        End If
        Me.tableTrainingCheckBoxLabel_Cav = CType(MyBase.Tables("TrainingCheckBoxLabel_Cav"),TrainingCheckBoxLabel_CavDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBoxLabel_Cav) Is Nothing) Then
                Me.tableTrainingCheckBoxLabel_Cav.InitVars
            End If
        End If
        Me.tableTrainingCheckBoxLabel_Com = CType(MyBase.Tables("TrainingCheckBoxLabel_Com"),TrainingCheckBoxLabel_ComDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBoxLabel_Com) Is Nothing) Then
                Me.tableTrainingCheckBoxLabel_Com.InitVars
            End If
        End If
        Me.tableTrainingCheckBoxLabel_Pro = CType(MyBase.Tables("TrainingCheckBoxLabel_Pro"),TrainingCheckBoxLabel_ProDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBoxLabel_Pro) Is Nothing) Then
                Me.tableTrainingCheckBoxLabel_Pro.InitVars
            End If
        End If
        Me.tableTrainingCheckBoxLabel_Rec = CType(MyBase.Tables("TrainingCheckBoxLabel_Rec"),TrainingCheckBoxLabel_RecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBoxLabel_Rec) Is Nothing) Then
                Me.tableTrainingCheckBoxLabel_Rec.InitVars
            End If
        End If
        Me.tableTrainingCheckBoxLabel_Spec = CType(MyBase.Tables("TrainingCheckBoxLabel_Spec"),TrainingCheckBoxLabel_SpecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBoxLabel_Spec) Is Nothing) Then
                Me.tableTrainingCheckBoxLabel_Spec.InitVars
            End If
        End If
        Me.tableTrainingCheckBoxLabel_Tec = CType(MyBase.Tables("TrainingCheckBoxLabel_Tec"),TrainingCheckBoxLabel_TecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingCheckBoxLabel_Tec) Is Nothing) Then
                Me.tableTrainingCheckBoxLabel_Tec.InitVars
            End If
        End If
        Me.tableTrainingDate_Cav = CType(MyBase.Tables("TrainingDate_Cav"),TrainingDate_CavDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingDate_Cav) Is Nothing) Then
                Me.tableTrainingDate_Cav.InitVars
            End If
        End If
        Me.tableTrainingDate_Com = CType(MyBase.Tables("TrainingDate_Com"),TrainingDate_ComDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingDate_Com) Is Nothing) Then
                Me.tableTrainingDate_Com.InitVars
            End If
        End If
        Me.tableTrainingDate_Pro = CType(MyBase.Tables("TrainingDate_Pro"),TrainingDate_ProDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingDate_Pro) Is Nothing) Then
                Me.tableTrainingDate_Pro.InitVars
            End If
        End If
        Me.tableTrainingDate_Rec = CType(MyBase.Tables("TrainingDate_Rec"),TrainingDate_RecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingDate_Rec) Is Nothing) Then
                Me.tableTrainingDate_Rec.InitVars
            End If
        End If
        Me.tableTrainingDate_Spec = CType(MyBase.Tables("TrainingDate_Spec"),TrainingDate_SpecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingDate_Spec) Is Nothing) Then
                Me.tableTrainingDate_Spec.InitVars
            End If
        End If
        Me.tableTrainingDate_Tec = CType(MyBase.Tables("TrainingDate_Tec"),TrainingDate_TecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingDate_Tec) Is Nothing) Then
                Me.tableTrainingDate_Tec.InitVars
            End If
        End If
        Me.tableUserDetails = CType(MyBase.Tables("UserDetails"),UserDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserDetails) Is Nothing) Then
                Me.tableUserDetails.InitVars
            End If
        End If
        Me.tableBuddyQual = CType(MyBase.Tables("BuddyQual"),BuddyQualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBuddyQual) Is Nothing) Then
                Me.tableBuddyQual.InitVars
            End If
        End If
        Me.relationFK_QualType_TrainingCertificateNumber_Cav = Me.Relations("FK_QualType_TrainingCertificateNumber_Cav")
        Me.relationFK_QualType_TrainingCertificateNumber_Com = Me.Relations("FK_QualType_TrainingCertificateNumber_Com")
        Me.relationFK_QualType_TrainingCertificateNumber_Pro = Me.Relations("FK_QualType_TrainingCertificateNumber_Pro")
        Me.relationFK_QualType_TrainingCertificateNumber_Rec = Me.Relations("FK_QualType_TrainingCertificateNumber_Rec")
        Me.relationFK_QualType_TrainingCertificateNumber_Spec = Me.Relations("FK_QualType_TrainingCertificateNumber_Spec")
        Me.relationFK_QualType_TrainingCertificateNumber_Tec = Me.Relations("FK_QualType_TrainingCertificateNumber_Tec")
        Me.relationFK_QualType_TrainingCheckBox_Cav = Me.Relations("FK_QualType_TrainingCheckBox_Cav")
        Me.relationFK_QualType_TrainingCheckBox_Com = Me.Relations("FK_QualType_TrainingCheckBox_Com")
        Me.relationFK_QualType_TrainingCheckBox_Pro = Me.Relations("FK_QualType_TrainingCheckBox_Pro")
        Me.relationFK_QualType_TrainingCheckBox_Rec = Me.Relations("FK_QualType_TrainingCheckBox_Rec")
        Me.relationFK_QualType_TrainingCheckBox_Spec = Me.Relations("FK_QualType_TrainingCheckBox_Spec")
        Me.relationFK_QualType_TrainingCheckBox_Tec = Me.Relations("FK_QualType_TrainingCheckBox_Tec")
        Me.relationFK_QualType_TrainingCheckBoxLabel_Cav = Me.Relations("FK_QualType_TrainingCheckBoxLabel_Cav")
        Me.relationFK_QualType_TrainingCheckBoxLabel_Com = Me.Relations("FK_QualType_TrainingCheckBoxLabel_Com")
        Me.relationFK_QualType_TrainingCheckBoxLabel_Pro = Me.Relations("FK_QualType_TrainingCheckBoxLabel_Pro")
        Me.relationFK_QualType_TrainingCheckBoxLabel_Rec = Me.Relations("FK_QualType_TrainingCheckBoxLabel_Rec")
        Me.relationFK_QualType_TrainingCheckBoxLabel_Spec = Me.Relations("FK_QualType_TrainingCheckBoxLabel_Spec")
        Me.relationFK_QualType_TrainingCheckBoxLabel_Tec = Me.Relations("FK_QualType_TrainingCheckBoxLabel_Tec")
        Me.relationFK_QualType_TrainingDate_Cav = Me.Relations("FK_QualType_TrainingDate_Cav")
        Me.relationFK_QualType_TrainingDate_Com = Me.Relations("FK_QualType_TrainingDate_Com")
        Me.relationFK_QualType_TrainingDate_Pro = Me.Relations("FK_QualType_TrainingDate_Pro")
        Me.relationFK_QualType_TrainingDate_Rec = Me.Relations("FK_QualType_TrainingDate_Rec")
        Me.relationFK_QualType_TrainingDate_Spec = Me.Relations("FK_QualType_TrainingDate_Spec")
        Me.relationFK_QualType_TrainingDate_Tec = Me.Relations("FK_QualType_TrainingDate_Tec")
        Me.relationQualTypeBuddyQual = Me.Relations("QualTypeBuddyQual")
    End Sub
    
End Class
