Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("A_DiveKitACCESSDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class A_DiveKitACCESSDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableKitType As KitTypeDataTable
    
    Private tableKitDetails As KitDetailsDataTable
    
    Private relationFK_KitType_KitDetails As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("KitType")) Is Nothing) Then
                MyBase.Tables.Add(New KitTypeDataTable(ds.Tables("KitType")))
            End If
            If (Not (ds.Tables("KitDetails")) Is Nothing) Then
                MyBase.Tables.Add(New KitDetailsDataTable(ds.Tables("KitDetails")))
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
    Public ReadOnly Property KitType() As KitTypeDataTable
        Get
            Return Me.tableKitType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KitDetails() As KitDetailsDataTable
        Get
            Return Me.tableKitDetails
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
        Dim cln As A_DiveKitACCESSDataSet = CType(MyBase.Clone,A_DiveKitACCESSDataSet)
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
            If (Not (ds.Tables("KitType")) Is Nothing) Then
                MyBase.Tables.Add(New KitTypeDataTable(ds.Tables("KitType")))
            End If
            If (Not (ds.Tables("KitDetails")) Is Nothing) Then
                MyBase.Tables.Add(New KitDetailsDataTable(ds.Tables("KitDetails")))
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
        Me.tableKitType = CType(MyBase.Tables("KitType"),KitTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKitType) Is Nothing) Then
                Me.tableKitType.InitVars
            End If
        End If
        Me.tableKitDetails = CType(MyBase.Tables("KitDetails"),KitDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKitDetails) Is Nothing) Then
                Me.tableKitDetails.InitVars
            End If
        End If
        Me.relationFK_KitType_KitDetails = Me.Relations("FK_KitType_KitDetails")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "A_DiveKitACCESSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/A_DiveKitACCESSDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKitType = New KitTypeDataTable()
        MyBase.Tables.Add(Me.tableKitType)
        Me.tableKitDetails = New KitDetailsDataTable()
        MyBase.Tables.Add(Me.tableKitDetails)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_KitType_KitDetails", New Global.System.Data.DataColumn() {Me.tableKitType.DiveKitTypeColumn}, New Global.System.Data.DataColumn() {Me.tableKitDetails.DiveKitTypeColumn})
        Me.tableKitDetails.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_KitType_KitDetails = New Global.System.Data.DataRelation("FK_KitType_KitDetails", New Global.System.Data.DataColumn() {Me.tableKitType.DiveKitTypeColumn}, New Global.System.Data.DataColumn() {Me.tableKitDetails.DiveKitTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_KitType_KitDetails)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKitType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKitDetails() As Boolean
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
        Dim ds As A_DiveKitACCESSDataSet = New A_DiveKitACCESSDataSet()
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
    Public Delegate Sub KitTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As KitTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KitDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As KitDetailsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KitTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of KitTypeRow)
        
        Private columnDiveKitType As Global.System.Data.DataColumn
        
        Private columnEquipmentTypeLocked As Global.System.Data.DataColumn
        
        Private columnKitSizeLabel01 As Global.System.Data.DataColumn
        
        Private columnKitSizeLabel02 As Global.System.Data.DataColumn
        
        Private columnKitSizeLabel03 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KitType"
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
        Public ReadOnly Property DiveKitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipmentTypeLockedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentTypeLocked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitSizeLabel01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitSizeLabel01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitSizeLabel02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitSizeLabel02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitSizeLabel03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitSizeLabel03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KitTypeRow
            Get
                Return CType(Me.Rows(index),KitTypeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KitTypeRowChanging As KitTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KitTypeRowChanged As KitTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KitTypeRowDeleting As KitTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KitTypeRowDeleted As KitTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddKitTypeRow(ByVal row As KitTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddKitTypeRow(ByVal DiveKitType As String, ByVal EquipmentTypeLocked As Boolean, ByVal KitSizeLabel01 As String, ByVal KitSizeLabel02 As String, ByVal KitSizeLabel03 As String) As KitTypeRow
            Dim rowKitTypeRow As KitTypeRow = CType(Me.NewRow,KitTypeRow)
            Dim columnValuesArray() As Object = New Object() {DiveKitType, EquipmentTypeLocked, KitSizeLabel01, KitSizeLabel02, KitSizeLabel03}
            rowKitTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKitTypeRow)
            Return rowKitTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveKitType(ByVal DiveKitType As String) As KitTypeRow
            Return CType(Me.Rows.Find(New Object() {DiveKitType}),KitTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KitTypeDataTable = CType(MyBase.Clone,KitTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KitTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDiveKitType = MyBase.Columns("DiveKitType")
            Me.columnEquipmentTypeLocked = MyBase.Columns("EquipmentTypeLocked")
            Me.columnKitSizeLabel01 = MyBase.Columns("KitSizeLabel01")
            Me.columnKitSizeLabel02 = MyBase.Columns("KitSizeLabel02")
            Me.columnKitSizeLabel03 = MyBase.Columns("KitSizeLabel03")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDiveKitType = New Global.System.Data.DataColumn("DiveKitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitType)
            Me.columnEquipmentTypeLocked = New Global.System.Data.DataColumn("EquipmentTypeLocked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentTypeLocked)
            Me.columnKitSizeLabel01 = New Global.System.Data.DataColumn("KitSizeLabel01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSizeLabel01)
            Me.columnKitSizeLabel02 = New Global.System.Data.DataColumn("KitSizeLabel02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSizeLabel02)
            Me.columnKitSizeLabel03 = New Global.System.Data.DataColumn("KitSizeLabel03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSizeLabel03)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveKitType}, true))
            Me.columnDiveKitType.AllowDBNull = false
            Me.columnDiveKitType.Unique = true
            Me.columnEquipmentTypeLocked.DefaultValue = CType(false,Boolean)
            Me.columnKitSizeLabel01.DefaultValue = CType("",String)
            Me.columnKitSizeLabel02.DefaultValue = CType("",String)
            Me.columnKitSizeLabel03.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewKitTypeRow() As KitTypeRow
            Return CType(Me.NewRow,KitTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KitTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KitTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KitTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent KitTypeRowChanged(Me, New KitTypeRowChangeEvent(CType(e.Row,KitTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KitTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent KitTypeRowChanging(Me, New KitTypeRowChangeEvent(CType(e.Row,KitTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KitTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent KitTypeRowDeleted(Me, New KitTypeRowChangeEvent(CType(e.Row,KitTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KitTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent KitTypeRowDeleting(Me, New KitTypeRowChangeEvent(CType(e.Row,KitTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveKitTypeRow(ByVal row As KitTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveKitACCESSDataSet = New A_DiveKitACCESSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KitTypeDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KitDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of KitDetailsRow)
        
        Private columnKitID As Global.System.Data.DataColumn
        
        Private columnDiveKitType As Global.System.Data.DataColumn
        
        Private columnKitIDNumber As Global.System.Data.DataColumn
        
        Private columnKitTypeAndNumber As Global.System.Data.DataColumn
        
        Private columnKitMake As Global.System.Data.DataColumn
        
        Private columnKitModel As Global.System.Data.DataColumn
        
        Private columnKitSerialNumber As Global.System.Data.DataColumn
        
        Private columnKitType As Global.System.Data.DataColumn
        
        Private columnKitSize1 As Global.System.Data.DataColumn
        
        Private columnKitSize2 As Global.System.Data.DataColumn
        
        Private columnKitSize3 As Global.System.Data.DataColumn
        
        Private columnKitDatePurchased As Global.System.Data.DataColumn
        
        Private columnKitFrom As Global.System.Data.DataColumn
        
        Private columnKitDespossesed As Global.System.Data.DataColumn
        
        Private columnKitDisposesedDate As Global.System.Data.DataColumn
        
        Private columnKitNotes As Global.System.Data.DataColumn
        
        Private columnKitPartOfDefaultKit As Global.System.Data.DataColumn
        
        Private columnKitAddToCheckList As Global.System.Data.DataColumn
        
        Private columnKitVisualLast As Global.System.Data.DataColumn
        
        Private columnKitVisualInterval As Global.System.Data.DataColumn
        
        Private columnKitVisualNext As Global.System.Data.DataColumn
        
        Private columnKitMechanicalLast As Global.System.Data.DataColumn
        
        Private columnKitMechanicalInterval As Global.System.Data.DataColumn
        
        Private columnKitMechanicalNext As Global.System.Data.DataColumn
        
        Private columnKitServiceLast As Global.System.Data.DataColumn
        
        Private columnKitServiceInterval As Global.System.Data.DataColumn
        
        Private columnKitServiceNext As Global.System.Data.DataColumn
        
        Private columnKitServiceInstructions As Global.System.Data.DataColumn
        
        Private columnKitDiveHoursSinceVisual As Global.System.Data.DataColumn
        
        Private columnKitDiveHoursSinceMechanical As Global.System.Data.DataColumn
        
        Private columnKitDiveHoursSinceService As Global.System.Data.DataColumn
        
        Private columnKitTotalDivedHours1 As Global.System.Data.DataColumn
        
        Private columnKitTotalDivedHours3 As Global.System.Data.DataColumn
        
        Private Shared columnKitDatePurchased_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnKitDisposesedDate_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnKitVisualLast_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnKitVisualNext_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnKitMechanicalLast_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnKitMechanicalNext_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnKitServiceLast_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnKitServiceNext_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KitDetails"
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
        Public ReadOnly Property KitIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitIDNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitTypeAndNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitTypeAndNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitMakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitMake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitModel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitSerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitSize1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitSize1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitSize2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitSize2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitSize3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitSize3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitDatePurchasedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitDatePurchased
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitDespossesedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitDespossesed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitDisposesedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitDisposesedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitPartOfDefaultKitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitPartOfDefaultKit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitAddToCheckListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitAddToCheckList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitVisualLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitVisualLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitVisualIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitVisualInterval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitVisualNextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitVisualNext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitMechanicalLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitMechanicalLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitMechanicalIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitMechanicalInterval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitMechanicalNextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitMechanicalNext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitServiceLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitServiceLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitServiceIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitServiceInterval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitServiceNextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitServiceNext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitServiceInstructionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitServiceInstructions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitDiveHoursSinceVisualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitDiveHoursSinceVisual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitDiveHoursSinceMechanicalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitDiveHoursSinceMechanical
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitDiveHoursSinceServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitDiveHoursSinceService
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitTotalDivedHours1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitTotalDivedHours1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KitTotalDivedHours3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitTotalDivedHours3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KitDetailsRow
            Get
                Return CType(Me.Rows(index),KitDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KitDetailsRowChanging As KitDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KitDetailsRowChanged As KitDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KitDetailsRowDeleting As KitDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KitDetailsRowDeleted As KitDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddKitDetailsRow(ByVal row As KitDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddKitDetailsRow(ByVal parentKitTypeRowByFK_KitType_KitDetails As KitTypeRow, ByVal KitIDNumber As Integer, ByVal KitTypeAndNumber As String, ByVal KitMake As String, ByVal KitModel As String, ByVal KitSerialNumber As String, ByVal KitType As String, ByVal KitSize1 As String, ByVal KitSize2 As String, ByVal KitSize3 As Single, ByVal KitDatePurchased As Date, ByVal KitFrom As String, ByVal KitDespossesed As Boolean, ByVal KitDisposesedDate As Date, ByVal KitNotes As String, ByVal KitPartOfDefaultKit As Boolean, ByVal KitAddToCheckList As Boolean, ByVal KitVisualLast As Date, ByVal KitVisualInterval As String, ByVal KitVisualNext As Date, ByVal KitMechanicalLast As Date, ByVal KitMechanicalInterval As String, ByVal KitMechanicalNext As Date, ByVal KitServiceLast As Date, ByVal KitServiceInterval As String, ByVal KitServiceNext As Date, ByVal KitServiceInstructions As String, ByVal KitDiveHoursSinceVisual As Single, ByVal KitDiveHoursSinceMechanical As Single, ByVal KitDiveHoursSinceService As Single, ByVal KitTotalDivedHours1 As Single, ByVal KitTotalDivedHours3 As Single) As KitDetailsRow
            Dim rowKitDetailsRow As KitDetailsRow = CType(Me.NewRow,KitDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, KitIDNumber, KitTypeAndNumber, KitMake, KitModel, KitSerialNumber, KitType, KitSize1, KitSize2, KitSize3, KitDatePurchased, KitFrom, KitDespossesed, KitDisposesedDate, KitNotes, KitPartOfDefaultKit, KitAddToCheckList, KitVisualLast, KitVisualInterval, KitVisualNext, KitMechanicalLast, KitMechanicalInterval, KitMechanicalNext, KitServiceLast, KitServiceInterval, KitServiceNext, KitServiceInstructions, KitDiveHoursSinceVisual, KitDiveHoursSinceMechanical, KitDiveHoursSinceService, KitTotalDivedHours1, KitTotalDivedHours3}
            If (Not (parentKitTypeRowByFK_KitType_KitDetails) Is Nothing) Then
                columnValuesArray(1) = parentKitTypeRowByFK_KitType_KitDetails(0)
            End If
            rowKitDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKitDetailsRow)
            Return rowKitDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKitID(ByVal KitID As Integer) As KitDetailsRow
            Return CType(Me.Rows.Find(New Object() {KitID}),KitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KitDetailsDataTable = CType(MyBase.Clone,KitDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KitDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKitID = MyBase.Columns("KitID")
            Me.columnDiveKitType = MyBase.Columns("DiveKitType")
            Me.columnKitIDNumber = MyBase.Columns("KitIDNumber")
            Me.columnKitTypeAndNumber = MyBase.Columns("KitTypeAndNumber")
            Me.columnKitMake = MyBase.Columns("KitMake")
            Me.columnKitModel = MyBase.Columns("KitModel")
            Me.columnKitSerialNumber = MyBase.Columns("KitSerialNumber")
            Me.columnKitType = MyBase.Columns("KitType")
            Me.columnKitSize1 = MyBase.Columns("KitSize1")
            Me.columnKitSize2 = MyBase.Columns("KitSize2")
            Me.columnKitSize3 = MyBase.Columns("KitSize3")
            Me.columnKitDatePurchased = MyBase.Columns("KitDatePurchased")
            Me.columnKitFrom = MyBase.Columns("KitFrom")
            Me.columnKitDespossesed = MyBase.Columns("KitDespossesed")
            Me.columnKitDisposesedDate = MyBase.Columns("KitDisposesedDate")
            Me.columnKitNotes = MyBase.Columns("KitNotes")
            Me.columnKitPartOfDefaultKit = MyBase.Columns("KitPartOfDefaultKit")
            Me.columnKitAddToCheckList = MyBase.Columns("KitAddToCheckList")
            Me.columnKitVisualLast = MyBase.Columns("KitVisualLast")
            Me.columnKitVisualInterval = MyBase.Columns("KitVisualInterval")
            Me.columnKitVisualNext = MyBase.Columns("KitVisualNext")
            Me.columnKitMechanicalLast = MyBase.Columns("KitMechanicalLast")
            Me.columnKitMechanicalInterval = MyBase.Columns("KitMechanicalInterval")
            Me.columnKitMechanicalNext = MyBase.Columns("KitMechanicalNext")
            Me.columnKitServiceLast = MyBase.Columns("KitServiceLast")
            Me.columnKitServiceInterval = MyBase.Columns("KitServiceInterval")
            Me.columnKitServiceNext = MyBase.Columns("KitServiceNext")
            Me.columnKitServiceInstructions = MyBase.Columns("KitServiceInstructions")
            Me.columnKitDiveHoursSinceVisual = MyBase.Columns("KitDiveHoursSinceVisual")
            Me.columnKitDiveHoursSinceMechanical = MyBase.Columns("KitDiveHoursSinceMechanical")
            Me.columnKitDiveHoursSinceService = MyBase.Columns("KitDiveHoursSinceService")
            Me.columnKitTotalDivedHours1 = MyBase.Columns("KitTotalDivedHours1")
            Me.columnKitTotalDivedHours3 = MyBase.Columns("KitTotalDivedHours3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKitID = New Global.System.Data.DataColumn("KitID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitID)
            Me.columnDiveKitType = New Global.System.Data.DataColumn("DiveKitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitType)
            Me.columnKitIDNumber = New Global.System.Data.DataColumn("KitIDNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitIDNumber)
            Me.columnKitTypeAndNumber = New Global.System.Data.DataColumn("KitTypeAndNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTypeAndNumber)
            Me.columnKitMake = New Global.System.Data.DataColumn("KitMake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitMake)
            Me.columnKitModel = New Global.System.Data.DataColumn("KitModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitModel)
            Me.columnKitSerialNumber = New Global.System.Data.DataColumn("KitSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSerialNumber)
            Me.columnKitType = New Global.System.Data.DataColumn("KitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitType)
            Me.columnKitSize1 = New Global.System.Data.DataColumn("KitSize1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSize1)
            Me.columnKitSize2 = New Global.System.Data.DataColumn("KitSize2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSize2)
            Me.columnKitSize3 = New Global.System.Data.DataColumn("KitSize3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSize3)
            Me.columnKitDatePurchased = New Global.System.Data.DataColumn("KitDatePurchased", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDatePurchased)
            Me.columnKitFrom = New Global.System.Data.DataColumn("KitFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitFrom)
            Me.columnKitDespossesed = New Global.System.Data.DataColumn("KitDespossesed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDespossesed)
            Me.columnKitDisposesedDate = New Global.System.Data.DataColumn("KitDisposesedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDisposesedDate)
            Me.columnKitNotes = New Global.System.Data.DataColumn("KitNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitNotes)
            Me.columnKitPartOfDefaultKit = New Global.System.Data.DataColumn("KitPartOfDefaultKit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitPartOfDefaultKit)
            Me.columnKitAddToCheckList = New Global.System.Data.DataColumn("KitAddToCheckList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitAddToCheckList)
            Me.columnKitVisualLast = New Global.System.Data.DataColumn("KitVisualLast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitVisualLast)
            Me.columnKitVisualInterval = New Global.System.Data.DataColumn("KitVisualInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitVisualInterval)
            Me.columnKitVisualNext = New Global.System.Data.DataColumn("KitVisualNext", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitVisualNext)
            Me.columnKitMechanicalLast = New Global.System.Data.DataColumn("KitMechanicalLast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitMechanicalLast)
            Me.columnKitMechanicalInterval = New Global.System.Data.DataColumn("KitMechanicalInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitMechanicalInterval)
            Me.columnKitMechanicalNext = New Global.System.Data.DataColumn("KitMechanicalNext", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitMechanicalNext)
            Me.columnKitServiceLast = New Global.System.Data.DataColumn("KitServiceLast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitServiceLast)
            Me.columnKitServiceInterval = New Global.System.Data.DataColumn("KitServiceInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitServiceInterval)
            Me.columnKitServiceNext = New Global.System.Data.DataColumn("KitServiceNext", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitServiceNext)
            Me.columnKitServiceInstructions = New Global.System.Data.DataColumn("KitServiceInstructions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitServiceInstructions)
            Me.columnKitDiveHoursSinceVisual = New Global.System.Data.DataColumn("KitDiveHoursSinceVisual", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDiveHoursSinceVisual)
            Me.columnKitDiveHoursSinceMechanical = New Global.System.Data.DataColumn("KitDiveHoursSinceMechanical", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDiveHoursSinceMechanical)
            Me.columnKitDiveHoursSinceService = New Global.System.Data.DataColumn("KitDiveHoursSinceService", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDiveHoursSinceService)
            Me.columnKitTotalDivedHours1 = New Global.System.Data.DataColumn("KitTotalDivedHours1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTotalDivedHours1)
            Me.columnKitTotalDivedHours3 = New Global.System.Data.DataColumn("KitTotalDivedHours3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTotalDivedHours3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKitID}, true))
            Me.columnKitID.AutoIncrement = true
            Me.columnKitID.AutoIncrementSeed = 1
            Me.columnKitID.AllowDBNull = false
            Me.columnKitID.Unique = true
            Me.columnKitIDNumber.DefaultValue = CType(0,Integer)
            Me.columnKitTypeAndNumber.DefaultValue = CType("",String)
            Me.columnKitMake.DefaultValue = CType("",String)
            Me.columnKitModel.DefaultValue = CType("",String)
            Me.columnKitSerialNumber.DefaultValue = CType("",String)
            Me.columnKitType.DefaultValue = CType("",String)
            Me.columnKitSize1.DefaultValue = CType("",String)
            Me.columnKitSize2.DefaultValue = CType("",String)
            Me.columnKitSize3.DefaultValue = CType(0,Single)
            Me.columnKitDatePurchased.DefaultValue = CType(KitDetailsDataTable.columnKitDatePurchased_defaultValue,Date)
            Me.columnKitFrom.DefaultValue = CType("",String)
            Me.columnKitDespossesed.DefaultValue = CType(false,Boolean)
            Me.columnKitDisposesedDate.DefaultValue = CType(KitDetailsDataTable.columnKitDisposesedDate_defaultValue,Date)
            Me.columnKitNotes.DefaultValue = CType("",String)
            Me.columnKitPartOfDefaultKit.DefaultValue = CType(false,Boolean)
            Me.columnKitAddToCheckList.DefaultValue = CType(false,Boolean)
            Me.columnKitVisualLast.DefaultValue = CType(KitDetailsDataTable.columnKitVisualLast_defaultValue,Date)
            Me.columnKitVisualInterval.DefaultValue = CType("",String)
            Me.columnKitVisualNext.DefaultValue = CType(KitDetailsDataTable.columnKitVisualNext_defaultValue,Date)
            Me.columnKitMechanicalLast.DefaultValue = CType(KitDetailsDataTable.columnKitMechanicalLast_defaultValue,Date)
            Me.columnKitMechanicalInterval.DefaultValue = CType("",String)
            Me.columnKitMechanicalNext.DefaultValue = CType(KitDetailsDataTable.columnKitMechanicalNext_defaultValue,Date)
            Me.columnKitServiceLast.DefaultValue = CType(KitDetailsDataTable.columnKitServiceLast_defaultValue,Date)
            Me.columnKitServiceInterval.DefaultValue = CType("",String)
            Me.columnKitServiceNext.DefaultValue = CType(KitDetailsDataTable.columnKitServiceNext_defaultValue,Date)
            Me.columnKitServiceInstructions.DefaultValue = CType("",String)
            Me.columnKitDiveHoursSinceVisual.DefaultValue = CType(0,Single)
            Me.columnKitDiveHoursSinceMechanical.DefaultValue = CType(0,Single)
            Me.columnKitDiveHoursSinceService.DefaultValue = CType(0,Single)
            Me.columnKitTotalDivedHours1.DefaultValue = CType(0,Single)
            Me.columnKitTotalDivedHours3.DefaultValue = CType(0,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewKitDetailsRow() As KitDetailsRow
            Return CType(Me.NewRow,KitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KitDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KitDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent KitDetailsRowChanged(Me, New KitDetailsRowChangeEvent(CType(e.Row,KitDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KitDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent KitDetailsRowChanging(Me, New KitDetailsRowChangeEvent(CType(e.Row,KitDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KitDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent KitDetailsRowDeleted(Me, New KitDetailsRowChangeEvent(CType(e.Row,KitDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KitDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent KitDetailsRowDeleting(Me, New KitDetailsRowChangeEvent(CType(e.Row,KitDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveKitDetailsRow(ByVal row As KitDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveKitACCESSDataSet = New A_DiveKitACCESSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KitDetailsDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KitTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableKitType As KitTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKitType = CType(Me.Table,KitTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitType() As String
            Get
                Return CType(Me(Me.tableKitType.DiveKitTypeColumn),String)
            End Get
            Set
                Me(Me.tableKitType.DiveKitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentTypeLocked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKitType.EquipmentTypeLockedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentTypeLocked' in table 'KitType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitType.EquipmentTypeLockedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSizeLabel01() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitType.KitSizeLabel01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSizeLabel01' in table 'KitType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitType.KitSizeLabel01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSizeLabel02() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitType.KitSizeLabel02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSizeLabel02' in table 'KitType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitType.KitSizeLabel02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSizeLabel03() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitType.KitSizeLabel03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSizeLabel03' in table 'KitType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitType.KitSizeLabel03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipmentTypeLockedNull() As Boolean
            Return Me.IsNull(Me.tableKitType.EquipmentTypeLockedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipmentTypeLockedNull()
            Me(Me.tableKitType.EquipmentTypeLockedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitSizeLabel01Null() As Boolean
            Return Me.IsNull(Me.tableKitType.KitSizeLabel01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitSizeLabel01Null()
            Me(Me.tableKitType.KitSizeLabel01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitSizeLabel02Null() As Boolean
            Return Me.IsNull(Me.tableKitType.KitSizeLabel02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitSizeLabel02Null()
            Me(Me.tableKitType.KitSizeLabel02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitSizeLabel03Null() As Boolean
            Return Me.IsNull(Me.tableKitType.KitSizeLabel03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitSizeLabel03Null()
            Me(Me.tableKitType.KitSizeLabel03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetKitDetailsRows() As KitDetailsRow()
            If (Me.Table.ChildRelations("FK_KitType_KitDetails") Is Nothing) Then
                Return New KitDetailsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_KitType_KitDetails")),KitDetailsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KitDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableKitDetails As KitDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKitDetails = CType(Me.Table,KitDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitID() As Integer
            Get
                Return CType(Me(Me.tableKitDetails.KitIDColumn),Integer)
            End Get
            Set
                Me(Me.tableKitDetails.KitIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.DiveKitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitType' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.DiveKitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitIDNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitIDNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitIDNumber' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitIDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitTypeAndNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitTypeAndNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitTypeAndNumber' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitTypeAndNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitMake() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitMakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitMake' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitMakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitModel() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitModel' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitSerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSerialNumber' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitType' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSize1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitSize1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSize1' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitSize1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSize2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitSize2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSize2' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitSize2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSize3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitSize3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSize3' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitSize3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDatePurchased() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitDatePurchasedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDatePurchased' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitDatePurchasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitFrom' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDespossesed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitDespossesedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDespossesed' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitDespossesedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDisposesedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitDisposesedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDisposesedDate' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitDisposesedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitNotes' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitPartOfDefaultKit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitPartOfDefaultKitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitPartOfDefaultKit' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitPartOfDefaultKitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitAddToCheckList() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitAddToCheckListColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitAddToCheckList' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitAddToCheckListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitVisualLast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitVisualLastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitVisualLast' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitVisualLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitVisualInterval() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitVisualIntervalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitVisualInterval' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitVisualIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitVisualNext() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitVisualNextColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitVisualNext' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitVisualNextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitMechanicalLast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitMechanicalLastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitMechanicalLast' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitMechanicalLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitMechanicalInterval() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitMechanicalIntervalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitMechanicalInterval' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitMechanicalIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitMechanicalNext() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitMechanicalNextColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitMechanicalNext' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitMechanicalNextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitServiceLast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitServiceLastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitServiceLast' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitServiceLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitServiceInterval() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitServiceIntervalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitServiceInterval' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitServiceIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitServiceNext() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitServiceNextColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitServiceNext' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitServiceNextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitServiceInstructions() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitServiceInstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitServiceInstructions' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitServiceInstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDiveHoursSinceVisual() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitDiveHoursSinceVisualColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDiveHoursSinceVisual' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitDiveHoursSinceVisualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDiveHoursSinceMechanical() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitDiveHoursSinceMechanicalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDiveHoursSinceMechanical' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitDiveHoursSinceMechanicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDiveHoursSinceService() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitDiveHoursSinceServiceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDiveHoursSinceService' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitDiveHoursSinceServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitTotalDivedHours1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitTotalDivedHours1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitTotalDivedHours1' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitTotalDivedHours1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitTotalDivedHours3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKitDetails.KitTotalDivedHours3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitTotalDivedHours3' in table 'KitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitDetails.KitTotalDivedHours3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitTypeRow() As KitTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_KitType_KitDetails")),KitTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_KitType_KitDetails"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitTypeNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.DiveKitTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitTypeNull()
            Me(Me.tableKitDetails.DiveKitTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitIDNumberNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitIDNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitIDNumberNull()
            Me(Me.tableKitDetails.KitIDNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitTypeAndNumberNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitTypeAndNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitTypeAndNumberNull()
            Me(Me.tableKitDetails.KitTypeAndNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitMakeNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitMakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitMakeNull()
            Me(Me.tableKitDetails.KitMakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitModelNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitModelNull()
            Me(Me.tableKitDetails.KitModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitSerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitSerialNumberNull()
            Me(Me.tableKitDetails.KitSerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitTypeNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitTypeNull()
            Me(Me.tableKitDetails.KitTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitSize1Null() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitSize1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitSize1Null()
            Me(Me.tableKitDetails.KitSize1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitSize2Null() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitSize2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitSize2Null()
            Me(Me.tableKitDetails.KitSize2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitSize3Null() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitSize3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitSize3Null()
            Me(Me.tableKitDetails.KitSize3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitDatePurchasedNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitDatePurchasedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitDatePurchasedNull()
            Me(Me.tableKitDetails.KitDatePurchasedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitFromNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitFromNull()
            Me(Me.tableKitDetails.KitFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitDespossesedNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitDespossesedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitDespossesedNull()
            Me(Me.tableKitDetails.KitDespossesedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitDisposesedDateNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitDisposesedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitDisposesedDateNull()
            Me(Me.tableKitDetails.KitDisposesedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitNotesNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitNotesNull()
            Me(Me.tableKitDetails.KitNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitPartOfDefaultKitNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitPartOfDefaultKitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitPartOfDefaultKitNull()
            Me(Me.tableKitDetails.KitPartOfDefaultKitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitAddToCheckListNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitAddToCheckListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitAddToCheckListNull()
            Me(Me.tableKitDetails.KitAddToCheckListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitVisualLastNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitVisualLastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitVisualLastNull()
            Me(Me.tableKitDetails.KitVisualLastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitVisualIntervalNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitVisualIntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitVisualIntervalNull()
            Me(Me.tableKitDetails.KitVisualIntervalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitVisualNextNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitVisualNextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitVisualNextNull()
            Me(Me.tableKitDetails.KitVisualNextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitMechanicalLastNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitMechanicalLastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitMechanicalLastNull()
            Me(Me.tableKitDetails.KitMechanicalLastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitMechanicalIntervalNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitMechanicalIntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitMechanicalIntervalNull()
            Me(Me.tableKitDetails.KitMechanicalIntervalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitMechanicalNextNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitMechanicalNextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitMechanicalNextNull()
            Me(Me.tableKitDetails.KitMechanicalNextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitServiceLastNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitServiceLastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitServiceLastNull()
            Me(Me.tableKitDetails.KitServiceLastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitServiceIntervalNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitServiceIntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitServiceIntervalNull()
            Me(Me.tableKitDetails.KitServiceIntervalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitServiceNextNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitServiceNextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitServiceNextNull()
            Me(Me.tableKitDetails.KitServiceNextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitServiceInstructionsNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitServiceInstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitServiceInstructionsNull()
            Me(Me.tableKitDetails.KitServiceInstructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitDiveHoursSinceVisualNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitDiveHoursSinceVisualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitDiveHoursSinceVisualNull()
            Me(Me.tableKitDetails.KitDiveHoursSinceVisualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitDiveHoursSinceMechanicalNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitDiveHoursSinceMechanicalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitDiveHoursSinceMechanicalNull()
            Me(Me.tableKitDetails.KitDiveHoursSinceMechanicalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitDiveHoursSinceServiceNull() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitDiveHoursSinceServiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitDiveHoursSinceServiceNull()
            Me(Me.tableKitDetails.KitDiveHoursSinceServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitTotalDivedHours1Null() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitTotalDivedHours1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitTotalDivedHours1Null()
            Me(Me.tableKitDetails.KitTotalDivedHours1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKitTotalDivedHours3Null() As Boolean
            Return Me.IsNull(Me.tableKitDetails.KitTotalDivedHours3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKitTotalDivedHours3Null()
            Me(Me.tableKitDetails.KitTotalDivedHours3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class KitTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KitTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As KitTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As KitTypeRow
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
    Public Class KitDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KitDetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As KitDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As KitDetailsRow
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
