Option Strict Off
Option Explicit On

Namespace OceanicImportDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDes"& _ 
        "igner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class DIVEDATATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DIVEDATA"
            tableMapping.ColumnMappings.Add("LIFETIMEDIVENO", "LIFETIMEDIVENO")
            tableMapping.ColumnMappings.Add("DIVEDATE", "DIVEDATE")
            tableMapping.ColumnMappings.Add("DIVETIME", "DIVETIME")
            tableMapping.ColumnMappings.Add("AIR", "AIR")
            tableMapping.ColumnMappings.Add("MINIMUM", "MINIMUM")
            tableMapping.ColumnMappings.Add("SURFACE", "SURFACE")
            tableMapping.ColumnMappings.Add("N5", "N5")
            tableMapping.ColumnMappings.Add("N6", "N6")
            tableMapping.ColumnMappings.Add("N7", "N7")
            tableMapping.ColumnMappings.Add("N8", "N8")
            tableMapping.ColumnMappings.Add("N9", "N9")
            tableMapping.ColumnMappings.Add("N10", "N10")
            tableMapping.ColumnMappings.Add("OTUD", "OTUD")
            tableMapping.ColumnMappings.Add("OTUS", "OTUS")
            tableMapping.ColumnMappings.Add("BTIME", "BTIME")
            tableMapping.ColumnMappings.Add("STIME", "STIME")
            tableMapping.ColumnMappings.Add("TDEPTH", "TDEPTH")
            tableMapping.ColumnMappings.Add("MDEPTH", "MDEPTH")
            tableMapping.ColumnMappings.Add("AVGDEPTH", "AVGDEPTH")
            tableMapping.ColumnMappings.Add("VARI", "VARI")
            tableMapping.ColumnMappings.Add("FO2", "FO2")
            tableMapping.ColumnMappings.Add("FO2GAS2", "FO2GAS2")
            tableMapping.ColumnMappings.Add("FO2GAS3", "FO2GAS3")
            tableMapping.ColumnMappings.Add("TEMP", "TEMP")
            tableMapping.ColumnMappings.Add("RLOWBATT", "RLOWBATT")
            tableMapping.ColumnMappings.Add("XLOWBATT", "XLOWBATT")
            tableMapping.ColumnMappings.Add("XLOWBATT2", "XLOWBATT2")
            tableMapping.ColumnMappings.Add("XLOWBATT3", "XLOWBATT3")
            tableMapping.ColumnMappings.Add("DECOMDIVE", "DECOMDIVE")
            tableMapping.ColumnMappings.Add("VIOLATION", "VIOLATION")
            tableMapping.ColumnMappings.Add("AIRCONSUMP", "AIRCONSUMP")
            tableMapping.ColumnMappings.Add("SPSI", "SPSI")
            tableMapping.ColumnMappings.Add("EPSI", "EPSI")
            tableMapping.ColumnMappings.Add("SPSI2", "SPSI2")
            tableMapping.ColumnMappings.Add("EPSI2", "EPSI2")
            tableMapping.ColumnMappings.Add("SPSI3", "SPSI3")
            tableMapping.ColumnMappings.Add("EPSI3", "EPSI3")
            tableMapping.ColumnMappings.Add("CYLINDERSIZE", "CYLINDERSIZE")
            tableMapping.ColumnMappings.Add("CYLINDERSIZE2", "CYLINDERSIZE2")
            tableMapping.ColumnMappings.Add("CYLINDERSIZE3", "CYLINDERSIZE3")
            tableMapping.ColumnMappings.Add("TID1", "TID1")
            tableMapping.ColumnMappings.Add("TID2", "TID2")
            tableMapping.ColumnMappings.Add("TID3", "TID3")
            tableMapping.ColumnMappings.Add("TANK1ON", "TANK1ON")
            tableMapping.ColumnMappings.Add("TANK2ON", "TANK2ON")
            tableMapping.ColumnMappings.Add("TANK3ON", "TANK3ON")
            tableMapping.ColumnMappings.Add("RECVON", "RECVON")
            tableMapping.ColumnMappings.Add("GAUGEDIVE", "GAUGEDIVE")
            tableMapping.ColumnMappings.Add("PSIGROUPIN", "PSIGROUPIN")
            tableMapping.ColumnMappings.Add("PSIGROUPOUT", "PSIGROUPOUT")
            tableMapping.ColumnMappings.Add("MEMO", "MEMO")
            tableMapping.ColumnMappings.Add("LANGUAGE", "LANGUAGE")
            tableMapping.ColumnMappings.Add("SNAPSHOT", "SNAPSHOT")
            tableMapping.ColumnMappings.Add("DATATYPE", "DATATYPE")
            tableMapping.ColumnMappings.Add("VISIBILITY", "VISIBILITY")
            tableMapping.ColumnMappings.Add("WORKINGPSI", "WORKINGPSI")
            tableMapping.ColumnMappings.Add("MODELID", "MODELID")
            tableMapping.ColumnMappings.Add("MODELSERNO", "MODELSERNO")
            tableMapping.ColumnMappings.Add("FIRMWAREREV", "FIRMWAREREV")
            tableMapping.ColumnMappings.Add("GEAR", "GEAR")
            tableMapping.ColumnMappings.Add("BELTWEIGHT", "BELTWEIGHT")
            tableMapping.ColumnMappings.Add("INTWEIGHT", "INTWEIGHT")
            tableMapping.ColumnMappings.Add("OTHERWEIGHT", "OTHERWEIGHT")
            tableMapping.ColumnMappings.Add("REGULATOR", "REGULATOR")
            tableMapping.ColumnMappings.Add("AIRSOURCE", "AIRSOURCE")
            tableMapping.ColumnMappings.Add("BC", "BC")
            tableMapping.ColumnMappings.Add("GAUGES", "GAUGES")
            tableMapping.ColumnMappings.Add("SUIT", "SUIT")
            tableMapping.ColumnMappings.Add("BOOTS", "BOOTS")
            tableMapping.ColumnMappings.Add("GLOVES", "GLOVES")
            tableMapping.ColumnMappings.Add("HOOD", "HOOD")
            tableMapping.ColumnMappings.Add("MASK", "MASK")
            tableMapping.ColumnMappings.Add("SNORKEL", "SNORKEL")
            tableMapping.ColumnMappings.Add("FINS", "FINS")
            tableMapping.ColumnMappings.Add("CYLINDER", "CYLINDER")
            tableMapping.ColumnMappings.Add("ACCESSORY", "ACCESSORY")
            tableMapping.ColumnMappings.Add("AIRCONSUMP2", "AIRCONSUMP2")
            tableMapping.ColumnMappings.Add("AIRCONSUMP3", "AIRCONSUMP3")
            tableMapping.ColumnMappings.Add("WORKINGPSI2", "WORKINGPSI2")
            tableMapping.ColumnMappings.Add("WORKINGPSI3", "WORKINGPSI3")
            tableMapping.ColumnMappings.Add("AVGDEPTH1", "AVGDEPTH1")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.ObvaBex.My.MySettings.Default.OceanicConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [LIFETIMEDIVENO], [DIVEDATE], [DIVETIME], [AIR], [MINIMUM], [SURFACE], [N"& _
                "5], [N6], [N7], [N8], [N9], [N10], [OTUD], [OTUS], [BTIME], [STIME], [TDEPTH], ["& _
                "MDEPTH], [AVGDEPTH], [VARI], [FO2], [FO2GAS2], [FO2GAS3], [TEMP], [RLOWBATT], [X"& _
                "LOWBATT], [XLOWBATT2], [XLOWBATT3], [DECOMDIVE], [VIOLATION], [AIRCONSUMP], [SPS"& _
                "I], [EPSI], [SPSI2], [EPSI2], [SPSI3], [EPSI3], [CYLINDERSIZE], [CYLINDERSIZE2],"& _
                " [CYLINDERSIZE3], [TID1], [TID2], [TID3], [TANK1ON], [TANK2ON], [TANK3ON], [RECV"& _
                "ON], [GAUGEDIVE], [PSIGROUPIN], [PSIGROUPOUT], [MEMO], [LANGUAGE], [SNAPSHOT], ["& _
                "DATATYPE], [VISIBILITY], [WORKINGPSI], [MODELID], [MODELSERNO], [FIRMWAREREV], ["& _
                "GEAR], [BELTWEIGHT], [INTWEIGHT], [OTHERWEIGHT], [REGULATOR], [AIRSOURCE], [BC],"& _
                " [GAUGES], [SUIT], [BOOTS], [GLOVES], [HOOD], [MASK], [SNORKEL], [FINS], [CYLIND"& _
                "ER], [ACCESSORY], [AIRCONSUMP2], [AIRCONSUMP3], [WORKINGPSI2], [WORKINGPSI3], [A"& _
                "VGDEPTH1] FROM [DIVEDATA]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As OceanicImportDataSet.DIVEDATADataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As OceanicImportDataSet.DIVEDATADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As OceanicImportDataSet.DIVEDATADataTable = New OceanicImportDataSet.DIVEDATADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
