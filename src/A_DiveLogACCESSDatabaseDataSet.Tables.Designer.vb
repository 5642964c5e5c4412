Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DiveComputerMakesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveComputerMakesRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnManufacturer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveComputerMakes"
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
        Public ReadOnly Property ManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiveComputerMakesRow
            Get
                Return CType(Me.Rows(index),DiveComputerMakesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveComputerMakesRowChanging As DiveComputerMakesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveComputerMakesRowChanged As DiveComputerMakesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveComputerMakesRowDeleting As DiveComputerMakesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveComputerMakesRowDeleted As DiveComputerMakesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveComputerMakesRow(ByVal row As DiveComputerMakesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveComputerMakesRow(ByVal ID As Integer, ByVal Manufacturer As String) As DiveComputerMakesRow
            Dim rowDiveComputerMakesRow As DiveComputerMakesRow = CType(Me.NewRow,DiveComputerMakesRow)
            Dim columnValuesArray() As Object = New Object() {ID, Manufacturer}
            rowDiveComputerMakesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveComputerMakesRow)
            Return rowDiveComputerMakesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As DiveComputerMakesRow
            Return CType(Me.Rows.Find(New Object() {ID}),DiveComputerMakesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveComputerMakesDataTable = CType(MyBase.Clone,DiveComputerMakesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveComputerMakesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnManufacturer = MyBase.Columns("Manufacturer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnManufacturer = New Global.System.Data.DataColumn("Manufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnManufacturer.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveComputerMakesRow() As DiveComputerMakesRow
            Return CType(Me.NewRow,DiveComputerMakesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveComputerMakesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveComputerMakesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveComputerMakesRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveComputerMakesRowChanged(Me, New DiveComputerMakesRowChangeEvent(CType(e.Row,DiveComputerMakesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveComputerMakesRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveComputerMakesRowChanging(Me, New DiveComputerMakesRowChangeEvent(CType(e.Row,DiveComputerMakesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveComputerMakesRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveComputerMakesRowDeleted(Me, New DiveComputerMakesRowChangeEvent(CType(e.Row,DiveComputerMakesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveComputerMakesRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveComputerMakesRowDeleting(Me, New DiveComputerMakesRowChangeEvent(CType(e.Row,DiveComputerMakesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveComputerMakesRow(ByVal row As DiveComputerMakesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "DiveComputerMakesDataTable"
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
    Partial Public Class DiveComputerModelDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveComputerModelRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnModel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveComputerModel"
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
        Public ReadOnly Property ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModel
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiveComputerModelRow
            Get
                Return CType(Me.Rows(index),DiveComputerModelRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveComputerModelRowChanging As DiveComputerModelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveComputerModelRowChanged As DiveComputerModelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveComputerModelRowDeleting As DiveComputerModelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveComputerModelRowDeleted As DiveComputerModelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveComputerModelRow(ByVal row As DiveComputerModelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveComputerModelRow(ByVal parentDiveComputerMakesRowByFK_DiveComputerMakes_DiveComputerModel As DiveComputerMakesRow, ByVal Model As String) As DiveComputerModelRow
            Dim rowDiveComputerModelRow As DiveComputerModelRow = CType(Me.NewRow,DiveComputerModelRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Model}
            If (Not (parentDiveComputerMakesRowByFK_DiveComputerMakes_DiveComputerModel) Is Nothing) Then
                columnValuesArray(0) = parentDiveComputerMakesRowByFK_DiveComputerMakes_DiveComputerModel(0)
            End If
            rowDiveComputerModelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveComputerModelRow)
            Return rowDiveComputerModelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByModel(ByVal Model As String) As DiveComputerModelRow
            Return CType(Me.Rows.Find(New Object() {Model}),DiveComputerModelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveComputerModelDataTable = CType(MyBase.Clone,DiveComputerModelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveComputerModelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnModel = MyBase.Columns("Model")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnModel = New Global.System.Data.DataColumn("Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnModel}, true))
            Me.columnModel.AllowDBNull = false
            Me.columnModel.Unique = true
            Me.columnModel.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveComputerModelRow() As DiveComputerModelRow
            Return CType(Me.NewRow,DiveComputerModelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveComputerModelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveComputerModelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveComputerModelRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveComputerModelRowChanged(Me, New DiveComputerModelRowChangeEvent(CType(e.Row,DiveComputerModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveComputerModelRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveComputerModelRowChanging(Me, New DiveComputerModelRowChangeEvent(CType(e.Row,DiveComputerModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveComputerModelRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveComputerModelRowDeleted(Me, New DiveComputerModelRowChangeEvent(CType(e.Row,DiveComputerModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveComputerModelRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveComputerModelRowDeleting(Me, New DiveComputerModelRowChangeEvent(CType(e.Row,DiveComputerModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveComputerModelRow(ByVal row As DiveComputerModelRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "DiveComputerModelDataTable"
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
    Partial Public Class DiveSiteDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveSiteRow)
        
        Private Shared columnDiveDate_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSiteJoinDate_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSiteMembershipRenualDate_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSiteDate001_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSiteDate002_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveSite"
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
        Public ReadOnly Property DiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteDiscriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteDiscription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteType01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteType01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteType02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteType02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteType03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteType03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteType04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteType04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteType05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteType05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteType06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteType06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteType07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteType07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteType08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteType08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteVisibility01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteVisibility01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteVisibility02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteVisibility02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteVisibility03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteVisibility03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteVisibility04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteVisibility04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteVisibility05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteVisibility05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteVisibility06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteVisibility06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteVisibility07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteVisibility07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteVisibility08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteVisibility08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteBuddyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteBuddyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteBuddyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteBuddyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteBuddyOrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteBuddyOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteBuddyQualificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteBuddyQualification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteAirTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteAirTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteSurfaceTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteSurfaceTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteBottomTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteBottomTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteNorthCoordinateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteNorthCoordinate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNorthanDecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteNorthanDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNorthanMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteNorthanMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNorthanSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteNorthanSec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteEastCooardinateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteEastCooardinate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEasternDecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEasternDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEasternMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEasternMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEasternSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEasternSec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteAltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteAltitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteAltatudeDecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteAltatudeDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteSataliteViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteSataliteView
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteNumberAndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteNumberAndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveSiteNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveSiteNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEmergencyText001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEmergencyText001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEmergencyNumber001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEmergencyNumber001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEmergencyText002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEmergencyText002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEmergencyNumber002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEmergencyNumber002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEmergencyText003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEmergencyText003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEmergencyNumber003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEmergencyNumber003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEmergencyText004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEmergencyText004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteEmergencyNumber004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteEmergencyNumber004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteSketchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteSketch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteJoinDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteJoinDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteMembershipTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteMembershipType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteMembershipRenualDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteMembershipRenualDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteText001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteText001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteText002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteText002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNumberInteger001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteNumberInteger001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNumberInteger002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteNumberInteger002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNumberSingle001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteNumberSingle001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNumberSingle002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteNumberSingle002
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DiveKitDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveKitRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnDiveKitHood As Global.System.Data.DataColumn
        
        Private columnDiveKitMask As Global.System.Data.DataColumn
        
        Private columnDiveKitSnorkel As Global.System.Data.DataColumn
        
        Private columnDiveKitSwim As Global.System.Data.DataColumn
        
        Private columnDiveKitHalfWet As Global.System.Data.DataColumn
        
        Private columnDiveKitFullWet As Global.System.Data.DataColumn
        
        Private columnDiveKitSemiDry As Global.System.Data.DataColumn
        
        Private columnDiveKitDry As Global.System.Data.DataColumn
        
        Private columnDiveKitThermals As Global.System.Data.DataColumn
        
        Private columnDiveKitGloves As Global.System.Data.DataColumn
        
        Private columnDiveKitMittens As Global.System.Data.DataColumn
        
        Private columnDiveKitSPG As Global.System.Data.DataColumn
        
        Private columnDiveKitComputer As Global.System.Data.DataColumn
        
        Private columnDiveKitKnife As Global.System.Data.DataColumn
        
        Private columnDiveKitBoots As Global.System.Data.DataColumn
        
        Private columnDiveKitFins As Global.System.Data.DataColumn
        
        Private columnDiveKitBCD As Global.System.Data.DataColumn
        
        Private columnDiveKitTank01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTank02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPony As Global.System.Data.DataColumn
        
        Private columnDiveKitDC01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDC02 As Global.System.Data.DataColumn
        
        Private columnDiveKitWeights As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightBelt As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightIntergrated As Global.System.Data.DataColumn
        
        Private columnDiveKitMarkerBuoy As Global.System.Data.DataColumn
        
        Private columnDiveKitTorch01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTorch02 As Global.System.Data.DataColumn
        
        Private columnDiveKitReel As Global.System.Data.DataColumn
        
        Private columnDiveKitSpearGun As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator01 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator02 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator03 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator04 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator05 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator01 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator02 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator03 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator04 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator05 As Global.System.Data.DataColumn
        
        Private columnDiveKitSlate As Global.System.Data.DataColumn
        
        Private columnDiveKitCamera As Global.System.Data.DataColumn
        
        Private columnDiveKitVideo As Global.System.Data.DataColumn
        
        Private columnDiveKitNet As Global.System.Data.DataColumn
        
        Private columnDiveKitFlag As Global.System.Data.DataColumn
        
        Private columnDiveKitBuddyLine As Global.System.Data.DataColumn
        
        Private columnDiveKitScooter As Global.System.Data.DataColumn
        
        Private columnDiveKitCPRMask As Global.System.Data.DataColumn
        
        Private columnDiveKitStrobe As Global.System.Data.DataColumn
        
        Private columnDiveKitDepthGuage As Global.System.Data.DataColumn
        
        Private columnDiveKitCompass As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightValue As Global.System.Data.DataColumn
        
        Private columnDiveKitTankWP01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankWP02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPonyWp As Global.System.Data.DataColumn
        
        Private columnDiveKitDCWP01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDCWP02 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankSize01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankSize02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPonySize As Global.System.Data.DataColumn
        
        Private columnDiveKitDCSize01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDCSize02 As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property DiveKitHoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitHood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSnorkelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSnorkel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSwimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSwim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitHalfWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitHalfWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFullWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFullWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSemiDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSemiDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitThermalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitThermals
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitGlovesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitGloves
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMittensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMittens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitComputerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitComputer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitKnifeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitKnife
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBootsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBoots
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTank01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTank01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTank02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTank02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPony
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDC01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDC01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDC02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDC02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeights
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightBeltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightBelt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightIntergratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightIntergrated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMarkerBuoyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMarkerBuoy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTorch01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTorch01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTorch02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTorch02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitReelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitReel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSpearGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSpearGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSlateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSlate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCameraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCamera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitVideoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitVideo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBuddyLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBuddyLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitScooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitScooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCPRMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCPRMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitStrobeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitStrobe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDepthGuageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDepthGuage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCompassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCompass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankWP01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankWP01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankWP02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankWP02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonyWpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPonyWp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCWP01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCWP01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCWP02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCWP02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankSize01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankSize01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankSize02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankSize02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonySizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPonySize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCSize01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCSize01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCSize02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCSize02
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiveKitRow
            Get
                Return CType(Me.Rows(index),DiveKitRow)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveKitRow(ByVal row As DiveKitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveKitRow( _
                    ByVal parentDiveSiteRowByFK_DiveSite_DiveKit As DiveSiteRow,  _
                    ByVal DiveKitHood As Boolean,  _
                    ByVal DiveKitMask As Boolean,  _
                    ByVal DiveKitSnorkel As Boolean,  _
                    ByVal DiveKitSwim As Boolean,  _
                    ByVal DiveKitHalfWet As Boolean,  _
                    ByVal DiveKitFullWet As Boolean,  _
                    ByVal DiveKitSemiDry As Boolean,  _
                    ByVal DiveKitDry As Boolean,  _
                    ByVal DiveKitThermals As Boolean,  _
                    ByVal DiveKitGloves As Boolean,  _
                    ByVal DiveKitMittens As Boolean,  _
                    ByVal DiveKitSPG As Boolean,  _
                    ByVal DiveKitComputer As Boolean,  _
                    ByVal DiveKitKnife As Boolean,  _
                    ByVal DiveKitBoots As Boolean,  _
                    ByVal DiveKitFins As Boolean,  _
                    ByVal DiveKitBCD As Boolean,  _
                    ByVal DiveKitTank01 As Boolean,  _
                    ByVal DiveKitTank02 As Boolean,  _
                    ByVal DiveKitPony As Boolean,  _
                    ByVal DiveKitDC01 As Boolean,  _
                    ByVal DiveKitDC02 As Boolean,  _
                    ByVal DiveKitWeights As Boolean,  _
                    ByVal DiveKitWeightBelt As Boolean,  _
                    ByVal DiveKitWeightIntergrated As Boolean,  _
                    ByVal DiveKitMarkerBuoy As Boolean,  _
                    ByVal DiveKitTorch01 As Boolean,  _
                    ByVal DiveKitTorch02 As Boolean,  _
                    ByVal DiveKitReel As Boolean,  _
                    ByVal DiveKitSpearGun As Boolean,  _
                    ByVal DiveKit1stStageRegulator01 As Boolean,  _
                    ByVal DiveKit1stStageRegulator02 As Boolean,  _
                    ByVal DiveKit1stStageRegulator03 As Boolean,  _
                    ByVal DiveKit1stStageRegulator04 As Boolean,  _
                    ByVal DiveKit1stStageRegulator05 As Boolean,  _
                    ByVal DiveKit2ndStageRegulator01 As Boolean,  _
                    ByVal DiveKit2ndStageRegulator02 As Boolean,  _
                    ByVal DiveKit2ndStageRegulator03 As Boolean,  _
                    ByVal DiveKit2ndStageRegulator04 As Boolean,  _
                    ByVal DiveKit2ndStageRegulator05 As Boolean,  _
                    ByVal DiveKitSlate As Boolean,  _
                    ByVal DiveKitCamera As Boolean,  _
                    ByVal DiveKitVideo As Boolean,  _
                    ByVal DiveKitNet As Boolean,  _
                    ByVal DiveKitFlag As Boolean,  _
                    ByVal DiveKitBuddyLine As Boolean,  _
                    ByVal DiveKitScooter As Boolean,  _
                    ByVal DiveKitCPRMask As Boolean,  _
                    ByVal DiveKitStrobe As Boolean,  _
                    ByVal DiveKitDepthGuage As Boolean,  _
                    ByVal DiveKitCompass As Boolean,  _
                    ByVal DiveKitWeightValue As Single,  _
                    ByVal DiveKitTankWP01 As Single,  _
                    ByVal DiveKitTankWP02 As Single,  _
                    ByVal DiveKitPonyWp As Single,  _
                    ByVal DiveKitDCWP01 As Single,  _
                    ByVal DiveKitDCWP02 As Single,  _
                    ByVal DiveKitTankSize01 As Single,  _
                    ByVal DiveKitTankSize02 As Single,  _
                    ByVal DiveKitPonySize As Single,  _
                    ByVal DiveKitDCSize01 As Single,  _
                    ByVal DiveKitDCSize02 As Single) As DiveKitRow
            Dim rowDiveKitRow As DiveKitRow = CType(Me.NewRow,DiveKitRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DiveKitHood, DiveKitMask, DiveKitSnorkel, DiveKitSwim, DiveKitHalfWet, DiveKitFullWet, DiveKitSemiDry, DiveKitDry, DiveKitThermals, DiveKitGloves, DiveKitMittens, DiveKitSPG, DiveKitComputer, DiveKitKnife, DiveKitBoots, DiveKitFins, DiveKitBCD, DiveKitTank01, DiveKitTank02, DiveKitPony, DiveKitDC01, DiveKitDC02, DiveKitWeights, DiveKitWeightBelt, DiveKitWeightIntergrated, DiveKitMarkerBuoy, DiveKitTorch01, DiveKitTorch02, DiveKitReel, DiveKitSpearGun, DiveKit1stStageRegulator01, DiveKit1stStageRegulator02, DiveKit1stStageRegulator03, DiveKit1stStageRegulator04, DiveKit1stStageRegulator05, DiveKit2ndStageRegulator01, DiveKit2ndStageRegulator02, DiveKit2ndStageRegulator03, DiveKit2ndStageRegulator04, DiveKit2ndStageRegulator05, DiveKitSlate, DiveKitCamera, DiveKitVideo, DiveKitNet, DiveKitFlag, DiveKitBuddyLine, DiveKitScooter, DiveKitCPRMask, DiveKitStrobe, DiveKitDepthGuage, DiveKitCompass, DiveKitWeightValue, DiveKitTankWP01, DiveKitTankWP02, DiveKitPonyWp, DiveKitDCWP01, DiveKitDCWP02, DiveKitTankSize01, DiveKitTankSize02, DiveKitPonySize, DiveKitDCSize01, DiveKitDCSize02}
            If (Not (parentDiveSiteRowByFK_DiveSite_DiveKit) Is Nothing) Then
                columnValuesArray(0) = parentDiveSiteRowByFK_DiveSite_DiveKit(0)
            End If
            rowDiveKitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveKitRow)
            Return rowDiveKitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveID(ByVal DiveID As Integer) As DiveKitRow
            Return CType(Me.Rows.Find(New Object() {DiveID}),DiveKitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveKitDataTable = CType(MyBase.Clone,DiveKitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveKitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDiveID = MyBase.Columns("DiveID")
            Me.columnDiveKitHood = MyBase.Columns("DiveKitHood")
            Me.columnDiveKitMask = MyBase.Columns("DiveKitMask")
            Me.columnDiveKitSnorkel = MyBase.Columns("DiveKitSnorkel")
            Me.columnDiveKitSwim = MyBase.Columns("DiveKitSwim")
            Me.columnDiveKitHalfWet = MyBase.Columns("DiveKitHalfWet")
            Me.columnDiveKitFullWet = MyBase.Columns("DiveKitFullWet")
            Me.columnDiveKitSemiDry = MyBase.Columns("DiveKitSemiDry")
            Me.columnDiveKitDry = MyBase.Columns("DiveKitDry")
            Me.columnDiveKitThermals = MyBase.Columns("DiveKitThermals")
            Me.columnDiveKitGloves = MyBase.Columns("DiveKitGloves")
            Me.columnDiveKitMittens = MyBase.Columns("DiveKitMittens")
            Me.columnDiveKitSPG = MyBase.Columns("DiveKitSPG")
            Me.columnDiveKitComputer = MyBase.Columns("DiveKitComputer")
            Me.columnDiveKitKnife = MyBase.Columns("DiveKitKnife")
            Me.columnDiveKitBoots = MyBase.Columns("DiveKitBoots")
            Me.columnDiveKitFins = MyBase.Columns("DiveKitFins")
            Me.columnDiveKitBCD = MyBase.Columns("DiveKitBCD")
            Me.columnDiveKitTank01 = MyBase.Columns("DiveKitTank01")
            Me.columnDiveKitTank02 = MyBase.Columns("DiveKitTank02")
            Me.columnDiveKitPony = MyBase.Columns("DiveKitPony")
            Me.columnDiveKitDC01 = MyBase.Columns("DiveKitDC01")
            Me.columnDiveKitDC02 = MyBase.Columns("DiveKitDC02")
            Me.columnDiveKitWeights = MyBase.Columns("DiveKitWeights")
            Me.columnDiveKitWeightBelt = MyBase.Columns("DiveKitWeightBelt")
            Me.columnDiveKitWeightIntergrated = MyBase.Columns("DiveKitWeightIntergrated")
            Me.columnDiveKitMarkerBuoy = MyBase.Columns("DiveKitMarkerBuoy")
            Me.columnDiveKitTorch01 = MyBase.Columns("DiveKitTorch01")
            Me.columnDiveKitTorch02 = MyBase.Columns("DiveKitTorch02")
            Me.columnDiveKitReel = MyBase.Columns("DiveKitReel")
            Me.columnDiveKitSpearGun = MyBase.Columns("DiveKitSpearGun")
            Me.columnDiveKit1stStageRegulator01 = MyBase.Columns("DiveKit1stStageRegulator01")
            Me.columnDiveKit1stStageRegulator02 = MyBase.Columns("DiveKit1stStageRegulator02")
            Me.columnDiveKit1stStageRegulator03 = MyBase.Columns("DiveKit1stStageRegulator03")
            Me.columnDiveKit1stStageRegulator04 = MyBase.Columns("DiveKit1stStageRegulator04")
            Me.columnDiveKit1stStageRegulator05 = MyBase.Columns("DiveKit1stStageRegulator05")
            Me.columnDiveKit2ndStageRegulator01 = MyBase.Columns("DiveKit2ndStageRegulator01")
            Me.columnDiveKit2ndStageRegulator02 = MyBase.Columns("DiveKit2ndStageRegulator02")
            Me.columnDiveKit2ndStageRegulator03 = MyBase.Columns("DiveKit2ndStageRegulator03")
            Me.columnDiveKit2ndStageRegulator04 = MyBase.Columns("DiveKit2ndStageRegulator04")
            Me.columnDiveKit2ndStageRegulator05 = MyBase.Columns("DiveKit2ndStageRegulator05")
            Me.columnDiveKitSlate = MyBase.Columns("DiveKitSlate")
            Me.columnDiveKitCamera = MyBase.Columns("DiveKitCamera")
            Me.columnDiveKitVideo = MyBase.Columns("DiveKitVideo")
            Me.columnDiveKitNet = MyBase.Columns("DiveKitNet")
            Me.columnDiveKitFlag = MyBase.Columns("DiveKitFlag")
            Me.columnDiveKitBuddyLine = MyBase.Columns("DiveKitBuddyLine")
            Me.columnDiveKitScooter = MyBase.Columns("DiveKitScooter")
            Me.columnDiveKitCPRMask = MyBase.Columns("DiveKitCPRMask")
            Me.columnDiveKitStrobe = MyBase.Columns("DiveKitStrobe")
            Me.columnDiveKitDepthGuage = MyBase.Columns("DiveKitDepthGuage")
            Me.columnDiveKitCompass = MyBase.Columns("DiveKitCompass")
            Me.columnDiveKitWeightValue = MyBase.Columns("DiveKitWeightValue")
            Me.columnDiveKitTankWP01 = MyBase.Columns("DiveKitTankWP01")
            Me.columnDiveKitTankWP02 = MyBase.Columns("DiveKitTankWP02")
            Me.columnDiveKitPonyWp = MyBase.Columns("DiveKitPonyWp")
            Me.columnDiveKitDCWP01 = MyBase.Columns("DiveKitDCWP01")
            Me.columnDiveKitDCWP02 = MyBase.Columns("DiveKitDCWP02")
            Me.columnDiveKitTankSize01 = MyBase.Columns("DiveKitTankSize01")
            Me.columnDiveKitTankSize02 = MyBase.Columns("DiveKitTankSize02")
            Me.columnDiveKitPonySize = MyBase.Columns("DiveKitPonySize")
            Me.columnDiveKitDCSize01 = MyBase.Columns("DiveKitDCSize01")
            Me.columnDiveKitDCSize02 = MyBase.Columns("DiveKitDCSize02")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnDiveKitHood = New Global.System.Data.DataColumn("DiveKitHood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitHood)
            Me.columnDiveKitMask = New Global.System.Data.DataColumn("DiveKitMask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMask)
            Me.columnDiveKitSnorkel = New Global.System.Data.DataColumn("DiveKitSnorkel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSnorkel)
            Me.columnDiveKitSwim = New Global.System.Data.DataColumn("DiveKitSwim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSwim)
            Me.columnDiveKitHalfWet = New Global.System.Data.DataColumn("DiveKitHalfWet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitHalfWet)
            Me.columnDiveKitFullWet = New Global.System.Data.DataColumn("DiveKitFullWet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFullWet)
            Me.columnDiveKitSemiDry = New Global.System.Data.DataColumn("DiveKitSemiDry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSemiDry)
            Me.columnDiveKitDry = New Global.System.Data.DataColumn("DiveKitDry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDry)
            Me.columnDiveKitThermals = New Global.System.Data.DataColumn("DiveKitThermals", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitThermals)
            Me.columnDiveKitGloves = New Global.System.Data.DataColumn("DiveKitGloves", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitGloves)
            Me.columnDiveKitMittens = New Global.System.Data.DataColumn("DiveKitMittens", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMittens)
            Me.columnDiveKitSPG = New Global.System.Data.DataColumn("DiveKitSPG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSPG)
            Me.columnDiveKitComputer = New Global.System.Data.DataColumn("DiveKitComputer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitComputer)
            Me.columnDiveKitKnife = New Global.System.Data.DataColumn("DiveKitKnife", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitKnife)
            Me.columnDiveKitBoots = New Global.System.Data.DataColumn("DiveKitBoots", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBoots)
            Me.columnDiveKitFins = New Global.System.Data.DataColumn("DiveKitFins", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFins)
            Me.columnDiveKitBCD = New Global.System.Data.DataColumn("DiveKitBCD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBCD)
            Me.columnDiveKitTank01 = New Global.System.Data.DataColumn("DiveKitTank01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTank01)
            Me.columnDiveKitTank02 = New Global.System.Data.DataColumn("DiveKitTank02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTank02)
            Me.columnDiveKitPony = New Global.System.Data.DataColumn("DiveKitPony", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPony)
            Me.columnDiveKitDC01 = New Global.System.Data.DataColumn("DiveKitDC01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDC01)
            Me.columnDiveKitDC02 = New Global.System.Data.DataColumn("DiveKitDC02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDC02)
            Me.columnDiveKitWeights = New Global.System.Data.DataColumn("DiveKitWeights", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeights)
            Me.columnDiveKitWeightBelt = New Global.System.Data.DataColumn("DiveKitWeightBelt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightBelt)
            Me.columnDiveKitWeightIntergrated = New Global.System.Data.DataColumn("DiveKitWeightIntergrated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightIntergrated)
            Me.columnDiveKitMarkerBuoy = New Global.System.Data.DataColumn("DiveKitMarkerBuoy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMarkerBuoy)
            Me.columnDiveKitTorch01 = New Global.System.Data.DataColumn("DiveKitTorch01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTorch01)
            Me.columnDiveKitTorch02 = New Global.System.Data.DataColumn("DiveKitTorch02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTorch02)
            Me.columnDiveKitReel = New Global.System.Data.DataColumn("DiveKitReel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitReel)
            Me.columnDiveKitSpearGun = New Global.System.Data.DataColumn("DiveKitSpearGun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSpearGun)
            Me.columnDiveKit1stStageRegulator01 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator01)
            Me.columnDiveKit1stStageRegulator02 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator02)
            Me.columnDiveKit1stStageRegulator03 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator03)
            Me.columnDiveKit1stStageRegulator04 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator04)
            Me.columnDiveKit1stStageRegulator05 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator05)
            Me.columnDiveKit2ndStageRegulator01 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator01)
            Me.columnDiveKit2ndStageRegulator02 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator02)
            Me.columnDiveKit2ndStageRegulator03 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator03)
            Me.columnDiveKit2ndStageRegulator04 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator04)
            Me.columnDiveKit2ndStageRegulator05 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator05)
            Me.columnDiveKitSlate = New Global.System.Data.DataColumn("DiveKitSlate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSlate)
            Me.columnDiveKitCamera = New Global.System.Data.DataColumn("DiveKitCamera", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCamera)
            Me.columnDiveKitVideo = New Global.System.Data.DataColumn("DiveKitVideo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitVideo)
            Me.columnDiveKitNet = New Global.System.Data.DataColumn("DiveKitNet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitNet)
            Me.columnDiveKitFlag = New Global.System.Data.DataColumn("DiveKitFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFlag)
            Me.columnDiveKitBuddyLine = New Global.System.Data.DataColumn("DiveKitBuddyLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBuddyLine)
            Me.columnDiveKitScooter = New Global.System.Data.DataColumn("DiveKitScooter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitScooter)
            Me.columnDiveKitCPRMask = New Global.System.Data.DataColumn("DiveKitCPRMask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCPRMask)
            Me.columnDiveKitStrobe = New Global.System.Data.DataColumn("DiveKitStrobe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitStrobe)
            Me.columnDiveKitDepthGuage = New Global.System.Data.DataColumn("DiveKitDepthGuage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDepthGuage)
            Me.columnDiveKitCompass = New Global.System.Data.DataColumn("DiveKitCompass", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCompass)
            Me.columnDiveKitWeightValue = New Global.System.Data.DataColumn("DiveKitWeightValue", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightValue)
            Me.columnDiveKitTankWP01 = New Global.System.Data.DataColumn("DiveKitTankWP01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankWP01)
            Me.columnDiveKitTankWP02 = New Global.System.Data.DataColumn("DiveKitTankWP02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankWP02)
            Me.columnDiveKitPonyWp = New Global.System.Data.DataColumn("DiveKitPonyWp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPonyWp)
            Me.columnDiveKitDCWP01 = New Global.System.Data.DataColumn("DiveKitDCWP01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCWP01)
            Me.columnDiveKitDCWP02 = New Global.System.Data.DataColumn("DiveKitDCWP02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCWP02)
            Me.columnDiveKitTankSize01 = New Global.System.Data.DataColumn("DiveKitTankSize01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankSize01)
            Me.columnDiveKitTankSize02 = New Global.System.Data.DataColumn("DiveKitTankSize02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankSize02)
            Me.columnDiveKitPonySize = New Global.System.Data.DataColumn("DiveKitPonySize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPonySize)
            Me.columnDiveKitDCSize01 = New Global.System.Data.DataColumn("DiveKitDCSize01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCSize01)
            Me.columnDiveKitDCSize02 = New Global.System.Data.DataColumn("DiveKitDCSize02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCSize02)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnDiveKitHood.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitMask.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitSnorkel.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitSwim.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitHalfWet.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitFullWet.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitSemiDry.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitDry.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitThermals.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitGloves.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitMittens.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitSPG.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitComputer.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitKnife.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitBoots.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitFins.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitBCD.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitTank01.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitTank02.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitPony.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitDC01.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitDC02.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitWeights.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitWeightBelt.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitWeightIntergrated.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitMarkerBuoy.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitTorch01.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitTorch02.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitReel.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitSpearGun.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit1stStageRegulator01.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit1stStageRegulator02.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit1stStageRegulator03.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit1stStageRegulator04.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit1stStageRegulator05.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit2ndStageRegulator01.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit2ndStageRegulator02.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit2ndStageRegulator03.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit2ndStageRegulator04.DefaultValue = CType(false,Boolean)
            Me.columnDiveKit2ndStageRegulator05.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitSlate.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitCamera.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitVideo.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitNet.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitFlag.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitBuddyLine.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitScooter.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitCPRMask.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitStrobe.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitDepthGuage.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitCompass.DefaultValue = CType(false,Boolean)
            Me.columnDiveKitWeightValue.DefaultValue = CType(0!,Single)
            Me.columnDiveKitTankWP01.DefaultValue = CType(0!,Single)
            Me.columnDiveKitTankWP02.DefaultValue = CType(0!,Single)
            Me.columnDiveKitPonyWp.DefaultValue = CType(0!,Single)
            Me.columnDiveKitDCWP01.DefaultValue = CType(0!,Single)
            Me.columnDiveKitDCWP02.DefaultValue = CType(0!,Single)
            Me.columnDiveKitTankSize01.DefaultValue = CType(0!,Single)
            Me.columnDiveKitTankSize02.DefaultValue = CType(0!,Single)
            Me.columnDiveKitPonySize.DefaultValue = CType(0!,Single)
            Me.columnDiveKitDCSize01.DefaultValue = CType(0!,Single)
            Me.columnDiveKitDCSize02.DefaultValue = CType(0!,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveKitRow() As DiveKitRow
            Return CType(Me.NewRow,DiveKitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveKitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveKitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveKitRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveKitRowChanged(Me, New DiveKitRowChangeEvent(CType(e.Row,DiveKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveKitRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveKitRowChanging(Me, New DiveKitRowChangeEvent(CType(e.Row,DiveKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveKitRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveKitRowDeleted(Me, New DiveKitRowChangeEvent(CType(e.Row,DiveKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveKitRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveKitRowDeleting(Me, New DiveKitRowChangeEvent(CType(e.Row,DiveKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveKitRow(ByVal row As DiveKitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "DiveKitDataTable"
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
    Partial Public Class DiveKitNumberDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveKitNumberRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnDiveKitHood As Global.System.Data.DataColumn
        
        Private columnDiveKitMask As Global.System.Data.DataColumn
        
        Private columnDiveKitSnorkel As Global.System.Data.DataColumn
        
        Private columnDiveKitSwim As Global.System.Data.DataColumn
        
        Private columnDiveKitHalfWet As Global.System.Data.DataColumn
        
        Private columnDiveKitFullWet As Global.System.Data.DataColumn
        
        Private columnDiveKitSemiDry As Global.System.Data.DataColumn
        
        Private columnDiveKitDry As Global.System.Data.DataColumn
        
        Private columnDiveKitThermals As Global.System.Data.DataColumn
        
        Private columnDiveKitCompass As Global.System.Data.DataColumn
        
        Private columnDiveKitGloves As Global.System.Data.DataColumn
        
        Private columnDiveKitMittens As Global.System.Data.DataColumn
        
        Private columnDiveKitSPG As Global.System.Data.DataColumn
        
        Private columnDiveKitComputer As Global.System.Data.DataColumn
        
        Private columnDiveKitKnife As Global.System.Data.DataColumn
        
        Private columnDiveKitBoots As Global.System.Data.DataColumn
        
        Private columnDiveKitFins As Global.System.Data.DataColumn
        
        Private columnDiveKitBCD As Global.System.Data.DataColumn
        
        Private columnDiveKitTank01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTank02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPony As Global.System.Data.DataColumn
        
        Private columnDiveKitDC01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDC02 As Global.System.Data.DataColumn
        
        Private columnDiveKitWeights As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightBelt As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightIntergrated As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightValue As Global.System.Data.DataColumn
        
        Private columnDiveKitMarkerBuoy As Global.System.Data.DataColumn
        
        Private columnDiveKitTorch01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTorch02 As Global.System.Data.DataColumn
        
        Private columnDiveKitReel As Global.System.Data.DataColumn
        
        Private columnDiveKitSpearGun As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator01 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator02 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator03 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator04 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator05 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator01 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator02 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator03 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator04 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator05 As Global.System.Data.DataColumn
        
        Private columnDiveKitSlate As Global.System.Data.DataColumn
        
        Private columnDiveKitCamera As Global.System.Data.DataColumn
        
        Private columnDiveKitVideo As Global.System.Data.DataColumn
        
        Private columnDiveKitNet As Global.System.Data.DataColumn
        
        Private columnDiveKitFlag As Global.System.Data.DataColumn
        
        Private columnDiveKitBuddyLine As Global.System.Data.DataColumn
        
        Private columnDiveKitScooter As Global.System.Data.DataColumn
        
        Private columnDiveKitCPRMask As Global.System.Data.DataColumn
        
        Private columnDiveKitStrobe As Global.System.Data.DataColumn
        
        Private columnDiveKitDepthGuage As Global.System.Data.DataColumn
        
        Private columnDiveKitTankWP01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankWP02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPonyWP As Global.System.Data.DataColumn
        
        Private columnDiveKitDCWP01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDCWP02 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankSize01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankSize02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPonySize As Global.System.Data.DataColumn
        
        Private columnDiveKitDCSize01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDCSize02 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveKitNumber"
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
        Public ReadOnly Property DiveKitHoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitHood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSnorkelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSnorkel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSwimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSwim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitHalfWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitHalfWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFullWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFullWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSemiDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSemiDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitThermalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitThermals
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCompassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCompass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitGlovesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitGloves
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMittensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMittens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitComputerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitComputer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitKnifeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitKnife
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBootsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBoots
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTank01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTank01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTank02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTank02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPony
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDC01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDC01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDC02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDC02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeights
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightBeltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightBelt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightIntergratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightIntergrated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMarkerBuoyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMarkerBuoy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTorch01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTorch01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTorch02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTorch02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitReelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitReel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSpearGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSpearGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSlateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSlate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCameraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCamera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitVideoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitVideo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBuddyLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBuddyLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitScooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitScooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCPRMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCPRMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitStrobeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitStrobe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDepthGuageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDepthGuage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankWP01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankWP01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankWP02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankWP02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonyWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPonyWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCWP01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCWP01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCWP02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCWP02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankSize01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankSize01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankSize02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankSize02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonySizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPonySize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCSize01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCSize01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCSize02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCSize02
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiveKitNumberRow
            Get
                Return CType(Me.Rows(index),DiveKitNumberRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitNumberRowChanging As DiveKitNumberRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitNumberRowChanged As DiveKitNumberRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitNumberRowDeleting As DiveKitNumberRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitNumberRowDeleted As DiveKitNumberRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveKitNumberRow(ByVal row As DiveKitNumberRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveKitNumberRow( _
                    ByVal parentDiveSiteRowByFK_DiveSite_DiveKitNumber As DiveSiteRow,  _
                    ByVal DiveKitHood As Integer,  _
                    ByVal DiveKitMask As Integer,  _
                    ByVal DiveKitSnorkel As Integer,  _
                    ByVal DiveKitSwim As Integer,  _
                    ByVal DiveKitHalfWet As Integer,  _
                    ByVal DiveKitFullWet As Integer,  _
                    ByVal DiveKitSemiDry As Integer,  _
                    ByVal DiveKitDry As Integer,  _
                    ByVal DiveKitThermals As Integer,  _
                    ByVal DiveKitCompass As Integer,  _
                    ByVal DiveKitGloves As Integer,  _
                    ByVal DiveKitMittens As Integer,  _
                    ByVal DiveKitSPG As Integer,  _
                    ByVal DiveKitComputer As Integer,  _
                    ByVal DiveKitKnife As Integer,  _
                    ByVal DiveKitBoots As Integer,  _
                    ByVal DiveKitFins As Integer,  _
                    ByVal DiveKitBCD As Integer,  _
                    ByVal DiveKitTank01 As Integer,  _
                    ByVal DiveKitTank02 As Integer,  _
                    ByVal DiveKitPony As Integer,  _
                    ByVal DiveKitDC01 As Integer,  _
                    ByVal DiveKitDC02 As Integer,  _
                    ByVal DiveKitWeights As Integer,  _
                    ByVal DiveKitWeightBelt As Integer,  _
                    ByVal DiveKitWeightIntergrated As Integer,  _
                    ByVal DiveKitWeightValue As Integer,  _
                    ByVal DiveKitMarkerBuoy As Integer,  _
                    ByVal DiveKitTorch01 As Integer,  _
                    ByVal DiveKitTorch02 As Integer,  _
                    ByVal DiveKitReel As Integer,  _
                    ByVal DiveKitSpearGun As Integer,  _
                    ByVal DiveKit1stStageRegulator01 As Integer,  _
                    ByVal DiveKit1stStageRegulator02 As Integer,  _
                    ByVal DiveKit1stStageRegulator03 As Integer,  _
                    ByVal DiveKit1stStageRegulator04 As Integer,  _
                    ByVal DiveKit1stStageRegulator05 As Integer,  _
                    ByVal DiveKit2ndStageRegulator01 As Integer,  _
                    ByVal DiveKit2ndStageRegulator02 As Integer,  _
                    ByVal DiveKit2ndStageRegulator03 As Integer,  _
                    ByVal DiveKit2ndStageRegulator04 As Integer,  _
                    ByVal DiveKit2ndStageRegulator05 As Integer,  _
                    ByVal DiveKitSlate As Integer,  _
                    ByVal DiveKitCamera As Integer,  _
                    ByVal DiveKitVideo As Integer,  _
                    ByVal DiveKitNet As Integer,  _
                    ByVal DiveKitFlag As Integer,  _
                    ByVal DiveKitBuddyLine As Integer,  _
                    ByVal DiveKitScooter As Integer,  _
                    ByVal DiveKitCPRMask As Integer,  _
                    ByVal DiveKitStrobe As Integer,  _
                    ByVal DiveKitDepthGuage As Integer,  _
                    ByVal DiveKitTankWP01 As Integer,  _
                    ByVal DiveKitTankWP02 As Integer,  _
                    ByVal DiveKitPonyWP As Integer,  _
                    ByVal DiveKitDCWP01 As Integer,  _
                    ByVal DiveKitDCWP02 As Integer,  _
                    ByVal DiveKitTankSize01 As Integer,  _
                    ByVal DiveKitTankSize02 As Integer,  _
                    ByVal DiveKitPonySize As Integer,  _
                    ByVal DiveKitDCSize01 As Integer,  _
                    ByVal DiveKitDCSize02 As Integer) As DiveKitNumberRow
            Dim rowDiveKitNumberRow As DiveKitNumberRow = CType(Me.NewRow,DiveKitNumberRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DiveKitHood, DiveKitMask, DiveKitSnorkel, DiveKitSwim, DiveKitHalfWet, DiveKitFullWet, DiveKitSemiDry, DiveKitDry, DiveKitThermals, DiveKitCompass, DiveKitGloves, DiveKitMittens, DiveKitSPG, DiveKitComputer, DiveKitKnife, DiveKitBoots, DiveKitFins, DiveKitBCD, DiveKitTank01, DiveKitTank02, DiveKitPony, DiveKitDC01, DiveKitDC02, DiveKitWeights, DiveKitWeightBelt, DiveKitWeightIntergrated, DiveKitWeightValue, DiveKitMarkerBuoy, DiveKitTorch01, DiveKitTorch02, DiveKitReel, DiveKitSpearGun, DiveKit1stStageRegulator01, DiveKit1stStageRegulator02, DiveKit1stStageRegulator03, DiveKit1stStageRegulator04, DiveKit1stStageRegulator05, DiveKit2ndStageRegulator01, DiveKit2ndStageRegulator02, DiveKit2ndStageRegulator03, DiveKit2ndStageRegulator04, DiveKit2ndStageRegulator05, DiveKitSlate, DiveKitCamera, DiveKitVideo, DiveKitNet, DiveKitFlag, DiveKitBuddyLine, DiveKitScooter, DiveKitCPRMask, DiveKitStrobe, DiveKitDepthGuage, DiveKitTankWP01, DiveKitTankWP02, DiveKitPonyWP, DiveKitDCWP01, DiveKitDCWP02, DiveKitTankSize01, DiveKitTankSize02, DiveKitPonySize, DiveKitDCSize01, DiveKitDCSize02}
            If (Not (parentDiveSiteRowByFK_DiveSite_DiveKitNumber) Is Nothing) Then
                columnValuesArray(0) = parentDiveSiteRowByFK_DiveSite_DiveKitNumber(0)
            End If
            rowDiveKitNumberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveKitNumberRow)
            Return rowDiveKitNumberRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveID(ByVal DiveID As Integer) As DiveKitNumberRow
            Return CType(Me.Rows.Find(New Object() {DiveID}),DiveKitNumberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "DiveKitNumberDataTable"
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
    Partial Public Class DiveKitLabelsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveKitLabelsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveKitLabels"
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
        Public ReadOnly Property DiveKitHoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitHood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSnorkelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSnorkel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSwimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSwim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitHalfWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitHalfWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFullWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFullWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSemiDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSemiDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitThermalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitThermals
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCompassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCompass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitGlovesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitGloves
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMittensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMittens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitComputerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitComputer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitKnifeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitKnife
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBootsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBoots
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTank01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTank01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTank02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTank02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPony
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDC01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDC01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDC02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDC02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeights
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightBeltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightBelt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightIntegratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightIntegrated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitWeightValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitWeightValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitMarkBuoyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitMarkBuoy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTorch01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTorch01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTorch02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTorch02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitReelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitReel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSpearGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSpearGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit1stStageRegulator05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit1stStageRegulator05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKit2ndStageRegulator05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKit2ndStageRegulator05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitSlateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitSlate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCameraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCamera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitVideoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitVideo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitBuddyLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitBuddyLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitScooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitScooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitCPRMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitCPRMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitStrobeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitStrobe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDepthGuageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDepthGuage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankWP01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankWP01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankWP02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankWP02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonyWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPonyWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCWP01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCWP01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCWP02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCWP02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankSize01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankSize01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitTankSize02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitTankSize02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitPonySizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitPonySize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCSize01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCSize01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveKitDCSize02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveKitDCSize02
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiveKitLabelsRow
            Get
                Return CType(Me.Rows(index),DiveKitLabelsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitLabelsRowChanging As DiveKitLabelsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitLabelsRowChanged As DiveKitLabelsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitLabelsRowDeleting As DiveKitLabelsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveKitLabelsRowDeleted As DiveKitLabelsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveKitLabelsRow(ByVal row As DiveKitLabelsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnDiveKitHood = New Global.System.Data.DataColumn("DiveKitHood", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitHood)
            Me.columnDiveKitMask = New Global.System.Data.DataColumn("DiveKitMask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMask)
            Me.columnDiveKitSnorkel = New Global.System.Data.DataColumn("DiveKitSnorkel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSnorkel)
            Me.columnDiveKitSwim = New Global.System.Data.DataColumn("DiveKitSwim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSwim)
            Me.columnDiveKitHalfWet = New Global.System.Data.DataColumn("DiveKitHalfWet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitHalfWet)
            Me.columnDiveKitFullWet = New Global.System.Data.DataColumn("DiveKitFullWet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFullWet)
            Me.columnDiveKitSemiDry = New Global.System.Data.DataColumn("DiveKitSemiDry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSemiDry)
            Me.columnDiveKitDry = New Global.System.Data.DataColumn("DiveKitDry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDry)
            Me.columnDiveKitThermals = New Global.System.Data.DataColumn("DiveKitThermals", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitThermals)
            Me.columnDiveKitCompass = New Global.System.Data.DataColumn("DiveKitCompass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCompass)
            Me.columnDiveKitGloves = New Global.System.Data.DataColumn("DiveKitGloves", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitGloves)
            Me.columnDiveKitMittens = New Global.System.Data.DataColumn("DiveKitMittens", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMittens)
            Me.columnDiveKitSPG = New Global.System.Data.DataColumn("DiveKitSPG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSPG)
            Me.columnDiveKitComputer = New Global.System.Data.DataColumn("DiveKitComputer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitComputer)
            Me.columnDiveKitKnife = New Global.System.Data.DataColumn("DiveKitKnife", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitKnife)
            Me.columnDiveKitBoots = New Global.System.Data.DataColumn("DiveKitBoots", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBoots)
            Me.columnDiveKitFins = New Global.System.Data.DataColumn("DiveKitFins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFins)
            Me.columnDiveKitBCD = New Global.System.Data.DataColumn("DiveKitBCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBCD)
            Me.columnDiveKitTank01 = New Global.System.Data.DataColumn("DiveKitTank01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTank01)
            Me.columnDiveKitTank02 = New Global.System.Data.DataColumn("DiveKitTank02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTank02)
            Me.columnDiveKitPony = New Global.System.Data.DataColumn("DiveKitPony", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPony)
            Me.columnDiveKitDC01 = New Global.System.Data.DataColumn("DiveKitDC01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDC01)
            Me.columnDiveKitDC02 = New Global.System.Data.DataColumn("DiveKitDC02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDC02)
            Me.columnDiveKitWeights = New Global.System.Data.DataColumn("DiveKitWeights", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeights)
            Me.columnDiveKitWeightBelt = New Global.System.Data.DataColumn("DiveKitWeightBelt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightBelt)
            Me.columnDiveKitWeightIntegrated = New Global.System.Data.DataColumn("DiveKitWeightIntegrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightIntegrated)
            Me.columnDiveKitWeightValue = New Global.System.Data.DataColumn("DiveKitWeightValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightValue)
            Me.columnDiveKitMarkBuoy = New Global.System.Data.DataColumn("DiveKitMarkBuoy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMarkBuoy)
            Me.columnDiveKitTorch01 = New Global.System.Data.DataColumn("DiveKitTorch01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTorch01)
            Me.columnDiveKitTorch02 = New Global.System.Data.DataColumn("DiveKitTorch02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTorch02)
            Me.columnDiveKitReel = New Global.System.Data.DataColumn("DiveKitReel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitReel)
            Me.columnDiveKitSpearGun = New Global.System.Data.DataColumn("DiveKitSpearGun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSpearGun)
            Me.columnDiveKit1stStageRegulator01 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator01)
            Me.columnDiveKit1stStageRegulator02 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator02)
            Me.columnDiveKit1stStageRegulator03 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator03)
            Me.columnDiveKit1stStageRegulator04 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator04)
            Me.columnDiveKit1stStageRegulator05 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator05)
            Me.columnDiveKit2ndStageRegulator01 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator01)
            Me.columnDiveKit2ndStageRegulator02 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator02)
            Me.columnDiveKit2ndStageRegulator03 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator03)
            Me.columnDiveKit2ndStageRegulator04 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator04)
            Me.columnDiveKit2ndStageRegulator05 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator05)
            Me.columnDiveKitSlate = New Global.System.Data.DataColumn("DiveKitSlate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSlate)
            Me.columnDiveKitCamera = New Global.System.Data.DataColumn("DiveKitCamera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCamera)
            Me.columnDiveKitVideo = New Global.System.Data.DataColumn("DiveKitVideo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitVideo)
            Me.columnDiveKitNet = New Global.System.Data.DataColumn("DiveKitNet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitNet)
            Me.columnDiveKitFlag = New Global.System.Data.DataColumn("DiveKitFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFlag)
            Me.columnDiveKitBuddyLine = New Global.System.Data.DataColumn("DiveKitBuddyLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBuddyLine)
            Me.columnDiveKitScooter = New Global.System.Data.DataColumn("DiveKitScooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitScooter)
            Me.columnDiveKitCPRMask = New Global.System.Data.DataColumn("DiveKitCPRMask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCPRMask)
            Me.columnDiveKitStrobe = New Global.System.Data.DataColumn("DiveKitStrobe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitStrobe)
            Me.columnDiveKitDepthGuage = New Global.System.Data.DataColumn("DiveKitDepthGuage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDepthGuage)
            Me.columnDiveKitTankWP01 = New Global.System.Data.DataColumn("DiveKitTankWP01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankWP01)
            Me.columnDiveKitTankWP02 = New Global.System.Data.DataColumn("DiveKitTankWP02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankWP02)
            Me.columnDiveKitPonyWP = New Global.System.Data.DataColumn("DiveKitPonyWP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPonyWP)
            Me.columnDiveKitDCWP01 = New Global.System.Data.DataColumn("DiveKitDCWP01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCWP01)
            Me.columnDiveKitDCWP02 = New Global.System.Data.DataColumn("DiveKitDCWP02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCWP02)
            Me.columnDiveKitTankSize01 = New Global.System.Data.DataColumn("DiveKitTankSize01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankSize01)
            Me.columnDiveKitTankSize02 = New Global.System.Data.DataColumn("DiveKitTankSize02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankSize02)
            Me.columnDiveKitPonySize = New Global.System.Data.DataColumn("DiveKitPonySize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPonySize)
            Me.columnDiveKitDCSize01 = New Global.System.Data.DataColumn("DiveKitDCSize01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCSize01)
            Me.columnDiveKitDCSize02 = New Global.System.Data.DataColumn("DiveKitDCSize02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCSize02)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnDiveKitHood.MaxLength = 255
            Me.columnDiveKitMask.MaxLength = 255
            Me.columnDiveKitSnorkel.MaxLength = 255
            Me.columnDiveKitSwim.MaxLength = 255
            Me.columnDiveKitHalfWet.MaxLength = 255
            Me.columnDiveKitFullWet.MaxLength = 255
            Me.columnDiveKitSemiDry.MaxLength = 255
            Me.columnDiveKitDry.MaxLength = 255
            Me.columnDiveKitThermals.MaxLength = 255
            Me.columnDiveKitCompass.MaxLength = 255
            Me.columnDiveKitGloves.MaxLength = 255
            Me.columnDiveKitMittens.MaxLength = 255
            Me.columnDiveKitSPG.MaxLength = 255
            Me.columnDiveKitComputer.MaxLength = 255
            Me.columnDiveKitKnife.MaxLength = 255
            Me.columnDiveKitBoots.MaxLength = 255
            Me.columnDiveKitFins.MaxLength = 255
            Me.columnDiveKitBCD.MaxLength = 255
            Me.columnDiveKitTank01.MaxLength = 255
            Me.columnDiveKitTank02.MaxLength = 255
            Me.columnDiveKitPony.MaxLength = 255
            Me.columnDiveKitDC01.MaxLength = 255
            Me.columnDiveKitDC02.MaxLength = 255
            Me.columnDiveKitWeights.MaxLength = 255
            Me.columnDiveKitWeightBelt.MaxLength = 255
            Me.columnDiveKitWeightIntegrated.MaxLength = 255
            Me.columnDiveKitWeightValue.MaxLength = 255
            Me.columnDiveKitMarkBuoy.MaxLength = 255
            Me.columnDiveKitTorch01.MaxLength = 255
            Me.columnDiveKitTorch02.MaxLength = 255
            Me.columnDiveKitReel.MaxLength = 255
            Me.columnDiveKitSpearGun.MaxLength = 255
            Me.columnDiveKit1stStageRegulator01.MaxLength = 255
            Me.columnDiveKit1stStageRegulator02.MaxLength = 255
            Me.columnDiveKit1stStageRegulator03.MaxLength = 255
            Me.columnDiveKit1stStageRegulator04.MaxLength = 255
            Me.columnDiveKit1stStageRegulator05.MaxLength = 255
            Me.columnDiveKit2ndStageRegulator01.MaxLength = 255
            Me.columnDiveKit2ndStageRegulator02.MaxLength = 255
            Me.columnDiveKit2ndStageRegulator03.MaxLength = 255
            Me.columnDiveKit2ndStageRegulator04.MaxLength = 255
            Me.columnDiveKit2ndStageRegulator05.MaxLength = 255
            Me.columnDiveKitSlate.MaxLength = 255
            Me.columnDiveKitCamera.MaxLength = 255
            Me.columnDiveKitVideo.MaxLength = 255
            Me.columnDiveKitNet.MaxLength = 255
            Me.columnDiveKitFlag.MaxLength = 255
            Me.columnDiveKitBuddyLine.MaxLength = 255
            Me.columnDiveKitScooter.MaxLength = 255
            Me.columnDiveKitCPRMask.MaxLength = 255
            Me.columnDiveKitStrobe.MaxLength = 255
            Me.columnDiveKitDepthGuage.MaxLength = 255
            Me.columnDiveKitTankWP01.MaxLength = 255
            Me.columnDiveKitTankWP02.MaxLength = 255
            Me.columnDiveKitPonyWP.MaxLength = 255
            Me.columnDiveKitDCWP01.MaxLength = 255
            Me.columnDiveKitDCWP02.MaxLength = 255
            Me.columnDiveKitTankSize01.MaxLength = 255
            Me.columnDiveKitTankSize02.MaxLength = 255
            Me.columnDiveKitPonySize.MaxLength = 255
            Me.columnDiveKitDCSize01.MaxLength = 255
            Me.columnDiveKitDCSize02.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveKitLabelsRow() As DiveKitLabelsRow
            Return CType(Me.NewRow,DiveKitLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveKitLabelsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveKitLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveKitLabelsRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveKitLabelsRowChanged(Me, New DiveKitLabelsRowChangeEvent(CType(e.Row,DiveKitLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveKitLabelsRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveKitLabelsRowChanging(Me, New DiveKitLabelsRowChangeEvent(CType(e.Row,DiveKitLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveKitLabelsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveKitLabelsRowDeleted(Me, New DiveKitLabelsRowChangeEvent(CType(e.Row,DiveKitLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveKitLabelsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveKitLabelsRowDeleting(Me, New DiveKitLabelsRowChangeEvent(CType(e.Row,DiveKitLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveKitLabelsRow(ByVal row As DiveKitLabelsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "DiveKitLabelsDataTable"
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
    Partial Public Class DiveProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveProfileRow)
        
        Private Shared columnDiveProfileLastDiveTimeOut_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileSI_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileTI_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileBottomTime01_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileBottomTime02_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileBottomTime03_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileSafetyStop_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileDeco001_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileDeco002_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileDeco003_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileTimeOut_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileDate001_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnDiveProfileDate002_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveProfile"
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
        Public ReadOnly Property DiveProfileMainSACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileMainSAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfilePonySACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfilePonySAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC1SACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC1SAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileTypeSingleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileTypeSingle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileTypeMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileTypeMulti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileTablesUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileTablesUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileUseLastDiveInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileUseLastDiveInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileLastDivePGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileLastDivePG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileLastDiveO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileLastDiveO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileLastDiveTimeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileLastDiveTimeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileTI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileStartPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileStartPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileStartO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileStartO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDepth01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDepth01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileBottomTime01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileBottomTime01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileEndPG01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileEndPG01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileEndO201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileEndO201
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDepth02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDepth02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileBottomTime02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileBottomTime02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileEndPG02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileEndPG02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileEndO202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileEndO202
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDepth03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDepth03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileBottomTime03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileBottomTime03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileEndPG03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileEndPG03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileEndO203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileEndO203
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileSafetyStopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileSafetyStop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDeco001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDeco001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDeco002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDeco002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDeco003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDeco003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileTimeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileTimeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileLoadingTypeComputerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileLoadingTypeComputer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileLoadingTypeTablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileLoadingTypeTables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileH2LoadingValueComputerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileH2LoadingValueComputer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileO2LoadingValueComputerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileO2LoadingValueComputer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileH2LoadingValueTablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileH2LoadingValueTables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileO2LoadingValueTablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileO2LoadingValueTables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileTotalDivedHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileTotalDivedHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileTotalDivedMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileTotalDivedMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxDiveDepth01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxDiveDepth01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxDiveDepth02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxDiveDepth02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxDiveDepth03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxDiveDepth03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileText001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileText001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileText002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileText002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileNumberSingle001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileNumberSingle001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileNumberSingle002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileNumberSingle002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDate001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDate001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDate002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDate002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileYesNo001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileYesNo001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileYesNo002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileYesNo002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileMainFO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileMainFO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileMainSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileMainSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileMainEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileMainEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileMainUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileMainUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfilePonyFO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfilePonyFO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfilePonySPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfilePonySP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfilePonyEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfilePonyEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfilePonyUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfilePonyUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC1FO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC1FO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC1SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC1SP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC1EPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC1EP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC1UPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC1UP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC2FO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC2FO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC2SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC2SP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC2EPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC2EP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC2UPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC2UP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDC2SACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDC2SAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDecoDepth002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDecoDepth002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDecoDepth003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDecoDepth003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveNStopLimit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveNStopLimit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveNStopLimit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveNStopLimit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveNStopLimit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveNStopLimit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveWStopLimit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveWStopLimit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveWStopLimit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveWStopLimit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveWStopLimit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveWStopLimit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileNumberInteger001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileNumberInteger001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileNumberInteger002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileNumberInteger002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileSafetyStopDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileSafetyStopDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileDecoDepth001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileDecoDepth001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveRNT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveRNT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveRNT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveRNT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveRNT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveRNT3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiveProfileRow
            Get
                Return CType(Me.Rows(index),DiveProfileRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileRowChanging As DiveProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileRowChanged As DiveProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileRowDeleting As DiveProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileRowDeleted As DiveProfileRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveProfileRow(ByVal row As DiveProfileRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveProfileRow( _
                    ByVal parentDiveSiteRowByFK_DiveSite_DiveProfile As DiveSiteRow,  _
                    ByVal DiveProfileMainSAC As Single,  _
                    ByVal DiveProfilePonySAC As Single,  _
                    ByVal DiveProfileDC1SAC As Single,  _
                    ByVal DiveProfileTypeSingle As Boolean,  _
                    ByVal DiveProfileTypeMulti As Boolean,  _
                    ByVal DiveProfileTablesUsed As String,  _
                    ByVal DiveProfileUseLastDiveInfo As Boolean,  _
                    ByVal DiveProfileLastDivePG As String,  _
                    ByVal DiveProfileLastDiveO2 As Single,  _
                    ByVal DiveProfileLastDiveTimeOut As Date,  _
                    ByVal DiveProfileSI As Date,  _
                    ByVal DiveProfileTI As Date,  _
                    ByVal DiveProfileStartPG As String,  _
                    ByVal DiveProfileStartO2 As Single,  _
                    ByVal DiveProfileDepth01 As Single,  _
                    ByVal DiveProfileBottomTime01 As Date,  _
                    ByVal DiveProfileEndPG01 As String,  _
                    ByVal DiveProfileEndO201 As Single,  _
                    ByVal DiveProfileDepth02 As Single,  _
                    ByVal DiveProfileBottomTime02 As Date,  _
                    ByVal DiveProfileEndPG02 As String,  _
                    ByVal DiveProfileEndO202 As Single,  _
                    ByVal DiveProfileDepth03 As Single,  _
                    ByVal DiveProfileBottomTime03 As Date,  _
                    ByVal DiveProfileEndPG03 As String,  _
                    ByVal DiveProfileEndO203 As Single,  _
                    ByVal DiveProfileSafetyStop As Date,  _
                    ByVal DiveProfileDeco001 As Date,  _
                    ByVal DiveProfileDeco002 As Date,  _
                    ByVal DiveProfileDeco003 As Date,  _
                    ByVal DiveProfileTimeOut As Date,  _
                    ByVal DiveProfileLoadingTypeComputer As Boolean,  _
                    ByVal DiveProfileLoadingTypeTables As Boolean,  _
                    ByVal DiveProfileH2LoadingValueComputer As Single,  _
                    ByVal DiveProfileO2LoadingValueComputer As Single,  _
                    ByVal DiveProfileH2LoadingValueTables As Single,  _
                    ByVal DiveProfileO2LoadingValueTables As Single,  _
                    ByVal DiveProfileTotalDivedHours As Single,  _
                    ByVal DiveProfileTotalDivedMinutes As Single,  _
                    ByVal MaxDiveDepth01 As String,  _
                    ByVal MaxDiveDepth02 As String,  _
                    ByVal MaxDiveDepth03 As String,  _
                    ByVal DiveProfileText001 As String,  _
                    ByVal DiveProfileText002 As String,  _
                    ByVal DiveProfileNumberSingle001 As Single,  _
                    ByVal DiveProfileNumberSingle002 As Single,  _
                    ByVal DiveProfileDate001 As Date,  _
                    ByVal DiveProfileDate002 As Date,  _
                    ByVal DiveProfileYesNo001 As Boolean,  _
                    ByVal DiveProfileYesNo002 As Boolean,  _
                    ByVal DiveProfileMainFO2 As Single,  _
                    ByVal DiveProfileMainSP As Single,  _
                    ByVal DiveProfileMainEP As Single,  _
                    ByVal DiveProfileMainUP As Single,  _
                    ByVal DiveProfilePonyFO2 As Single,  _
                    ByVal DiveProfilePonySP As Single,  _
                    ByVal DiveProfilePonyEP As Single,  _
                    ByVal DiveProfilePonyUP As Single,  _
                    ByVal DiveProfileDC1FO2 As Single,  _
                    ByVal DiveProfileDC1SP As Single,  _
                    ByVal DiveProfileDC1EP As Single,  _
                    ByVal DiveProfileDC1UP As Single,  _
                    ByVal DiveProfileDC2FO2 As Single,  _
                    ByVal DiveProfileDC2SP As Single,  _
                    ByVal DiveProfileDC2EP As Single,  _
                    ByVal DiveProfileDC2UP As Single,  _
                    ByVal DiveProfileDC2SAC As Single,  _
                    ByVal DiveProfileDecoDepth002 As Single,  _
                    ByVal DiveProfileDecoDepth003 As Single,  _
                    ByVal DiveNStopLimit1 As Single,  _
                    ByVal DiveNStopLimit2 As Single,  _
                    ByVal DiveNStopLimit3 As Single,  _
                    ByVal DiveWStopLimit1 As Single,  _
                    ByVal DiveWStopLimit2 As Single,  _
                    ByVal DiveWStopLimit3 As Single,  _
                    ByVal DiveProfileNumberInteger001 As Single,  _
                    ByVal DiveProfileNumberInteger002 As Single,  _
                    ByVal DiveProfileSafetyStopDepth As Single,  _
                    ByVal DiveProfileDecoDepth001 As Single,  _
                    ByVal DiveRNT1 As Single,  _
                    ByVal DiveRNT2 As Single,  _
                    ByVal DiveRNT3 As Single) As DiveProfileRow
            Dim rowDiveProfileRow As DiveProfileRow = CType(Me.NewRow,DiveProfileRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DiveProfileMainSAC, DiveProfilePonySAC, DiveProfileDC1SAC, DiveProfileTypeSingle, DiveProfileTypeMulti, DiveProfileTablesUsed, DiveProfileUseLastDiveInfo, DiveProfileLastDivePG, DiveProfileLastDiveO2, DiveProfileLastDiveTimeOut, DiveProfileSI, DiveProfileTI, DiveProfileStartPG, DiveProfileStartO2, DiveProfileDepth01, DiveProfileBottomTime01, DiveProfileEndPG01, DiveProfileEndO201, DiveProfileDepth02, DiveProfileBottomTime02, DiveProfileEndPG02, DiveProfileEndO202, DiveProfileDepth03, DiveProfileBottomTime03, DiveProfileEndPG03, DiveProfileEndO203, DiveProfileSafetyStop, DiveProfileDeco001, DiveProfileDeco002, DiveProfileDeco003, DiveProfileTimeOut, DiveProfileLoadingTypeComputer, DiveProfileLoadingTypeTables, DiveProfileH2LoadingValueComputer, DiveProfileO2LoadingValueComputer, DiveProfileH2LoadingValueTables, DiveProfileO2LoadingValueTables, DiveProfileTotalDivedHours, DiveProfileTotalDivedMinutes, MaxDiveDepth01, MaxDiveDepth02, MaxDiveDepth03, DiveProfileText001, DiveProfileText002, DiveProfileNumberSingle001, DiveProfileNumberSingle002, DiveProfileDate001, DiveProfileDate002, DiveProfileYesNo001, DiveProfileYesNo002, DiveProfileMainFO2, DiveProfileMainSP, DiveProfileMainEP, DiveProfileMainUP, DiveProfilePonyFO2, DiveProfilePonySP, DiveProfilePonyEP, DiveProfilePonyUP, DiveProfileDC1FO2, DiveProfileDC1SP, DiveProfileDC1EP, DiveProfileDC1UP, DiveProfileDC2FO2, DiveProfileDC2SP, DiveProfileDC2EP, DiveProfileDC2UP, DiveProfileDC2SAC, DiveProfileDecoDepth002, DiveProfileDecoDepth003, DiveNStopLimit1, DiveNStopLimit2, DiveNStopLimit3, DiveWStopLimit1, DiveWStopLimit2, DiveWStopLimit3, DiveProfileNumberInteger001, DiveProfileNumberInteger002, DiveProfileSafetyStopDepth, DiveProfileDecoDepth001, DiveRNT1, DiveRNT2, DiveRNT3}
            If (Not (parentDiveSiteRowByFK_DiveSite_DiveProfile) Is Nothing) Then
                columnValuesArray(0) = parentDiveSiteRowByFK_DiveSite_DiveProfile(0)
            End If
            rowDiveProfileRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveProfileRow)
            Return rowDiveProfileRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveID(ByVal DiveID As Integer) As DiveProfileRow
            Return CType(Me.Rows.Find(New Object() {DiveID}),DiveProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveProfileDataTable = CType(MyBase.Clone,DiveProfileDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveProfileDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "DiveProfileDataTable"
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
    Partial Public Class DiveProfileComputerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveProfileComputerRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerTime As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerDepth As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerTemp As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerH2 As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerO2 As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerTankPressure01 As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerTankPressure02 As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerTankPressure03 As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerTankPressure04 As Global.System.Data.DataColumn
        
        Private columnDiveProfileComputerTankPressure05 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveProfileComputer"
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
        Public ReadOnly Property DiveProfileComputerTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerTankPressure01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerTankPressure01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerTankPressure02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerTankPressure02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerTankPressure03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerTankPressure03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerTankPressure04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerTankPressure04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiveProfileComputerTankPressure05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiveProfileComputerTankPressure05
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiveProfileComputerRow
            Get
                Return CType(Me.Rows(index),DiveProfileComputerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileComputerRowChanging As DiveProfileComputerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileComputerRowChanged As DiveProfileComputerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileComputerRowDeleting As DiveProfileComputerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileComputerRowDeleted As DiveProfileComputerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveProfileComputerRow(ByVal row As DiveProfileComputerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveProfileComputerRow( _
                    ByVal parentDiveSiteRowByFK_DiveSite_DiveProfileComputer As DiveSiteRow,  _
                    ByVal DiveProfileComputerTime As Single,  _
                    ByVal DiveProfileComputerDepth As Single,  _
                    ByVal DiveProfileComputerTemp As Single,  _
                    ByVal DiveProfileComputerH2 As Single,  _
                    ByVal DiveProfileComputerO2 As Single,  _
                    ByVal DiveProfileComputerTankPressure01 As Single,  _
                    ByVal DiveProfileComputerTankPressure02 As Single,  _
                    ByVal DiveProfileComputerTankPressure03 As Single,  _
                    ByVal DiveProfileComputerTankPressure04 As Single,  _
                    ByVal DiveProfileComputerTankPressure05 As Single) As DiveProfileComputerRow
            Dim rowDiveProfileComputerRow As DiveProfileComputerRow = CType(Me.NewRow,DiveProfileComputerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DiveProfileComputerTime, DiveProfileComputerDepth, DiveProfileComputerTemp, DiveProfileComputerH2, DiveProfileComputerO2, DiveProfileComputerTankPressure01, DiveProfileComputerTankPressure02, DiveProfileComputerTankPressure03, DiveProfileComputerTankPressure04, DiveProfileComputerTankPressure05}
            If (Not (parentDiveSiteRowByFK_DiveSite_DiveProfileComputer) Is Nothing) Then
                columnValuesArray(0) = parentDiveSiteRowByFK_DiveSite_DiveProfileComputer(0)
            End If
            rowDiveProfileComputerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveProfileComputerRow)
            Return rowDiveProfileComputerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveID(ByVal DiveID As Integer) As DiveProfileComputerRow
            Return CType(Me.Rows.Find(New Object() {DiveID}),DiveProfileComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveProfileComputerDataTable = CType(MyBase.Clone,DiveProfileComputerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveProfileComputerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDiveID = MyBase.Columns("DiveID")
            Me.columnDiveProfileComputerTime = MyBase.Columns("DiveProfileComputerTime")
            Me.columnDiveProfileComputerDepth = MyBase.Columns("DiveProfileComputerDepth")
            Me.columnDiveProfileComputerTemp = MyBase.Columns("DiveProfileComputerTemp")
            Me.columnDiveProfileComputerH2 = MyBase.Columns("DiveProfileComputerH2")
            Me.columnDiveProfileComputerO2 = MyBase.Columns("DiveProfileComputerO2")
            Me.columnDiveProfileComputerTankPressure01 = MyBase.Columns("DiveProfileComputerTankPressure01")
            Me.columnDiveProfileComputerTankPressure02 = MyBase.Columns("DiveProfileComputerTankPressure02")
            Me.columnDiveProfileComputerTankPressure03 = MyBase.Columns("DiveProfileComputerTankPressure03")
            Me.columnDiveProfileComputerTankPressure04 = MyBase.Columns("DiveProfileComputerTankPressure04")
            Me.columnDiveProfileComputerTankPressure05 = MyBase.Columns("DiveProfileComputerTankPressure05")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnDiveProfileComputerTime = New Global.System.Data.DataColumn("DiveProfileComputerTime", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerTime)
            Me.columnDiveProfileComputerDepth = New Global.System.Data.DataColumn("DiveProfileComputerDepth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerDepth)
            Me.columnDiveProfileComputerTemp = New Global.System.Data.DataColumn("DiveProfileComputerTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerTemp)
            Me.columnDiveProfileComputerH2 = New Global.System.Data.DataColumn("DiveProfileComputerH2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerH2)
            Me.columnDiveProfileComputerO2 = New Global.System.Data.DataColumn("DiveProfileComputerO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerO2)
            Me.columnDiveProfileComputerTankPressure01 = New Global.System.Data.DataColumn("DiveProfileComputerTankPressure01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerTankPressure01)
            Me.columnDiveProfileComputerTankPressure02 = New Global.System.Data.DataColumn("DiveProfileComputerTankPressure02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerTankPressure02)
            Me.columnDiveProfileComputerTankPressure03 = New Global.System.Data.DataColumn("DiveProfileComputerTankPressure03", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerTankPressure03)
            Me.columnDiveProfileComputerTankPressure04 = New Global.System.Data.DataColumn("DiveProfileComputerTankPressure04", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerTankPressure04)
            Me.columnDiveProfileComputerTankPressure05 = New Global.System.Data.DataColumn("DiveProfileComputerTankPressure05", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileComputerTankPressure05)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnDiveProfileComputerTime.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerDepth.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerTemp.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerH2.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerO2.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerTankPressure01.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerTankPressure02.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerTankPressure03.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerTankPressure04.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileComputerTankPressure05.DefaultValue = CType(0!,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveProfileComputerRow() As DiveProfileComputerRow
            Return CType(Me.NewRow,DiveProfileComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveProfileComputerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveProfileComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveProfileComputerRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveProfileComputerRowChanged(Me, New DiveProfileComputerRowChangeEvent(CType(e.Row,DiveProfileComputerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveProfileComputerRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveProfileComputerRowChanging(Me, New DiveProfileComputerRowChangeEvent(CType(e.Row,DiveProfileComputerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveProfileComputerRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveProfileComputerRowDeleted(Me, New DiveProfileComputerRowChangeEvent(CType(e.Row,DiveProfileComputerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveProfileComputerRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveProfileComputerRowDeleting(Me, New DiveProfileComputerRowChangeEvent(CType(e.Row,DiveProfileComputerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveProfileComputerRow(ByVal row As DiveProfileComputerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "DiveProfileComputerDataTable"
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
    Partial Public Class DivePhotosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DivePhotosRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnDivePhotosNumber As Global.System.Data.DataColumn
        
        Private columnDivePhotosName As Global.System.Data.DataColumn
        
        Private columnDivePhotosNotes As Global.System.Data.DataColumn
        
        Private columnDivePhotosPath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DivePhotos"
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
        Public ReadOnly Property DivePhotosNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivePhotosNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivePhotosNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivePhotosName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivePhotosNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivePhotosNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivePhotosPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivePhotosPath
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DivePhotosRow
            Get
                Return CType(Me.Rows(index),DivePhotosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DivePhotosRowChanging As DivePhotosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DivePhotosRowChanged As DivePhotosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DivePhotosRowDeleting As DivePhotosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DivePhotosRowDeleted As DivePhotosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDivePhotosRow(ByVal row As DivePhotosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDivePhotosRow( _
                    ByVal parentDiveSiteRowByFK_DiveSite_DivePhotos As DiveSiteRow,  _
                    ByVal DivePhotosNumber As Integer,  _
                    ByVal DivePhotosName As String,  _
                    ByVal DivePhotosNotes As String,  _
                    ByVal DivePhotosPath As String) As DivePhotosRow
            Dim rowDivePhotosRow As DivePhotosRow = CType(Me.NewRow,DivePhotosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DivePhotosNumber, DivePhotosName, DivePhotosNotes, DivePhotosPath}
            If (Not (parentDiveSiteRowByFK_DiveSite_DivePhotos) Is Nothing) Then
                columnValuesArray(0) = parentDiveSiteRowByFK_DiveSite_DivePhotos(0)
            End If
            rowDivePhotosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDivePhotosRow)
            Return rowDivePhotosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveID(ByVal DiveID As Integer) As DivePhotosRow
            Return CType(Me.Rows.Find(New Object() {DiveID}),DivePhotosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DivePhotosDataTable = CType(MyBase.Clone,DivePhotosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DivePhotosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDiveID = MyBase.Columns("DiveID")
            Me.columnDivePhotosNumber = MyBase.Columns("DivePhotosNumber")
            Me.columnDivePhotosName = MyBase.Columns("DivePhotosName")
            Me.columnDivePhotosNotes = MyBase.Columns("DivePhotosNotes")
            Me.columnDivePhotosPath = MyBase.Columns("DivePhotosPath")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnDivePhotosNumber = New Global.System.Data.DataColumn("DivePhotosNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivePhotosNumber)
            Me.columnDivePhotosName = New Global.System.Data.DataColumn("DivePhotosName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivePhotosName)
            Me.columnDivePhotosNotes = New Global.System.Data.DataColumn("DivePhotosNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivePhotosNotes)
            Me.columnDivePhotosPath = New Global.System.Data.DataColumn("DivePhotosPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivePhotosPath)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnDivePhotosName.MaxLength = 255
            Me.columnDivePhotosNotes.MaxLength = 255
            Me.columnDivePhotosPath.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDivePhotosRow() As DivePhotosRow
            Return CType(Me.NewRow,DivePhotosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DivePhotosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DivePhotosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DivePhotosRowChangedEvent) Is Nothing) Then
                RaiseEvent DivePhotosRowChanged(Me, New DivePhotosRowChangeEvent(CType(e.Row,DivePhotosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DivePhotosRowChangingEvent) Is Nothing) Then
                RaiseEvent DivePhotosRowChanging(Me, New DivePhotosRowChangeEvent(CType(e.Row,DivePhotosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DivePhotosRowDeletedEvent) Is Nothing) Then
                RaiseEvent DivePhotosRowDeleted(Me, New DivePhotosRowChangeEvent(CType(e.Row,DivePhotosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DivePhotosRowDeletingEvent) Is Nothing) Then
                RaiseEvent DivePhotosRowDeleting(Me, New DivePhotosRowChangeEvent(CType(e.Row,DivePhotosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDivePhotosRow(ByVal row As DivePhotosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "DivePhotosDataTable"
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
    
End Class
