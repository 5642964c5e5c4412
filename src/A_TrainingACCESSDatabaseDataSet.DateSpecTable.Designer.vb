Option Strict Off
Option Explicit On

Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TrainingDate_SpecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingDate_SpecRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec017Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec017
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec018Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec018
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec021Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec021
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec022Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec022
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec023Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec023
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec024Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec024
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec025Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec025
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec026Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec026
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingDate_SpecRow
            Get
                Return CType(Me.Rows(index),TrainingDate_SpecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_SpecRowChanging As TrainingDate_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_SpecRowChanged As TrainingDate_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_SpecRowDeleting As TrainingDate_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_SpecRowDeleted As TrainingDate_SpecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingDate_SpecRow(ByVal row As TrainingDate_SpecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingDate_SpecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingDate_Spec As QualTypeRow, ByVal Spec001 As Date, ByVal Spec002 As Date, ByVal Spec003 As Date, ByVal Spec004 As Date, ByVal Spec005 As Date, ByVal Spec006 As Date, ByVal Spec007 As Date, ByVal Spec008 As Date, ByVal Spec009 As Date, ByVal Spec010 As Date, ByVal Spec011 As Date, ByVal Spec012 As Date, ByVal Spec013 As Date, ByVal Spec014 As Date, ByVal Spec015 As Date, ByVal Spec016 As Date, ByVal Spec017 As Date, ByVal Spec018 As Date, ByVal Spec019 As Date, ByVal Spec020 As Date, ByVal Spec021 As Date, ByVal Spec022 As Date, ByVal Spec023 As Date, ByVal Spec024 As Date, ByVal Spec025 As Date, ByVal Spec026 As Date) As TrainingDate_SpecRow
            Dim rowTrainingDate_SpecRow As TrainingDate_SpecRow = CType(Me.NewRow,TrainingDate_SpecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Spec001, Spec002, Spec003, Spec004, Spec005, Spec006, Spec007, Spec008, Spec009, Spec010, Spec011, Spec012, Spec013, Spec014, Spec015, Spec016, Spec017, Spec018, Spec019, Spec020, Spec021, Spec022, Spec023, Spec024, Spec025, Spec026}
            If (Not (parentQualTypeRowByFK_QualType_TrainingDate_Spec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingDate_Spec(1)
            End If
            rowTrainingDate_SpecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingDate_SpecRow)
            Return rowTrainingDate_SpecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingDate_SpecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingDate_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingDate_SpecDataTable = CType(MyBase.Clone,TrainingDate_SpecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingDate_SpecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnSpec001 = MyBase.Columns("Spec001")
            Me.columnSpec002 = MyBase.Columns("Spec002")
            Me.columnSpec003 = MyBase.Columns("Spec003")
            Me.columnSpec004 = MyBase.Columns("Spec004")
            Me.columnSpec005 = MyBase.Columns("Spec005")
            Me.columnSpec006 = MyBase.Columns("Spec006")
            Me.columnSpec007 = MyBase.Columns("Spec007")
            Me.columnSpec008 = MyBase.Columns("Spec008")
            Me.columnSpec009 = MyBase.Columns("Spec009")
            Me.columnSpec010 = MyBase.Columns("Spec010")
            Me.columnSpec011 = MyBase.Columns("Spec011")
            Me.columnSpec012 = MyBase.Columns("Spec012")
            Me.columnSpec013 = MyBase.Columns("Spec013")
            Me.columnSpec014 = MyBase.Columns("Spec014")
            Me.columnSpec015 = MyBase.Columns("Spec015")
            Me.columnSpec016 = MyBase.Columns("Spec016")
            Me.columnSpec017 = MyBase.Columns("Spec017")
            Me.columnSpec018 = MyBase.Columns("Spec018")
            Me.columnSpec019 = MyBase.Columns("Spec019")
            Me.columnSpec020 = MyBase.Columns("Spec020")
            Me.columnSpec021 = MyBase.Columns("Spec021")
            Me.columnSpec022 = MyBase.Columns("Spec022")
            Me.columnSpec023 = MyBase.Columns("Spec023")
            Me.columnSpec024 = MyBase.Columns("Spec024")
            Me.columnSpec025 = MyBase.Columns("Spec025")
            Me.columnSpec026 = MyBase.Columns("Spec026")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnSpec001 = New Global.System.Data.DataColumn("Spec001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec001)
            Me.columnSpec002 = New Global.System.Data.DataColumn("Spec002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec002)
            Me.columnSpec003 = New Global.System.Data.DataColumn("Spec003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec003)
            Me.columnSpec004 = New Global.System.Data.DataColumn("Spec004", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec004)
            Me.columnSpec005 = New Global.System.Data.DataColumn("Spec005", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec005)
            Me.columnSpec006 = New Global.System.Data.DataColumn("Spec006", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec006)
            Me.columnSpec007 = New Global.System.Data.DataColumn("Spec007", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec007)
            Me.columnSpec008 = New Global.System.Data.DataColumn("Spec008", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec008)
            Me.columnSpec009 = New Global.System.Data.DataColumn("Spec009", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec009)
            Me.columnSpec010 = New Global.System.Data.DataColumn("Spec010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec010)
            Me.columnSpec011 = New Global.System.Data.DataColumn("Spec011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec011)
            Me.columnSpec012 = New Global.System.Data.DataColumn("Spec012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec012)
            Me.columnSpec013 = New Global.System.Data.DataColumn("Spec013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec013)
            Me.columnSpec014 = New Global.System.Data.DataColumn("Spec014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec014)
            Me.columnSpec015 = New Global.System.Data.DataColumn("Spec015", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec015)
            Me.columnSpec016 = New Global.System.Data.DataColumn("Spec016", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec016)
            Me.columnSpec017 = New Global.System.Data.DataColumn("Spec017", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec017)
            Me.columnSpec018 = New Global.System.Data.DataColumn("Spec018", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec018)
            Me.columnSpec019 = New Global.System.Data.DataColumn("Spec019", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec019)
            Me.columnSpec020 = New Global.System.Data.DataColumn("Spec020", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec020)
            Me.columnSpec021 = New Global.System.Data.DataColumn("Spec021", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec021)
            Me.columnSpec022 = New Global.System.Data.DataColumn("Spec022", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec022)
            Me.columnSpec023 = New Global.System.Data.DataColumn("Spec023", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec023)
            Me.columnSpec024 = New Global.System.Data.DataColumn("Spec024", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec024)
            Me.columnSpec025 = New Global.System.Data.DataColumn("Spec025", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec025)
            Me.columnSpec026 = New Global.System.Data.DataColumn("Spec026", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec026)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnSpec001.DefaultValue = CType(columnSpec001_defaultValue,Object)
            Me.columnSpec002.DefaultValue = CType(columnSpec002_defaultValue,Object)
            Me.columnSpec003.DefaultValue = CType(columnSpec003_defaultValue,Object)
            Me.columnSpec004.DefaultValue = CType(columnSpec004_defaultValue,Object)
            Me.columnSpec005.DefaultValue = CType(columnSpec005_defaultValue,Object)
            Me.columnSpec006.DefaultValue = CType(columnSpec006_defaultValue,Object)
            Me.columnSpec007.DefaultValue = CType(columnSpec007_defaultValue,Object)
            Me.columnSpec008.DefaultValue = CType(columnSpec008_defaultValue,Object)
            Me.columnSpec009.DefaultValue = CType(columnSpec009_defaultValue,Object)
            Me.columnSpec010.DefaultValue = CType(columnSpec010_defaultValue,Object)
            Me.columnSpec011.DefaultValue = CType(columnSpec011_defaultValue,Object)
            Me.columnSpec012.DefaultValue = CType(columnSpec012_defaultValue,Object)
            Me.columnSpec013.DefaultValue = CType(columnSpec013_defaultValue,Object)
            Me.columnSpec014.DefaultValue = CType(columnSpec014_defaultValue,Object)
            Me.columnSpec015.DefaultValue = CType(columnSpec015_defaultValue,Object)
            Me.columnSpec016.DefaultValue = CType(columnSpec016_defaultValue,Object)
            Me.columnSpec017.DefaultValue = CType(columnSpec017_defaultValue,Object)
            Me.columnSpec018.DefaultValue = CType(columnSpec018_defaultValue,Object)
            Me.columnSpec019.DefaultValue = CType(columnSpec019_defaultValue,Object)
            Me.columnSpec020.DefaultValue = CType(columnSpec020_defaultValue,Object)
            Me.columnSpec021.DefaultValue = CType(columnSpec021_defaultValue,Object)
            Me.columnSpec022.DefaultValue = CType(columnSpec022_defaultValue,Object)
            Me.columnSpec023.DefaultValue = CType(columnSpec023_defaultValue,Object)
            Me.columnSpec024.DefaultValue = CType(columnSpec024_defaultValue,Object)
            Me.columnSpec025.DefaultValue = CType(columnSpec025_defaultValue,Object)
            Me.columnSpec026.DefaultValue = CType(columnSpec026_defaultValue,Object)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingDate_SpecRow() As TrainingDate_SpecRow
            Return CType(Me.NewRow,TrainingDate_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingDate_SpecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingDate_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TrainingDate_SpecRowChanged(Me, New TrainingDate_SpecRowChangeEvent(CType(e.Row,TrainingDate_SpecRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TrainingDate_SpecRowChanging(Me, New TrainingDate_SpecRowChangeEvent(CType(e.Row,TrainingDate_SpecRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TrainingDate_SpecRowDeleted(Me, New TrainingDate_SpecRowChangeEvent(CType(e.Row,TrainingDate_SpecRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TrainingDate_SpecRowDeleting(Me, New TrainingDate_SpecRowChangeEvent(CType(e.Row,TrainingDate_SpecRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingDate_SpecRow(ByVal row As TrainingDate_SpecRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_TrainingACCESSDatabaseDataSet = New A_TrainingACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "TrainingDate_SpecDataTable"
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
    Partial Public Class TrainingDate_TecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingDate_TecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnTec001 As Global.System.Data.DataColumn
        
        Private columnTec002 As Global.System.Data.DataColumn
        
        Private columnTec003 As Global.System.Data.DataColumn
        
        Private columnTec004 As Global.System.Data.DataColumn
        
        Private columnTec005 As Global.System.Data.DataColumn
        
        Private columnTec006 As Global.System.Data.DataColumn
        
        Private columnTec007 As Global.System.Data.DataColumn
        
        Private columnTec008 As Global.System.Data.DataColumn
        
        Private columnTec009 As Global.System.Data.DataColumn
        
        Private columnTec010 As Global.System.Data.DataColumn
        
        Private columnTec011 As Global.System.Data.DataColumn
        
        Private columnTec012 As Global.System.Data.DataColumn
        
        Private columnTec013 As Global.System.Data.DataColumn
        
        Private columnTec014 As Global.System.Data.DataColumn
        
        Private columnTec015 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_TecRowChanging As TrainingDate_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_TecRowChanged As TrainingDate_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_TecRowDeleting As TrainingDate_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_TecRowDeleted As TrainingDate_TecRowChangeEventHandler
        
    End Class
    
End Class
