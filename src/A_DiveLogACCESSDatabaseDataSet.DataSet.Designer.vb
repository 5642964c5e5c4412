Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("A_DiveLogACCESSDatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDiveComputerMakes As DiveComputerMakesDataTable
    
    Private tableDiveComputerModel As DiveComputerModelDataTable
    
    Private tableDiveSite As DiveSiteDataTable
    
    Private tableDiveKit As DiveKitDataTable
    
    Private tableDiveKitNumber As DiveKitNumberDataTable
    
    Private tableDiveKitLabels As DiveKitLabelsDataTable
    
    Private tableDiveProfile As DiveProfileDataTable
    
    Private tableDiveProfileComputer As DiveProfileComputerDataTable
    
    Private tableDivePhotos As DivePhotosDataTable
    
    Private relationFK_DiveComputerMakes_DiveComputerModel As Global.System.Data.DataRelation
    
    Private relationFK_DiveSite_DiveKit As Global.System.Data.DataRelation
    
    Private relationFK_DiveSite_DiveKitNumber As Global.System.Data.DataRelation
    
    Private relationFK_DiveSite_DiveKitLabels As Global.System.Data.DataRelation
    
    Private relationFK_DiveSite_DiveProfile As Global.System.Data.DataRelation
    
    Private relationFK_DiveSite_DiveProfileComputer As Global.System.Data.DataRelation
    
    Private relationFK_DiveSite_DivePhotos As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("DiveComputerMakes")) Is Nothing) Then
                MyBase.Tables.Add(New DiveComputerMakesDataTable(ds.Tables("DiveComputerMakes")))
            End If
            If (Not (ds.Tables("DiveComputerModel")) Is Nothing) Then
                MyBase.Tables.Add(New DiveComputerModelDataTable(ds.Tables("DiveComputerModel")))
            End If
            If (Not (ds.Tables("DiveSite")) Is Nothing) Then
                MyBase.Tables.Add(New DiveSiteDataTable(ds.Tables("DiveSite")))
            End If
            If (Not (ds.Tables("DiveKit")) Is Nothing) Then
                MyBase.Tables.Add(New DiveKitDataTable(ds.Tables("DiveKit")))
            End If
            If (Not (ds.Tables("DiveKitNumber")) Is Nothing) Then
                MyBase.Tables.Add(New DiveKitNumberDataTable(ds.Tables("DiveKitNumber")))
            End If
            If (Not (ds.Tables("DiveKitLabels")) Is Nothing) Then
                MyBase.Tables.Add(New DiveKitLabelsDataTable(ds.Tables("DiveKitLabels")))
            End If
            If (Not (ds.Tables("DiveProfile")) Is Nothing) Then
                MyBase.Tables.Add(New DiveProfileDataTable(ds.Tables("DiveProfile")))
            End If
            If (Not (ds.Tables("DiveProfileComputer")) Is Nothing) Then
                MyBase.Tables.Add(New DiveProfileComputerDataTable(ds.Tables("DiveProfileComputer")))
            End If
            If (Not (ds.Tables("DivePhotos")) Is Nothing) Then
                MyBase.Tables.Add(New DivePhotosDataTable(ds.Tables("DivePhotos")))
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
    Public ReadOnly Property DiveComputerMakes() As DiveComputerMakesDataTable
        Get
            Return Me.tableDiveComputerMakes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiveComputerModel() As DiveComputerModelDataTable
        Get
            Return Me.tableDiveComputerModel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiveSite() As DiveSiteDataTable
        Get
            Return Me.tableDiveSite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiveKit() As DiveKitDataTable
        Get
            Return Me.tableDiveKit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiveKitNumber() As DiveKitNumberDataTable
        Get
            Return Me.tableDiveKitNumber
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiveKitLabels() As DiveKitLabelsDataTable
        Get
            Return Me.tableDiveKitLabels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiveProfile() As DiveProfileDataTable
        Get
            Return Me.tableDiveProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiveProfileComputer() As DiveProfileComputerDataTable
        Get
            Return Me.tableDiveProfileComputer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DivePhotos() As DivePhotosDataTable
        Get
            Return Me.tableDivePhotos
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
        Dim cln As A_DiveLogACCESSDatabaseDataSet = CType(MyBase.Clone,A_DiveLogACCESSDatabaseDataSet)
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
            If (Not (ds.Tables("DiveComputerMakes")) Is Nothing) Then
                MyBase.Tables.Add(New DiveComputerMakesDataTable(ds.Tables("DiveComputerMakes")))
            End If
            If (Not (ds.Tables("DiveComputerModel")) Is Nothing) Then
                MyBase.Tables.Add(New DiveComputerModelDataTable(ds.Tables("DiveComputerModel")))
            End If
            If (Not (ds.Tables("DiveSite")) Is Nothing) Then
                MyBase.Tables.Add(New DiveSiteDataTable(ds.Tables("DiveSite")))
            End If
            If (Not (ds.Tables("DiveKit")) Is Nothing) Then
                MyBase.Tables.Add(New DiveKitDataTable(ds.Tables("DiveKit")))
            End If
            If (Not (ds.Tables("DiveKitNumber")) Is Nothing) Then
                MyBase.Tables.Add(New DiveKitNumberDataTable(ds.Tables("DiveKitNumber")))
            End If
            If (Not (ds.Tables("DiveKitLabels")) Is Nothing) Then
                MyBase.Tables.Add(New DiveKitLabelsDataTable(ds.Tables("DiveKitLabels")))
            End If
            If (Not (ds.Tables("DiveProfile")) Is Nothing) Then
                MyBase.Tables.Add(New DiveProfileDataTable(ds.Tables("DiveProfile")))
            End If
            If (Not (ds.Tables("DiveProfileComputer")) Is Nothing) Then
                MyBase.Tables.Add(New DiveProfileComputerDataTable(ds.Tables("DiveProfileComputer")))
            End If
            If (Not (ds.Tables("DivePhotos")) Is Nothing) Then
                MyBase.Tables.Add(New DivePhotosDataTable(ds.Tables("DivePhotos")))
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
        Me.tableDiveComputerMakes = CType(MyBase.Tables("DiveComputerMakes"),DiveComputerMakesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveComputerMakes) Is Nothing) Then
                Me.tableDiveComputerMakes.InitVars
            End If
        End If
        Me.tableDiveComputerModel = CType(MyBase.Tables("DiveComputerModel"),DiveComputerModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveComputerModel) Is Nothing) Then
                Me.tableDiveComputerModel.InitVars
            End If
        End If
        Me.tableDiveSite = CType(MyBase.Tables("DiveSite"),DiveSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveSite) Is Nothing) Then
                Me.tableDiveSite.InitVars
            End If
        End If
        Me.tableDiveKit = CType(MyBase.Tables("DiveKit"),DiveKitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveKit) Is Nothing) Then
                Me.tableDiveKit.InitVars
            End If
        End If
        Me.tableDiveKitNumber = CType(MyBase.Tables("DiveKitNumber"),DiveKitNumberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveKitNumber) Is Nothing) Then
                Me.tableDiveKitNumber.InitVars
            End If
        End If
        Me.tableDiveKitLabels = CType(MyBase.Tables("DiveKitLabels"),DiveKitLabelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveKitLabels) Is Nothing) Then
                Me.tableDiveKitLabels.InitVars
            End If
        End If
        Me.tableDiveProfile = CType(MyBase.Tables("DiveProfile"),DiveProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveProfile) Is Nothing) Then
                Me.tableDiveProfile.InitVars
            End If
        End If
        Me.tableDiveProfileComputer = CType(MyBase.Tables("DiveProfileComputer"),DiveProfileComputerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveProfileComputer) Is Nothing) Then
                Me.tableDiveProfileComputer.InitVars
            End If
        End If
        Me.tableDivePhotos = CType(MyBase.Tables("DivePhotos"),DivePhotosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDivePhotos) Is Nothing) Then
                Me.tableDivePhotos.InitVars
            End If
        End If
        Me.relationFK_DiveComputerMakes_DiveComputerModel = Me.Relations("FK_DiveComputerMakes_DiveComputerModel")
        Me.relationFK_DiveSite_DiveKit = Me.Relations("FK_DiveSite_DiveKit")
        Me.relationFK_DiveSite_DiveKitNumber = Me.Relations("FK_DiveSite_DiveKitNumber")
        Me.relationFK_DiveSite_DiveKitLabels = Me.Relations("FK_DiveSite_DiveKitLabels")
        Me.relationFK_DiveSite_DiveProfile = Me.Relations("FK_DiveSite_DiveProfile")
        Me.relationFK_DiveSite_DiveProfileComputer = Me.Relations("FK_DiveSite_DiveProfileComputer")
        Me.relationFK_DiveSite_DivePhotos = Me.Relations("FK_DiveSite_DivePhotos")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "A_DiveLogACCESSDatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/A_DiveLogACCESSDatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDiveComputerMakes = New DiveComputerMakesDataTable()
        MyBase.Tables.Add(Me.tableDiveComputerMakes)
        Me.tableDiveComputerModel = New DiveComputerModelDataTable()
        MyBase.Tables.Add(Me.tableDiveComputerModel)
        Me.tableDiveSite = New DiveSiteDataTable()
        MyBase.Tables.Add(Me.tableDiveSite)
        Me.tableDiveKit = New DiveKitDataTable()
        MyBase.Tables.Add(Me.tableDiveKit)
        Me.tableDiveKitNumber = New DiveKitNumberDataTable()
        MyBase.Tables.Add(Me.tableDiveKitNumber)
        Me.tableDiveKitLabels = New DiveKitLabelsDataTable()
        MyBase.Tables.Add(Me.tableDiveKitLabels)
        Me.tableDiveProfile = New DiveProfileDataTable()
        MyBase.Tables.Add(Me.tableDiveProfile)
        Me.tableDiveProfileComputer = New DiveProfileComputerDataTable()
        MyBase.Tables.Add(Me.tableDiveProfileComputer)
        Me.tableDivePhotos = New DivePhotosDataTable()
        MyBase.Tables.Add(Me.tableDivePhotos)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DiveComputerMakes_DiveComputerModel", New Global.System.Data.DataColumn() {Me.tableDiveComputerMakes.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveComputerModel.IDColumn})
        Me.tableDiveComputerModel.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DiveSite_DiveKit", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveKit.IDColumn})
        Me.tableDiveKit.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DiveSite_DiveKitNumber", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveKitNumber.IDColumn})
        Me.tableDiveKitNumber.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DiveSite_DiveKitLabels", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveKitLabels.IDColumn})
        Me.tableDiveKitLabels.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DiveSite_DiveProfile", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveProfile.IDColumn})
        Me.tableDiveProfile.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DiveSite_DiveProfileComputer", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveProfileComputer.IDColumn})
        Me.tableDiveProfileComputer.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DiveSite_DivePhotos", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDivePhotos.IDColumn})
        Me.tableDivePhotos.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_DiveComputerMakes_DiveComputerModel = New Global.System.Data.DataRelation("FK_DiveComputerMakes_DiveComputerModel", New Global.System.Data.DataColumn() {Me.tableDiveComputerMakes.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveComputerModel.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveComputerMakes_DiveComputerModel)
        Me.relationFK_DiveSite_DiveKit = New Global.System.Data.DataRelation("FK_DiveSite_DiveKit", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveKit.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DiveKit)
        Me.relationFK_DiveSite_DiveKitNumber = New Global.System.Data.DataRelation("FK_DiveSite_DiveKitNumber", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveKitNumber.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DiveKitNumber)
        Me.relationFK_DiveSite_DiveKitLabels = New Global.System.Data.DataRelation("FK_DiveSite_DiveKitLabels", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveKitLabels.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DiveKitLabels)
        Me.relationFK_DiveSite_DiveProfile = New Global.System.Data.DataRelation("FK_DiveSite_DiveProfile", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveProfile.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DiveProfile)
        Me.relationFK_DiveSite_DiveProfileComputer = New Global.System.Data.DataRelation("FK_DiveSite_DiveProfileComputer", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveProfileComputer.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DiveProfileComputer)
        Me.relationFK_DiveSite_DivePhotos = New Global.System.Data.DataRelation("FK_DiveSite_DivePhotos", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDivePhotos.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DivePhotos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveComputerMakes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveComputerModel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveSite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveKit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveKitNumber() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveKitLabels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveProfileComputer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDivePhotos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DiveComputerMakesRowChangeEventHandler(ByVal sender As Object, ByVal e As DiveComputerMakesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DiveComputerModelRowChangeEventHandler(ByVal sender As Object, ByVal e As DiveComputerModelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DiveSiteRowChangeEventHandler(ByVal sender As Object, ByVal e As DiveSiteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DiveKitRowChangeEventHandler(ByVal sender As Object, ByVal e As DiveKitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DiveKitNumberRowChangeEventHandler(ByVal sender As Object, ByVal e As DiveKitNumberRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DiveKitLabelsRowChangeEventHandler(ByVal sender As Object, ByVal e As DiveKitLabelsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DiveProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As DiveProfileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DiveProfileComputerRowChangeEventHandler(ByVal sender As Object, ByVal e As DiveProfileComputerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DivePhotosRowChangeEventHandler(ByVal sender As Object, ByVal e As DivePhotosRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DiveComputerMakesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DiveComputerMakesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DiveComputerMakesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DiveComputerMakesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DiveComputerModelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DiveComputerModelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DiveComputerModelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DiveComputerModelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DiveSiteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DiveSiteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DiveSiteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DiveSiteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DiveKitRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DiveKitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DiveKitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DiveKitRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DiveKitNumberRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DiveKitNumberRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DiveKitNumberRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DiveKitNumberRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DiveKitLabelsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DiveKitLabelsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DiveKitLabelsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DiveKitLabelsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DiveProfileRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DiveProfileRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DiveProfileRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DiveProfileRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DiveProfileComputerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DiveProfileComputerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DiveProfileComputerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DiveProfileComputerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DivePhotosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DivePhotosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DivePhotosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DivePhotosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
