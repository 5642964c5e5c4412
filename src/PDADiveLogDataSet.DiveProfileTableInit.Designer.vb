Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveProfileRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDiveID)
            Me.columnProfileMainFO2 = New Global.System.Data.DataColumn("ProfileMainFO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileMainFO2)
            Me.columnProfileMainSP = New Global.System.Data.DataColumn("ProfileMainSP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileMainSP)
            Me.columnProfileMainEP = New Global.System.Data.DataColumn("ProfileMainEP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileMainEP)
            Me.columnProfileMainUP = New Global.System.Data.DataColumn("ProfileMainUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileMainUP)
            Me.columnProfileMainSAC = New Global.System.Data.DataColumn("ProfileMainSAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileMainSAC)
            Me.columnProfilePonyFO2 = New Global.System.Data.DataColumn("ProfilePonyFO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfilePonyFO2)
            Me.columnProfilePonySP = New Global.System.Data.DataColumn("ProfilePonySP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfilePonySP)
            Me.columnProfilePonyEP = New Global.System.Data.DataColumn("ProfilePonyEP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfilePonyEP)
            Me.columnProfilePonyUP = New Global.System.Data.DataColumn("ProfilePonyUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfilePonyUP)
            Me.columnProfilePonySAC = New Global.System.Data.DataColumn("ProfilePonySAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfilePonySAC)
            Me.columnProfileDC1FO2 = New Global.System.Data.DataColumn("ProfileDC1FO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC1FO2)
            Me.columnProfileDC1SP = New Global.System.Data.DataColumn("ProfileDC1SP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC1SP)
            Me.columnProfileDC1EP = New Global.System.Data.DataColumn("ProfileDC1EP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC1EP)
            Me.columnProfileDC1UP = New Global.System.Data.DataColumn("ProfileDC1UP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC1UP)
            Me.columnProfileDC1SAC = New Global.System.Data.DataColumn("ProfileDC1SAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC1SAC)
            Me.columnProfileDC2FO2 = New Global.System.Data.DataColumn("ProfileDC2FO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC2FO2)
            Me.columnProfileDC2SP = New Global.System.Data.DataColumn("ProfileDC2SP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC2SP)
            Me.columnProfileDC2EP = New Global.System.Data.DataColumn("ProfileDC2EP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC2EP)
            Me.columnProfileDC2UP = New Global.System.Data.DataColumn("ProfileDC2UP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC2UP)
            Me.columnProfileDC2SAC = New Global.System.Data.DataColumn("ProfileDC2SAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDC2SAC)
            Me.columnProfileTypeSingle = New Global.System.Data.DataColumn("ProfileTypeSingle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileTypeSingle)
            Me.columnProfileTypeMulti = New Global.System.Data.DataColumn("ProfileTypeMulti", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileTypeMulti)
            Me.columnProfileTablesUsed = New Global.System.Data.DataColumn("ProfileTablesUsed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileTablesUsed)
            Me.columnProfileUseLastDiveInfo = New Global.System.Data.DataColumn("ProfileUseLastDiveInfo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileUseLastDiveInfo)
            Me.columnProfileLastPG = New Global.System.Data.DataColumn("ProfileLastPG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileLastPG)
            Me.columnProfileLastO2 = New Global.System.Data.DataColumn("ProfileLastO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileLastO2)
            Me.columnProfileLastTimeOut = New Global.System.Data.DataColumn("ProfileLastTimeOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileLastTimeOut)
            Me.columnProfileSI = New Global.System.Data.DataColumn("ProfileSI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileSI)
            Me.columnProfileTI = New Global.System.Data.DataColumn("ProfileTI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileTI)
            Me.columnProfileStartPG = New Global.System.Data.DataColumn("ProfileStartPG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileStartPG)
            Me.columnProfileStartO2 = New Global.System.Data.DataColumn("ProfileStartO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileStartO2)
            Me.columnProfileDepth01 = New Global.System.Data.DataColumn("ProfileDepth01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDepth01)
            Me.columnProfileBottomTime01 = New Global.System.Data.DataColumn("ProfileBottomTime01", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileBottomTime01)
            Me.columnProfileEndPG01 = New Global.System.Data.DataColumn("ProfileEndPG01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileEndPG01)
            Me.columnProfileEndO201 = New Global.System.Data.DataColumn("ProfileEndO201", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileEndO201)
            Me.columnProfileDepth02 = New Global.System.Data.DataColumn("ProfileDepth02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDepth02)
            Me.columnProfileBottomTime02 = New Global.System.Data.DataColumn("ProfileBottomTime02", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileBottomTime02)
            Me.columnProfileEndPG02 = New Global.System.Data.DataColumn("ProfileEndPG02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileEndPG02)
            Me.columnProfileEndO202 = New Global.System.Data.DataColumn("ProfileEndO202", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileEndO202)
            Me.columnProfileDepth03 = New Global.System.Data.DataColumn("ProfileDepth03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileDepth03)
            Me.columnProfileBottomTime03 = New Global.System.Data.DataColumn("ProfileBottomTime03", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileBottomTime03)
            Me.columnProfileEndPG03 = New Global.System.Data.DataColumn("ProfileEndPG03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileEndPG03)
            Me.columnProfileEndO203 = New Global.System.Data.DataColumn("ProfileEndO203", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileEndO203)
            Me.columnProfileSafetyStop = New Global.System.Data.DataColumn("ProfileSafetyStop", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileSafetyStop)
            Me.columnProfileTimeOut = New Global.System.Data.DataColumn("ProfileTimeOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileTimeOut)
            Me.columnProfileLoadingComputer = New Global.System.Data.DataColumn("ProfileLoadingComputer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileLoadingComputer)
            Me.columnProfileLoadingTables = New Global.System.Data.DataColumn("ProfileLoadingTables", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileLoadingTables)
            Me.columnProfileH2ValueComputer = New Global.System.Data.DataColumn("ProfileH2ValueComputer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileH2ValueComputer)
            Me.columnProfileO2ValueComputer = New Global.System.Data.DataColumn("ProfileO2ValueComputer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileO2ValueComputer)
            Me.columnProfileH2ValueTables = New Global.System.Data.DataColumn("ProfileH2ValueTables", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileH2ValueTables)
            Me.columnProfileO2ValueTables = New Global.System.Data.DataColumn("ProfileO2ValueTables", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileO2ValueTables)
            Me.columnProfileTotalHours = New Global.System.Data.DataColumn("ProfileTotalHours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileTotalHours)
            Me.columnProfileTotalMinutes = New Global.System.Data.DataColumn("ProfileTotalMinutes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileTotalMinutes)
            Me.columnProfileNStopLimit01 = New Global.System.Data.DataColumn("ProfileNStopLimit01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileNStopLimit01)
            Me.columnProfileNStopLimit02 = New Global.System.Data.DataColumn("ProfileNStopLimit02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileNStopLimit02)
            Me.columnProfileNStopLimit03 = New Global.System.Data.DataColumn("ProfileNStopLimit03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileNStopLimit03)
            Me.columnProfileWStopLimit01 = New Global.System.Data.DataColumn("ProfileWStopLimit01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileWStopLimit01)
            Me.columnProfileWStopLimit02 = New Global.System.Data.DataColumn("ProfileWStopLimit02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileWStopLimit02)
            Me.columnProfileWStopLimit03 = New Global.System.Data.DataColumn("ProfileWStopLimit03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileWStopLimit03)
            Me.columnProfileRNT01 = New Global.System.Data.DataColumn("ProfileRNT01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileRNT01)
            Me.columnProfileRNT02 = New Global.System.Data.DataColumn("ProfileRNT02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileRNT02)
            Me.columnProfileRNT03 = New Global.System.Data.DataColumn("ProfileRNT03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileRNT03)
            Me.columnProfileMaxDepth01 = New Global.System.Data.DataColumn("ProfileMaxDepth01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileMaxDepth01)
            Me.columnProfileMaxDepth02 = New Global.System.Data.DataColumn("ProfileMaxDepth02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileMaxDepth02)
            Me.columnProfileMaxDepth03 = New Global.System.Data.DataColumn("ProfileMaxDepth03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProfileMaxDepth03)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnProfileMainFO2.DefaultValue = CType(21,Decimal)
            Me.columnProfileMainSP.DefaultValue = CType(0,Decimal)
            Me.columnProfileMainEP.DefaultValue = CType(0,Decimal)
            Me.columnProfileMainUP.DefaultValue = CType(0,Decimal)
            Me.columnProfileMainSAC.DefaultValue = CType(0,Decimal)
            Me.columnProfilePonyFO2.DefaultValue = CType(21,Decimal)
            Me.columnProfilePonySP.DefaultValue = CType(0,Decimal)
            Me.columnProfilePonyEP.DefaultValue = CType(0,Decimal)
            Me.columnProfilePonyUP.DefaultValue = CType(0,Decimal)
            Me.columnProfilePonySAC.DefaultValue = CType(0,Decimal)
            Me.columnProfileDC1FO2.DefaultValue = CType(21,Decimal)
            Me.columnProfileDC1SP.DefaultValue = CType(0,Decimal)
            Me.columnProfileDC1EP.DefaultValue = CType(0,Decimal)
            Me.columnProfileDC1UP.DefaultValue = CType(0,Decimal)
            Me.columnProfileDC1SAC.DefaultValue = CType(0,Decimal)
            Me.columnProfileDC2FO2.DefaultValue = CType(21,Decimal)
            Me.columnProfileDC2SP.DefaultValue = CType(0,Decimal)
            Me.columnProfileDC2EP.DefaultValue = CType(0,Decimal)
            Me.columnProfileDC2UP.DefaultValue = CType(0,Decimal)
            Me.columnProfileDC2SAC.DefaultValue = CType(0,Decimal)
            Me.columnProfileTypeSingle.DefaultValue = CType(false,Boolean)
            Me.columnProfileTypeMulti.DefaultValue = CType(true,Boolean)
            Me.columnProfileTablesUsed.DefaultValue = "None"
            Me.columnProfileTablesUsed.MaxLength = 100
            Me.columnProfileUseLastDiveInfo.DefaultValue = CType(false,Boolean)
            Me.columnProfileLastPG.DefaultValue = "-"
            Me.columnProfileLastPG.MaxLength = 100
            Me.columnProfileLastO2.DefaultValue = CType(0,Decimal)
            Me.columnProfileLastTimeOut.DefaultValue = CType(columnProfileLastTimeOut_defaultValue,Object)
            Me.columnProfileSI.DefaultValue = CType(columnProfileSI_defaultValue,Object)
            Me.columnProfileTI.DefaultValue = CType(columnProfileTI_defaultValue,Object)
            Me.columnProfileStartPG.DefaultValue = "-"
            Me.columnProfileStartPG.MaxLength = 100
            Me.columnProfileStartO2.DefaultValue = CType(0,Decimal)
            Me.columnProfileDepth01.DefaultValue = CType(0,Decimal)
            Me.columnProfileBottomTime01.DefaultValue = CType(columnProfileBottomTime01_defaultValue,Object)
            Me.columnProfileEndPG01.DefaultValue = "-"
            Me.columnProfileEndPG01.MaxLength = 100
            Me.columnProfileEndO201.DefaultValue = CType(0,Decimal)
            Me.columnProfileDepth02.DefaultValue = CType(0,Decimal)
            Me.columnProfileBottomTime02.DefaultValue = CType(columnProfileBottomTime02_defaultValue,Object)
            Me.columnProfileEndPG02.DefaultValue = "-"
            Me.columnProfileEndPG02.MaxLength = 100
            Me.columnProfileEndO202.DefaultValue = CType(0,Decimal)
            Me.columnProfileDepth03.DefaultValue = CType(0,Decimal)
            Me.columnProfileBottomTime03.DefaultValue = CType(columnProfileBottomTime03_defaultValue,Object)
            Me.columnProfileEndPG03.DefaultValue = "-"
            Me.columnProfileEndPG03.MaxLength = 100
            Me.columnProfileEndO203.DefaultValue = CType(0,Decimal)
            Me.columnProfileSafetyStop.DefaultValue = CType(columnProfileSafetyStop_defaultValue,Object)
            Me.columnProfileTimeOut.DefaultValue = CType(columnProfileTimeOut_defaultValue,Object)
            Me.columnProfileLoadingComputer.DefaultValue = CType(false,Boolean)
            Me.columnProfileLoadingTables.DefaultValue = CType(true,Boolean)
            Me.columnProfileH2ValueComputer.DefaultValue = CType(0,Decimal)
            Me.columnProfileO2ValueComputer.DefaultValue = CType(0,Decimal)
            Me.columnProfileH2ValueTables.DefaultValue = CType(0,Decimal)
            Me.columnProfileO2ValueTables.DefaultValue = CType(0,Decimal)
            Me.columnProfileTotalHours.DefaultValue = CType(0,Decimal)
            Me.columnProfileTotalMinutes.DefaultValue = CType(0,Decimal)
            Me.columnProfileNStopLimit01.DefaultValue = CType(0,Decimal)
            Me.columnProfileNStopLimit02.DefaultValue = CType(0,Decimal)
            Me.columnProfileNStopLimit03.DefaultValue = CType(0,Decimal)
            Me.columnProfileWStopLimit01.DefaultValue = CType(0,Decimal)
            Me.columnProfileWStopLimit02.DefaultValue = CType(0,Decimal)
            Me.columnProfileWStopLimit03.DefaultValue = CType(0,Decimal)
            Me.columnProfileRNT01.DefaultValue = CType(0,Decimal)
            Me.columnProfileRNT02.DefaultValue = CType(0,Decimal)
            Me.columnProfileRNT03.DefaultValue = CType(0,Decimal)
            Me.columnProfileMaxDepth01.DefaultValue = "0"
            Me.columnProfileMaxDepth01.MaxLength = 100
            Me.columnProfileMaxDepth02.DefaultValue = "0"
            Me.columnProfileMaxDepth02.MaxLength = 100
            Me.columnProfileMaxDepth03.DefaultValue = "0"
            Me.columnProfileMaxDepth03.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveProfileRow() As DiveProfileRow
            Return CType(Me.NewRow,DiveProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveProfileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DiveProfileRowChanged(Me, New DiveProfileRowChangeEvent(CType(e.Row,DiveProfileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DiveProfileRowChanging(Me, New DiveProfileRowChangeEvent(CType(e.Row,DiveProfileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DiveProfileRowDeleted(Me, New DiveProfileRowChangeEvent(CType(e.Row,DiveProfileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DiveProfileRowDeleting(Me, New DiveProfileRowChangeEvent(CType(e.Row,DiveProfileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveProfileRow(ByVal row As DiveProfileRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PDADiveLogDataSet = New PDADiveLogDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DiveProfileDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiveProfileComputer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
