Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingCheckBoxLabel_SpecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBoxLabel_SpecRow)
        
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spec016Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec016
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBoxLabel_SpecRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBoxLabel_SpecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_SpecRowChanging As TrainingCheckBoxLabel_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_SpecRowChanged As TrainingCheckBoxLabel_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_SpecRowDeleting As TrainingCheckBoxLabel_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_SpecRowDeleted As TrainingCheckBoxLabel_SpecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBoxLabel_SpecRow(ByVal row As TrainingCheckBoxLabel_SpecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBoxLabel_SpecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Spec As QualTypeRow, ByVal Spec001 As String, ByVal Spec002 As String, ByVal Spec003 As String, ByVal Spec004 As String, ByVal Spec005 As String, ByVal Spec006 As String, ByVal Spec007 As String, ByVal Spec008 As String, ByVal Spec009 As String, ByVal Spec010 As String, ByVal Spec011 As String, ByVal Spec012 As String, ByVal Spec013 As String, ByVal Spec014 As String, ByVal Spec015 As String, ByVal Spec016 As String, ByVal Spec017 As String, ByVal Spec018 As String, ByVal Spec019 As String, ByVal Spec020 As String, ByVal Spec021 As String, ByVal Spec022 As String, ByVal Spec023 As String, ByVal Spec024 As String, ByVal Spec025 As String, ByVal Spec026 As String) As TrainingCheckBoxLabel_SpecRow
            Dim rowTrainingCheckBoxLabel_SpecRow As TrainingCheckBoxLabel_SpecRow = CType(Me.NewRow,TrainingCheckBoxLabel_SpecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Spec001, Spec002, Spec003, Spec004, Spec005, Spec006, Spec007, Spec008, Spec009, Spec010, Spec011, Spec012, Spec013, Spec014, Spec015, Spec016, Spec017, Spec018, Spec019, Spec020, Spec021, Spec022, Spec023, Spec024, Spec025, Spec026}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Spec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Spec(1)
            End If
            rowTrainingCheckBoxLabel_SpecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBoxLabel_SpecRow)
            Return rowTrainingCheckBoxLabel_SpecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBoxLabel_SpecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBoxLabel_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBoxLabel_SpecDataTable = CType(MyBase.Clone,TrainingCheckBoxLabel_SpecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBoxLabel_SpecDataTable()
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
            Me.columnSpec001 = New Global.System.Data.DataColumn("Spec001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec001)
            Me.columnSpec002 = New Global.System.Data.DataColumn("Spec002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec002)
            Me.columnSpec003 = New Global.System.Data.DataColumn("Spec003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec003)
            Me.columnSpec004 = New Global.System.Data.DataColumn("Spec004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec004)
            Me.columnSpec005 = New Global.System.Data.DataColumn("Spec005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec005)
            Me.columnSpec006 = New Global.System.Data.DataColumn("Spec006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec006)
            Me.columnSpec007 = New Global.System.Data.DataColumn("Spec007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec007)
            Me.columnSpec008 = New Global.System.Data.DataColumn("Spec008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec008)
            Me.columnSpec009 = New Global.System.Data.DataColumn("Spec009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec009)
            Me.columnSpec010 = New Global.System.Data.DataColumn("Spec010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec010)
            Me.columnSpec011 = New Global.System.Data.DataColumn("Spec011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec011)
            Me.columnSpec012 = New Global.System.Data.DataColumn("Spec012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec012)
            Me.columnSpec013 = New Global.System.Data.DataColumn("Spec013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec013)
            Me.columnSpec014 = New Global.System.Data.DataColumn("Spec014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec014)
            Me.columnSpec015 = New Global.System.Data.DataColumn("Spec015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec015)
            Me.columnSpec016 = New Global.System.Data.DataColumn("Spec016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec016)
            Me.columnSpec017 = New Global.System.Data.DataColumn("Spec017", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec017)
            Me.columnSpec018 = New Global.System.Data.DataColumn("Spec018", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec018)
            Me.columnSpec019 = New Global.System.Data.DataColumn("Spec019", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec019)
            Me.columnSpec020 = New Global.System.Data.DataColumn("Spec020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec020)
            Me.columnSpec021 = New Global.System.Data.DataColumn("Spec021", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec021)
            Me.columnSpec022 = New Global.System.Data.DataColumn("Spec022", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec022)
            Me.columnSpec023 = New Global.System.Data.DataColumn("Spec023", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec023)
            Me.columnSpec024 = New Global.System.Data.DataColumn("Spec024", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec024)
            Me.columnSpec025 = New Global.System.Data.DataColumn("Spec025", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec025)
            Me.columnSpec026 = New Global.System.Data.DataColumn("Spec026", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec026)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnSpec001.MaxLength = 255
            Me.columnSpec002.MaxLength = 255
            Me.columnSpec003.MaxLength = 255
            Me.columnSpec004.MaxLength = 255
            Me.columnSpec005.MaxLength = 255
            Me.columnSpec006.MaxLength = 255
            Me.columnSpec007.MaxLength = 255
            Me.columnSpec008.MaxLength = 255
            Me.columnSpec009.MaxLength = 255
            Me.columnSpec010.MaxLength = 255
            Me.columnSpec011.MaxLength = 255
            Me.columnSpec012.MaxLength = 255
            Me.columnSpec013.MaxLength = 255
            Me.columnSpec014.MaxLength = 255
            Me.columnSpec015.MaxLength = 255
            Me.columnSpec016.MaxLength = 255
            Me.columnSpec017.MaxLength = 255
            Me.columnSpec018.MaxLength = 255
            Me.columnSpec019.MaxLength = 255
            Me.columnSpec020.MaxLength = 255
            Me.columnSpec021.MaxLength = 255
            Me.columnSpec022.MaxLength = 255
            Me.columnSpec023.MaxLength = 255
            Me.columnSpec024.MaxLength = 255
            Me.columnSpec025.MaxLength = 255
            Me.columnSpec026.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBoxLabel_SpecRow() As TrainingCheckBoxLabel_SpecRow
            Return CType(Me.NewRow,TrainingCheckBoxLabel_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBoxLabel_SpecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBoxLabel_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBoxLabel_SpecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_SpecRowChanged(Me, New TrainingCheckBoxLabel_SpecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBoxLabel_SpecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_SpecRowChanging(Me, New TrainingCheckBoxLabel_SpecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBoxLabel_SpecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_SpecRowDeleted(Me, New TrainingCheckBoxLabel_SpecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBoxLabel_SpecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_SpecRowDeleting(Me, New TrainingCheckBoxLabel_SpecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_SpecRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
