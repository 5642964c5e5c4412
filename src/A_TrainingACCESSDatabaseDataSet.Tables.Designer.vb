Option Strict Off
Option Explicit On

Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class QualTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of QualTypeRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnEnabled As Global.System.Data.DataColumn
        
        Private columnCommercial As Global.System.Data.DataColumn
        
        Private columnRecreational As Global.System.Data.DataColumn
        
        Private columnProfesional As Global.System.Data.DataColumn
        
        Private columnTecnical As Global.System.Data.DataColumn
        
        Private columnCave As Global.System.Data.DataColumn
        
        Private columnSpecialities As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QualType"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecreationalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecreational
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfesionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfesional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TecnicalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTecnical
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialitiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialities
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As QualTypeRow
            Get
                Return CType(Me.Rows(index),QualTypeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event QualTypeRowChanging As QualTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event QualTypeRowChanged As QualTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event QualTypeRowDeleting As QualTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event QualTypeRowDeleted As QualTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQualTypeRow(ByVal row As QualTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQualTypeRow(ByVal ID As Integer, ByVal Organization As String, ByVal Enabled As Boolean, ByVal Commercial As Boolean, ByVal Recreational As Boolean, ByVal Profesional As Boolean, ByVal Tecnical As Boolean, ByVal Cave As Boolean, ByVal Specialities As Boolean) As QualTypeRow
            Dim rowQualTypeRow As QualTypeRow = CType(Me.NewRow,QualTypeRow)
            Dim columnValuesArray() As Object = New Object() {ID, Organization, Enabled, Commercial, Recreational, Profesional, Tecnical, Cave, Specialities}
            rowQualTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQualTypeRow)
            Return rowQualTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As QualTypeRow
            Return CType(Me.Rows.Find(New Object() {ID}),QualTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QualTypeDataTable = CType(MyBase.Clone,QualTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QualTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnEnabled = MyBase.Columns("Enabled")
            Me.columnCommercial = MyBase.Columns("Commercial")
            Me.columnRecreational = MyBase.Columns("Recreational")
            Me.columnProfesional = MyBase.Columns("Profesional")
            Me.columnTecnical = MyBase.Columns("Tecnical")
            Me.columnCave = MyBase.Columns("Cave")
            Me.columnSpecialities = MyBase.Columns("Specialities")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnEnabled = New Global.System.Data.DataColumn("Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled)
            Me.columnCommercial = New Global.System.Data.DataColumn("Commercial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommercial)
            Me.columnRecreational = New Global.System.Data.DataColumn("Recreational", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecreational)
            Me.columnProfesional = New Global.System.Data.DataColumn("Profesional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfesional)
            Me.columnTecnical = New Global.System.Data.DataColumn("Tecnical", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTecnical)
            Me.columnCave = New Global.System.Data.DataColumn("Cave", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCave)
            Me.columnSpecialities = New Global.System.Data.DataColumn("Specialities", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialities)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnOrganization}, false))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewQualTypeRow() As QualTypeRow
            Return CType(Me.NewRow,QualTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QualTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QualTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.QualTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent QualTypeRowChanged(Me, New QualTypeRowChangeEvent(CType(e.Row,QualTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QualTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent QualTypeRowChanging(Me, New QualTypeRowChangeEvent(CType(e.Row,QualTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QualTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent QualTypeRowDeleted(Me, New QualTypeRowChangeEvent(CType(e.Row,QualTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QualTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent QualTypeRowDeleting(Me, New QualTypeRowChangeEvent(CType(e.Row,QualTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQualTypeRow(ByVal row As QualTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCertificateNumber_CavDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCertificateNumber_CavRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnCav001 As Global.System.Data.DataColumn
        
        Private columnCav002 As Global.System.Data.DataColumn
        
        Private columnCav003 As Global.System.Data.DataColumn
        
        Private columnCav004 As Global.System.Data.DataColumn
        
        Private columnCav005 As Global.System.Data.DataColumn
        
        Private columnCav006 As Global.System.Data.DataColumn
        
        Private columnCav007 As Global.System.Data.DataColumn
        
        Private columnCav008 As Global.System.Data.DataColumn
        
        Private columnCav009 As Global.System.Data.DataColumn
        
        Private columnCav010 As Global.System.Data.DataColumn
        
        Private columnCav011 As Global.System.Data.DataColumn
        
        Private columnCav012 As Global.System.Data.DataColumn
        
        Private columnCav013 As Global.System.Data.DataColumn
        
        Private columnCav014 As Global.System.Data.DataColumn
        
        Private columnCav015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCertificateNumber_Cav"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCertificateNumber_CavRow
            Get
                Return CType(Me.Rows(index),TrainingCertificateNumber_CavRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_CavRowChanging As TrainingCertificateNumber_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_CavRowChanged As TrainingCertificateNumber_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_CavRowDeleting As TrainingCertificateNumber_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_CavRowDeleted As TrainingCertificateNumber_CavRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCertificateNumber_CavRow(ByVal row As TrainingCertificateNumber_CavRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCertificateNumber_CavRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Cav As QualTypeRow, ByVal Cav001 As String, ByVal Cav002 As String, ByVal Cav003 As String, ByVal Cav004 As String, ByVal Cav005 As String, ByVal Cav006 As String, ByVal Cav007 As String, ByVal Cav008 As String, ByVal Cav009 As String, ByVal Cav010 As String, ByVal Cav011 As String, ByVal Cav012 As String, ByVal Cav013 As String, ByVal Cav014 As String, ByVal Cav015 As String) As TrainingCertificateNumber_CavRow
            Dim rowTrainingCertificateNumber_CavRow As TrainingCertificateNumber_CavRow = CType(Me.NewRow,TrainingCertificateNumber_CavRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Cav001, Cav002, Cav003, Cav004, Cav005, Cav006, Cav007, Cav008, Cav009, Cav010, Cav011, Cav012, Cav013, Cav014, Cav015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Cav) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Cav(1)
            End If
            rowTrainingCertificateNumber_CavRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCertificateNumber_CavRow)
            Return rowTrainingCertificateNumber_CavRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCertificateNumber_CavRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCertificateNumber_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCertificateNumber_CavDataTable = CType(MyBase.Clone,TrainingCertificateNumber_CavDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCertificateNumber_CavDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnCav001 = MyBase.Columns("Cav001")
            Me.columnCav002 = MyBase.Columns("Cav002")
            Me.columnCav003 = MyBase.Columns("Cav003")
            Me.columnCav004 = MyBase.Columns("Cav004")
            Me.columnCav005 = MyBase.Columns("Cav005")
            Me.columnCav006 = MyBase.Columns("Cav006")
            Me.columnCav007 = MyBase.Columns("Cav007")
            Me.columnCav008 = MyBase.Columns("Cav008")
            Me.columnCav009 = MyBase.Columns("Cav009")
            Me.columnCav010 = MyBase.Columns("Cav010")
            Me.columnCav011 = MyBase.Columns("Cav011")
            Me.columnCav012 = MyBase.Columns("Cav012")
            Me.columnCav013 = MyBase.Columns("Cav013")
            Me.columnCav014 = MyBase.Columns("Cav014")
            Me.columnCav015 = MyBase.Columns("Cav015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnCav001 = New Global.System.Data.DataColumn("Cav001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav001)
            Me.columnCav002 = New Global.System.Data.DataColumn("Cav002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav002)
            Me.columnCav003 = New Global.System.Data.DataColumn("Cav003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav003)
            Me.columnCav004 = New Global.System.Data.DataColumn("Cav004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav004)
            Me.columnCav005 = New Global.System.Data.DataColumn("Cav005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav005)
            Me.columnCav006 = New Global.System.Data.DataColumn("Cav006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav006)
            Me.columnCav007 = New Global.System.Data.DataColumn("Cav007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav007)
            Me.columnCav008 = New Global.System.Data.DataColumn("Cav008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav008)
            Me.columnCav009 = New Global.System.Data.DataColumn("Cav009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav009)
            Me.columnCav010 = New Global.System.Data.DataColumn("Cav010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav010)
            Me.columnCav011 = New Global.System.Data.DataColumn("Cav011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav011)
            Me.columnCav012 = New Global.System.Data.DataColumn("Cav012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav012)
            Me.columnCav013 = New Global.System.Data.DataColumn("Cav013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav013)
            Me.columnCav014 = New Global.System.Data.DataColumn("Cav014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav014)
            Me.columnCav015 = New Global.System.Data.DataColumn("Cav015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnCav001.MaxLength = 255
            Me.columnCav002.MaxLength = 255
            Me.columnCav003.MaxLength = 255
            Me.columnCav004.MaxLength = 255
            Me.columnCav005.MaxLength = 255
            Me.columnCav006.MaxLength = 255
            Me.columnCav007.MaxLength = 255
            Me.columnCav008.MaxLength = 255
            Me.columnCav009.MaxLength = 255
            Me.columnCav010.MaxLength = 255
            Me.columnCav011.MaxLength = 255
            Me.columnCav012.MaxLength = 255
            Me.columnCav013.MaxLength = 255
            Me.columnCav014.MaxLength = 255
            Me.columnCav015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCertificateNumber_CavRow() As TrainingCertificateNumber_CavRow
            Return CType(Me.NewRow,TrainingCertificateNumber_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCertificateNumber_CavRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCertificateNumber_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCertificateNumber_CavRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_CavRowChanged(Me, New TrainingCertificateNumber_CavRowChangeEvent(CType(e.Row,TrainingCertificateNumber_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCertificateNumber_CavRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_CavRowChanging(Me, New TrainingCertificateNumber_CavRowChangeEvent(CType(e.Row,TrainingCertificateNumber_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCertificateNumber_CavRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_CavRowDeleted(Me, New TrainingCertificateNumber_CavRowChangeEvent(CType(e.Row,TrainingCertificateNumber_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCertificateNumber_CavRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_CavRowDeleting(Me, New TrainingCertificateNumber_CavRowChangeEvent(CType(e.Row,TrainingCertificateNumber_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCertificateNumber_CavRow(ByVal row As TrainingCertificateNumber_CavRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCertificateNumber_ComDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCertificateNumber_ComRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnCom001 As Global.System.Data.DataColumn
        
        Private columnCom002 As Global.System.Data.DataColumn
        
        Private columnCom003 As Global.System.Data.DataColumn
        
        Private columnCom004 As Global.System.Data.DataColumn
        
        Private columnCom005 As Global.System.Data.DataColumn
        
        Private columnCom006 As Global.System.Data.DataColumn
        
        Private columnCom007 As Global.System.Data.DataColumn
        
        Private columnCom008 As Global.System.Data.DataColumn
        
        Private columnCom009 As Global.System.Data.DataColumn
        
        Private columnCom010 As Global.System.Data.DataColumn
        
        Private columnCom011 As Global.System.Data.DataColumn
        
        Private columnCom012 As Global.System.Data.DataColumn
        
        Private columnCom013 As Global.System.Data.DataColumn
        
        Private columnCom014 As Global.System.Data.DataColumn
        
        Private columnCom015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCertificateNumber_Com"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCertificateNumber_ComRow
            Get
                Return CType(Me.Rows(index),TrainingCertificateNumber_ComRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_ComRowChanging As TrainingCertificateNumber_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_ComRowChanged As TrainingCertificateNumber_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_ComRowDeleting As TrainingCertificateNumber_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_ComRowDeleted As TrainingCertificateNumber_ComRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCertificateNumber_ComRow(ByVal row As TrainingCertificateNumber_ComRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCertificateNumber_ComRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Com As QualTypeRow, ByVal Com001 As String, ByVal Com002 As String, ByVal Com003 As String, ByVal Com004 As String, ByVal Com005 As String, ByVal Com006 As String, ByVal Com007 As String, ByVal Com008 As String, ByVal Com009 As String, ByVal Com010 As String, ByVal Com011 As String, ByVal Com012 As String, ByVal Com013 As String, ByVal Com014 As String, ByVal Com015 As String) As TrainingCertificateNumber_ComRow
            Dim rowTrainingCertificateNumber_ComRow As TrainingCertificateNumber_ComRow = CType(Me.NewRow,TrainingCertificateNumber_ComRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Com001, Com002, Com003, Com004, Com005, Com006, Com007, Com008, Com009, Com010, Com011, Com012, Com013, Com014, Com015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Com) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Com(1)
            End If
            rowTrainingCertificateNumber_ComRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCertificateNumber_ComRow)
            Return rowTrainingCertificateNumber_ComRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCertificateNumber_ComRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCertificateNumber_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCertificateNumber_ComDataTable = CType(MyBase.Clone,TrainingCertificateNumber_ComDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCertificateNumber_ComDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnCom001 = MyBase.Columns("Com001")
            Me.columnCom002 = MyBase.Columns("Com002")
            Me.columnCom003 = MyBase.Columns("Com003")
            Me.columnCom004 = MyBase.Columns("Com004")
            Me.columnCom005 = MyBase.Columns("Com005")
            Me.columnCom006 = MyBase.Columns("Com006")
            Me.columnCom007 = MyBase.Columns("Com007")
            Me.columnCom008 = MyBase.Columns("Com008")
            Me.columnCom009 = MyBase.Columns("Com009")
            Me.columnCom010 = MyBase.Columns("Com010")
            Me.columnCom011 = MyBase.Columns("Com011")
            Me.columnCom012 = MyBase.Columns("Com012")
            Me.columnCom013 = MyBase.Columns("Com013")
            Me.columnCom014 = MyBase.Columns("Com014")
            Me.columnCom015 = MyBase.Columns("Com015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnCom001 = New Global.System.Data.DataColumn("Com001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom001)
            Me.columnCom002 = New Global.System.Data.DataColumn("Com002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom002)
            Me.columnCom003 = New Global.System.Data.DataColumn("Com003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom003)
            Me.columnCom004 = New Global.System.Data.DataColumn("Com004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom004)
            Me.columnCom005 = New Global.System.Data.DataColumn("Com005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom005)
            Me.columnCom006 = New Global.System.Data.DataColumn("Com006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom006)
            Me.columnCom007 = New Global.System.Data.DataColumn("Com007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom007)
            Me.columnCom008 = New Global.System.Data.DataColumn("Com008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom008)
            Me.columnCom009 = New Global.System.Data.DataColumn("Com009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom009)
            Me.columnCom010 = New Global.System.Data.DataColumn("Com010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom010)
            Me.columnCom011 = New Global.System.Data.DataColumn("Com011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom011)
            Me.columnCom012 = New Global.System.Data.DataColumn("Com012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom012)
            Me.columnCom013 = New Global.System.Data.DataColumn("Com013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom013)
            Me.columnCom014 = New Global.System.Data.DataColumn("Com014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom014)
            Me.columnCom015 = New Global.System.Data.DataColumn("Com015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnCom001.MaxLength = 255
            Me.columnCom002.MaxLength = 255
            Me.columnCom003.MaxLength = 255
            Me.columnCom004.MaxLength = 255
            Me.columnCom005.MaxLength = 255
            Me.columnCom006.MaxLength = 255
            Me.columnCom007.MaxLength = 255
            Me.columnCom008.MaxLength = 255
            Me.columnCom009.MaxLength = 255
            Me.columnCom010.MaxLength = 255
            Me.columnCom011.MaxLength = 255
            Me.columnCom012.MaxLength = 255
            Me.columnCom013.MaxLength = 255
            Me.columnCom014.MaxLength = 255
            Me.columnCom015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCertificateNumber_ComRow() As TrainingCertificateNumber_ComRow
            Return CType(Me.NewRow,TrainingCertificateNumber_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCertificateNumber_ComRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCertificateNumber_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCertificateNumber_ComRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_ComRowChanged(Me, New TrainingCertificateNumber_ComRowChangeEvent(CType(e.Row,TrainingCertificateNumber_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCertificateNumber_ComRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_ComRowChanging(Me, New TrainingCertificateNumber_ComRowChangeEvent(CType(e.Row,TrainingCertificateNumber_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCertificateNumber_ComRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_ComRowDeleted(Me, New TrainingCertificateNumber_ComRowChangeEvent(CType(e.Row,TrainingCertificateNumber_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCertificateNumber_ComRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_ComRowDeleting(Me, New TrainingCertificateNumber_ComRowChangeEvent(CType(e.Row,TrainingCertificateNumber_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCertificateNumber_ComRow(ByVal row As TrainingCertificateNumber_ComRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCertificateNumber_ProDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCertificateNumber_ProRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnPro001 As Global.System.Data.DataColumn
        
        Private columnPro002 As Global.System.Data.DataColumn
        
        Private columnPro003 As Global.System.Data.DataColumn
        
        Private columnPro004 As Global.System.Data.DataColumn
        
        Private columnPro005 As Global.System.Data.DataColumn
        
        Private columnPro006 As Global.System.Data.DataColumn
        
        Private columnPro007 As Global.System.Data.DataColumn
        
        Private columnPro008 As Global.System.Data.DataColumn
        
        Private columnPro009 As Global.System.Data.DataColumn
        
        Private columnPro010 As Global.System.Data.DataColumn
        
        Private columnPro011 As Global.System.Data.DataColumn
        
        Private columnPro012 As Global.System.Data.DataColumn
        
        Private columnPro013 As Global.System.Data.DataColumn
        
        Private columnPro014 As Global.System.Data.DataColumn
        
        Private columnPro015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCertificateNumber_Pro"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCertificateNumber_ProRow
            Get
                Return CType(Me.Rows(index),TrainingCertificateNumber_ProRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_ProRowChanging As TrainingCertificateNumber_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_ProRowChanged As TrainingCertificateNumber_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_ProRowDeleting As TrainingCertificateNumber_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_ProRowDeleted As TrainingCertificateNumber_ProRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCertificateNumber_ProRow(ByVal row As TrainingCertificateNumber_ProRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCertificateNumber_ProRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Pro As QualTypeRow, ByVal Pro001 As String, ByVal Pro002 As String, ByVal Pro003 As String, ByVal Pro004 As String, ByVal Pro005 As String, ByVal Pro006 As String, ByVal Pro007 As String, ByVal Pro008 As String, ByVal Pro009 As String, ByVal Pro010 As String, ByVal Pro011 As String, ByVal Pro012 As String, ByVal Pro013 As String, ByVal Pro014 As String, ByVal Pro015 As String) As TrainingCertificateNumber_ProRow
            Dim rowTrainingCertificateNumber_ProRow As TrainingCertificateNumber_ProRow = CType(Me.NewRow,TrainingCertificateNumber_ProRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Pro001, Pro002, Pro003, Pro004, Pro005, Pro006, Pro007, Pro008, Pro009, Pro010, Pro011, Pro012, Pro013, Pro014, Pro015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Pro) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Pro(1)
            End If
            rowTrainingCertificateNumber_ProRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCertificateNumber_ProRow)
            Return rowTrainingCertificateNumber_ProRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCertificateNumber_ProRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCertificateNumber_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCertificateNumber_ProDataTable = CType(MyBase.Clone,TrainingCertificateNumber_ProDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCertificateNumber_ProDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnPro001 = MyBase.Columns("Pro001")
            Me.columnPro002 = MyBase.Columns("Pro002")
            Me.columnPro003 = MyBase.Columns("Pro003")
            Me.columnPro004 = MyBase.Columns("Pro004")
            Me.columnPro005 = MyBase.Columns("Pro005")
            Me.columnPro006 = MyBase.Columns("Pro006")
            Me.columnPro007 = MyBase.Columns("Pro007")
            Me.columnPro008 = MyBase.Columns("Pro008")
            Me.columnPro009 = MyBase.Columns("Pro009")
            Me.columnPro010 = MyBase.Columns("Pro010")
            Me.columnPro011 = MyBase.Columns("Pro011")
            Me.columnPro012 = MyBase.Columns("Pro012")
            Me.columnPro013 = MyBase.Columns("Pro013")
            Me.columnPro014 = MyBase.Columns("Pro014")
            Me.columnPro015 = MyBase.Columns("Pro015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnPro001 = New Global.System.Data.DataColumn("Pro001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro001)
            Me.columnPro002 = New Global.System.Data.DataColumn("Pro002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro002)
            Me.columnPro003 = New Global.System.Data.DataColumn("Pro003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro003)
            Me.columnPro004 = New Global.System.Data.DataColumn("Pro004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro004)
            Me.columnPro005 = New Global.System.Data.DataColumn("Pro005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro005)
            Me.columnPro006 = New Global.System.Data.DataColumn("Pro006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro006)
            Me.columnPro007 = New Global.System.Data.DataColumn("Pro007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro007)
            Me.columnPro008 = New Global.System.Data.DataColumn("Pro008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro008)
            Me.columnPro009 = New Global.System.Data.DataColumn("Pro009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro009)
            Me.columnPro010 = New Global.System.Data.DataColumn("Pro010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro010)
            Me.columnPro011 = New Global.System.Data.DataColumn("Pro011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro011)
            Me.columnPro012 = New Global.System.Data.DataColumn("Pro012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro012)
            Me.columnPro013 = New Global.System.Data.DataColumn("Pro013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro013)
            Me.columnPro014 = New Global.System.Data.DataColumn("Pro014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro014)
            Me.columnPro015 = New Global.System.Data.DataColumn("Pro015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnPro001.MaxLength = 255
            Me.columnPro002.MaxLength = 255
            Me.columnPro003.MaxLength = 255
            Me.columnPro004.MaxLength = 255
            Me.columnPro005.MaxLength = 255
            Me.columnPro006.MaxLength = 255
            Me.columnPro007.MaxLength = 255
            Me.columnPro008.MaxLength = 255
            Me.columnPro009.MaxLength = 255
            Me.columnPro010.MaxLength = 255
            Me.columnPro011.MaxLength = 255
            Me.columnPro012.MaxLength = 255
            Me.columnPro013.MaxLength = 255
            Me.columnPro014.MaxLength = 255
            Me.columnPro015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCertificateNumber_ProRow() As TrainingCertificateNumber_ProRow
            Return CType(Me.NewRow,TrainingCertificateNumber_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCertificateNumber_ProRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCertificateNumber_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCertificateNumber_ProRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_ProRowChanged(Me, New TrainingCertificateNumber_ProRowChangeEvent(CType(e.Row,TrainingCertificateNumber_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCertificateNumber_ProRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_ProRowChanging(Me, New TrainingCertificateNumber_ProRowChangeEvent(CType(e.Row,TrainingCertificateNumber_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCertificateNumber_ProRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_ProRowDeleted(Me, New TrainingCertificateNumber_ProRowChangeEvent(CType(e.Row,TrainingCertificateNumber_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCertificateNumber_ProRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_ProRowDeleting(Me, New TrainingCertificateNumber_ProRowChangeEvent(CType(e.Row,TrainingCertificateNumber_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCertificateNumber_ProRow(ByVal row As TrainingCertificateNumber_ProRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCertificateNumber_RecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCertificateNumber_RecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnRec001 As Global.System.Data.DataColumn
        
        Private columnRec002 As Global.System.Data.DataColumn
        
        Private columnRec003 As Global.System.Data.DataColumn
        
        Private columnRec004 As Global.System.Data.DataColumn
        
        Private columnRec005 As Global.System.Data.DataColumn
        
        Private columnRec006 As Global.System.Data.DataColumn
        
        Private columnRec007 As Global.System.Data.DataColumn
        
        Private columnRec008 As Global.System.Data.DataColumn
        
        Private columnRec009 As Global.System.Data.DataColumn
        
        Private columnRec010 As Global.System.Data.DataColumn
        
        Private columnRec011 As Global.System.Data.DataColumn
        
        Private columnRec012 As Global.System.Data.DataColumn
        
        Private columnRec013 As Global.System.Data.DataColumn
        
        Private columnRec014 As Global.System.Data.DataColumn
        
        Private columnRec015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCertificateNumber_Rec"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCertificateNumber_RecRow
            Get
                Return CType(Me.Rows(index),TrainingCertificateNumber_RecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_RecRowChanging As TrainingCertificateNumber_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_RecRowChanged As TrainingCertificateNumber_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_RecRowDeleting As TrainingCertificateNumber_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_RecRowDeleted As TrainingCertificateNumber_RecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCertificateNumber_RecRow(ByVal row As TrainingCertificateNumber_RecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCertificateNumber_RecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Rec As QualTypeRow, ByVal Rec001 As String, ByVal Rec002 As String, ByVal Rec003 As String, ByVal Rec004 As String, ByVal Rec005 As String, ByVal Rec006 As String, ByVal Rec007 As String, ByVal Rec008 As String, ByVal Rec009 As String, ByVal Rec010 As String, ByVal Rec011 As String, ByVal Rec012 As String, ByVal Rec013 As String, ByVal Rec014 As String, ByVal Rec015 As String) As TrainingCertificateNumber_RecRow
            Dim rowTrainingCertificateNumber_RecRow As TrainingCertificateNumber_RecRow = CType(Me.NewRow,TrainingCertificateNumber_RecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Rec001, Rec002, Rec003, Rec004, Rec005, Rec006, Rec007, Rec008, Rec009, Rec010, Rec011, Rec012, Rec013, Rec014, Rec015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Rec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Rec(1)
            End If
            rowTrainingCertificateNumber_RecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCertificateNumber_RecRow)
            Return rowTrainingCertificateNumber_RecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCertificateNumber_RecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCertificateNumber_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCertificateNumber_RecDataTable = CType(MyBase.Clone,TrainingCertificateNumber_RecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCertificateNumber_RecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnRec001 = MyBase.Columns("Rec001")
            Me.columnRec002 = MyBase.Columns("Rec002")
            Me.columnRec003 = MyBase.Columns("Rec003")
            Me.columnRec004 = MyBase.Columns("Rec004")
            Me.columnRec005 = MyBase.Columns("Rec005")
            Me.columnRec006 = MyBase.Columns("Rec006")
            Me.columnRec007 = MyBase.Columns("Rec007")
            Me.columnRec008 = MyBase.Columns("Rec008")
            Me.columnRec009 = MyBase.Columns("Rec009")
            Me.columnRec010 = MyBase.Columns("Rec010")
            Me.columnRec011 = MyBase.Columns("Rec011")
            Me.columnRec012 = MyBase.Columns("Rec012")
            Me.columnRec013 = MyBase.Columns("Rec013")
            Me.columnRec014 = MyBase.Columns("Rec014")
            Me.columnRec015 = MyBase.Columns("Rec015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnRec001 = New Global.System.Data.DataColumn("Rec001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec001)
            Me.columnRec002 = New Global.System.Data.DataColumn("Rec002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec002)
            Me.columnRec003 = New Global.System.Data.DataColumn("Rec003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec003)
            Me.columnRec004 = New Global.System.Data.DataColumn("Rec004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec004)
            Me.columnRec005 = New Global.System.Data.DataColumn("Rec005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec005)
            Me.columnRec006 = New Global.System.Data.DataColumn("Rec006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec006)
            Me.columnRec007 = New Global.System.Data.DataColumn("Rec007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec007)
            Me.columnRec008 = New Global.System.Data.DataColumn("Rec008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec008)
            Me.columnRec009 = New Global.System.Data.DataColumn("Rec009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec009)
            Me.columnRec010 = New Global.System.Data.DataColumn("Rec010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec010)
            Me.columnRec011 = New Global.System.Data.DataColumn("Rec011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec011)
            Me.columnRec012 = New Global.System.Data.DataColumn("Rec012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec012)
            Me.columnRec013 = New Global.System.Data.DataColumn("Rec013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec013)
            Me.columnRec014 = New Global.System.Data.DataColumn("Rec014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec014)
            Me.columnRec015 = New Global.System.Data.DataColumn("Rec015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnRec001.MaxLength = 255
            Me.columnRec002.MaxLength = 255
            Me.columnRec003.MaxLength = 255
            Me.columnRec004.MaxLength = 255
            Me.columnRec005.MaxLength = 255
            Me.columnRec006.MaxLength = 255
            Me.columnRec007.MaxLength = 255
            Me.columnRec008.MaxLength = 255
            Me.columnRec009.MaxLength = 255
            Me.columnRec010.MaxLength = 255
            Me.columnRec011.MaxLength = 255
            Me.columnRec012.MaxLength = 255
            Me.columnRec013.MaxLength = 255
            Me.columnRec014.MaxLength = 255
            Me.columnRec015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCertificateNumber_RecRow() As TrainingCertificateNumber_RecRow
            Return CType(Me.NewRow,TrainingCertificateNumber_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCertificateNumber_RecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCertificateNumber_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCertificateNumber_RecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_RecRowChanged(Me, New TrainingCertificateNumber_RecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCertificateNumber_RecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_RecRowChanging(Me, New TrainingCertificateNumber_RecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCertificateNumber_RecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_RecRowDeleted(Me, New TrainingCertificateNumber_RecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCertificateNumber_RecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_RecRowDeleting(Me, New TrainingCertificateNumber_RecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCertificateNumber_RecRow(ByVal row As TrainingCertificateNumber_RecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCertificateNumber_SpecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCertificateNumber_SpecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnSpec001 As Global.System.Data.DataColumn
        
        Private columnSpec002 As Global.System.Data.DataColumn
        
        Private columnSpec003 As Global.System.Data.DataColumn
        
        Private columnSpec004 As Global.System.Data.DataColumn
        
        Private columnSpec005 As Global.System.Data.DataColumn
        
        Private columnSpec006 As Global.System.Data.DataColumn
        
        Private columnSpec007 As Global.System.Data.DataColumn
        
        Private columnSpec008 As Global.System.Data.DataColumn
        
        Private columnSpec009 As Global.System.Data.DataColumn
        
        Private columnSpec010 As Global.System.Data.DataColumn
        
        Private columnSpec011 As Global.System.Data.DataColumn
        
        Private columnSpec012 As Global.System.Data.DataColumn
        
        Private columnSpec013 As Global.System.Data.DataColumn
        
        Private columnSpec014 As Global.System.Data.DataColumn
        
        Private columnSpec015 As Global.System.Data.DataColumn
        
        Private columnSpec016 As Global.System.Data.DataColumn
        
        Private columnSpec017 As Global.System.Data.DataColumn
        
        Private columnSpec018 As Global.System.Data.DataColumn
        
        Private columnSpec019 As Global.System.Data.DataColumn
        
        Private columnSpec020 As Global.System.Data.DataColumn
        
        Private columnSpec021 As Global.System.Data.DataColumn
        
        Private columnSpec022 As Global.System.Data.DataColumn
        
        Private columnSpec023 As Global.System.Data.DataColumn
        
        Private columnSpec024 As Global.System.Data.DataColumn
        
        Private columnSpec025 As Global.System.Data.DataColumn
        
        Private columnSpec026 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCertificateNumber_Spec"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCertificateNumber_SpecRow
            Get
                Return CType(Me.Rows(index),TrainingCertificateNumber_SpecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_SpecRowChanging As TrainingCertificateNumber_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_SpecRowChanged As TrainingCertificateNumber_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_SpecRowDeleting As TrainingCertificateNumber_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_SpecRowDeleted As TrainingCertificateNumber_SpecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCertificateNumber_SpecRow(ByVal row As TrainingCertificateNumber_SpecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCertificateNumber_SpecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Spec As QualTypeRow, ByVal Spec001 As String, ByVal Spec002 As String, ByVal Spec003 As String, ByVal Spec004 As String, ByVal Spec005 As String, ByVal Spec006 As String, ByVal Spec007 As String, ByVal Spec008 As String, ByVal Spec009 As String, ByVal Spec010 As String, ByVal Spec011 As String, ByVal Spec012 As String, ByVal Spec013 As String, ByVal Spec014 As String, ByVal Spec015 As String, ByVal Spec016 As String, ByVal Spec017 As String, ByVal Spec018 As String, ByVal Spec019 As String, ByVal Spec020 As String, ByVal Spec021 As String, ByVal Spec022 As String, ByVal Spec023 As String, ByVal Spec024 As String, ByVal Spec025 As String, ByVal Spec026 As String) As TrainingCertificateNumber_SpecRow
            Dim rowTrainingCertificateNumber_SpecRow As TrainingCertificateNumber_SpecRow = CType(Me.NewRow,TrainingCertificateNumber_SpecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Spec001, Spec002, Spec003, Spec004, Spec005, Spec006, Spec007, Spec008, Spec009, Spec010, Spec011, Spec012, Spec013, Spec014, Spec015, Spec016, Spec017, Spec018, Spec019, Spec020, Spec021, Spec022, Spec023, Spec024, Spec025, Spec026}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Spec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Spec(1)
            End If
            rowTrainingCertificateNumber_SpecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCertificateNumber_SpecRow)
            Return rowTrainingCertificateNumber_SpecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCertificateNumber_SpecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCertificateNumber_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCertificateNumber_SpecDataTable = CType(MyBase.Clone,TrainingCertificateNumber_SpecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCertificateNumber_SpecDataTable()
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
        Public Function NewTrainingCertificateNumber_SpecRow() As TrainingCertificateNumber_SpecRow
            Return CType(Me.NewRow,TrainingCertificateNumber_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCertificateNumber_SpecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCertificateNumber_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCertificateNumber_SpecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_SpecRowChanged(Me, New TrainingCertificateNumber_SpecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCertificateNumber_SpecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_SpecRowChanging(Me, New TrainingCertificateNumber_SpecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCertificateNumber_SpecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_SpecRowDeleted(Me, New TrainingCertificateNumber_SpecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCertificateNumber_SpecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_SpecRowDeleting(Me, New TrainingCertificateNumber_SpecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCertificateNumber_SpecRow(ByVal row As TrainingCertificateNumber_SpecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCertificateNumber_TecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCertificateNumber_TecRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCertificateNumber_Tec"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCertificateNumber_TecRow
            Get
                Return CType(Me.Rows(index),TrainingCertificateNumber_TecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_TecRowChanging As TrainingCertificateNumber_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_TecRowChanged As TrainingCertificateNumber_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_TecRowDeleting As TrainingCertificateNumber_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCertificateNumber_TecRowDeleted As TrainingCertificateNumber_TecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCertificateNumber_TecRow(ByVal row As TrainingCertificateNumber_TecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCertificateNumber_TecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Tec As QualTypeRow, ByVal Tec001 As String, ByVal Tec002 As String, ByVal Tec003 As String, ByVal Tec004 As String, ByVal Tec005 As String, ByVal Tec006 As String, ByVal Tec007 As String, ByVal Tec008 As String, ByVal Tec009 As String, ByVal Tec010 As String, ByVal Tec011 As String, ByVal Tec012 As String, ByVal Tec013 As String, ByVal Tec014 As String, ByVal Tec015 As String) As TrainingCertificateNumber_TecRow
            Dim rowTrainingCertificateNumber_TecRow As TrainingCertificateNumber_TecRow = CType(Me.NewRow,TrainingCertificateNumber_TecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Tec001, Tec002, Tec003, Tec004, Tec005, Tec006, Tec007, Tec008, Tec009, Tec010, Tec011, Tec012, Tec013, Tec014, Tec015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Tec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCertificateNumber_Tec(1)
            End If
            rowTrainingCertificateNumber_TecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCertificateNumber_TecRow)
            Return rowTrainingCertificateNumber_TecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCertificateNumber_TecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCertificateNumber_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCertificateNumber_TecDataTable = CType(MyBase.Clone,TrainingCertificateNumber_TecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCertificateNumber_TecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnTec001 = MyBase.Columns("Tec001")
            Me.columnTec002 = MyBase.Columns("Tec002")
            Me.columnTec003 = MyBase.Columns("Tec003")
            Me.columnTec004 = MyBase.Columns("Tec004")
            Me.columnTec005 = MyBase.Columns("Tec005")
            Me.columnTec006 = MyBase.Columns("Tec006")
            Me.columnTec007 = MyBase.Columns("Tec007")
            Me.columnTec008 = MyBase.Columns("Tec008")
            Me.columnTec009 = MyBase.Columns("Tec009")
            Me.columnTec010 = MyBase.Columns("Tec010")
            Me.columnTec011 = MyBase.Columns("Tec011")
            Me.columnTec012 = MyBase.Columns("Tec012")
            Me.columnTec013 = MyBase.Columns("Tec013")
            Me.columnTec014 = MyBase.Columns("Tec014")
            Me.columnTec015 = MyBase.Columns("Tec015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnTec001 = New Global.System.Data.DataColumn("Tec001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec001)
            Me.columnTec002 = New Global.System.Data.DataColumn("Tec002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec002)
            Me.columnTec003 = New Global.System.Data.DataColumn("Tec003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec003)
            Me.columnTec004 = New Global.System.Data.DataColumn("Tec004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec004)
            Me.columnTec005 = New Global.System.Data.DataColumn("Tec005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec005)
            Me.columnTec006 = New Global.System.Data.DataColumn("Tec006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec006)
            Me.columnTec007 = New Global.System.Data.DataColumn("Tec007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec007)
            Me.columnTec008 = New Global.System.Data.DataColumn("Tec008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec008)
            Me.columnTec009 = New Global.System.Data.DataColumn("Tec009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec009)
            Me.columnTec010 = New Global.System.Data.DataColumn("Tec010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec010)
            Me.columnTec011 = New Global.System.Data.DataColumn("Tec011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec011)
            Me.columnTec012 = New Global.System.Data.DataColumn("Tec012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec012)
            Me.columnTec013 = New Global.System.Data.DataColumn("Tec013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec013)
            Me.columnTec014 = New Global.System.Data.DataColumn("Tec014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec014)
            Me.columnTec015 = New Global.System.Data.DataColumn("Tec015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnTec001.MaxLength = 255
            Me.columnTec002.MaxLength = 255
            Me.columnTec003.MaxLength = 255
            Me.columnTec004.MaxLength = 255
            Me.columnTec005.MaxLength = 255
            Me.columnTec006.MaxLength = 255
            Me.columnTec007.MaxLength = 255
            Me.columnTec008.MaxLength = 255
            Me.columnTec009.MaxLength = 255
            Me.columnTec010.MaxLength = 255
            Me.columnTec011.MaxLength = 255
            Me.columnTec012.MaxLength = 255
            Me.columnTec013.MaxLength = 255
            Me.columnTec014.MaxLength = 255
            Me.columnTec015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCertificateNumber_TecRow() As TrainingCertificateNumber_TecRow
            Return CType(Me.NewRow,TrainingCertificateNumber_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCertificateNumber_TecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCertificateNumber_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCertificateNumber_TecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_TecRowChanged(Me, New TrainingCertificateNumber_TecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCertificateNumber_TecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_TecRowChanging(Me, New TrainingCertificateNumber_TecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCertificateNumber_TecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_TecRowDeleted(Me, New TrainingCertificateNumber_TecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCertificateNumber_TecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCertificateNumber_TecRowDeleting(Me, New TrainingCertificateNumber_TecRowChangeEvent(CType(e.Row,TrainingCertificateNumber_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCertificateNumber_TecRow(ByVal row As TrainingCertificateNumber_TecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBox_CavDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBox_CavRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnCav001 As Global.System.Data.DataColumn
        
        Private columnCav002 As Global.System.Data.DataColumn
        
        Private columnCav003 As Global.System.Data.DataColumn
        
        Private columnCav004 As Global.System.Data.DataColumn
        
        Private columnCav005 As Global.System.Data.DataColumn
        
        Private columnCav006 As Global.System.Data.DataColumn
        
        Private columnCav007 As Global.System.Data.DataColumn
        
        Private columnCav008 As Global.System.Data.DataColumn
        
        Private columnCav009 As Global.System.Data.DataColumn
        
        Private columnCav010 As Global.System.Data.DataColumn
        
        Private columnCav011 As Global.System.Data.DataColumn
        
        Private columnCav012 As Global.System.Data.DataColumn
        
        Private columnCav013 As Global.System.Data.DataColumn
        
        Private columnCav014 As Global.System.Data.DataColumn
        
        Private columnCav015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBox_Cav"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBox_CavRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBox_CavRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_CavRowChanging As TrainingCheckBox_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_CavRowChanged As TrainingCheckBox_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_CavRowDeleting As TrainingCheckBox_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_CavRowDeleted As TrainingCheckBox_CavRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBox_CavRow(ByVal row As TrainingCheckBox_CavRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBox_CavRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBox_Cav As QualTypeRow, ByVal Cav001 As Boolean, ByVal Cav002 As Boolean, ByVal Cav003 As Boolean, ByVal Cav004 As Boolean, ByVal Cav005 As Boolean, ByVal Cav006 As Boolean, ByVal Cav007 As Boolean, ByVal Cav008 As Boolean, ByVal Cav009 As Boolean, ByVal Cav010 As Boolean, ByVal Cav011 As Boolean, ByVal Cav012 As Boolean, ByVal Cav013 As Boolean, ByVal Cav014 As Boolean, ByVal Cav015 As Boolean) As TrainingCheckBox_CavRow
            Dim rowTrainingCheckBox_CavRow As TrainingCheckBox_CavRow = CType(Me.NewRow,TrainingCheckBox_CavRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Cav001, Cav002, Cav003, Cav004, Cav005, Cav006, Cav007, Cav008, Cav009, Cav010, Cav011, Cav012, Cav013, Cav014, Cav015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBox_Cav) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBox_Cav(1)
            End If
            rowTrainingCheckBox_CavRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBox_CavRow)
            Return rowTrainingCheckBox_CavRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBox_CavRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBox_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBox_CavDataTable = CType(MyBase.Clone,TrainingCheckBox_CavDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBox_CavDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnCav001 = MyBase.Columns("Cav001")
            Me.columnCav002 = MyBase.Columns("Cav002")
            Me.columnCav003 = MyBase.Columns("Cav003")
            Me.columnCav004 = MyBase.Columns("Cav004")
            Me.columnCav005 = MyBase.Columns("Cav005")
            Me.columnCav006 = MyBase.Columns("Cav006")
            Me.columnCav007 = MyBase.Columns("Cav007")
            Me.columnCav008 = MyBase.Columns("Cav008")
            Me.columnCav009 = MyBase.Columns("Cav009")
            Me.columnCav010 = MyBase.Columns("Cav010")
            Me.columnCav011 = MyBase.Columns("Cav011")
            Me.columnCav012 = MyBase.Columns("Cav012")
            Me.columnCav013 = MyBase.Columns("Cav013")
            Me.columnCav014 = MyBase.Columns("Cav014")
            Me.columnCav015 = MyBase.Columns("Cav015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnCav001 = New Global.System.Data.DataColumn("Cav001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav001)
            Me.columnCav002 = New Global.System.Data.DataColumn("Cav002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav002)
            Me.columnCav003 = New Global.System.Data.DataColumn("Cav003", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav003)
            Me.columnCav004 = New Global.System.Data.DataColumn("Cav004", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav004)
            Me.columnCav005 = New Global.System.Data.DataColumn("Cav005", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav005)
            Me.columnCav006 = New Global.System.Data.DataColumn("Cav006", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav006)
            Me.columnCav007 = New Global.System.Data.DataColumn("Cav007", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav007)
            Me.columnCav008 = New Global.System.Data.DataColumn("Cav008", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav008)
            Me.columnCav009 = New Global.System.Data.DataColumn("Cav009", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav009)
            Me.columnCav010 = New Global.System.Data.DataColumn("Cav010", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav010)
            Me.columnCav011 = New Global.System.Data.DataColumn("Cav011", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav011)
            Me.columnCav012 = New Global.System.Data.DataColumn("Cav012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav012)
            Me.columnCav013 = New Global.System.Data.DataColumn("Cav013", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav013)
            Me.columnCav014 = New Global.System.Data.DataColumn("Cav014", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav014)
            Me.columnCav015 = New Global.System.Data.DataColumn("Cav015", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBox_CavRow() As TrainingCheckBox_CavRow
            Return CType(Me.NewRow,TrainingCheckBox_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBox_CavRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBox_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBox_CavRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_CavRowChanged(Me, New TrainingCheckBox_CavRowChangeEvent(CType(e.Row,TrainingCheckBox_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBox_CavRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_CavRowChanging(Me, New TrainingCheckBox_CavRowChangeEvent(CType(e.Row,TrainingCheckBox_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBox_CavRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_CavRowDeleted(Me, New TrainingCheckBox_CavRowChangeEvent(CType(e.Row,TrainingCheckBox_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBox_CavRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_CavRowDeleting(Me, New TrainingCheckBox_CavRowChangeEvent(CType(e.Row,TrainingCheckBox_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBox_CavRow(ByVal row As TrainingCheckBox_CavRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBox_ComDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBox_ComRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnCom001 As Global.System.Data.DataColumn
        
        Private columnCom002 As Global.System.Data.DataColumn
        
        Private columnCom003 As Global.System.Data.DataColumn
        
        Private columnCom004 As Global.System.Data.DataColumn
        
        Private columnCom005 As Global.System.Data.DataColumn
        
        Private columnCom006 As Global.System.Data.DataColumn
        
        Private columnCom007 As Global.System.Data.DataColumn
        
        Private columnCom008 As Global.System.Data.DataColumn
        
        Private columnCom009 As Global.System.Data.DataColumn
        
        Private columnCom010 As Global.System.Data.DataColumn
        
        Private columnCom011 As Global.System.Data.DataColumn
        
        Private columnCom012 As Global.System.Data.DataColumn
        
        Private columnCom013 As Global.System.Data.DataColumn
        
        Private columnCom014 As Global.System.Data.DataColumn
        
        Private columnCom015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBox_Com"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBox_ComRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBox_ComRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_ComRowChanging As TrainingCheckBox_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_ComRowChanged As TrainingCheckBox_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_ComRowDeleting As TrainingCheckBox_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_ComRowDeleted As TrainingCheckBox_ComRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBox_ComRow(ByVal row As TrainingCheckBox_ComRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBox_ComRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBox_Com As QualTypeRow, ByVal Com001 As Boolean, ByVal Com002 As Boolean, ByVal Com003 As Boolean, ByVal Com004 As Boolean, ByVal Com005 As Boolean, ByVal Com006 As Boolean, ByVal Com007 As Boolean, ByVal Com008 As Boolean, ByVal Com009 As Boolean, ByVal Com010 As Boolean, ByVal Com011 As Boolean, ByVal Com012 As Boolean, ByVal Com013 As Boolean, ByVal Com014 As Boolean, ByVal Com015 As Boolean) As TrainingCheckBox_ComRow
            Dim rowTrainingCheckBox_ComRow As TrainingCheckBox_ComRow = CType(Me.NewRow,TrainingCheckBox_ComRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Com001, Com002, Com003, Com004, Com005, Com006, Com007, Com008, Com009, Com010, Com011, Com012, Com013, Com014, Com015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBox_Com) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBox_Com(1)
            End If
            rowTrainingCheckBox_ComRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBox_ComRow)
            Return rowTrainingCheckBox_ComRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBox_ComRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBox_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBox_ComDataTable = CType(MyBase.Clone,TrainingCheckBox_ComDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBox_ComDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnCom001 = MyBase.Columns("Com001")
            Me.columnCom002 = MyBase.Columns("Com002")
            Me.columnCom003 = MyBase.Columns("Com003")
            Me.columnCom004 = MyBase.Columns("Com004")
            Me.columnCom005 = MyBase.Columns("Com005")
            Me.columnCom006 = MyBase.Columns("Com006")
            Me.columnCom007 = MyBase.Columns("Com007")
            Me.columnCom008 = MyBase.Columns("Com008")
            Me.columnCom009 = MyBase.Columns("Com009")
            Me.columnCom010 = MyBase.Columns("Com010")
            Me.columnCom011 = MyBase.Columns("Com011")
            Me.columnCom012 = MyBase.Columns("Com012")
            Me.columnCom013 = MyBase.Columns("Com013")
            Me.columnCom014 = MyBase.Columns("Com014")
            Me.columnCom015 = MyBase.Columns("Com015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnCom001 = New Global.System.Data.DataColumn("Com001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom001)
            Me.columnCom002 = New Global.System.Data.DataColumn("Com002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom002)
            Me.columnCom003 = New Global.System.Data.DataColumn("Com003", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom003)
            Me.columnCom004 = New Global.System.Data.DataColumn("Com004", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom004)
            Me.columnCom005 = New Global.System.Data.DataColumn("Com005", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom005)
            Me.columnCom006 = New Global.System.Data.DataColumn("Com006", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom006)
            Me.columnCom007 = New Global.System.Data.DataColumn("Com007", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom007)
            Me.columnCom008 = New Global.System.Data.DataColumn("Com008", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom008)
            Me.columnCom009 = New Global.System.Data.DataColumn("Com009", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom009)
            Me.columnCom010 = New Global.System.Data.DataColumn("Com010", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom010)
            Me.columnCom011 = New Global.System.Data.DataColumn("Com011", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom011)
            Me.columnCom012 = New Global.System.Data.DataColumn("Com012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom012)
            Me.columnCom013 = New Global.System.Data.DataColumn("Com013", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom013)
            Me.columnCom014 = New Global.System.Data.DataColumn("Com014", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom014)
            Me.columnCom015 = New Global.System.Data.DataColumn("Com015", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBox_ComRow() As TrainingCheckBox_ComRow
            Return CType(Me.NewRow,TrainingCheckBox_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBox_ComRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBox_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBox_ComRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_ComRowChanged(Me, New TrainingCheckBox_ComRowChangeEvent(CType(e.Row,TrainingCheckBox_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBox_ComRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_ComRowChanging(Me, New TrainingCheckBox_ComRowChangeEvent(CType(e.Row,TrainingCheckBox_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBox_ComRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_ComRowDeleted(Me, New TrainingCheckBox_ComRowChangeEvent(CType(e.Row,TrainingCheckBox_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBox_ComRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_ComRowDeleting(Me, New TrainingCheckBox_ComRowChangeEvent(CType(e.Row,TrainingCheckBox_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBox_ComRow(ByVal row As TrainingCheckBox_ComRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBox_ProDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBox_ProRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnPro001 As Global.System.Data.DataColumn
        
        Private columnPro002 As Global.System.Data.DataColumn
        
        Private columnPro003 As Global.System.Data.DataColumn
        
        Private columnPro004 As Global.System.Data.DataColumn
        
        Private columnPro005 As Global.System.Data.DataColumn
        
        Private columnPro006 As Global.System.Data.DataColumn
        
        Private columnPro007 As Global.System.Data.DataColumn
        
        Private columnPro008 As Global.System.Data.DataColumn
        
        Private columnPro009 As Global.System.Data.DataColumn
        
        Private columnPro010 As Global.System.Data.DataColumn
        
        Private columnPro011 As Global.System.Data.DataColumn
        
        Private columnPro012 As Global.System.Data.DataColumn
        
        Private columnPro013 As Global.System.Data.DataColumn
        
        Private columnPro014 As Global.System.Data.DataColumn
        
        Private columnPro015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBox_Pro"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBox_ProRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBox_ProRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_ProRowChanging As TrainingCheckBox_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_ProRowChanged As TrainingCheckBox_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_ProRowDeleting As TrainingCheckBox_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_ProRowDeleted As TrainingCheckBox_ProRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBox_ProRow(ByVal row As TrainingCheckBox_ProRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBox_ProRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBox_Pro As QualTypeRow, ByVal Pro001 As Boolean, ByVal Pro002 As Boolean, ByVal Pro003 As Boolean, ByVal Pro004 As Boolean, ByVal Pro005 As Boolean, ByVal Pro006 As Boolean, ByVal Pro007 As Boolean, ByVal Pro008 As Boolean, ByVal Pro009 As Boolean, ByVal Pro010 As Boolean, ByVal Pro011 As Boolean, ByVal Pro012 As Boolean, ByVal Pro013 As Boolean, ByVal Pro014 As Boolean, ByVal Pro015 As Boolean) As TrainingCheckBox_ProRow
            Dim rowTrainingCheckBox_ProRow As TrainingCheckBox_ProRow = CType(Me.NewRow,TrainingCheckBox_ProRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Pro001, Pro002, Pro003, Pro004, Pro005, Pro006, Pro007, Pro008, Pro009, Pro010, Pro011, Pro012, Pro013, Pro014, Pro015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBox_Pro) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBox_Pro(1)
            End If
            rowTrainingCheckBox_ProRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBox_ProRow)
            Return rowTrainingCheckBox_ProRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBox_ProRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBox_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBox_ProDataTable = CType(MyBase.Clone,TrainingCheckBox_ProDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBox_ProDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnPro001 = MyBase.Columns("Pro001")
            Me.columnPro002 = MyBase.Columns("Pro002")
            Me.columnPro003 = MyBase.Columns("Pro003")
            Me.columnPro004 = MyBase.Columns("Pro004")
            Me.columnPro005 = MyBase.Columns("Pro005")
            Me.columnPro006 = MyBase.Columns("Pro006")
            Me.columnPro007 = MyBase.Columns("Pro007")
            Me.columnPro008 = MyBase.Columns("Pro008")
            Me.columnPro009 = MyBase.Columns("Pro009")
            Me.columnPro010 = MyBase.Columns("Pro010")
            Me.columnPro011 = MyBase.Columns("Pro011")
            Me.columnPro012 = MyBase.Columns("Pro012")
            Me.columnPro013 = MyBase.Columns("Pro013")
            Me.columnPro014 = MyBase.Columns("Pro014")
            Me.columnPro015 = MyBase.Columns("Pro015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnPro001 = New Global.System.Data.DataColumn("Pro001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro001)
            Me.columnPro002 = New Global.System.Data.DataColumn("Pro002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro002)
            Me.columnPro003 = New Global.System.Data.DataColumn("Pro003", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro003)
            Me.columnPro004 = New Global.System.Data.DataColumn("Pro004", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro004)
            Me.columnPro005 = New Global.System.Data.DataColumn("Pro005", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro005)
            Me.columnPro006 = New Global.System.Data.DataColumn("Pro006", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro006)
            Me.columnPro007 = New Global.System.Data.DataColumn("Pro007", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro007)
            Me.columnPro008 = New Global.System.Data.DataColumn("Pro008", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro008)
            Me.columnPro009 = New Global.System.Data.DataColumn("Pro009", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro009)
            Me.columnPro010 = New Global.System.Data.DataColumn("Pro010", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro010)
            Me.columnPro011 = New Global.System.Data.DataColumn("Pro011", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro011)
            Me.columnPro012 = New Global.System.Data.DataColumn("Pro012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro012)
            Me.columnPro013 = New Global.System.Data.DataColumn("Pro013", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro013)
            Me.columnPro014 = New Global.System.Data.DataColumn("Pro014", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro014)
            Me.columnPro015 = New Global.System.Data.DataColumn("Pro015", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBox_ProRow() As TrainingCheckBox_ProRow
            Return CType(Me.NewRow,TrainingCheckBox_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBox_ProRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBox_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBox_ProRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_ProRowChanged(Me, New TrainingCheckBox_ProRowChangeEvent(CType(e.Row,TrainingCheckBox_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBox_ProRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_ProRowChanging(Me, New TrainingCheckBox_ProRowChangeEvent(CType(e.Row,TrainingCheckBox_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBox_ProRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_ProRowDeleted(Me, New TrainingCheckBox_ProRowChangeEvent(CType(e.Row,TrainingCheckBox_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBox_ProRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_ProRowDeleting(Me, New TrainingCheckBox_ProRowChangeEvent(CType(e.Row,TrainingCheckBox_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBox_ProRow(ByVal row As TrainingCheckBox_ProRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBox_RecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBox_RecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnRec001 As Global.System.Data.DataColumn
        
        Private columnRec002 As Global.System.Data.DataColumn
        
        Private columnRec003 As Global.System.Data.DataColumn
        
        Private columnRec004 As Global.System.Data.DataColumn
        
        Private columnRec005 As Global.System.Data.DataColumn
        
        Private columnRec006 As Global.System.Data.DataColumn
        
        Private columnRec007 As Global.System.Data.DataColumn
        
        Private columnRec008 As Global.System.Data.DataColumn
        
        Private columnRec009 As Global.System.Data.DataColumn
        
        Private columnRec010 As Global.System.Data.DataColumn
        
        Private columnRec011 As Global.System.Data.DataColumn
        
        Private columnRec012 As Global.System.Data.DataColumn
        
        Private columnRec013 As Global.System.Data.DataColumn
        
        Private columnRec014 As Global.System.Data.DataColumn
        
        Private columnRec015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBox_Rec"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBox_RecRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBox_RecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_RecRowChanging As TrainingCheckBox_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_RecRowChanged As TrainingCheckBox_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_RecRowDeleting As TrainingCheckBox_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_RecRowDeleted As TrainingCheckBox_RecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBox_RecRow(ByVal row As TrainingCheckBox_RecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBox_RecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBox_Rec As QualTypeRow, ByVal Rec001 As Boolean, ByVal Rec002 As Boolean, ByVal Rec003 As Boolean, ByVal Rec004 As Boolean, ByVal Rec005 As Boolean, ByVal Rec006 As Boolean, ByVal Rec007 As Boolean, ByVal Rec008 As Boolean, ByVal Rec009 As Boolean, ByVal Rec010 As Boolean, ByVal Rec011 As Boolean, ByVal Rec012 As Boolean, ByVal Rec013 As Boolean, ByVal Rec014 As Boolean, ByVal Rec015 As Boolean) As TrainingCheckBox_RecRow
            Dim rowTrainingCheckBox_RecRow As TrainingCheckBox_RecRow = CType(Me.NewRow,TrainingCheckBox_RecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Rec001, Rec002, Rec003, Rec004, Rec005, Rec006, Rec007, Rec008, Rec009, Rec010, Rec011, Rec012, Rec013, Rec014, Rec015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBox_Rec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBox_Rec(1)
            End If
            rowTrainingCheckBox_RecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBox_RecRow)
            Return rowTrainingCheckBox_RecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBox_RecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBox_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBox_RecDataTable = CType(MyBase.Clone,TrainingCheckBox_RecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBox_RecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnRec001 = MyBase.Columns("Rec001")
            Me.columnRec002 = MyBase.Columns("Rec002")
            Me.columnRec003 = MyBase.Columns("Rec003")
            Me.columnRec004 = MyBase.Columns("Rec004")
            Me.columnRec005 = MyBase.Columns("Rec005")
            Me.columnRec006 = MyBase.Columns("Rec006")
            Me.columnRec007 = MyBase.Columns("Rec007")
            Me.columnRec008 = MyBase.Columns("Rec008")
            Me.columnRec009 = MyBase.Columns("Rec009")
            Me.columnRec010 = MyBase.Columns("Rec010")
            Me.columnRec011 = MyBase.Columns("Rec011")
            Me.columnRec012 = MyBase.Columns("Rec012")
            Me.columnRec013 = MyBase.Columns("Rec013")
            Me.columnRec014 = MyBase.Columns("Rec014")
            Me.columnRec015 = MyBase.Columns("Rec015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnRec001 = New Global.System.Data.DataColumn("Rec001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec001)
            Me.columnRec002 = New Global.System.Data.DataColumn("Rec002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec002)
            Me.columnRec003 = New Global.System.Data.DataColumn("Rec003", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec003)
            Me.columnRec004 = New Global.System.Data.DataColumn("Rec004", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec004)
            Me.columnRec005 = New Global.System.Data.DataColumn("Rec005", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec005)
            Me.columnRec006 = New Global.System.Data.DataColumn("Rec006", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec006)
            Me.columnRec007 = New Global.System.Data.DataColumn("Rec007", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec007)
            Me.columnRec008 = New Global.System.Data.DataColumn("Rec008", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec008)
            Me.columnRec009 = New Global.System.Data.DataColumn("Rec009", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec009)
            Me.columnRec010 = New Global.System.Data.DataColumn("Rec010", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec010)
            Me.columnRec011 = New Global.System.Data.DataColumn("Rec011", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec011)
            Me.columnRec012 = New Global.System.Data.DataColumn("Rec012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec012)
            Me.columnRec013 = New Global.System.Data.DataColumn("Rec013", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec013)
            Me.columnRec014 = New Global.System.Data.DataColumn("Rec014", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec014)
            Me.columnRec015 = New Global.System.Data.DataColumn("Rec015", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBox_RecRow() As TrainingCheckBox_RecRow
            Return CType(Me.NewRow,TrainingCheckBox_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBox_RecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBox_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBox_RecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_RecRowChanged(Me, New TrainingCheckBox_RecRowChangeEvent(CType(e.Row,TrainingCheckBox_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBox_RecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_RecRowChanging(Me, New TrainingCheckBox_RecRowChangeEvent(CType(e.Row,TrainingCheckBox_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBox_RecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_RecRowDeleted(Me, New TrainingCheckBox_RecRowChangeEvent(CType(e.Row,TrainingCheckBox_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBox_RecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_RecRowDeleting(Me, New TrainingCheckBox_RecRowChangeEvent(CType(e.Row,TrainingCheckBox_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBox_RecRow(ByVal row As TrainingCheckBox_RecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBox_SpecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBox_SpecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnSpec001 As Global.System.Data.DataColumn
        
        Private columnSpec002 As Global.System.Data.DataColumn
        
        Private columnSpec003 As Global.System.Data.DataColumn
        
        Private columnSpec004 As Global.System.Data.DataColumn
        
        Private columnSpec005 As Global.System.Data.DataColumn
        
        Private columnSpec006 As Global.System.Data.DataColumn
        
        Private columnSpec007 As Global.System.Data.DataColumn
        
        Private columnSpec008 As Global.System.Data.DataColumn
        
        Private columnSpec009 As Global.System.Data.DataColumn
        
        Private columnSpec010 As Global.System.Data.DataColumn
        
        Private columnSpec011 As Global.System.Data.DataColumn
        
        Private columnSpec012 As Global.System.Data.DataColumn
        
        Private columnSpec013 As Global.System.Data.DataColumn
        
        Private columnSpec014 As Global.System.Data.DataColumn
        
        Private columnSpec015 As Global.System.Data.DataColumn
        
        Private columnSpec016 As Global.System.Data.DataColumn
        
        Private columnSpec017 As Global.System.Data.DataColumn
        
        Private columnSpec018 As Global.System.Data.DataColumn
        
        Private columnSpec019 As Global.System.Data.DataColumn
        
        Private columnSpec020 As Global.System.Data.DataColumn
        
        Private columnSpec021 As Global.System.Data.DataColumn
        
        Private columnSpec022 As Global.System.Data.DataColumn
        
        Private columnSpec023 As Global.System.Data.DataColumn
        
        Private columnSpec024 As Global.System.Data.DataColumn
        
        Private columnSpec025 As Global.System.Data.DataColumn
        
        Private columnSpec026 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBox_Spec"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBox_SpecRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBox_SpecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_SpecRowChanging As TrainingCheckBox_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_SpecRowChanged As TrainingCheckBox_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_SpecRowDeleting As TrainingCheckBox_SpecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_SpecRowDeleted As TrainingCheckBox_SpecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBox_SpecRow(ByVal row As TrainingCheckBox_SpecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBox_SpecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBox_Spec As QualTypeRow, ByVal Spec001 As Boolean, ByVal Spec002 As Boolean, ByVal Spec003 As Boolean, ByVal Spec004 As Boolean, ByVal Spec005 As Boolean, ByVal Spec006 As Boolean, ByVal Spec007 As Boolean, ByVal Spec008 As Boolean, ByVal Spec009 As Boolean, ByVal Spec010 As Boolean, ByVal Spec011 As Boolean, ByVal Spec012 As Boolean, ByVal Spec013 As Boolean, ByVal Spec014 As Boolean, ByVal Spec015 As Boolean, ByVal Spec016 As Boolean, ByVal Spec017 As Boolean, ByVal Spec018 As Boolean, ByVal Spec019 As Boolean, ByVal Spec020 As Boolean, ByVal Spec021 As Boolean, ByVal Spec022 As Boolean, ByVal Spec023 As Boolean, ByVal Spec024 As Boolean, ByVal Spec025 As Boolean, ByVal Spec026 As Boolean) As TrainingCheckBox_SpecRow
            Dim rowTrainingCheckBox_SpecRow As TrainingCheckBox_SpecRow = CType(Me.NewRow,TrainingCheckBox_SpecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Spec001, Spec002, Spec003, Spec004, Spec005, Spec006, Spec007, Spec008, Spec009, Spec010, Spec011, Spec012, Spec013, Spec014, Spec015, Spec016, Spec017, Spec018, Spec019, Spec020, Spec021, Spec022, Spec023, Spec024, Spec025, Spec026}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBox_Spec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBox_Spec(1)
            End If
            rowTrainingCheckBox_SpecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBox_SpecRow)
            Return rowTrainingCheckBox_SpecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBox_SpecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBox_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBox_SpecDataTable = CType(MyBase.Clone,TrainingCheckBox_SpecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBox_SpecDataTable()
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
            Me.columnSpec001 = New Global.System.Data.DataColumn("Spec001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec001)
            Me.columnSpec002 = New Global.System.Data.DataColumn("Spec002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec002)
            Me.columnSpec003 = New Global.System.Data.DataColumn("Spec003", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec003)
            Me.columnSpec004 = New Global.System.Data.DataColumn("Spec004", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec004)
            Me.columnSpec005 = New Global.System.Data.DataColumn("Spec005", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec005)
            Me.columnSpec006 = New Global.System.Data.DataColumn("Spec006", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec006)
            Me.columnSpec007 = New Global.System.Data.DataColumn("Spec007", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec007)
            Me.columnSpec008 = New Global.System.Data.DataColumn("Spec008", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec008)
            Me.columnSpec009 = New Global.System.Data.DataColumn("Spec009", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec009)
            Me.columnSpec010 = New Global.System.Data.DataColumn("Spec010", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec010)
            Me.columnSpec011 = New Global.System.Data.DataColumn("Spec011", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec011)
            Me.columnSpec012 = New Global.System.Data.DataColumn("Spec012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec012)
            Me.columnSpec013 = New Global.System.Data.DataColumn("Spec013", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec013)
            Me.columnSpec014 = New Global.System.Data.DataColumn("Spec014", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec014)
            Me.columnSpec015 = New Global.System.Data.DataColumn("Spec015", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec015)
            Me.columnSpec016 = New Global.System.Data.DataColumn("Spec016", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec016)
            Me.columnSpec017 = New Global.System.Data.DataColumn("Spec017", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec017)
            Me.columnSpec018 = New Global.System.Data.DataColumn("Spec018", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec018)
            Me.columnSpec019 = New Global.System.Data.DataColumn("Spec019", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec019)
            Me.columnSpec020 = New Global.System.Data.DataColumn("Spec020", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec020)
            Me.columnSpec021 = New Global.System.Data.DataColumn("Spec021", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec021)
            Me.columnSpec022 = New Global.System.Data.DataColumn("Spec022", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec022)
            Me.columnSpec023 = New Global.System.Data.DataColumn("Spec023", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec023)
            Me.columnSpec024 = New Global.System.Data.DataColumn("Spec024", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec024)
            Me.columnSpec025 = New Global.System.Data.DataColumn("Spec025", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec025)
            Me.columnSpec026 = New Global.System.Data.DataColumn("Spec026", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec026)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBox_SpecRow() As TrainingCheckBox_SpecRow
            Return CType(Me.NewRow,TrainingCheckBox_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBox_SpecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBox_SpecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBox_SpecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_SpecRowChanged(Me, New TrainingCheckBox_SpecRowChangeEvent(CType(e.Row,TrainingCheckBox_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBox_SpecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_SpecRowChanging(Me, New TrainingCheckBox_SpecRowChangeEvent(CType(e.Row,TrainingCheckBox_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBox_SpecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_SpecRowDeleted(Me, New TrainingCheckBox_SpecRowChangeEvent(CType(e.Row,TrainingCheckBox_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBox_SpecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_SpecRowDeleting(Me, New TrainingCheckBox_SpecRowChangeEvent(CType(e.Row,TrainingCheckBox_SpecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBox_SpecRow(ByVal row As TrainingCheckBox_SpecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBox_TecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBox_TecRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBox_Tec"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBox_TecRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBox_TecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_TecRowChanging As TrainingCheckBox_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_TecRowChanged As TrainingCheckBox_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_TecRowDeleting As TrainingCheckBox_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBox_TecRowDeleted As TrainingCheckBox_TecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBox_TecRow(ByVal row As TrainingCheckBox_TecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBox_TecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBox_Tec As QualTypeRow, ByVal Tec001 As Boolean, ByVal Tec002 As Boolean, ByVal Tec003 As Boolean, ByVal Tec004 As Boolean, ByVal Tec005 As Boolean, ByVal Tec006 As Boolean, ByVal Tec007 As Boolean, ByVal Tec008 As Boolean, ByVal Tec009 As Boolean, ByVal Tec010 As Boolean, ByVal Tec011 As Boolean, ByVal Tec012 As Boolean, ByVal Tec013 As Boolean, ByVal Tec014 As Boolean, ByVal Tec015 As Boolean) As TrainingCheckBox_TecRow
            Dim rowTrainingCheckBox_TecRow As TrainingCheckBox_TecRow = CType(Me.NewRow,TrainingCheckBox_TecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Tec001, Tec002, Tec003, Tec004, Tec005, Tec006, Tec007, Tec008, Tec009, Tec010, Tec011, Tec012, Tec013, Tec014, Tec015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBox_Tec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBox_Tec(1)
            End If
            rowTrainingCheckBox_TecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBox_TecRow)
            Return rowTrainingCheckBox_TecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBox_TecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBox_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBox_TecDataTable = CType(MyBase.Clone,TrainingCheckBox_TecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBox_TecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnTec001 = MyBase.Columns("Tec001")
            Me.columnTec002 = MyBase.Columns("Tec002")
            Me.columnTec003 = MyBase.Columns("Tec003")
            Me.columnTec004 = MyBase.Columns("Tec004")
            Me.columnTec005 = MyBase.Columns("Tec005")
            Me.columnTec006 = MyBase.Columns("Tec006")
            Me.columnTec007 = MyBase.Columns("Tec007")
            Me.columnTec008 = MyBase.Columns("Tec008")
            Me.columnTec009 = MyBase.Columns("Tec009")
            Me.columnTec010 = MyBase.Columns("Tec010")
            Me.columnTec011 = MyBase.Columns("Tec011")
            Me.columnTec012 = MyBase.Columns("Tec012")
            Me.columnTec013 = MyBase.Columns("Tec013")
            Me.columnTec014 = MyBase.Columns("Tec014")
            Me.columnTec015 = MyBase.Columns("Tec015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnTec001 = New Global.System.Data.DataColumn("Tec001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec001)
            Me.columnTec002 = New Global.System.Data.DataColumn("Tec002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec002)
            Me.columnTec003 = New Global.System.Data.DataColumn("Tec003", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec003)
            Me.columnTec004 = New Global.System.Data.DataColumn("Tec004", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec004)
            Me.columnTec005 = New Global.System.Data.DataColumn("Tec005", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec005)
            Me.columnTec006 = New Global.System.Data.DataColumn("Tec006", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec006)
            Me.columnTec007 = New Global.System.Data.DataColumn("Tec007", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec007)
            Me.columnTec008 = New Global.System.Data.DataColumn("Tec008", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec008)
            Me.columnTec009 = New Global.System.Data.DataColumn("Tec009", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec009)
            Me.columnTec010 = New Global.System.Data.DataColumn("Tec010", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec010)
            Me.columnTec011 = New Global.System.Data.DataColumn("Tec011", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec011)
            Me.columnTec012 = New Global.System.Data.DataColumn("Tec012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec012)
            Me.columnTec013 = New Global.System.Data.DataColumn("Tec013", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec013)
            Me.columnTec014 = New Global.System.Data.DataColumn("Tec014", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec014)
            Me.columnTec015 = New Global.System.Data.DataColumn("Tec015", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBox_TecRow() As TrainingCheckBox_TecRow
            Return CType(Me.NewRow,TrainingCheckBox_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBox_TecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBox_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBox_TecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_TecRowChanged(Me, New TrainingCheckBox_TecRowChangeEvent(CType(e.Row,TrainingCheckBox_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBox_TecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_TecRowChanging(Me, New TrainingCheckBox_TecRowChangeEvent(CType(e.Row,TrainingCheckBox_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBox_TecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_TecRowDeleted(Me, New TrainingCheckBox_TecRowChangeEvent(CType(e.Row,TrainingCheckBox_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBox_TecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBox_TecRowDeleting(Me, New TrainingCheckBox_TecRowChangeEvent(CType(e.Row,TrainingCheckBox_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBox_TecRow(ByVal row As TrainingCheckBox_TecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBoxLabel_CavDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBoxLabel_CavRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnCav001 As Global.System.Data.DataColumn
        
        Private columnCav002 As Global.System.Data.DataColumn
        
        Private columnCav003 As Global.System.Data.DataColumn
        
        Private columnCav004 As Global.System.Data.DataColumn
        
        Private columnCav005 As Global.System.Data.DataColumn
        
        Private columnCav006 As Global.System.Data.DataColumn
        
        Private columnCav007 As Global.System.Data.DataColumn
        
        Private columnCav008 As Global.System.Data.DataColumn
        
        Private columnCav009 As Global.System.Data.DataColumn
        
        Private columnCav010 As Global.System.Data.DataColumn
        
        Private columnCav011 As Global.System.Data.DataColumn
        
        Private columnCav012 As Global.System.Data.DataColumn
        
        Private columnCav013 As Global.System.Data.DataColumn
        
        Private columnCav014 As Global.System.Data.DataColumn
        
        Private columnCav015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBoxLabel_Cav"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBoxLabel_CavRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBoxLabel_CavRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_CavRowChanging As TrainingCheckBoxLabel_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_CavRowChanged As TrainingCheckBoxLabel_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_CavRowDeleting As TrainingCheckBoxLabel_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_CavRowDeleted As TrainingCheckBoxLabel_CavRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBoxLabel_CavRow(ByVal row As TrainingCheckBoxLabel_CavRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBoxLabel_CavRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Cav As QualTypeRow, ByVal Cav001 As String, ByVal Cav002 As String, ByVal Cav003 As String, ByVal Cav004 As String, ByVal Cav005 As String, ByVal Cav006 As String, ByVal Cav007 As String, ByVal Cav008 As String, ByVal Cav009 As String, ByVal Cav010 As String, ByVal Cav011 As String, ByVal Cav012 As String, ByVal Cav013 As String, ByVal Cav014 As String, ByVal Cav015 As String) As TrainingCheckBoxLabel_CavRow
            Dim rowTrainingCheckBoxLabel_CavRow As TrainingCheckBoxLabel_CavRow = CType(Me.NewRow,TrainingCheckBoxLabel_CavRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Cav001, Cav002, Cav003, Cav004, Cav005, Cav006, Cav007, Cav008, Cav009, Cav010, Cav011, Cav012, Cav013, Cav014, Cav015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Cav) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Cav(1)
            End If
            rowTrainingCheckBoxLabel_CavRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBoxLabel_CavRow)
            Return rowTrainingCheckBoxLabel_CavRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBoxLabel_CavRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBoxLabel_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBoxLabel_CavDataTable = CType(MyBase.Clone,TrainingCheckBoxLabel_CavDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBoxLabel_CavDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnCav001 = MyBase.Columns("Cav001")
            Me.columnCav002 = MyBase.Columns("Cav002")
            Me.columnCav003 = MyBase.Columns("Cav003")
            Me.columnCav004 = MyBase.Columns("Cav004")
            Me.columnCav005 = MyBase.Columns("Cav005")
            Me.columnCav006 = MyBase.Columns("Cav006")
            Me.columnCav007 = MyBase.Columns("Cav007")
            Me.columnCav008 = MyBase.Columns("Cav008")
            Me.columnCav009 = MyBase.Columns("Cav009")
            Me.columnCav010 = MyBase.Columns("Cav010")
            Me.columnCav011 = MyBase.Columns("Cav011")
            Me.columnCav012 = MyBase.Columns("Cav012")
            Me.columnCav013 = MyBase.Columns("Cav013")
            Me.columnCav014 = MyBase.Columns("Cav014")
            Me.columnCav015 = MyBase.Columns("Cav015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnCav001 = New Global.System.Data.DataColumn("Cav001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav001)
            Me.columnCav002 = New Global.System.Data.DataColumn("Cav002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav002)
            Me.columnCav003 = New Global.System.Data.DataColumn("Cav003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav003)
            Me.columnCav004 = New Global.System.Data.DataColumn("Cav004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav004)
            Me.columnCav005 = New Global.System.Data.DataColumn("Cav005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav005)
            Me.columnCav006 = New Global.System.Data.DataColumn("Cav006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav006)
            Me.columnCav007 = New Global.System.Data.DataColumn("Cav007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav007)
            Me.columnCav008 = New Global.System.Data.DataColumn("Cav008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav008)
            Me.columnCav009 = New Global.System.Data.DataColumn("Cav009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav009)
            Me.columnCav010 = New Global.System.Data.DataColumn("Cav010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav010)
            Me.columnCav011 = New Global.System.Data.DataColumn("Cav011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav011)
            Me.columnCav012 = New Global.System.Data.DataColumn("Cav012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav012)
            Me.columnCav013 = New Global.System.Data.DataColumn("Cav013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav013)
            Me.columnCav014 = New Global.System.Data.DataColumn("Cav014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav014)
            Me.columnCav015 = New Global.System.Data.DataColumn("Cav015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnCav001.MaxLength = 255
            Me.columnCav002.MaxLength = 255
            Me.columnCav003.MaxLength = 255
            Me.columnCav004.MaxLength = 255
            Me.columnCav005.MaxLength = 255
            Me.columnCav006.MaxLength = 255
            Me.columnCav007.MaxLength = 255
            Me.columnCav008.MaxLength = 255
            Me.columnCav009.MaxLength = 255
            Me.columnCav010.MaxLength = 255
            Me.columnCav011.MaxLength = 255
            Me.columnCav012.MaxLength = 255
            Me.columnCav013.MaxLength = 255
            Me.columnCav014.MaxLength = 255
            Me.columnCav015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBoxLabel_CavRow() As TrainingCheckBoxLabel_CavRow
            Return CType(Me.NewRow,TrainingCheckBoxLabel_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBoxLabel_CavRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBoxLabel_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBoxLabel_CavRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_CavRowChanged(Me, New TrainingCheckBoxLabel_CavRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBoxLabel_CavRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_CavRowChanging(Me, New TrainingCheckBoxLabel_CavRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBoxLabel_CavRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_CavRowDeleted(Me, New TrainingCheckBoxLabel_CavRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBoxLabel_CavRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_CavRowDeleting(Me, New TrainingCheckBoxLabel_CavRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBoxLabel_CavRow(ByVal row As TrainingCheckBoxLabel_CavRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBoxLabel_ComDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBoxLabel_ComRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnCom001 As Global.System.Data.DataColumn
        
        Private columnCom002 As Global.System.Data.DataColumn
        
        Private columnCom003 As Global.System.Data.DataColumn
        
        Private columnCom004 As Global.System.Data.DataColumn
        
        Private columnCom005 As Global.System.Data.DataColumn
        
        Private columnCom006 As Global.System.Data.DataColumn
        
        Private columnCom007 As Global.System.Data.DataColumn
        
        Private columnCom008 As Global.System.Data.DataColumn
        
        Private columnCom009 As Global.System.Data.DataColumn
        
        Private columnCom010 As Global.System.Data.DataColumn
        
        Private columnCom011 As Global.System.Data.DataColumn
        
        Private columnCom012 As Global.System.Data.DataColumn
        
        Private columnCom013 As Global.System.Data.DataColumn
        
        Private columnCom014 As Global.System.Data.DataColumn
        
        Private columnCom015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBoxLabel_Com"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBoxLabel_ComRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBoxLabel_ComRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_ComRowChanging As TrainingCheckBoxLabel_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_ComRowChanged As TrainingCheckBoxLabel_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_ComRowDeleting As TrainingCheckBoxLabel_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_ComRowDeleted As TrainingCheckBoxLabel_ComRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBoxLabel_ComRow(ByVal row As TrainingCheckBoxLabel_ComRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBoxLabel_ComRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Com As QualTypeRow, ByVal Com001 As String, ByVal Com002 As String, ByVal Com003 As String, ByVal Com004 As String, ByVal Com005 As String, ByVal Com006 As String, ByVal Com007 As String, ByVal Com008 As String, ByVal Com009 As String, ByVal Com010 As String, ByVal Com011 As String, ByVal Com012 As String, ByVal Com013 As String, ByVal Com014 As String, ByVal Com015 As String) As TrainingCheckBoxLabel_ComRow
            Dim rowTrainingCheckBoxLabel_ComRow As TrainingCheckBoxLabel_ComRow = CType(Me.NewRow,TrainingCheckBoxLabel_ComRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Com001, Com002, Com003, Com004, Com005, Com006, Com007, Com008, Com009, Com010, Com011, Com012, Com013, Com014, Com015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Com) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Com(1)
            End If
            rowTrainingCheckBoxLabel_ComRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBoxLabel_ComRow)
            Return rowTrainingCheckBoxLabel_ComRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBoxLabel_ComRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBoxLabel_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBoxLabel_ComDataTable = CType(MyBase.Clone,TrainingCheckBoxLabel_ComDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBoxLabel_ComDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnCom001 = MyBase.Columns("Com001")
            Me.columnCom002 = MyBase.Columns("Com002")
            Me.columnCom003 = MyBase.Columns("Com003")
            Me.columnCom004 = MyBase.Columns("Com004")
            Me.columnCom005 = MyBase.Columns("Com005")
            Me.columnCom006 = MyBase.Columns("Com006")
            Me.columnCom007 = MyBase.Columns("Com007")
            Me.columnCom008 = MyBase.Columns("Com008")
            Me.columnCom009 = MyBase.Columns("Com009")
            Me.columnCom010 = MyBase.Columns("Com010")
            Me.columnCom011 = MyBase.Columns("Com011")
            Me.columnCom012 = MyBase.Columns("Com012")
            Me.columnCom013 = MyBase.Columns("Com013")
            Me.columnCom014 = MyBase.Columns("Com014")
            Me.columnCom015 = MyBase.Columns("Com015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnCom001 = New Global.System.Data.DataColumn("Com001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom001)
            Me.columnCom002 = New Global.System.Data.DataColumn("Com002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom002)
            Me.columnCom003 = New Global.System.Data.DataColumn("Com003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom003)
            Me.columnCom004 = New Global.System.Data.DataColumn("Com004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom004)
            Me.columnCom005 = New Global.System.Data.DataColumn("Com005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom005)
            Me.columnCom006 = New Global.System.Data.DataColumn("Com006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom006)
            Me.columnCom007 = New Global.System.Data.DataColumn("Com007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom007)
            Me.columnCom008 = New Global.System.Data.DataColumn("Com008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom008)
            Me.columnCom009 = New Global.System.Data.DataColumn("Com009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom009)
            Me.columnCom010 = New Global.System.Data.DataColumn("Com010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom010)
            Me.columnCom011 = New Global.System.Data.DataColumn("Com011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom011)
            Me.columnCom012 = New Global.System.Data.DataColumn("Com012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom012)
            Me.columnCom013 = New Global.System.Data.DataColumn("Com013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom013)
            Me.columnCom014 = New Global.System.Data.DataColumn("Com014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom014)
            Me.columnCom015 = New Global.System.Data.DataColumn("Com015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnCom001.MaxLength = 255
            Me.columnCom002.MaxLength = 255
            Me.columnCom003.MaxLength = 255
            Me.columnCom004.MaxLength = 255
            Me.columnCom005.MaxLength = 255
            Me.columnCom006.MaxLength = 255
            Me.columnCom007.MaxLength = 255
            Me.columnCom008.MaxLength = 255
            Me.columnCom009.MaxLength = 255
            Me.columnCom010.MaxLength = 255
            Me.columnCom011.MaxLength = 255
            Me.columnCom012.MaxLength = 255
            Me.columnCom013.MaxLength = 255
            Me.columnCom014.MaxLength = 255
            Me.columnCom015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBoxLabel_ComRow() As TrainingCheckBoxLabel_ComRow
            Return CType(Me.NewRow,TrainingCheckBoxLabel_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBoxLabel_ComRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBoxLabel_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBoxLabel_ComRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_ComRowChanged(Me, New TrainingCheckBoxLabel_ComRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBoxLabel_ComRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_ComRowChanging(Me, New TrainingCheckBoxLabel_ComRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBoxLabel_ComRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_ComRowDeleted(Me, New TrainingCheckBoxLabel_ComRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBoxLabel_ComRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_ComRowDeleting(Me, New TrainingCheckBoxLabel_ComRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBoxLabel_ComRow(ByVal row As TrainingCheckBoxLabel_ComRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBoxLabel_ProDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBoxLabel_ProRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnPro001 As Global.System.Data.DataColumn
        
        Private columnPro002 As Global.System.Data.DataColumn
        
        Private columnPro003 As Global.System.Data.DataColumn
        
        Private columnPro004 As Global.System.Data.DataColumn
        
        Private columnPro005 As Global.System.Data.DataColumn
        
        Private columnPro006 As Global.System.Data.DataColumn
        
        Private columnPro007 As Global.System.Data.DataColumn
        
        Private columnPro008 As Global.System.Data.DataColumn
        
        Private columnPro009 As Global.System.Data.DataColumn
        
        Private columnPro010 As Global.System.Data.DataColumn
        
        Private columnPro011 As Global.System.Data.DataColumn
        
        Private columnPro012 As Global.System.Data.DataColumn
        
        Private columnPro013 As Global.System.Data.DataColumn
        
        Private columnPro014 As Global.System.Data.DataColumn
        
        Private columnPro015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBoxLabel_Pro"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBoxLabel_ProRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBoxLabel_ProRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_ProRowChanging As TrainingCheckBoxLabel_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_ProRowChanged As TrainingCheckBoxLabel_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_ProRowDeleting As TrainingCheckBoxLabel_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_ProRowDeleted As TrainingCheckBoxLabel_ProRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBoxLabel_ProRow(ByVal row As TrainingCheckBoxLabel_ProRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBoxLabel_ProRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Pro As QualTypeRow, ByVal Pro001 As String, ByVal Pro002 As String, ByVal Pro003 As String, ByVal Pro004 As String, ByVal Pro005 As String, ByVal Pro006 As String, ByVal Pro007 As String, ByVal Pro008 As String, ByVal Pro009 As String, ByVal Pro010 As String, ByVal Pro011 As String, ByVal Pro012 As String, ByVal Pro013 As String, ByVal Pro014 As String, ByVal Pro015 As String) As TrainingCheckBoxLabel_ProRow
            Dim rowTrainingCheckBoxLabel_ProRow As TrainingCheckBoxLabel_ProRow = CType(Me.NewRow,TrainingCheckBoxLabel_ProRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Pro001, Pro002, Pro003, Pro004, Pro005, Pro006, Pro007, Pro008, Pro009, Pro010, Pro011, Pro012, Pro013, Pro014, Pro015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Pro) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Pro(1)
            End If
            rowTrainingCheckBoxLabel_ProRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBoxLabel_ProRow)
            Return rowTrainingCheckBoxLabel_ProRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBoxLabel_ProRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBoxLabel_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBoxLabel_ProDataTable = CType(MyBase.Clone,TrainingCheckBoxLabel_ProDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBoxLabel_ProDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnPro001 = MyBase.Columns("Pro001")
            Me.columnPro002 = MyBase.Columns("Pro002")
            Me.columnPro003 = MyBase.Columns("Pro003")
            Me.columnPro004 = MyBase.Columns("Pro004")
            Me.columnPro005 = MyBase.Columns("Pro005")
            Me.columnPro006 = MyBase.Columns("Pro006")
            Me.columnPro007 = MyBase.Columns("Pro007")
            Me.columnPro008 = MyBase.Columns("Pro008")
            Me.columnPro009 = MyBase.Columns("Pro009")
            Me.columnPro010 = MyBase.Columns("Pro010")
            Me.columnPro011 = MyBase.Columns("Pro011")
            Me.columnPro012 = MyBase.Columns("Pro012")
            Me.columnPro013 = MyBase.Columns("Pro013")
            Me.columnPro014 = MyBase.Columns("Pro014")
            Me.columnPro015 = MyBase.Columns("Pro015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnPro001 = New Global.System.Data.DataColumn("Pro001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro001)
            Me.columnPro002 = New Global.System.Data.DataColumn("Pro002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro002)
            Me.columnPro003 = New Global.System.Data.DataColumn("Pro003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro003)
            Me.columnPro004 = New Global.System.Data.DataColumn("Pro004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro004)
            Me.columnPro005 = New Global.System.Data.DataColumn("Pro005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro005)
            Me.columnPro006 = New Global.System.Data.DataColumn("Pro006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro006)
            Me.columnPro007 = New Global.System.Data.DataColumn("Pro007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro007)
            Me.columnPro008 = New Global.System.Data.DataColumn("Pro008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro008)
            Me.columnPro009 = New Global.System.Data.DataColumn("Pro009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro009)
            Me.columnPro010 = New Global.System.Data.DataColumn("Pro010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro010)
            Me.columnPro011 = New Global.System.Data.DataColumn("Pro011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro011)
            Me.columnPro012 = New Global.System.Data.DataColumn("Pro012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro012)
            Me.columnPro013 = New Global.System.Data.DataColumn("Pro013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro013)
            Me.columnPro014 = New Global.System.Data.DataColumn("Pro014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro014)
            Me.columnPro015 = New Global.System.Data.DataColumn("Pro015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnPro001.MaxLength = 255
            Me.columnPro002.MaxLength = 255
            Me.columnPro003.MaxLength = 255
            Me.columnPro004.MaxLength = 255
            Me.columnPro005.MaxLength = 255
            Me.columnPro006.MaxLength = 255
            Me.columnPro007.MaxLength = 255
            Me.columnPro008.MaxLength = 255
            Me.columnPro009.MaxLength = 255
            Me.columnPro010.MaxLength = 255
            Me.columnPro011.MaxLength = 255
            Me.columnPro012.MaxLength = 255
            Me.columnPro013.MaxLength = 255
            Me.columnPro014.MaxLength = 255
            Me.columnPro015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBoxLabel_ProRow() As TrainingCheckBoxLabel_ProRow
            Return CType(Me.NewRow,TrainingCheckBoxLabel_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBoxLabel_ProRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBoxLabel_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBoxLabel_ProRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_ProRowChanged(Me, New TrainingCheckBoxLabel_ProRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBoxLabel_ProRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_ProRowChanging(Me, New TrainingCheckBoxLabel_ProRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBoxLabel_ProRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_ProRowDeleted(Me, New TrainingCheckBoxLabel_ProRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBoxLabel_ProRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_ProRowDeleting(Me, New TrainingCheckBoxLabel_ProRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBoxLabel_ProRow(ByVal row As TrainingCheckBoxLabel_ProRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBoxLabel_RecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBoxLabel_RecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnRec001 As Global.System.Data.DataColumn
        
        Private columnRec002 As Global.System.Data.DataColumn
        
        Private columnRec003 As Global.System.Data.DataColumn
        
        Private columnRec004 As Global.System.Data.DataColumn
        
        Private columnRec005 As Global.System.Data.DataColumn
        
        Private columnRec006 As Global.System.Data.DataColumn
        
        Private columnRec007 As Global.System.Data.DataColumn
        
        Private columnRec008 As Global.System.Data.DataColumn
        
        Private columnRec009 As Global.System.Data.DataColumn
        
        Private columnRec010 As Global.System.Data.DataColumn
        
        Private columnRec011 As Global.System.Data.DataColumn
        
        Private columnRec012 As Global.System.Data.DataColumn
        
        Private columnRec013 As Global.System.Data.DataColumn
        
        Private columnRec014 As Global.System.Data.DataColumn
        
        Private columnRec015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBoxLabel_Rec"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBoxLabel_RecRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBoxLabel_RecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_RecRowChanging As TrainingCheckBoxLabel_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_RecRowChanged As TrainingCheckBoxLabel_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_RecRowDeleting As TrainingCheckBoxLabel_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_RecRowDeleted As TrainingCheckBoxLabel_RecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBoxLabel_RecRow(ByVal row As TrainingCheckBoxLabel_RecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBoxLabel_RecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Rec As QualTypeRow, ByVal Rec001 As String, ByVal Rec002 As String, ByVal Rec003 As String, ByVal Rec004 As String, ByVal Rec005 As String, ByVal Rec006 As String, ByVal Rec007 As String, ByVal Rec008 As String, ByVal Rec009 As String, ByVal Rec010 As String, ByVal Rec011 As String, ByVal Rec012 As String, ByVal Rec013 As String, ByVal Rec014 As String, ByVal Rec015 As String) As TrainingCheckBoxLabel_RecRow
            Dim rowTrainingCheckBoxLabel_RecRow As TrainingCheckBoxLabel_RecRow = CType(Me.NewRow,TrainingCheckBoxLabel_RecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Rec001, Rec002, Rec003, Rec004, Rec005, Rec006, Rec007, Rec008, Rec009, Rec010, Rec011, Rec012, Rec013, Rec014, Rec015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Rec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Rec(1)
            End If
            rowTrainingCheckBoxLabel_RecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBoxLabel_RecRow)
            Return rowTrainingCheckBoxLabel_RecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBoxLabel_RecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBoxLabel_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBoxLabel_RecDataTable = CType(MyBase.Clone,TrainingCheckBoxLabel_RecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBoxLabel_RecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnRec001 = MyBase.Columns("Rec001")
            Me.columnRec002 = MyBase.Columns("Rec002")
            Me.columnRec003 = MyBase.Columns("Rec003")
            Me.columnRec004 = MyBase.Columns("Rec004")
            Me.columnRec005 = MyBase.Columns("Rec005")
            Me.columnRec006 = MyBase.Columns("Rec006")
            Me.columnRec007 = MyBase.Columns("Rec007")
            Me.columnRec008 = MyBase.Columns("Rec008")
            Me.columnRec009 = MyBase.Columns("Rec009")
            Me.columnRec010 = MyBase.Columns("Rec010")
            Me.columnRec011 = MyBase.Columns("Rec011")
            Me.columnRec012 = MyBase.Columns("Rec012")
            Me.columnRec013 = MyBase.Columns("Rec013")
            Me.columnRec014 = MyBase.Columns("Rec014")
            Me.columnRec015 = MyBase.Columns("Rec015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnRec001 = New Global.System.Data.DataColumn("Rec001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec001)
            Me.columnRec002 = New Global.System.Data.DataColumn("Rec002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec002)
            Me.columnRec003 = New Global.System.Data.DataColumn("Rec003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec003)
            Me.columnRec004 = New Global.System.Data.DataColumn("Rec004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec004)
            Me.columnRec005 = New Global.System.Data.DataColumn("Rec005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec005)
            Me.columnRec006 = New Global.System.Data.DataColumn("Rec006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec006)
            Me.columnRec007 = New Global.System.Data.DataColumn("Rec007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec007)
            Me.columnRec008 = New Global.System.Data.DataColumn("Rec008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec008)
            Me.columnRec009 = New Global.System.Data.DataColumn("Rec009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec009)
            Me.columnRec010 = New Global.System.Data.DataColumn("Rec010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec010)
            Me.columnRec011 = New Global.System.Data.DataColumn("Rec011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec011)
            Me.columnRec012 = New Global.System.Data.DataColumn("Rec012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec012)
            Me.columnRec013 = New Global.System.Data.DataColumn("Rec013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec013)
            Me.columnRec014 = New Global.System.Data.DataColumn("Rec014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec014)
            Me.columnRec015 = New Global.System.Data.DataColumn("Rec015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnRec001.MaxLength = 255
            Me.columnRec002.MaxLength = 255
            Me.columnRec003.MaxLength = 255
            Me.columnRec004.MaxLength = 255
            Me.columnRec005.MaxLength = 255
            Me.columnRec006.MaxLength = 255
            Me.columnRec007.MaxLength = 255
            Me.columnRec008.MaxLength = 255
            Me.columnRec009.MaxLength = 255
            Me.columnRec010.MaxLength = 255
            Me.columnRec011.MaxLength = 255
            Me.columnRec012.MaxLength = 255
            Me.columnRec013.MaxLength = 255
            Me.columnRec014.MaxLength = 255
            Me.columnRec015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBoxLabel_RecRow() As TrainingCheckBoxLabel_RecRow
            Return CType(Me.NewRow,TrainingCheckBoxLabel_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBoxLabel_RecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBoxLabel_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBoxLabel_RecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_RecRowChanged(Me, New TrainingCheckBoxLabel_RecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBoxLabel_RecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_RecRowChanging(Me, New TrainingCheckBoxLabel_RecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBoxLabel_RecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_RecRowDeleted(Me, New TrainingCheckBoxLabel_RecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBoxLabel_RecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_RecRowDeleting(Me, New TrainingCheckBoxLabel_RecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBoxLabel_RecRow(ByVal row As TrainingCheckBoxLabel_RecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TrainingCheckBoxLabel_SpecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBoxLabel_SpecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnSpec001 As Global.System.Data.DataColumn
        
        Private columnSpec002 As Global.System.Data.DataColumn
        
        Private columnSpec003 As Global.System.Data.DataColumn
        
        Private columnSpec004 As Global.System.Data.DataColumn
        
        Private columnSpec005 As Global.System.Data.DataColumn
        
        Private columnSpec006 As Global.System.Data.DataColumn
        
        Private columnSpec007 As Global.System.Data.DataColumn
        
        Private columnSpec008 As Global.System.Data.DataColumn
        
        Private columnSpec009 As Global.System.Data.DataColumn
        
        Private columnSpec010 As Global.System.Data.DataColumn
        
        Private columnSpec011 As Global.System.Data.DataColumn
        
        Private columnSpec012 As Global.System.Data.DataColumn
        
        Private columnSpec013 As Global.System.Data.DataColumn
        
        Private columnSpec014 As Global.System.Data.DataColumn
        
        Private columnSpec015 As Global.System.Data.DataColumn
        
        Private columnSpec016 As Global.System.Data.DataColumn
        
        Private columnSpec017 As Global.System.Data.DataColumn
        
        Private columnSpec018 As Global.System.Data.DataColumn
        
        Private columnSpec019 As Global.System.Data.DataColumn
        
        Private columnSpec020 As Global.System.Data.DataColumn
        
        Private columnSpec021 As Global.System.Data.DataColumn
        
        Private columnSpec022 As Global.System.Data.DataColumn
        
        Private columnSpec023 As Global.System.Data.DataColumn
        
        Private columnSpec024 As Global.System.Data.DataColumn
        
        Private columnSpec025 As Global.System.Data.DataColumn
        
        Private columnSpec026 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBoxLabel_Spec"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBoxLabel_SpecRow(ByVal row As TrainingCheckBoxLabel_SpecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingCheckBoxLabel_TecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingCheckBoxLabel_TecRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingCheckBoxLabel_Tec"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingCheckBoxLabel_TecRow
            Get
                Return CType(Me.Rows(index),TrainingCheckBoxLabel_TecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_TecRowChanging As TrainingCheckBoxLabel_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_TecRowChanged As TrainingCheckBoxLabel_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_TecRowDeleting As TrainingCheckBoxLabel_TecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingCheckBoxLabel_TecRowDeleted As TrainingCheckBoxLabel_TecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingCheckBoxLabel_TecRow(ByVal row As TrainingCheckBoxLabel_TecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingCheckBoxLabel_TecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Tec As QualTypeRow, ByVal Tec001 As String, ByVal Tec002 As String, ByVal Tec003 As String, ByVal Tec004 As String, ByVal Tec005 As String, ByVal Tec006 As String, ByVal Tec007 As String, ByVal Tec008 As String, ByVal Tec009 As String, ByVal Tec010 As String, ByVal Tec011 As String, ByVal Tec012 As String, ByVal Tec013 As String, ByVal Tec014 As String, ByVal Tec015 As String) As TrainingCheckBoxLabel_TecRow
            Dim rowTrainingCheckBoxLabel_TecRow As TrainingCheckBoxLabel_TecRow = CType(Me.NewRow,TrainingCheckBoxLabel_TecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Tec001, Tec002, Tec003, Tec004, Tec005, Tec006, Tec007, Tec008, Tec009, Tec010, Tec011, Tec012, Tec013, Tec014, Tec015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Tec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingCheckBoxLabel_Tec(1)
            End If
            rowTrainingCheckBoxLabel_TecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingCheckBoxLabel_TecRow)
            Return rowTrainingCheckBoxLabel_TecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingCheckBoxLabel_TecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingCheckBoxLabel_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingCheckBoxLabel_TecDataTable = CType(MyBase.Clone,TrainingCheckBoxLabel_TecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingCheckBoxLabel_TecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnTec001 = MyBase.Columns("Tec001")
            Me.columnTec002 = MyBase.Columns("Tec002")
            Me.columnTec003 = MyBase.Columns("Tec003")
            Me.columnTec004 = MyBase.Columns("Tec004")
            Me.columnTec005 = MyBase.Columns("Tec005")
            Me.columnTec006 = MyBase.Columns("Tec006")
            Me.columnTec007 = MyBase.Columns("Tec007")
            Me.columnTec008 = MyBase.Columns("Tec008")
            Me.columnTec009 = MyBase.Columns("Tec009")
            Me.columnTec010 = MyBase.Columns("Tec010")
            Me.columnTec011 = MyBase.Columns("Tec011")
            Me.columnTec012 = MyBase.Columns("Tec012")
            Me.columnTec013 = MyBase.Columns("Tec013")
            Me.columnTec014 = MyBase.Columns("Tec014")
            Me.columnTec015 = MyBase.Columns("Tec015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnTec001 = New Global.System.Data.DataColumn("Tec001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec001)
            Me.columnTec002 = New Global.System.Data.DataColumn("Tec002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec002)
            Me.columnTec003 = New Global.System.Data.DataColumn("Tec003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec003)
            Me.columnTec004 = New Global.System.Data.DataColumn("Tec004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec004)
            Me.columnTec005 = New Global.System.Data.DataColumn("Tec005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec005)
            Me.columnTec006 = New Global.System.Data.DataColumn("Tec006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec006)
            Me.columnTec007 = New Global.System.Data.DataColumn("Tec007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec007)
            Me.columnTec008 = New Global.System.Data.DataColumn("Tec008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec008)
            Me.columnTec009 = New Global.System.Data.DataColumn("Tec009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec009)
            Me.columnTec010 = New Global.System.Data.DataColumn("Tec010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec010)
            Me.columnTec011 = New Global.System.Data.DataColumn("Tec011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec011)
            Me.columnTec012 = New Global.System.Data.DataColumn("Tec012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec012)
            Me.columnTec013 = New Global.System.Data.DataColumn("Tec013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec013)
            Me.columnTec014 = New Global.System.Data.DataColumn("Tec014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec014)
            Me.columnTec015 = New Global.System.Data.DataColumn("Tec015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnTec001.MaxLength = 255
            Me.columnTec002.MaxLength = 255
            Me.columnTec003.MaxLength = 255
            Me.columnTec004.MaxLength = 255
            Me.columnTec005.MaxLength = 255
            Me.columnTec006.MaxLength = 255
            Me.columnTec007.MaxLength = 255
            Me.columnTec008.MaxLength = 255
            Me.columnTec009.MaxLength = 255
            Me.columnTec010.MaxLength = 255
            Me.columnTec011.MaxLength = 255
            Me.columnTec012.MaxLength = 255
            Me.columnTec013.MaxLength = 255
            Me.columnTec014.MaxLength = 255
            Me.columnTec015.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingCheckBoxLabel_TecRow() As TrainingCheckBoxLabel_TecRow
            Return CType(Me.NewRow,TrainingCheckBoxLabel_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingCheckBoxLabel_TecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingCheckBoxLabel_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingCheckBoxLabel_TecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_TecRowChanged(Me, New TrainingCheckBoxLabel_TecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingCheckBoxLabel_TecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_TecRowChanging(Me, New TrainingCheckBoxLabel_TecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingCheckBoxLabel_TecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_TecRowDeleted(Me, New TrainingCheckBoxLabel_TecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingCheckBoxLabel_TecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingCheckBoxLabel_TecRowDeleting(Me, New TrainingCheckBoxLabel_TecRowChangeEvent(CType(e.Row,TrainingCheckBoxLabel_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingCheckBoxLabel_TecRow(ByVal row As TrainingCheckBoxLabel_TecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingDate_CavDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingDate_CavRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnCav001 As Global.System.Data.DataColumn
        
        Private columnCav002 As Global.System.Data.DataColumn
        
        Private columnCav003 As Global.System.Data.DataColumn
        
        Private columnCav004 As Global.System.Data.DataColumn
        
        Private columnCav005 As Global.System.Data.DataColumn
        
        Private columnCav006 As Global.System.Data.DataColumn
        
        Private columnCav007 As Global.System.Data.DataColumn
        
        Private columnCav008 As Global.System.Data.DataColumn
        
        Private columnCav009 As Global.System.Data.DataColumn
        
        Private columnCav010 As Global.System.Data.DataColumn
        
        Private columnCav011 As Global.System.Data.DataColumn
        
        Private columnCav012 As Global.System.Data.DataColumn
        
        Private columnCav013 As Global.System.Data.DataColumn
        
        Private columnCav014 As Global.System.Data.DataColumn
        
        Private columnCav015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingDate_Cav"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cav015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCav015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingDate_CavRow
            Get
                Return CType(Me.Rows(index),TrainingDate_CavRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_CavRowChanging As TrainingDate_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_CavRowChanged As TrainingDate_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_CavRowDeleting As TrainingDate_CavRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_CavRowDeleted As TrainingDate_CavRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingDate_CavRow(ByVal row As TrainingDate_CavRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingDate_CavRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingDate_Cav As QualTypeRow, ByVal Cav001 As Date, ByVal Cav002 As Date, ByVal Cav003 As Date, ByVal Cav004 As Date, ByVal Cav005 As Date, ByVal Cav006 As Date, ByVal Cav007 As Date, ByVal Cav008 As Date, ByVal Cav009 As Date, ByVal Cav010 As Date, ByVal Cav011 As Date, ByVal Cav012 As Date, ByVal Cav013 As Date, ByVal Cav014 As Date, ByVal Cav015 As Date) As TrainingDate_CavRow
            Dim rowTrainingDate_CavRow As TrainingDate_CavRow = CType(Me.NewRow,TrainingDate_CavRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Cav001, Cav002, Cav003, Cav004, Cav005, Cav006, Cav007, Cav008, Cav009, Cav010, Cav011, Cav012, Cav013, Cav014, Cav015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingDate_Cav) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingDate_Cav(1)
            End If
            rowTrainingDate_CavRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingDate_CavRow)
            Return rowTrainingDate_CavRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingDate_CavRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingDate_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingDate_CavDataTable = CType(MyBase.Clone,TrainingDate_CavDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingDate_CavDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnCav001 = MyBase.Columns("Cav001")
            Me.columnCav002 = MyBase.Columns("Cav002")
            Me.columnCav003 = MyBase.Columns("Cav003")
            Me.columnCav004 = MyBase.Columns("Cav004")
            Me.columnCav005 = MyBase.Columns("Cav005")
            Me.columnCav006 = MyBase.Columns("Cav006")
            Me.columnCav007 = MyBase.Columns("Cav007")
            Me.columnCav008 = MyBase.Columns("Cav008")
            Me.columnCav009 = MyBase.Columns("Cav009")
            Me.columnCav010 = MyBase.Columns("Cav010")
            Me.columnCav011 = MyBase.Columns("Cav011")
            Me.columnCav012 = MyBase.Columns("Cav012")
            Me.columnCav013 = MyBase.Columns("Cav013")
            Me.columnCav014 = MyBase.Columns("Cav014")
            Me.columnCav015 = MyBase.Columns("Cav015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnCav001 = New Global.System.Data.DataColumn("Cav001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav001)
            Me.columnCav002 = New Global.System.Data.DataColumn("Cav002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav002)
            Me.columnCav003 = New Global.System.Data.DataColumn("Cav003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav003)
            Me.columnCav004 = New Global.System.Data.DataColumn("Cav004", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav004)
            Me.columnCav005 = New Global.System.Data.DataColumn("Cav005", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav005)
            Me.columnCav006 = New Global.System.Data.DataColumn("Cav006", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav006)
            Me.columnCav007 = New Global.System.Data.DataColumn("Cav007", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav007)
            Me.columnCav008 = New Global.System.Data.DataColumn("Cav008", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav008)
            Me.columnCav009 = New Global.System.Data.DataColumn("Cav009", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav009)
            Me.columnCav010 = New Global.System.Data.DataColumn("Cav010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav010)
            Me.columnCav011 = New Global.System.Data.DataColumn("Cav011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav011)
            Me.columnCav012 = New Global.System.Data.DataColumn("Cav012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav012)
            Me.columnCav013 = New Global.System.Data.DataColumn("Cav013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav013)
            Me.columnCav014 = New Global.System.Data.DataColumn("Cav014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav014)
            Me.columnCav015 = New Global.System.Data.DataColumn("Cav015", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCav015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingDate_CavRow() As TrainingDate_CavRow
            Return CType(Me.NewRow,TrainingDate_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingDate_CavRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingDate_CavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingDate_CavRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_CavRowChanged(Me, New TrainingDate_CavRowChangeEvent(CType(e.Row,TrainingDate_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingDate_CavRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_CavRowChanging(Me, New TrainingDate_CavRowChangeEvent(CType(e.Row,TrainingDate_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingDate_CavRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_CavRowDeleted(Me, New TrainingDate_CavRowChangeEvent(CType(e.Row,TrainingDate_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingDate_CavRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_CavRowDeleting(Me, New TrainingDate_CavRowChangeEvent(CType(e.Row,TrainingDate_CavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingDate_CavRow(ByVal row As TrainingDate_CavRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingDate_ComDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingDate_ComRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnCom001 As Global.System.Data.DataColumn
        
        Private columnCom002 As Global.System.Data.DataColumn
        
        Private columnCom003 As Global.System.Data.DataColumn
        
        Private columnCom004 As Global.System.Data.DataColumn
        
        Private columnCom005 As Global.System.Data.DataColumn
        
        Private columnCom006 As Global.System.Data.DataColumn
        
        Private columnCom007 As Global.System.Data.DataColumn
        
        Private columnCom008 As Global.System.Data.DataColumn
        
        Private columnCom009 As Global.System.Data.DataColumn
        
        Private columnCom010 As Global.System.Data.DataColumn
        
        Private columnCom011 As Global.System.Data.DataColumn
        
        Private columnCom012 As Global.System.Data.DataColumn
        
        Private columnCom013 As Global.System.Data.DataColumn
        
        Private columnCom014 As Global.System.Data.DataColumn
        
        Private columnCom015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingDate_Com"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Com015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCom015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingDate_ComRow
            Get
                Return CType(Me.Rows(index),TrainingDate_ComRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_ComRowChanging As TrainingDate_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_ComRowChanged As TrainingDate_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_ComRowDeleting As TrainingDate_ComRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_ComRowDeleted As TrainingDate_ComRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingDate_ComRow(ByVal row As TrainingDate_ComRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingDate_ComRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingDate_Com As QualTypeRow, ByVal Com001 As Date, ByVal Com002 As Date, ByVal Com003 As Date, ByVal Com004 As Date, ByVal Com005 As Date, ByVal Com006 As Date, ByVal Com007 As Date, ByVal Com008 As Date, ByVal Com009 As Date, ByVal Com010 As Date, ByVal Com011 As Date, ByVal Com012 As Date, ByVal Com013 As Date, ByVal Com014 As Date, ByVal Com015 As Date) As TrainingDate_ComRow
            Dim rowTrainingDate_ComRow As TrainingDate_ComRow = CType(Me.NewRow,TrainingDate_ComRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Com001, Com002, Com003, Com004, Com005, Com006, Com007, Com008, Com009, Com010, Com011, Com012, Com013, Com014, Com015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingDate_Com) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingDate_Com(1)
            End If
            rowTrainingDate_ComRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingDate_ComRow)
            Return rowTrainingDate_ComRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingDate_ComRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingDate_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingDate_ComDataTable = CType(MyBase.Clone,TrainingDate_ComDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingDate_ComDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnCom001 = MyBase.Columns("Com001")
            Me.columnCom002 = MyBase.Columns("Com002")
            Me.columnCom003 = MyBase.Columns("Com003")
            Me.columnCom004 = MyBase.Columns("Com004")
            Me.columnCom005 = MyBase.Columns("Com005")
            Me.columnCom006 = MyBase.Columns("Com006")
            Me.columnCom007 = MyBase.Columns("Com007")
            Me.columnCom008 = MyBase.Columns("Com008")
            Me.columnCom009 = MyBase.Columns("Com009")
            Me.columnCom010 = MyBase.Columns("Com010")
            Me.columnCom011 = MyBase.Columns("Com011")
            Me.columnCom012 = MyBase.Columns("Com012")
            Me.columnCom013 = MyBase.Columns("Com013")
            Me.columnCom014 = MyBase.Columns("Com014")
            Me.columnCom015 = MyBase.Columns("Com015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnCom001 = New Global.System.Data.DataColumn("Com001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom001)
            Me.columnCom002 = New Global.System.Data.DataColumn("Com002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom002)
            Me.columnCom003 = New Global.System.Data.DataColumn("Com003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom003)
            Me.columnCom004 = New Global.System.Data.DataColumn("Com004", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom004)
            Me.columnCom005 = New Global.System.Data.DataColumn("Com005", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom005)
            Me.columnCom006 = New Global.System.Data.DataColumn("Com006", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom006)
            Me.columnCom007 = New Global.System.Data.DataColumn("Com007", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom007)
            Me.columnCom008 = New Global.System.Data.DataColumn("Com008", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom008)
            Me.columnCom009 = New Global.System.Data.DataColumn("Com009", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom009)
            Me.columnCom010 = New Global.System.Data.DataColumn("Com010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom010)
            Me.columnCom011 = New Global.System.Data.DataColumn("Com011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom011)
            Me.columnCom012 = New Global.System.Data.DataColumn("Com012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom012)
            Me.columnCom013 = New Global.System.Data.DataColumn("Com013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom013)
            Me.columnCom014 = New Global.System.Data.DataColumn("Com014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom014)
            Me.columnCom015 = New Global.System.Data.DataColumn("Com015", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCom015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingDate_ComRow() As TrainingDate_ComRow
            Return CType(Me.NewRow,TrainingDate_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingDate_ComRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingDate_ComRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingDate_ComRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_ComRowChanged(Me, New TrainingDate_ComRowChangeEvent(CType(e.Row,TrainingDate_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingDate_ComRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_ComRowChanging(Me, New TrainingDate_ComRowChangeEvent(CType(e.Row,TrainingDate_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingDate_ComRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_ComRowDeleted(Me, New TrainingDate_ComRowChangeEvent(CType(e.Row,TrainingDate_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingDate_ComRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_ComRowDeleting(Me, New TrainingDate_ComRowChangeEvent(CType(e.Row,TrainingDate_ComRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingDate_ComRow(ByVal row As TrainingDate_ComRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingDate_ProDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingDate_ProRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnPro001 As Global.System.Data.DataColumn
        
        Private columnPro002 As Global.System.Data.DataColumn
        
        Private columnPro003 As Global.System.Data.DataColumn
        
        Private columnPro004 As Global.System.Data.DataColumn
        
        Private columnPro005 As Global.System.Data.DataColumn
        
        Private columnPro006 As Global.System.Data.DataColumn
        
        Private columnPro007 As Global.System.Data.DataColumn
        
        Private columnPro008 As Global.System.Data.DataColumn
        
        Private columnPro009 As Global.System.Data.DataColumn
        
        Private columnPro010 As Global.System.Data.DataColumn
        
        Private columnPro011 As Global.System.Data.DataColumn
        
        Private columnPro012 As Global.System.Data.DataColumn
        
        Private columnPro013 As Global.System.Data.DataColumn
        
        Private columnPro014 As Global.System.Data.DataColumn
        
        Private columnPro015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingDate_Pro"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pro015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingDate_ProRow
            Get
                Return CType(Me.Rows(index),TrainingDate_ProRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_ProRowChanging As TrainingDate_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_ProRowChanged As TrainingDate_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_ProRowDeleting As TrainingDate_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_ProRowDeleted As TrainingDate_ProRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingDate_ProRow(ByVal row As TrainingDate_ProRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingDate_ProRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingDate_Pro As QualTypeRow, ByVal Pro001 As Date, ByVal Pro002 As Date, ByVal Pro003 As Date, ByVal Pro004 As Date, ByVal Pro005 As Date, ByVal Pro006 As Date, ByVal Pro007 As Date, ByVal Pro008 As Date, ByVal Pro009 As Date, ByVal Pro010 As Date, ByVal Pro011 As Date, ByVal Pro012 As Date, ByVal Pro013 As Date, ByVal Pro014 As Date, ByVal Pro015 As Date) As TrainingDate_ProRow
            Dim rowTrainingDate_ProRow As TrainingDate_ProRow = CType(Me.NewRow,TrainingDate_ProRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Pro001, Pro002, Pro003, Pro004, Pro005, Pro006, Pro007, Pro008, Pro009, Pro010, Pro011, Pro012, Pro013, Pro014, Pro015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingDate_Pro) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingDate_Pro(1)
            End If
            rowTrainingDate_ProRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingDate_ProRow)
            Return rowTrainingDate_ProRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingDate_ProRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingDate_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingDate_ProDataTable = CType(MyBase.Clone,TrainingDate_ProDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingDate_ProDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnPro001 = MyBase.Columns("Pro001")
            Me.columnPro002 = MyBase.Columns("Pro002")
            Me.columnPro003 = MyBase.Columns("Pro003")
            Me.columnPro004 = MyBase.Columns("Pro004")
            Me.columnPro005 = MyBase.Columns("Pro005")
            Me.columnPro006 = MyBase.Columns("Pro006")
            Me.columnPro007 = MyBase.Columns("Pro007")
            Me.columnPro008 = MyBase.Columns("Pro008")
            Me.columnPro009 = MyBase.Columns("Pro009")
            Me.columnPro010 = MyBase.Columns("Pro010")
            Me.columnPro011 = MyBase.Columns("Pro011")
            Me.columnPro012 = MyBase.Columns("Pro012")
            Me.columnPro013 = MyBase.Columns("Pro013")
            Me.columnPro014 = MyBase.Columns("Pro014")
            Me.columnPro015 = MyBase.Columns("Pro015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnPro001 = New Global.System.Data.DataColumn("Pro001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro001)
            Me.columnPro002 = New Global.System.Data.DataColumn("Pro002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro002)
            Me.columnPro003 = New Global.System.Data.DataColumn("Pro003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro003)
            Me.columnPro004 = New Global.System.Data.DataColumn("Pro004", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro004)
            Me.columnPro005 = New Global.System.Data.DataColumn("Pro005", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro005)
            Me.columnPro006 = New Global.System.Data.DataColumn("Pro006", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro006)
            Me.columnPro007 = New Global.System.Data.DataColumn("Pro007", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro007)
            Me.columnPro008 = New Global.System.Data.DataColumn("Pro008", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro008)
            Me.columnPro009 = New Global.System.Data.DataColumn("Pro009", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro009)
            Me.columnPro010 = New Global.System.Data.DataColumn("Pro010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro010)
            Me.columnPro011 = New Global.System.Data.DataColumn("Pro011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro011)
            Me.columnPro012 = New Global.System.Data.DataColumn("Pro012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro012)
            Me.columnPro013 = New Global.System.Data.DataColumn("Pro013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro013)
            Me.columnPro014 = New Global.System.Data.DataColumn("Pro014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro014)
            Me.columnPro015 = New Global.System.Data.DataColumn("Pro015", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingDate_ProRow() As TrainingDate_ProRow
            Return CType(Me.NewRow,TrainingDate_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingDate_ProRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingDate_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingDate_ProRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_ProRowChanged(Me, New TrainingDate_ProRowChangeEvent(CType(e.Row,TrainingDate_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingDate_ProRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_ProRowChanging(Me, New TrainingDate_ProRowChangeEvent(CType(e.Row,TrainingDate_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingDate_ProRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_ProRowDeleted(Me, New TrainingDate_ProRowChangeEvent(CType(e.Row,TrainingDate_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingDate_ProRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_ProRowDeleting(Me, New TrainingDate_ProRowChangeEvent(CType(e.Row,TrainingDate_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingDate_ProRow(ByVal row As TrainingDate_ProRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TrainingDate_RecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingDate_RecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnRec001 As Global.System.Data.DataColumn
        
        Private columnRec002 As Global.System.Data.DataColumn
        
        Private columnRec003 As Global.System.Data.DataColumn
        
        Private columnRec004 As Global.System.Data.DataColumn
        
        Private columnRec005 As Global.System.Data.DataColumn
        
        Private columnRec006 As Global.System.Data.DataColumn
        
        Private columnRec007 As Global.System.Data.DataColumn
        
        Private columnRec008 As Global.System.Data.DataColumn
        
        Private columnRec009 As Global.System.Data.DataColumn
        
        Private columnRec010 As Global.System.Data.DataColumn
        
        Private columnRec011 As Global.System.Data.DataColumn
        
        Private columnRec012 As Global.System.Data.DataColumn
        
        Private columnRec013 As Global.System.Data.DataColumn
        
        Private columnRec014 As Global.System.Data.DataColumn
        
        Private columnRec015 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingDate_Rec"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingDate_RecRow
            Get
                Return CType(Me.Rows(index),TrainingDate_RecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_RecRowChanging As TrainingDate_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_RecRowChanged As TrainingDate_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_RecRowDeleting As TrainingDate_RecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TrainingDate_RecRowDeleted As TrainingDate_RecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingDate_RecRow(ByVal row As TrainingDate_RecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingDate_RecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingDate_Rec As QualTypeRow, ByVal Rec001 As Date, ByVal Rec002 As Date, ByVal Rec003 As Date, ByVal Rec004 As Date, ByVal Rec005 As Date, ByVal Rec006 As Date, ByVal Rec007 As Date, ByVal Rec008 As Date, ByVal Rec009 As Date, ByVal Rec010 As Date, ByVal Rec011 As Date, ByVal Rec012 As Date, ByVal Rec013 As Date, ByVal Rec014 As Date, ByVal Rec015 As Date) As TrainingDate_RecRow
            Dim rowTrainingDate_RecRow As TrainingDate_RecRow = CType(Me.NewRow,TrainingDate_RecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Rec001, Rec002, Rec003, Rec004, Rec005, Rec006, Rec007, Rec008, Rec009, Rec010, Rec011, Rec012, Rec013, Rec014, Rec015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingDate_Rec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingDate_Rec(1)
            End If
            rowTrainingDate_RecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingDate_RecRow)
            Return rowTrainingDate_RecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingDate_RecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingDate_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingDate_RecDataTable = CType(MyBase.Clone,TrainingDate_RecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingDate_RecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnRec001 = MyBase.Columns("Rec001")
            Me.columnRec002 = MyBase.Columns("Rec002")
            Me.columnRec003 = MyBase.Columns("Rec003")
            Me.columnRec004 = MyBase.Columns("Rec004")
            Me.columnRec005 = MyBase.Columns("Rec005")
            Me.columnRec006 = MyBase.Columns("Rec006")
            Me.columnRec007 = MyBase.Columns("Rec007")
            Me.columnRec008 = MyBase.Columns("Rec008")
            Me.columnRec009 = MyBase.Columns("Rec009")
            Me.columnRec010 = MyBase.Columns("Rec010")
            Me.columnRec011 = MyBase.Columns("Rec011")
            Me.columnRec012 = MyBase.Columns("Rec012")
            Me.columnRec013 = MyBase.Columns("Rec013")
            Me.columnRec014 = MyBase.Columns("Rec014")
            Me.columnRec015 = MyBase.Columns("Rec015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnRec001 = New Global.System.Data.DataColumn("Rec001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec001)
            Me.columnRec002 = New Global.System.Data.DataColumn("Rec002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec002)
            Me.columnRec003 = New Global.System.Data.DataColumn("Rec003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec003)
            Me.columnRec004 = New Global.System.Data.DataColumn("Rec004", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec004)
            Me.columnRec005 = New Global.System.Data.DataColumn("Rec005", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec005)
            Me.columnRec006 = New Global.System.Data.DataColumn("Rec006", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec006)
            Me.columnRec007 = New Global.System.Data.DataColumn("Rec007", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec007)
            Me.columnRec008 = New Global.System.Data.DataColumn("Rec008", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec008)
            Me.columnRec009 = New Global.System.Data.DataColumn("Rec009", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec009)
            Me.columnRec010 = New Global.System.Data.DataColumn("Rec010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec010)
            Me.columnRec011 = New Global.System.Data.DataColumn("Rec011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec011)
            Me.columnRec012 = New Global.System.Data.DataColumn("Rec012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec012)
            Me.columnRec013 = New Global.System.Data.DataColumn("Rec013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec013)
            Me.columnRec014 = New Global.System.Data.DataColumn("Rec014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec014)
            Me.columnRec015 = New Global.System.Data.DataColumn("Rec015", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingDate_RecRow() As TrainingDate_RecRow
            Return CType(Me.NewRow,TrainingDate_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingDate_RecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingDate_RecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingDate_RecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_RecRowChanged(Me, New TrainingDate_RecRowChangeEvent(CType(e.Row,TrainingDate_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingDate_RecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_RecRowChanging(Me, New TrainingDate_RecRowChangeEvent(CType(e.Row,TrainingDate_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingDate_RecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_RecRowDeleted(Me, New TrainingDate_RecRowChangeEvent(CType(e.Row,TrainingDate_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingDate_RecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_RecRowDeleting(Me, New TrainingDate_RecRowChangeEvent(CType(e.Row,TrainingDate_RecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingDate_RecRow(ByVal row As TrainingDate_RecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TrainingDate_SpecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingDate_SpecRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnSpec001 As Global.System.Data.DataColumn
        
        Private columnSpec002 As Global.System.Data.DataColumn
        
        Private columnSpec003 As Global.System.Data.DataColumn
        
        Private columnSpec004 As Global.System.Data.DataColumn
        
        Private columnSpec005 As Global.System.Data.DataColumn
        
        Private columnSpec006 As Global.System.Data.DataColumn
        
        Private columnSpec007 As Global.System.Data.DataColumn
        
        Private columnSpec008 As Global.System.Data.DataColumn
        
        Private columnSpec009 As Global.System.Data.DataColumn
        
        Private columnSpec010 As Global.System.Data.DataColumn
        
        Private columnSpec011 As Global.System.Data.DataColumn
        
        Private columnSpec012 As Global.System.Data.DataColumn
        
        Private columnSpec013 As Global.System.Data.DataColumn
        
        Private columnSpec014 As Global.System.Data.DataColumn
        
        Private columnSpec015 As Global.System.Data.DataColumn
        
        Private columnSpec016 As Global.System.Data.DataColumn
        
        Private columnSpec017 As Global.System.Data.DataColumn
        
        Private columnSpec018 As Global.System.Data.DataColumn
        
        Private columnSpec019 As Global.System.Data.DataColumn
        
        Private columnSpec020 As Global.System.Data.DataColumn
        
        Private columnSpec021 As Global.System.Data.DataColumn
        
        Private columnSpec022 As Global.System.Data.DataColumn
        
        Private columnSpec023 As Global.System.Data.DataColumn
        
        Private columnSpec024 As Global.System.Data.DataColumn
        
        Private columnSpec025 As Global.System.Data.DataColumn
        
        Private columnSpec026 As Global.System.Data.DataColumn
        
        Private Shared columnSpec001_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec002_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec003_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec004_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec005_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec006_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec007_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec008_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec009_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec010_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec011_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec012_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec013_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec014_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec015_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec016_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec017_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec018_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec019_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec020_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec021_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec022_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec023_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec024_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec025_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        Private Shared columnSpec026_defaultValue As Date = Global.System.DateTime.Parse("1960-03-09T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingDate_Spec"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TrainingDate_TecDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrainingDate_TecRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrainingDate_Tec"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tec015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTec015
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrainingDate_TecRow
            Get
                Return CType(Me.Rows(index),TrainingDate_TecRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTrainingDate_TecRow(ByVal row As TrainingDate_TecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrainingDate_TecRow(ByVal ID As Integer, ByVal parentQualTypeRowByFK_QualType_TrainingDate_Tec As QualTypeRow, ByVal Tec001 As Date, ByVal Tec002 As Date, ByVal Tec003 As Date, ByVal Tec004 As Date, ByVal Tec005 As Date, ByVal Tec006 As Date, ByVal Tec007 As Date, ByVal Tec008 As Date, ByVal Tec009 As Date, ByVal Tec010 As Date, ByVal Tec011 As Date, ByVal Tec012 As Date, ByVal Tec013 As Date, ByVal Tec014 As Date, ByVal Tec015 As Date) As TrainingDate_TecRow
            Dim rowTrainingDate_TecRow As TrainingDate_TecRow = CType(Me.NewRow,TrainingDate_TecRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Tec001, Tec002, Tec003, Tec004, Tec005, Tec006, Tec007, Tec008, Tec009, Tec010, Tec011, Tec012, Tec013, Tec014, Tec015}
            If (Not (parentQualTypeRowByFK_QualType_TrainingDate_Tec) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByFK_QualType_TrainingDate_Tec(1)
            End If
            rowTrainingDate_TecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrainingDate_TecRow)
            Return rowTrainingDate_TecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TrainingDate_TecRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrainingDate_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrainingDate_TecDataTable = CType(MyBase.Clone,TrainingDate_TecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrainingDate_TecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnTec001 = MyBase.Columns("Tec001")
            Me.columnTec002 = MyBase.Columns("Tec002")
            Me.columnTec003 = MyBase.Columns("Tec003")
            Me.columnTec004 = MyBase.Columns("Tec004")
            Me.columnTec005 = MyBase.Columns("Tec005")
            Me.columnTec006 = MyBase.Columns("Tec006")
            Me.columnTec007 = MyBase.Columns("Tec007")
            Me.columnTec008 = MyBase.Columns("Tec008")
            Me.columnTec009 = MyBase.Columns("Tec009")
            Me.columnTec010 = MyBase.Columns("Tec010")
            Me.columnTec011 = MyBase.Columns("Tec011")
            Me.columnTec012 = MyBase.Columns("Tec012")
            Me.columnTec013 = MyBase.Columns("Tec013")
            Me.columnTec014 = MyBase.Columns("Tec014")
            Me.columnTec015 = MyBase.Columns("Tec015")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnTec001 = New Global.System.Data.DataColumn("Tec001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec001)
            Me.columnTec002 = New Global.System.Data.DataColumn("Tec002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec002)
            Me.columnTec003 = New Global.System.Data.DataColumn("Tec003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec003)
            Me.columnTec004 = New Global.System.Data.DataColumn("Tec004", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec004)
            Me.columnTec005 = New Global.System.Data.DataColumn("Tec005", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec005)
            Me.columnTec006 = New Global.System.Data.DataColumn("Tec006", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec006)
            Me.columnTec007 = New Global.System.Data.DataColumn("Tec007", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec007)
            Me.columnTec008 = New Global.System.Data.DataColumn("Tec008", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec008)
            Me.columnTec009 = New Global.System.Data.DataColumn("Tec009", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec009)
            Me.columnTec010 = New Global.System.Data.DataColumn("Tec010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec010)
            Me.columnTec011 = New Global.System.Data.DataColumn("Tec011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec011)
            Me.columnTec012 = New Global.System.Data.DataColumn("Tec012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec012)
            Me.columnTec013 = New Global.System.Data.DataColumn("Tec013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec013)
            Me.columnTec014 = New Global.System.Data.DataColumn("Tec014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec014)
            Me.columnTec015 = New Global.System.Data.DataColumn("Tec015", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec015)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrainingDate_TecRow() As TrainingDate_TecRow
            Return CType(Me.NewRow,TrainingDate_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrainingDate_TecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrainingDate_TecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrainingDate_TecRowChangedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_TecRowChanged(Me, New TrainingDate_TecRowChangeEvent(CType(e.Row,TrainingDate_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrainingDate_TecRowChangingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_TecRowChanging(Me, New TrainingDate_TecRowChangeEvent(CType(e.Row,TrainingDate_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrainingDate_TecRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrainingDate_TecRowDeleted(Me, New TrainingDate_TecRowChangeEvent(CType(e.Row,TrainingDate_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrainingDate_TecRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrainingDate_TecRowDeleting(Me, New TrainingDate_TecRowChangeEvent(CType(e.Row,TrainingDate_TecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrainingDate_TecRow(ByVal row As TrainingDate_TecRow)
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
            attribute2.FixedValue = "TrainingDate_TecDataTable"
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
    <Global.System.Serializable()>  _
    Partial Public Class UserDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserDetailsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnPhoneNumber As Global.System.Data.DataColumn
        
        Private columnMobileNumber As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UserDetails"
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
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MobileNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobileNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserDetailsRow
            Get
                Return CType(Me.Rows(index),UserDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UserDetailsRowChanging As UserDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UserDetailsRowChanged As UserDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UserDetailsRowDeleting As UserDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UserDetailsRowDeleted As UserDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUserDetailsRow(ByVal row As UserDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUserDetailsRow(ByVal ID As Integer, ByVal FirstName As String, ByVal LastName As String, ByVal Address As String, ByVal PhoneNumber As String, ByVal MobileNumber As String, ByVal EMail As String, ByVal SerialNumber As String) As UserDetailsRow
            Dim rowUserDetailsRow As UserDetailsRow = CType(Me.NewRow,UserDetailsRow)
            Dim columnValuesArray() As Object = New Object() {ID, FirstName, LastName, Address, PhoneNumber, MobileNumber, EMail, SerialNumber}
            rowUserDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserDetailsRow)
            Return rowUserDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As UserDetailsRow
            Return CType(Me.Rows.Find(New Object() {ID}),UserDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserDetailsDataTable = CType(MyBase.Clone,UserDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnPhoneNumber = MyBase.Columns("PhoneNumber")
            Me.columnMobileNumber = MyBase.Columns("MobileNumber")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPhoneNumber = New Global.System.Data.DataColumn("PhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNumber)
            Me.columnMobileNumber = New Global.System.Data.DataColumn("MobileNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileNumber)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnFirstName.MaxLength = 255
            Me.columnLastName.MaxLength = 255
            Me.columnAddress.MaxLength = 255
            Me.columnPhoneNumber.MaxLength = 255
            Me.columnMobileNumber.MaxLength = 255
            Me.columnEMail.MaxLength = 255
            Me.columnSerialNumber.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUserDetailsRow() As UserDetailsRow
            Return CType(Me.NewRow,UserDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UserDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent UserDetailsRowChanged(Me, New UserDetailsRowChangeEvent(CType(e.Row,UserDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UserDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent UserDetailsRowChanging(Me, New UserDetailsRowChangeEvent(CType(e.Row,UserDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UserDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent UserDetailsRowDeleted(Me, New UserDetailsRowChangeEvent(CType(e.Row,UserDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UserDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent UserDetailsRowDeleting(Me, New UserDetailsRowChangeEvent(CType(e.Row,UserDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUserDetailsRow(ByVal row As UserDetailsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class BuddyQualDataTable
        Inherits Global.System.Data.TypedTableBase(Of BuddyQualRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrganization As Global.System.Data.DataColumn
        
        Private columnQualification As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BuddyQual"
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
        Public ReadOnly Property OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QualificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualification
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BuddyQualRow
            Get
                Return CType(Me.Rows(index),BuddyQualRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BuddyQualRowChanging As BuddyQualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BuddyQualRowChanged As BuddyQualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BuddyQualRowDeleting As BuddyQualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BuddyQualRowDeleted As BuddyQualRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBuddyQualRow(ByVal row As BuddyQualRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBuddyQualRow(ByVal ID As Integer, ByVal parentQualTypeRowByQualTypeBuddyQual As QualTypeRow, ByVal Qualification As String) As BuddyQualRow
            Dim rowBuddyQualRow As BuddyQualRow = CType(Me.NewRow,BuddyQualRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Qualification}
            If (Not (parentQualTypeRowByQualTypeBuddyQual) Is Nothing) Then
                columnValuesArray(1) = parentQualTypeRowByQualTypeBuddyQual(1)
            End If
            rowBuddyQualRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBuddyQualRow)
            Return rowBuddyQualRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As BuddyQualRow
            Return CType(Me.Rows.Find(New Object() {ID}),BuddyQualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BuddyQualDataTable = CType(MyBase.Clone,BuddyQualDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BuddyQualDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrganization = MyBase.Columns("Organization")
            Me.columnQualification = MyBase.Columns("Qualification")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOrganization = New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganization)
            Me.columnQualification = New Global.System.Data.DataColumn("Qualification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQualification)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOrganization.MaxLength = 255
            Me.columnQualification.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBuddyQualRow() As BuddyQualRow
            Return CType(Me.NewRow,BuddyQualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BuddyQualRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BuddyQualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BuddyQualRowChangedEvent) Is Nothing) Then
                RaiseEvent BuddyQualRowChanged(Me, New BuddyQualRowChangeEvent(CType(e.Row,BuddyQualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BuddyQualRowChangingEvent) Is Nothing) Then
                RaiseEvent BuddyQualRowChanging(Me, New BuddyQualRowChangeEvent(CType(e.Row,BuddyQualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BuddyQualRowDeletedEvent) Is Nothing) Then
                RaiseEvent BuddyQualRowDeleted(Me, New BuddyQualRowChangeEvent(CType(e.Row,BuddyQualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BuddyQualRowDeletingEvent) Is Nothing) Then
                RaiseEvent BuddyQualRowDeleting(Me, New BuddyQualRowChangeEvent(CType(e.Row,BuddyQualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBuddyQualRow(ByVal row As BuddyQualRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
