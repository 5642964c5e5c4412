Option Strict Off
Option Explicit On

Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveSiteDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveSiteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnDiveDate = New Global.System.Data.DataColumn("DiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveDate)
            Me.columnDiveNumber = New Global.System.Data.DataColumn("DiveNumber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveNumber)
            Me.columnDiveSiteName = New Global.System.Data.DataColumn("DiveSiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteName)
            Me.columnDiveSiteDiscription = New Global.System.Data.DataColumn("DiveSiteDiscription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteDiscription)
            Me.columnDiveSiteType01 = New Global.System.Data.DataColumn("DiveSiteType01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType01)
            Me.columnDiveSiteType02 = New Global.System.Data.DataColumn("DiveSiteType02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType02)
            Me.columnDiveSiteType03 = New Global.System.Data.DataColumn("DiveSiteType03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType03)
            Me.columnDiveSiteType04 = New Global.System.Data.DataColumn("DiveSiteType04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType04)
            Me.columnDiveSiteType05 = New Global.System.Data.DataColumn("DiveSiteType05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType05)
            Me.columnDiveSiteType06 = New Global.System.Data.DataColumn("DiveSiteType06", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType06)
            Me.columnDiveSiteType07 = New Global.System.Data.DataColumn("DiveSiteType07", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType07)
            Me.columnDiveSiteType08 = New Global.System.Data.DataColumn("DiveSiteType08", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType08)
            Me.columnDiveSiteVisibility01 = New Global.System.Data.DataColumn("DiveSiteVisibility01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility01)
            Me.columnDiveSiteVisibility02 = New Global.System.Data.DataColumn("DiveSiteVisibility02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility02)
            Me.columnDiveSiteVisibility03 = New Global.System.Data.DataColumn("DiveSiteVisibility03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility03)
            Me.columnDiveSiteVisibility04 = New Global.System.Data.DataColumn("DiveSiteVisibility04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility04)
            Me.columnDiveSiteVisibility05 = New Global.System.Data.DataColumn("DiveSiteVisibility05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility05)
            Me.columnDiveSiteVisibility06 = New Global.System.Data.DataColumn("DiveSiteVisibility06", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility06)
            Me.columnDiveSiteVisibility07 = New Global.System.Data.DataColumn("DiveSiteVisibility07", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility07)
            Me.columnDiveSiteVisibility08 = New Global.System.Data.DataColumn("DiveSiteVisibility08", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility08)
            Me.columnDiveSiteBuddyName = New Global.System.Data.DataColumn("DiveSiteBuddyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteBuddyName)
            Me.columnDiveSiteBuddyNumber = New Global.System.Data.DataColumn("DiveSiteBuddyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteBuddyNumber)
            Me.columnDiveSiteQualification01 = New Global.System.Data.DataColumn("DiveSiteQualification01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteQualification01)
            Me.columnDiveSiteQualification02 = New Global.System.Data.DataColumn("DiveSiteQualification02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteQualification02)
            Me.columnDiveSiteQualification03 = New Global.System.Data.DataColumn("DiveSiteQualification03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteQualification03)
            Me.columnDiveSiteQualification04 = New Global.System.Data.DataColumn("DiveSiteQualification04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteQualification04)
            Me.columnDiveSiteAirTemp = New Global.System.Data.DataColumn("DiveSiteAirTemp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteAirTemp)
            Me.columnDiveSiteSurfaceTemp = New Global.System.Data.DataColumn("DiveSiteSurfaceTemp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteSurfaceTemp)
            Me.columnDiveSiteBottomTemp = New Global.System.Data.DataColumn("DiveSiteBottomTemp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteBottomTemp)
            Me.columnDiveSiteNorthCoordinate = New Global.System.Data.DataColumn("DiveSiteNorthCoordinate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteNorthCoordinate)
            Me.columnDiveSiteEastCoordinate = New Global.System.Data.DataColumn("DiveSiteEastCoordinate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteEastCoordinate)
            Me.columnDiveSiteAltitude = New Global.System.Data.DataColumn("DiveSiteAltitude", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteAltitude)
            Me.columnDiveSiteSataliteView = New Global.System.Data.DataColumn("DiveSiteSataliteView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteSataliteView)
            Me.columnDiveSiteNumberAndDate = New Global.System.Data.DataColumn("DiveSiteNumberAndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteNumberAndDate)
            Me.columnDiveSiteNotes = New Global.System.Data.DataColumn("DiveSiteNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteNotes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDiveDate.DefaultValue = CType(columnDiveDate_defaultValue,Object)
            Me.columnDiveNumber.DefaultValue = CType(0,Decimal)
            Me.columnDiveSiteName.DefaultValue = CType("",String)
            Me.columnDiveSiteName.MaxLength = 100
            Me.columnDiveSiteDiscription.DefaultValue = CType("",String)
            Me.columnDiveSiteDiscription.MaxLength = 500
            Me.columnDiveSiteType01.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType02.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType03.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType04.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType05.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType06.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType07.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType08.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility01.DefaultValue = CType(true,Boolean)
            Me.columnDiveSiteVisibility02.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility03.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility04.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility05.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility06.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility07.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility08.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteBuddyName.DefaultValue = CType("",String)
            Me.columnDiveSiteBuddyName.MaxLength = 100
            Me.columnDiveSiteBuddyNumber.DefaultValue = CType("",String)
            Me.columnDiveSiteBuddyNumber.MaxLength = 100
            Me.columnDiveSiteQualification01.DefaultValue = CType(true,Boolean)
            Me.columnDiveSiteQualification02.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteQualification03.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteQualification04.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteAirTemp.DefaultValue = CType(0,Decimal)
            Me.columnDiveSiteSurfaceTemp.DefaultValue = CType(0,Decimal)
            Me.columnDiveSiteBottomTemp.DefaultValue = CType(0,Decimal)
            Me.columnDiveSiteNorthCoordinate.DefaultValue = CType(0,Decimal)
            Me.columnDiveSiteEastCoordinate.DefaultValue = CType(0,Decimal)
            Me.columnDiveSiteAltitude.DefaultValue = CType(0,Decimal)
            Me.columnDiveSiteSataliteView.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteNumberAndDate.DefaultValue = CType("000",String)
            Me.columnDiveSiteNumberAndDate.MaxLength = 100
            Me.columnDiveSiteNotes.DefaultValue = CType("",String)
            Me.columnDiveSiteNotes.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveSiteRow() As DiveSiteRow
            Return CType(Me.NewRow,DiveSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveSiteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveSiteRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveSiteRowChanged(Me, New DiveSiteRowChangeEvent(CType(e.Row,DiveSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveSiteRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveSiteRowChanging(Me, New DiveSiteRowChangeEvent(CType(e.Row,DiveSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveSiteRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveSiteRowDeleted(Me, New DiveSiteRowChangeEvent(CType(e.Row,DiveSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveSiteRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveSiteRowDeleting(Me, New DiveSiteRowChangeEvent(CType(e.Row,DiveSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveSiteRow(ByVal row As DiveSiteRow)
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
            attribute2.FixedValue = "DiveSiteDataTable"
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
    ''' 
    '''</summary>
    Partial Public Class DiveKitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveKit = CType(Me.Table,DiveKitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.IDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveID As Decimal
            Get
                Return CType(Me(Me.tableDiveKit.DiveIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableDiveKit.DiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitHood As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitHoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitHood' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitHoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitMask As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitMaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitMask' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSnorkel As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitSnorkelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSnorkel' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitSnorkelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSwim As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitSwimColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSwim' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitSwimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitHalfWet As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitHalfWetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitHalfWet' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitHalfWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitFullWet As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitFullWetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitFullWet' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitFullWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSemiDry As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitSemiDryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSemiDry' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitSemiDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDry As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitDryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDry' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitThermals As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitThermalsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitThermals' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitThermalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitGloves As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitGlovesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitGloves' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitGlovesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitMittens As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitMittensColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitMittens' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitMittensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSPG As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitSPGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSPG' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitSPGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
