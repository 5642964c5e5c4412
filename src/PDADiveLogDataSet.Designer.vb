Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PDADiveLogDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDiveKit As DiveKitDataTable
    
    Private tableDiveProfile As DiveProfileDataTable
    
    Private tableDiveProfileComputer As DiveProfileComputerDataTable
    
    Private tableDiveSite As DiveSiteDataTable
    
    Private relationFK_DiveSite_DiveKit As Global.System.Data.DataRelation
    
    Private relationFK_DiveSite_DiveProfile As Global.System.Data.DataRelation
    
    Private relationFK_DiveSite_DiveProfileComputer As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("DiveKit")) Is Nothing) Then
                MyBase.Tables.Add(New DiveKitDataTable(ds.Tables("DiveKit")))
            End If
            If (Not (ds.Tables("DiveProfile")) Is Nothing) Then
                MyBase.Tables.Add(New DiveProfileDataTable(ds.Tables("DiveProfile")))
            End If
            If (Not (ds.Tables("DiveProfileComputer")) Is Nothing) Then
                MyBase.Tables.Add(New DiveProfileComputerDataTable(ds.Tables("DiveProfileComputer")))
            End If
            If (Not (ds.Tables("DiveSite")) Is Nothing) Then
                MyBase.Tables.Add(New DiveSiteDataTable(ds.Tables("DiveSite")))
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
    Public ReadOnly Property DiveKit() As DiveKitDataTable
        Get
            Return Me.tableDiveKit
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
    Public ReadOnly Property DiveSite() As DiveSiteDataTable
        Get
            Return Me.tableDiveSite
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
        Dim cln As PDADiveLogDataSet = CType(MyBase.Clone,PDADiveLogDataSet)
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
            If (Not (ds.Tables("DiveKit")) Is Nothing) Then
                MyBase.Tables.Add(New DiveKitDataTable(ds.Tables("DiveKit")))
            End If
            If (Not (ds.Tables("DiveProfile")) Is Nothing) Then
                MyBase.Tables.Add(New DiveProfileDataTable(ds.Tables("DiveProfile")))
            End If
            If (Not (ds.Tables("DiveProfileComputer")) Is Nothing) Then
                MyBase.Tables.Add(New DiveProfileComputerDataTable(ds.Tables("DiveProfileComputer")))
            End If
            If (Not (ds.Tables("DiveSite")) Is Nothing) Then
                MyBase.Tables.Add(New DiveSiteDataTable(ds.Tables("DiveSite")))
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
        Me.tableDiveKit = CType(MyBase.Tables("DiveKit"),DiveKitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveKit) Is Nothing) Then
                Me.tableDiveKit.InitVars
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
        Me.tableDiveSite = CType(MyBase.Tables("DiveSite"),DiveSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiveSite) Is Nothing) Then
                Me.tableDiveSite.InitVars
            End If
        End If
        Me.relationFK_DiveSite_DiveKit = Me.Relations("FK_DiveSite_DiveKit")
        Me.relationFK_DiveSite_DiveProfile = Me.Relations("FK_DiveSite_DiveProfile")
        Me.relationFK_DiveSite_DiveProfileComputer = Me.Relations("FK_DiveSite_DiveProfileComputer")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "PDADiveLogDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PDADiveLogDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDiveKit = New DiveKitDataTable()
        MyBase.Tables.Add(Me.tableDiveKit)
        Me.tableDiveProfile = New DiveProfileDataTable()
        MyBase.Tables.Add(Me.tableDiveProfile)
        Me.tableDiveProfileComputer = New DiveProfileComputerDataTable()
        MyBase.Tables.Add(Me.tableDiveProfileComputer)
        Me.tableDiveSite = New DiveSiteDataTable()
        MyBase.Tables.Add(Me.tableDiveSite)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DiveSite_DiveKit", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveKit.IDColumn})
        Me.tableDiveKit.Constraints.Add(fkc)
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
        Me.relationFK_DiveSite_DiveKit = New Global.System.Data.DataRelation("FK_DiveSite_DiveKit", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveKit.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DiveKit)
        Me.relationFK_DiveSite_DiveProfile = New Global.System.Data.DataRelation("FK_DiveSite_DiveProfile", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveProfile.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DiveProfile)
        Me.relationFK_DiveSite_DiveProfileComputer = New Global.System.Data.DataRelation("FK_DiveSite_DiveProfileComputer", New Global.System.Data.DataColumn() {Me.tableDiveSite.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDiveProfileComputer.IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DiveSite_DiveProfileComputer)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDiveKit() As Boolean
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
    Private Function ShouldSerializeDiveSite() As Boolean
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
        Dim ds As PDADiveLogDataSet = New PDADiveLogDataSet()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DiveKitDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveKitRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnKitHood As Global.System.Data.DataColumn
        
        Private columnKitMask As Global.System.Data.DataColumn
        
        Private columnKitSnorkel As Global.System.Data.DataColumn
        
        Private columnKitSwim As Global.System.Data.DataColumn
        
        Private columnKitHalfWet As Global.System.Data.DataColumn
        
        Private columnKitFullWet As Global.System.Data.DataColumn
        
        Private columnKitSemiDry As Global.System.Data.DataColumn
        
        Private columnKitDry As Global.System.Data.DataColumn
        
        Private columnKitThermals As Global.System.Data.DataColumn
        
        Private columnKitGloves As Global.System.Data.DataColumn
        
        Private columnKitMittens As Global.System.Data.DataColumn
        
        Private columnKitSPG As Global.System.Data.DataColumn
        
        Private columnKitComputer As Global.System.Data.DataColumn
        
        Private columnKitKnife As Global.System.Data.DataColumn
        
        Private columnKitBoots As Global.System.Data.DataColumn
        
        Private columnKitFins As Global.System.Data.DataColumn
        
        Private columnKitBCD As Global.System.Data.DataColumn
        
        Private columnKitTank01 As Global.System.Data.DataColumn
        
        Private columnKitTank02 As Global.System.Data.DataColumn
        
        Private columnKitPony As Global.System.Data.DataColumn
        
        Private columnKitDC01 As Global.System.Data.DataColumn
        
        Private columnKitDC02 As Global.System.Data.DataColumn
        
        Private columnKitWeights As Global.System.Data.DataColumn
        
        Private columnKitWeightBelt As Global.System.Data.DataColumn
        
        Private columnKitWeightItergrated As Global.System.Data.DataColumn
        
        Private columnKitWeightValue As Global.System.Data.DataColumn
        
        Private columnKitMarkerBuoy As Global.System.Data.DataColumn
        
        Private columnKitTorch01 As Global.System.Data.DataColumn
        
        Private columnKitTorch02 As Global.System.Data.DataColumn
        
        Private columnKitReel As Global.System.Data.DataColumn
        
        Private columnKitSpearGun As Global.System.Data.DataColumn
        
        Private columnKit1stStage01 As Global.System.Data.DataColumn
        
        Private columnKit1stStage02 As Global.System.Data.DataColumn
        
        Private columnKit1stStage03 As Global.System.Data.DataColumn
        
        Private columnKit1stStage04 As Global.System.Data.DataColumn
        
        Private columnKit1stStage05 As Global.System.Data.DataColumn
        
        Private columnKit2ndStage01 As Global.System.Data.DataColumn
        
        Private columnKit2ndStage02 As Global.System.Data.DataColumn
        
        Private columnKit2ndStage03 As Global.System.Data.DataColumn
        
        Private columnKit2ndStage04 As Global.System.Data.DataColumn
        
        Private columnKit2ndStage05 As Global.System.Data.DataColumn
        
        Private columnKitWSlate As Global.System.Data.DataColumn
        
        Private columnKitCamera As Global.System.Data.DataColumn
        
        Private columnKitVideo As Global.System.Data.DataColumn
        
        Private columnKitNet As Global.System.Data.DataColumn
        
        Private columnKitFlag As Global.System.Data.DataColumn
        
        Private columnKitBuddyLine As Global.System.Data.DataColumn
        
        Private columnKitScooter As Global.System.Data.DataColumn
        
        Private columnKitCPRMask As Global.System.Data.DataColumn
        
        Private columnKitStrobe As Global.System.Data.DataColumn
        
        Private columnKitDepthGuage As Global.System.Data.DataColumn
        
        Private columnKitTankWP01 As Global.System.Data.DataColumn
        
        Private columnKitTankWP02 As Global.System.Data.DataColumn
        
        Private columnKitPonyWP As Global.System.Data.DataColumn
        
        Private columnKitDCWP01 As Global.System.Data.DataColumn
        
        Private columnKitDCWP02 As Global.System.Data.DataColumn
        
        Private columnKitTankSize01 As Global.System.Data.DataColumn
        
        Private columnKitTankSize02 As Global.System.Data.DataColumn
        
        Private columnKitPonySize As Global.System.Data.DataColumn
        
        Private columnKitDCSize01 As Global.System.Data.DataColumn
        
        Private columnKitDCSize02 As Global.System.Data.DataColumn
        
        Private columnKitCompass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveKit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitHoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitHood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitSnorkelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitSnorkel
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitRowChanging As DiveKitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitRowChanged As DiveKitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitRowDeleting As DiveKitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitRowDeleted As DiveKitRowChangeEventHandler
        
    End Class
    
End Class
