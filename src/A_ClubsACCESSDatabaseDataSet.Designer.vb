Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("A_ClubsACCESSDatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class A_ClubsACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableClubDetails As ClubDetailsDataTable
    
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
            If (Not (ds.Tables("ClubDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ClubDetailsDataTable(ds.Tables("ClubDetails")))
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
    Public ReadOnly Property ClubDetails() As ClubDetailsDataTable
        Get
            Return Me.tableClubDetails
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
        Dim cln As A_ClubsACCESSDatabaseDataSet = CType(MyBase.Clone,A_ClubsACCESSDatabaseDataSet)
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
            If (Not (ds.Tables("ClubDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ClubDetailsDataTable(ds.Tables("ClubDetails")))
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
        Me.tableClubDetails = CType(MyBase.Tables("ClubDetails"),ClubDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClubDetails) Is Nothing) Then
                Me.tableClubDetails.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "A_ClubsACCESSDatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/A_ClubsACCESSDatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClubDetails = New ClubDetailsDataTable()
        MyBase.Tables.Add(Me.tableClubDetails)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClubDetails() As Boolean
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
        Dim ds As A_ClubsACCESSDatabaseDataSet = New A_ClubsACCESSDatabaseDataSet()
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
    Public Delegate Sub ClubDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As ClubDetailsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ClubDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClubDetailsRow)
        
        Private columnClubID As Global.System.Data.DataColumn
        
        Private columnClubName As Global.System.Data.DataColumn
        
        Private columnClubHouseNumber As Global.System.Data.DataColumn
        
        Private columnClubStreet As Global.System.Data.DataColumn
        
        Private columnClubTown As Global.System.Data.DataColumn
        
        Private columnClubCounty As Global.System.Data.DataColumn
        
        Private columnClubCountry As Global.System.Data.DataColumn
        
        Private columnClubPostCode As Global.System.Data.DataColumn
        
        Private columnClubAddress As Global.System.Data.DataColumn
        
        Private columnClubPhoneNumber As Global.System.Data.DataColumn
        
        Private columnClubMobileNumber As Global.System.Data.DataColumn
        
        Private columnClubEmail As Global.System.Data.DataColumn
        
        Private columnClubWebPage As Global.System.Data.DataColumn
        
        Private columnClubNotes As Global.System.Data.DataColumn
        
        Private columnClubDetails As Global.System.Data.DataColumn
        
        Private columnClubInfo As Global.System.Data.DataColumn
        
        Private columnClubNorthan As Global.System.Data.DataColumn
        
        Private columnClubNorthanDec As Global.System.Data.DataColumn
        
        Private columnClubNorthanMin As Global.System.Data.DataColumn
        
        Private columnClubNorthanSec As Global.System.Data.DataColumn
        
        Private columnClubEastern As Global.System.Data.DataColumn
        
        Private columnClubEasternDec As Global.System.Data.DataColumn
        
        Private columnClubEasternMin As Global.System.Data.DataColumn
        
        Private columnClubEasternSec As Global.System.Data.DataColumn
        
        Private columnClubAltatude As Global.System.Data.DataColumn
        
        Private columnClubAltatudeDec As Global.System.Data.DataColumn
        
        Private columnClubEmergencyText001 As Global.System.Data.DataColumn
        
        Private columnClubEmergencyNumber001 As Global.System.Data.DataColumn
        
        Private columnClubEmergencyText002 As Global.System.Data.DataColumn
        
        Private columnClubEmergencyNumber002 As Global.System.Data.DataColumn
        
        Private columnClubEmergencyText003 As Global.System.Data.DataColumn
        
        Private columnClubEmergencyNumber003 As Global.System.Data.DataColumn
        
        Private columnClubEmergencyText004 As Global.System.Data.DataColumn
        
        Private columnClubEmergencyNumber004 As Global.System.Data.DataColumn
        
        Private columnClubSketch As Global.System.Data.DataColumn
        
        Private columnClubJoinDate As Global.System.Data.DataColumn
        
        Private columnClubMembershipType As Global.System.Data.DataColumn
        
        Private columnClubMembershipNumber As Global.System.Data.DataColumn
        
        Private columnClubMembershipRenualDate As Global.System.Data.DataColumn
        
        Private columnClubCancel As Global.System.Data.DataColumn
        
        Private columnClubText001 As Global.System.Data.DataColumn
        
        Private columnClubText002 As Global.System.Data.DataColumn
        
        Private columnClubText003 As Global.System.Data.DataColumn
        
        Private columnClubNumberInteger001 As Global.System.Data.DataColumn
        
        Private columnClubNumberInteger002 As Global.System.Data.DataColumn
        
        Private columnClubNumberInteger003 As Global.System.Data.DataColumn
        
        Private columnClubNumberSingle001 As Global.System.Data.DataColumn
        
        Private columnClubNumberSingle002 As Global.System.Data.DataColumn
        
        Private columnClubNumberSingle003 As Global.System.Data.DataColumn
        
        Private columnClubDate001 As Global.System.Data.DataColumn
        
        Private columnClubDate002 As Global.System.Data.DataColumn
        
        Private columnClubDate003 As Global.System.Data.DataColumn
        
        Private columnClubYesNo001 As Global.System.Data.DataColumn
        
        Private columnClubYesNo002 As Global.System.Data.DataColumn
        
        Private columnClubYesNo003 As Global.System.Data.DataColumn
        
        Private columnClubMember As Global.System.Data.DataColumn
        
        Private Shared columnClubJoinDate_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnClubMembershipRenualDate_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnClubCancel_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnClubDate001_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnClubDate002_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnClubDate003_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClubDetails"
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
        Public ReadOnly Property ClubIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubHouseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubHouseNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubStreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubPhoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubPhoneNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubMobileNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubMobileNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubWebPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubWebPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNorthanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNorthan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNorthanDecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNorthanDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNorthanMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNorthanMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNorthanSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNorthanSec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEasternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEastern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEasternDecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEasternDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEasternMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEasternMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEasternSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEasternSec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubAltatudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubAltatude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubAltatudeDecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubAltatudeDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmergencyText001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmergencyText001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmergencyNumber001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmergencyNumber001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmergencyText002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmergencyText002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmergencyNumber002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmergencyNumber002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmergencyText003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmergencyText003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmergencyNumber003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmergencyNumber003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmergencyText004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmergencyText004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubEmergencyNumber004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubEmergencyNumber004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubSketchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubSketch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubJoinDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubJoinDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubMembershipTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubMembershipType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubMembershipNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubMembershipNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubMembershipRenualDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubMembershipRenualDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubCancelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubCancel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubText001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubText001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubText002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubText002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubText003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubText003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNumberInteger001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNumberInteger001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNumberInteger002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNumberInteger002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNumberInteger003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNumberInteger003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNumberSingle001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNumberSingle001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNumberSingle002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNumberSingle002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNumberSingle003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNumberSingle003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubDate001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubDate001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubDate002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubDate002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubDate003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubDate003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubYesNo001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubYesNo001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubYesNo002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubYesNo002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubYesNo003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubYesNo003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubMemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubMember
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClubDetailsRow
            Get
                Return CType(Me.Rows(index),ClubDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClubDetailsRowChanging As ClubDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClubDetailsRowChanged As ClubDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClubDetailsRowDeleting As ClubDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClubDetailsRowDeleted As ClubDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddClubDetailsRow(ByVal row As ClubDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddClubDetailsRow(ByVal ClubName As String, ByVal ClubHouseNumber As String, ByVal ClubStreet As String, ByVal ClubTown As String, ByVal ClubCounty As String, ByVal ClubCountry As String, ByVal ClubPostCode As String, ByVal ClubAddress As String, ByVal ClubPhoneNumber As String, ByVal ClubMobileNumber As String, ByVal ClubEmail As String, ByVal ClubWebPage As String, ByVal ClubNotes As String, ByVal ClubDetails As String, ByVal ClubInfo As String, ByVal ClubNorthan As Single, ByVal ClubNorthanDec As Single, ByVal ClubNorthanMin As Single, ByVal ClubNorthanSec As Single, ByVal ClubEastern As Single, ByVal ClubEasternDec As Single, ByVal ClubEasternMin As Single, ByVal ClubEasternSec As Single, ByVal ClubAltatude As Single, ByVal ClubAltatudeDec As Single, ByVal ClubEmergencyText001 As String, ByVal ClubEmergencyNumber001 As String, ByVal ClubEmergencyText002 As String, ByVal ClubEmergencyNumber002 As String, ByVal ClubEmergencyText003 As String, ByVal ClubEmergencyNumber003 As String, ByVal ClubEmergencyText004 As String, ByVal ClubEmergencyNumber004 As String, ByVal ClubSketch As String, ByVal ClubJoinDate As Date, ByVal ClubMembershipType As String, ByVal ClubMembershipNumber As String, ByVal ClubMembershipRenualDate As Date, ByVal ClubCancel As Date, ByVal ClubText001 As String, ByVal ClubText002 As String, ByVal ClubText003 As String, ByVal ClubNumberInteger001 As Integer, ByVal ClubNumberInteger002 As Integer, ByVal ClubNumberInteger003 As Integer, ByVal ClubNumberSingle001 As Single, ByVal ClubNumberSingle002 As Single, ByVal ClubNumberSingle003 As Single, ByVal ClubDate001 As Date, ByVal ClubDate002 As Date, ByVal ClubDate003 As Date, ByVal ClubYesNo001 As Boolean, ByVal ClubYesNo002 As Boolean, ByVal ClubYesNo003 As Boolean, ByVal ClubMember As Boolean) As ClubDetailsRow
            Dim rowClubDetailsRow As ClubDetailsRow = CType(Me.NewRow,ClubDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClubName, ClubHouseNumber, ClubStreet, ClubTown, ClubCounty, ClubCountry, ClubPostCode, ClubAddress, ClubPhoneNumber, ClubMobileNumber, ClubEmail, ClubWebPage, ClubNotes, ClubDetails, ClubInfo, ClubNorthan, ClubNorthanDec, ClubNorthanMin, ClubNorthanSec, ClubEastern, ClubEasternDec, ClubEasternMin, ClubEasternSec, ClubAltatude, ClubAltatudeDec, ClubEmergencyText001, ClubEmergencyNumber001, ClubEmergencyText002, ClubEmergencyNumber002, ClubEmergencyText003, ClubEmergencyNumber003, ClubEmergencyText004, ClubEmergencyNumber004, ClubSketch, ClubJoinDate, ClubMembershipType, ClubMembershipNumber, ClubMembershipRenualDate, ClubCancel, ClubText001, ClubText002, ClubText003, ClubNumberInteger001, ClubNumberInteger002, ClubNumberInteger003, ClubNumberSingle001, ClubNumberSingle002, ClubNumberSingle003, ClubDate001, ClubDate002, ClubDate003, ClubYesNo001, ClubYesNo002, ClubYesNo003, ClubMember}
            rowClubDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClubDetailsRow)
            Return rowClubDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByClubID(ByVal ClubID As Integer) As ClubDetailsRow
            Return CType(Me.Rows.Find(New Object() {ClubID}),ClubDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClubDetailsDataTable = CType(MyBase.Clone,ClubDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClubDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClubID = MyBase.Columns("ClubID")
            Me.columnClubName = MyBase.Columns("ClubName")
            Me.columnClubHouseNumber = MyBase.Columns("ClubHouseNumber")
            Me.columnClubStreet = MyBase.Columns("ClubStreet")
            Me.columnClubTown = MyBase.Columns("ClubTown")
            Me.columnClubCounty = MyBase.Columns("ClubCounty")
            Me.columnClubCountry = MyBase.Columns("ClubCountry")
            Me.columnClubPostCode = MyBase.Columns("ClubPostCode")
            Me.columnClubAddress = MyBase.Columns("ClubAddress")
            Me.columnClubPhoneNumber = MyBase.Columns("ClubPhoneNumber")
            Me.columnClubMobileNumber = MyBase.Columns("ClubMobileNumber")
            Me.columnClubEmail = MyBase.Columns("ClubEmail")
            Me.columnClubWebPage = MyBase.Columns("ClubWebPage")
            Me.columnClubNotes = MyBase.Columns("ClubNotes")
            Me.columnClubDetails = MyBase.Columns("ClubDetails")
            Me.columnClubInfo = MyBase.Columns("ClubInfo")
            Me.columnClubNorthan = MyBase.Columns("ClubNorthan")
            Me.columnClubNorthanDec = MyBase.Columns("ClubNorthanDec")
            Me.columnClubNorthanMin = MyBase.Columns("ClubNorthanMin")
            Me.columnClubNorthanSec = MyBase.Columns("ClubNorthanSec")
            Me.columnClubEastern = MyBase.Columns("ClubEastern")
            Me.columnClubEasternDec = MyBase.Columns("ClubEasternDec")
            Me.columnClubEasternMin = MyBase.Columns("ClubEasternMin")
            Me.columnClubEasternSec = MyBase.Columns("ClubEasternSec")
            Me.columnClubAltatude = MyBase.Columns("ClubAltatude")
            Me.columnClubAltatudeDec = MyBase.Columns("ClubAltatudeDec")
            Me.columnClubEmergencyText001 = MyBase.Columns("ClubEmergencyText001")
            Me.columnClubEmergencyNumber001 = MyBase.Columns("ClubEmergencyNumber001")
            Me.columnClubEmergencyText002 = MyBase.Columns("ClubEmergencyText002")
            Me.columnClubEmergencyNumber002 = MyBase.Columns("ClubEmergencyNumber002")
            Me.columnClubEmergencyText003 = MyBase.Columns("ClubEmergencyText003")
            Me.columnClubEmergencyNumber003 = MyBase.Columns("ClubEmergencyNumber003")
            Me.columnClubEmergencyText004 = MyBase.Columns("ClubEmergencyText004")
            Me.columnClubEmergencyNumber004 = MyBase.Columns("ClubEmergencyNumber004")
            Me.columnClubSketch = MyBase.Columns("ClubSketch")
            Me.columnClubJoinDate = MyBase.Columns("ClubJoinDate")
            Me.columnClubMembershipType = MyBase.Columns("ClubMembershipType")
            Me.columnClubMembershipNumber = MyBase.Columns("ClubMembershipNumber")
            Me.columnClubMembershipRenualDate = MyBase.Columns("ClubMembershipRenualDate")
            Me.columnClubCancel = MyBase.Columns("ClubCancel")
            Me.columnClubText001 = MyBase.Columns("ClubText001")
            Me.columnClubText002 = MyBase.Columns("ClubText002")
            Me.columnClubText003 = MyBase.Columns("ClubText003")
            Me.columnClubNumberInteger001 = MyBase.Columns("ClubNumberInteger001")
            Me.columnClubNumberInteger002 = MyBase.Columns("ClubNumberInteger002")
            Me.columnClubNumberInteger003 = MyBase.Columns("ClubNumberInteger003")
            Me.columnClubNumberSingle001 = MyBase.Columns("ClubNumberSingle001")
            Me.columnClubNumberSingle002 = MyBase.Columns("ClubNumberSingle002")
            Me.columnClubNumberSingle003 = MyBase.Columns("ClubNumberSingle003")
            Me.columnClubDate001 = MyBase.Columns("ClubDate001")
            Me.columnClubDate002 = MyBase.Columns("ClubDate002")
            Me.columnClubDate003 = MyBase.Columns("ClubDate003")
            Me.columnClubYesNo001 = MyBase.Columns("ClubYesNo001")
            Me.columnClubYesNo002 = MyBase.Columns("ClubYesNo002")
            Me.columnClubYesNo003 = MyBase.Columns("ClubYesNo003")
            Me.columnClubMember = MyBase.Columns("ClubMember")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClubID = New Global.System.Data.DataColumn("ClubID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubID)
            Me.columnClubName = New Global.System.Data.DataColumn("ClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubName)
            Me.columnClubHouseNumber = New Global.System.Data.DataColumn("ClubHouseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubHouseNumber)
            Me.columnClubStreet = New Global.System.Data.DataColumn("ClubStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubStreet)
            Me.columnClubTown = New Global.System.Data.DataColumn("ClubTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubTown)
            Me.columnClubCounty = New Global.System.Data.DataColumn("ClubCounty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubCounty)
            Me.columnClubCountry = New Global.System.Data.DataColumn("ClubCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubCountry)
            Me.columnClubPostCode = New Global.System.Data.DataColumn("ClubPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubPostCode)
            Me.columnClubAddress = New Global.System.Data.DataColumn("ClubAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubAddress)
            Me.columnClubPhoneNumber = New Global.System.Data.DataColumn("ClubPhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubPhoneNumber)
            Me.columnClubMobileNumber = New Global.System.Data.DataColumn("ClubMobileNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubMobileNumber)
            Me.columnClubEmail = New Global.System.Data.DataColumn("ClubEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmail)
            Me.columnClubWebPage = New Global.System.Data.DataColumn("ClubWebPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubWebPage)
            Me.columnClubNotes = New Global.System.Data.DataColumn("ClubNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNotes)
            Me.columnClubDetails = New Global.System.Data.DataColumn("ClubDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubDetails)
            Me.columnClubInfo = New Global.System.Data.DataColumn("ClubInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubInfo)
            Me.columnClubNorthan = New Global.System.Data.DataColumn("ClubNorthan", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNorthan)
            Me.columnClubNorthanDec = New Global.System.Data.DataColumn("ClubNorthanDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNorthanDec)
            Me.columnClubNorthanMin = New Global.System.Data.DataColumn("ClubNorthanMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNorthanMin)
            Me.columnClubNorthanSec = New Global.System.Data.DataColumn("ClubNorthanSec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNorthanSec)
            Me.columnClubEastern = New Global.System.Data.DataColumn("ClubEastern", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEastern)
            Me.columnClubEasternDec = New Global.System.Data.DataColumn("ClubEasternDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEasternDec)
            Me.columnClubEasternMin = New Global.System.Data.DataColumn("ClubEasternMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEasternMin)
            Me.columnClubEasternSec = New Global.System.Data.DataColumn("ClubEasternSec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEasternSec)
            Me.columnClubAltatude = New Global.System.Data.DataColumn("ClubAltatude", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubAltatude)
            Me.columnClubAltatudeDec = New Global.System.Data.DataColumn("ClubAltatudeDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubAltatudeDec)
            Me.columnClubEmergencyText001 = New Global.System.Data.DataColumn("ClubEmergencyText001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmergencyText001)
            Me.columnClubEmergencyNumber001 = New Global.System.Data.DataColumn("ClubEmergencyNumber001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmergencyNumber001)
            Me.columnClubEmergencyText002 = New Global.System.Data.DataColumn("ClubEmergencyText002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmergencyText002)
            Me.columnClubEmergencyNumber002 = New Global.System.Data.DataColumn("ClubEmergencyNumber002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmergencyNumber002)
            Me.columnClubEmergencyText003 = New Global.System.Data.DataColumn("ClubEmergencyText003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmergencyText003)
            Me.columnClubEmergencyNumber003 = New Global.System.Data.DataColumn("ClubEmergencyNumber003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmergencyNumber003)
            Me.columnClubEmergencyText004 = New Global.System.Data.DataColumn("ClubEmergencyText004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmergencyText004)
            Me.columnClubEmergencyNumber004 = New Global.System.Data.DataColumn("ClubEmergencyNumber004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubEmergencyNumber004)
            Me.columnClubSketch = New Global.System.Data.DataColumn("ClubSketch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubSketch)
            Me.columnClubJoinDate = New Global.System.Data.DataColumn("ClubJoinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubJoinDate)
            Me.columnClubMembershipType = New Global.System.Data.DataColumn("ClubMembershipType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubMembershipType)
            Me.columnClubMembershipNumber = New Global.System.Data.DataColumn("ClubMembershipNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubMembershipNumber)
            Me.columnClubMembershipRenualDate = New Global.System.Data.DataColumn("ClubMembershipRenualDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubMembershipRenualDate)
            Me.columnClubCancel = New Global.System.Data.DataColumn("ClubCancel", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubCancel)
            Me.columnClubText001 = New Global.System.Data.DataColumn("ClubText001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubText001)
            Me.columnClubText002 = New Global.System.Data.DataColumn("ClubText002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubText002)
            Me.columnClubText003 = New Global.System.Data.DataColumn("ClubText003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubText003)
            Me.columnClubNumberInteger001 = New Global.System.Data.DataColumn("ClubNumberInteger001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNumberInteger001)
            Me.columnClubNumberInteger002 = New Global.System.Data.DataColumn("ClubNumberInteger002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNumberInteger002)
            Me.columnClubNumberInteger003 = New Global.System.Data.DataColumn("ClubNumberInteger003", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNumberInteger003)
            Me.columnClubNumberSingle001 = New Global.System.Data.DataColumn("ClubNumberSingle001", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNumberSingle001)
            Me.columnClubNumberSingle002 = New Global.System.Data.DataColumn("ClubNumberSingle002", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNumberSingle002)
            Me.columnClubNumberSingle003 = New Global.System.Data.DataColumn("ClubNumberSingle003", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNumberSingle003)
            Me.columnClubDate001 = New Global.System.Data.DataColumn("ClubDate001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubDate001)
            Me.columnClubDate002 = New Global.System.Data.DataColumn("ClubDate002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubDate002)
            Me.columnClubDate003 = New Global.System.Data.DataColumn("ClubDate003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubDate003)
            Me.columnClubYesNo001 = New Global.System.Data.DataColumn("ClubYesNo001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubYesNo001)
            Me.columnClubYesNo002 = New Global.System.Data.DataColumn("ClubYesNo002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubYesNo002)
            Me.columnClubYesNo003 = New Global.System.Data.DataColumn("ClubYesNo003", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubYesNo003)
            Me.columnClubMember = New Global.System.Data.DataColumn("ClubMember", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubMember)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClubID}, true))
            Me.columnClubID.AutoIncrement = true
            Me.columnClubID.AutoIncrementSeed = 1
            Me.columnClubID.AllowDBNull = false
            Me.columnClubID.Unique = true
            Me.columnClubName.DefaultValue = CType("0 New Club",String)
            Me.columnClubHouseNumber.DefaultValue = CType("",String)
            Me.columnClubStreet.DefaultValue = CType("",String)
            Me.columnClubTown.DefaultValue = CType("",String)
            Me.columnClubCounty.DefaultValue = CType("",String)
            Me.columnClubCountry.DefaultValue = CType("",String)
            Me.columnClubPostCode.DefaultValue = CType("",String)
            Me.columnClubAddress.DefaultValue = CType("",String)
            Me.columnClubPhoneNumber.DefaultValue = CType("",String)
            Me.columnClubMobileNumber.DefaultValue = CType("",String)
            Me.columnClubEmail.DefaultValue = CType("",String)
            Me.columnClubWebPage.DefaultValue = CType("",String)
            Me.columnClubNotes.DefaultValue = CType("",String)
            Me.columnClubDetails.DefaultValue = CType("",String)
            Me.columnClubInfo.DefaultValue = CType("",String)
            Me.columnClubNorthan.DefaultValue = CType(0,Single)
            Me.columnClubNorthanDec.DefaultValue = CType(0,Single)
            Me.columnClubNorthanMin.DefaultValue = CType(0,Single)
            Me.columnClubNorthanSec.DefaultValue = CType(0,Single)
            Me.columnClubEastern.DefaultValue = CType(0,Single)
            Me.columnClubEasternDec.DefaultValue = CType(0,Single)
            Me.columnClubEasternMin.DefaultValue = CType(0,Single)
            Me.columnClubEasternSec.DefaultValue = CType(0,Single)
            Me.columnClubAltatude.DefaultValue = CType(0,Single)
            Me.columnClubAltatudeDec.DefaultValue = CType(0,Single)
            Me.columnClubEmergencyText001.DefaultValue = CType("",String)
            Me.columnClubEmergencyNumber001.DefaultValue = CType("",String)
            Me.columnClubEmergencyText002.DefaultValue = CType("",String)
            Me.columnClubEmergencyNumber002.DefaultValue = CType("",String)
            Me.columnClubEmergencyText003.DefaultValue = CType("",String)
            Me.columnClubEmergencyNumber003.DefaultValue = CType("",String)
            Me.columnClubEmergencyText004.DefaultValue = CType("",String)
            Me.columnClubEmergencyNumber004.DefaultValue = CType("",String)
            Me.columnClubSketch.DefaultValue = CType("",String)
            Me.columnClubJoinDate.DefaultValue = CType(ClubDetailsDataTable.columnClubJoinDate_defaultValue,Date)
            Me.columnClubMembershipType.DefaultValue = CType("",String)
            Me.columnClubMembershipNumber.DefaultValue = CType("",String)
            Me.columnClubMembershipRenualDate.DefaultValue = CType(ClubDetailsDataTable.columnClubMembershipRenualDate_defaultValue,Date)
            Me.columnClubCancel.DefaultValue = CType(ClubDetailsDataTable.columnClubCancel_defaultValue,Date)
            Me.columnClubText001.DefaultValue = CType("",String)
            Me.columnClubText002.DefaultValue = CType("",String)
            Me.columnClubText003.DefaultValue = CType("",String)
            Me.columnClubNumberInteger001.DefaultValue = CType(0,Integer)
            Me.columnClubNumberInteger002.DefaultValue = CType(0,Integer)
            Me.columnClubNumberInteger003.DefaultValue = CType(0,Integer)
            Me.columnClubNumberSingle001.DefaultValue = CType(0,Single)
            Me.columnClubNumberSingle002.DefaultValue = CType(0,Single)
            Me.columnClubNumberSingle003.DefaultValue = CType(0,Single)
            Me.columnClubDate001.DefaultValue = CType(ClubDetailsDataTable.columnClubDate001_defaultValue,Date)
            Me.columnClubDate002.DefaultValue = CType(ClubDetailsDataTable.columnClubDate002_defaultValue,Date)
            Me.columnClubDate003.DefaultValue = CType(ClubDetailsDataTable.columnClubDate003_defaultValue,Date)
            Me.columnClubYesNo001.DefaultValue = CType(false,Boolean)
            Me.columnClubYesNo002.DefaultValue = CType(false,Boolean)
            Me.columnClubYesNo003.DefaultValue = CType(false,Boolean)
            Me.columnClubMember.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewClubDetailsRow() As ClubDetailsRow
            Return CType(Me.NewRow,ClubDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClubDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClubDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClubDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent ClubDetailsRowChanged(Me, New ClubDetailsRowChangeEvent(CType(e.Row,ClubDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClubDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent ClubDetailsRowChanging(Me, New ClubDetailsRowChangeEvent(CType(e.Row,ClubDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClubDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClubDetailsRowDeleted(Me, New ClubDetailsRowChangeEvent(CType(e.Row,ClubDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClubDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClubDetailsRowDeleting(Me, New ClubDetailsRowChangeEvent(CType(e.Row,ClubDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveClubDetailsRow(ByVal row As ClubDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_ClubsACCESSDatabaseDataSet = New A_ClubsACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "ClubDetailsDataTable"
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
    Partial Public Class ClubDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableClubDetails As ClubDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClubDetails = CType(Me.Table,ClubDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubID() As Integer
            Get
                Return CType(Me(Me.tableClubDetails.ClubIDColumn),Integer)
            End Get
            Set
                Me(Me.tableClubDetails.ClubIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubName' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubHouseNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubHouseNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubHouseNumber' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubHouseNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubStreet' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubTown() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubTownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubTown' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubCounty() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubCountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubCounty' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubCountry' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPostCode' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubAddress' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubPhoneNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubPhoneNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPhoneNumber' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubPhoneNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubMobileNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubMobileNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubMobileNumber' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubMobileNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmail' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubWebPage() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubWebPageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubWebPage' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubWebPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNotes' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubDetails' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubInfo' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNorthan() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNorthanColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNorthan' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNorthanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNorthanDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNorthanDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNorthanDec' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNorthanDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNorthanMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNorthanMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNorthanMin' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNorthanMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNorthanSec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNorthanSecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNorthanSec' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNorthanSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEastern() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEasternColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEastern' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEasternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEasternDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEasternDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEasternDec' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEasternDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEasternMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEasternMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEasternMin' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEasternMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEasternSec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEasternSecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEasternSec' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEasternSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubAltatude() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubAltatudeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubAltatude' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubAltatudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubAltatudeDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubAltatudeDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubAltatudeDec' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubAltatudeDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmergencyText001() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmergencyText001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmergencyText001' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmergencyText001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmergencyNumber001() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmergencyNumber001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmergencyNumber001' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmergencyNumber001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmergencyText002() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmergencyText002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmergencyText002' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmergencyText002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmergencyNumber002() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmergencyNumber002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmergencyNumber002' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmergencyNumber002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmergencyText003() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmergencyText003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmergencyText003' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmergencyText003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmergencyNumber003() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmergencyNumber003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmergencyNumber003' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmergencyNumber003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmergencyText004() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmergencyText004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmergencyText004' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmergencyText004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubEmergencyNumber004() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubEmergencyNumber004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubEmergencyNumber004' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubEmergencyNumber004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubSketch() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubSketchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubSketch' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubSketchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubJoinDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubJoinDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubJoinDate' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubJoinDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubMembershipType() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubMembershipTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubMembershipType' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubMembershipTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubMembershipNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubMembershipNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubMembershipNumber' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubMembershipNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubMembershipRenualDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubMembershipRenualDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubMembershipRenualDate' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubMembershipRenualDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubCancel() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubCancelColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubCancel' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubCancelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubText001() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubText001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubText001' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubText001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubText002() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubText002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubText002' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubText002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubText003() As String
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubText003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubText003' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubText003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNumberInteger001() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNumberInteger001Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNumberInteger001' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNumberInteger001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNumberInteger002() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNumberInteger002Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNumberInteger002' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNumberInteger002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNumberInteger003() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNumberInteger003Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNumberInteger003' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNumberInteger003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNumberSingle001() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNumberSingle001Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNumberSingle001' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNumberSingle001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNumberSingle002() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNumberSingle002Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNumberSingle002' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNumberSingle002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNumberSingle003() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubNumberSingle003Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNumberSingle003' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubNumberSingle003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubDate001() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubDate001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubDate001' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubDate001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubDate002() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubDate002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubDate002' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubDate002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubDate003() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubDate003Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubDate003' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubDate003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubYesNo001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubYesNo001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubYesNo001' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubYesNo001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubYesNo002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubYesNo002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubYesNo002' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubYesNo002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubYesNo003() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubYesNo003Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubYesNo003' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubYesNo003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubMember() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClubDetails.ClubMemberColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubMember' in table 'ClubDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClubDetails.ClubMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNameNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNameNull()
            Me(Me.tableClubDetails.ClubNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubHouseNumberNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubHouseNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubHouseNumberNull()
            Me(Me.tableClubDetails.ClubHouseNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubStreetNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubStreetNull()
            Me(Me.tableClubDetails.ClubStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubTownNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubTownNull()
            Me(Me.tableClubDetails.ClubTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubCountyNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubCountyNull()
            Me(Me.tableClubDetails.ClubCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubCountryNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubCountryNull()
            Me(Me.tableClubDetails.ClubCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubPostCodeNull()
            Me(Me.tableClubDetails.ClubPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubAddressNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubAddressNull()
            Me(Me.tableClubDetails.ClubAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubPhoneNumberNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubPhoneNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubPhoneNumberNull()
            Me(Me.tableClubDetails.ClubPhoneNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubMobileNumberNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubMobileNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubMobileNumberNull()
            Me(Me.tableClubDetails.ClubMobileNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmailNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmailNull()
            Me(Me.tableClubDetails.ClubEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubWebPageNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubWebPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubWebPageNull()
            Me(Me.tableClubDetails.ClubWebPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNotesNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNotesNull()
            Me(Me.tableClubDetails.ClubNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubDetailsNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubDetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubDetailsNull()
            Me(Me.tableClubDetails.ClubDetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubInfoNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubInfoNull()
            Me(Me.tableClubDetails.ClubInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNorthanNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNorthanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNorthanNull()
            Me(Me.tableClubDetails.ClubNorthanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNorthanDecNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNorthanDecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNorthanDecNull()
            Me(Me.tableClubDetails.ClubNorthanDecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNorthanMinNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNorthanMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNorthanMinNull()
            Me(Me.tableClubDetails.ClubNorthanMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNorthanSecNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNorthanSecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNorthanSecNull()
            Me(Me.tableClubDetails.ClubNorthanSecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEasternNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEasternColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEasternNull()
            Me(Me.tableClubDetails.ClubEasternColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEasternDecNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEasternDecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEasternDecNull()
            Me(Me.tableClubDetails.ClubEasternDecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEasternMinNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEasternMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEasternMinNull()
            Me(Me.tableClubDetails.ClubEasternMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEasternSecNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEasternSecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEasternSecNull()
            Me(Me.tableClubDetails.ClubEasternSecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubAltatudeNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubAltatudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubAltatudeNull()
            Me(Me.tableClubDetails.ClubAltatudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubAltatudeDecNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubAltatudeDecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubAltatudeDecNull()
            Me(Me.tableClubDetails.ClubAltatudeDecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmergencyText001Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmergencyText001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmergencyText001Null()
            Me(Me.tableClubDetails.ClubEmergencyText001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmergencyNumber001Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmergencyNumber001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmergencyNumber001Null()
            Me(Me.tableClubDetails.ClubEmergencyNumber001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmergencyText002Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmergencyText002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmergencyText002Null()
            Me(Me.tableClubDetails.ClubEmergencyText002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmergencyNumber002Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmergencyNumber002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmergencyNumber002Null()
            Me(Me.tableClubDetails.ClubEmergencyNumber002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmergencyText003Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmergencyText003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmergencyText003Null()
            Me(Me.tableClubDetails.ClubEmergencyText003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmergencyNumber003Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmergencyNumber003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmergencyNumber003Null()
            Me(Me.tableClubDetails.ClubEmergencyNumber003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmergencyText004Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmergencyText004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmergencyText004Null()
            Me(Me.tableClubDetails.ClubEmergencyText004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubEmergencyNumber004Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubEmergencyNumber004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubEmergencyNumber004Null()
            Me(Me.tableClubDetails.ClubEmergencyNumber004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubSketchNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubSketchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubSketchNull()
            Me(Me.tableClubDetails.ClubSketchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubJoinDateNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubJoinDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubJoinDateNull()
            Me(Me.tableClubDetails.ClubJoinDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubMembershipTypeNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubMembershipTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubMembershipTypeNull()
            Me(Me.tableClubDetails.ClubMembershipTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubMembershipNumberNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubMembershipNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubMembershipNumberNull()
            Me(Me.tableClubDetails.ClubMembershipNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubMembershipRenualDateNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubMembershipRenualDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubMembershipRenualDateNull()
            Me(Me.tableClubDetails.ClubMembershipRenualDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubCancelNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubCancelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubCancelNull()
            Me(Me.tableClubDetails.ClubCancelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubText001Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubText001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubText001Null()
            Me(Me.tableClubDetails.ClubText001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubText002Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubText002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubText002Null()
            Me(Me.tableClubDetails.ClubText002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubText003Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubText003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubText003Null()
            Me(Me.tableClubDetails.ClubText003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNumberInteger001Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNumberInteger001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNumberInteger001Null()
            Me(Me.tableClubDetails.ClubNumberInteger001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNumberInteger002Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNumberInteger002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNumberInteger002Null()
            Me(Me.tableClubDetails.ClubNumberInteger002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNumberInteger003Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNumberInteger003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNumberInteger003Null()
            Me(Me.tableClubDetails.ClubNumberInteger003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNumberSingle001Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNumberSingle001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNumberSingle001Null()
            Me(Me.tableClubDetails.ClubNumberSingle001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNumberSingle002Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNumberSingle002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNumberSingle002Null()
            Me(Me.tableClubDetails.ClubNumberSingle002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubNumberSingle003Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubNumberSingle003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubNumberSingle003Null()
            Me(Me.tableClubDetails.ClubNumberSingle003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubDate001Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubDate001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubDate001Null()
            Me(Me.tableClubDetails.ClubDate001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubDate002Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubDate002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubDate002Null()
            Me(Me.tableClubDetails.ClubDate002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubDate003Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubDate003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubDate003Null()
            Me(Me.tableClubDetails.ClubDate003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubYesNo001Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubYesNo001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubYesNo001Null()
            Me(Me.tableClubDetails.ClubYesNo001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubYesNo002Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubYesNo002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubYesNo002Null()
            Me(Me.tableClubDetails.ClubYesNo002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubYesNo003Null() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubYesNo003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubYesNo003Null()
            Me(Me.tableClubDetails.ClubYesNo003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClubMemberNull() As Boolean
            Return Me.IsNull(Me.tableClubDetails.ClubMemberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClubMemberNull()
            Me(Me.tableClubDetails.ClubMemberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ClubDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClubDetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ClubDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ClubDetailsRow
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
