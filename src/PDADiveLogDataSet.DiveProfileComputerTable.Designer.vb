Option Strict Off
Option Explicit On

Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileComputerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveProfileComputerRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnProfileComputerTime As Global.System.Data.DataColumn
        
        Private columnProfileComputerDepth As Global.System.Data.DataColumn
        
        Private columnProfileComputerTemp As Global.System.Data.DataColumn
        
        Private columnProfileComputerH2 As Global.System.Data.DataColumn
        
        Private columnProfileComputerO2 As Global.System.Data.DataColumn
        
        Private columnProfileComputerTankPressure01 As Global.System.Data.DataColumn
        
        Private columnProfileComputerTankPressure02 As Global.System.Data.DataColumn
        
        Private columnProfileComputerTankPressure03 As Global.System.Data.DataColumn
        
        Private columnProfileComputerTankPressure04 As Global.System.Data.DataColumn
        
        Private columnProfileComputerTankPressure05 As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property ProfileComputerTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerTankPressure01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerTankPressure01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerTankPressure02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerTankPressure02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerTankPressure03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerTankPressure03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerTankPressure04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerTankPressure04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileComputerTankPressure05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileComputerTankPressure05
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
        Public Overloads Function AddDiveProfileComputerRow(ByVal parentDiveSiteRowByFK_DiveSite_DiveProfileComputer As DiveSiteRow, ByVal ProfileComputerTime As Decimal, ByVal ProfileComputerDepth As Decimal, ByVal ProfileComputerTemp As Decimal, ByVal ProfileComputerH2 As Decimal, ByVal ProfileComputerO2 As Decimal, ByVal ProfileComputerTankPressure01 As Decimal, ByVal ProfileComputerTankPressure02 As Decimal, ByVal ProfileComputerTankPressure03 As Decimal, ByVal ProfileComputerTankPressure04 As Decimal, ByVal ProfileComputerTankPressure05 As Decimal) As DiveProfileComputerRow
            Dim rowDiveProfileComputerRow As DiveProfileComputerRow = CType(Me.NewRow,DiveProfileComputerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ProfileComputerTime, ProfileComputerDepth, ProfileComputerTemp, ProfileComputerH2, ProfileComputerO2, ProfileComputerTankPressure01, ProfileComputerTankPressure02, ProfileComputerTankPressure03, ProfileComputerTankPressure04, ProfileComputerTankPressure05}
            If (Not (parentDiveSiteRowByFK_DiveSite_DiveProfileComputer) Is Nothing) Then
                columnValuesArray(0) = parentDiveSiteRowByFK_DiveSite_DiveProfileComputer(0)
            End If
            rowDiveProfileComputerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveProfileComputerRow)
            Return rowDiveProfileComputerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveID(ByVal DiveID As Decimal) As DiveProfileComputerRow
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
            Me.columnProfileComputerTime = MyBase.Columns("ProfileComputerTime")
            Me.columnProfileComputerDepth = MyBase.Columns("ProfileComputerDepth")
            Me.columnProfileComputerTemp = MyBase.Columns("ProfileComputerTemp")
            Me.columnProfileComputerH2 = MyBase.Columns("ProfileComputerH2")
            Me.columnProfileComputerO2 = MyBase.Columns("ProfileComputerO2")
            Me.columnProfileComputerTankPressure01 = MyBase.Columns("ProfileComputerTankPressure01")
            Me.columnProfileComputerTankPressure02 = MyBase.Columns("ProfileComputerTankPressure02")
            Me.columnProfileComputerTankPressure03 = MyBase.Columns("ProfileComputerTankPressure03")
            Me.columnProfileComputerTankPressure04 = MyBase.Columns("ProfileComputerTankPressure04")
            Me.columnProfileComputerTankPressure05 = MyBase.Columns("ProfileComputerTankPressure05")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnProfileComputerTime = New Global.System.Data.DataColumn("ProfileComputerTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerTime)
            Me.columnProfileComputerDepth = New Global.System.Data.DataColumn("ProfileComputerDepth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerDepth)
            Me.columnProfileComputerTemp = New Global.System.Data.DataColumn("ProfileComputerTemp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerTemp)
            Me.columnProfileComputerH2 = New Global.System.Data.DataColumn("ProfileComputerH2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerH2)
            Me.columnProfileComputerO2 = New Global.System.Data.DataColumn("ProfileComputerO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerO2)
            Me.columnProfileComputerTankPressure01 = New Global.System.Data.DataColumn("ProfileComputerTankPressure01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerTankPressure01)
            Me.columnProfileComputerTankPressure02 = New Global.System.Data.DataColumn("ProfileComputerTankPressure02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerTankPressure02)
            Me.columnProfileComputerTankPressure03 = New Global.System.Data.DataColumn("ProfileComputerTankPressure03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerTankPressure03)
            Me.columnProfileComputerTankPressure04 = New Global.System.Data.DataColumn("ProfileComputerTankPressure04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerTankPressure04)
            Me.columnProfileComputerTankPressure05 = New Global.System.Data.DataColumn("ProfileComputerTankPressure05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileComputerTankPressure05)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnProfileComputerTime.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerDepth.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerTemp.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerH2.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerO2.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerTankPressure01.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerTankPressure02.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerTankPressure03.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerTankPressure04.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnProfileComputerTankPressure05.DefaultValue = CType(CType(0,Decimal),Decimal)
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
            RaiseEvent DiveProfileComputerRowChanged(Me, New DiveProfileComputerRowChangeEvent(CType(e.Row,DiveProfileComputerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DiveProfileComputerRowChanging(Me, New DiveProfileComputerRowChangeEvent(CType(e.Row,DiveProfileComputerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DiveProfileComputerRowDeleted(Me, New DiveProfileComputerRowChangeEvent(CType(e.Row,DiveProfileComputerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DiveProfileComputerRowDeleting(Me, New DiveProfileComputerRowChangeEvent(CType(e.Row,DiveProfileComputerRow), e.Action))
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
            Dim ds As PDADiveLogDataSet = New PDADiveLogDataSet()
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
    Partial Public Class DiveSiteDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveSiteRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnDiveDate As Global.System.Data.DataColumn
        
        Private columnDiveNumber As Global.System.Data.DataColumn
        
        Private columnDiveSiteName As Global.System.Data.DataColumn
        
        Private columnDiveSiteDiscription As Global.System.Data.DataColumn
        
        Private columnDiveSiteType01 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType02 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType03 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType04 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType05 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType06 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType07 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType08 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility01 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility02 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility03 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility04 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility05 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility06 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility07 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility08 As Global.System.Data.DataColumn
        
        Private columnDiveSiteBuddyName As Global.System.Data.DataColumn
        
        Private columnDiveSiteBuddyNumber As Global.System.Data.DataColumn
        
        Private columnDiveSiteQualification01 As Global.System.Data.DataColumn
        
        Private columnDiveSiteQualification02 As Global.System.Data.DataColumn
        
        Private columnDiveSiteQualification03 As Global.System.Data.DataColumn
        
        Private columnDiveSiteQualification04 As Global.System.Data.DataColumn
        
        Private columnDiveSiteAirTemp As Global.System.Data.DataColumn
        
        Private columnDiveSiteSurfaceTemp As Global.System.Data.DataColumn
        
        Private columnDiveSiteBottomTemp As Global.System.Data.DataColumn
        
        Private columnDiveSiteNorthCoordinate As Global.System.Data.DataColumn
        
        Private columnDiveSiteEastCoordinate As Global.System.Data.DataColumn
        
        Private columnDiveSiteAltitude As Global.System.Data.DataColumn
        
        Private columnDiveSiteSataliteView As Global.System.Data.DataColumn
        
        Private columnDiveSiteNumberAndDate As Global.System.Data.DataColumn
        
        Private columnDiveSiteNotes As Global.System.Data.DataColumn
        
        Private Shared columnDiveDate_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveSite"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
