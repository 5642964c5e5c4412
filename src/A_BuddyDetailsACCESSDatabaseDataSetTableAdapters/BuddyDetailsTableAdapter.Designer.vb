Option Strict Off
Option Explicit On

Namespace A_BuddyDetailsACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class BuddyDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DiveBuddiesACCESSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT BuddyID, BuddyFirstName, BuddyLastName, BuddyHouseNumber, BuddyStreet, Bu"& _ 
                "ddyTown, BuddyCounty, BuddyCountry, BuddyPostCode, BuddyAddress, BuddyPhoneNumbe"& _ 
                "r, BuddyMobileNumber, BuddyEmail, BuddyWebPage, BuddyInstructor, BuddyDiveMaster"& _ 
                ", BuddyRescue, BuddyBuddy, BuddyClubName, BuddyClubAddress, BuddyClubPhoneNumber"& _ 
                ", BuddyClubEMail, BuddyClubWebPage, BuddyNotes, BuddyPhoto, BuddyFirstAndLastNam"& _ 
                "e, BuddyCertificateNumber, BuddyFitPhoto, BuddyAltatude, BuddyAltatudeDec, Buddy"& _ 
                "Date001, BuddyDate002, BuddyDate003, BuddyDate004, BuddyDate005, BuddyDate006, B"& _ 
                "uddyDate007, BuddyDate008, BuddyDate009, BuddyDate010, BuddyDetails, BuddyEastern"& _ 
                ", BuddyEasternDec, BuddyEasternMin, BuddyEasternSec, BuddyEmergencyNumber001, Bu"& _ 
                "ddyEmergencyNumber002, BuddyEmergencyNumber003, BuddyEmergencyNumber004, BuddyEm"& _ 
                "ergencyText001, BuddyEmergencyText002, BuddyEmergencyText003, BuddyEmergencyText"& _ 
                "004, BuddyInfo, BuddyJoinDate, BuddyMembershipRenualDate, BuddyMembershipType, B"& _ 
                "uddyNorthan, BuddyNorthanDec, BuddyNorthanMin, BuddyNorthanSec, BuddyNumberInteg"& _ 
                "er001, BuddyNumberInteger002, BuddyNumberInteger003, BuddyNumberInteger004, Budd"& _ 
                "yNumberInteger005, BuddyNumberSingle001, BuddyNumberSingle002, BuddyNumberSingle"& _ 
                "003, BuddyNumberSingle004, BuddyNumberSingle005, BuddyQualififation, BuddySketch"& _ 
                ", BuddyText001, BuddyText002, BuddyText003, BuddyText004, BuddyText005, BuddyText"& _ 
                "006, BuddyText007, BuddyText008, BuddyText009, BuddyText010, BuddyTrainingOrgani"& _ 
                "zation, BuddyYesNo001, BuddyYesNo002, BuddyYesNo003, BuddyYesNo004, BuddyYesNo00"& _ 
                "5, BuddyYesNo006, BuddyYesNo007, BuddyYesNo008, BuddyYesNo009, BuddyYesNo010 FRO"& _ 
                "M BuddyDetails"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As A_BuddyDetailsACCESSDatabaseDataSet.BuddyDetailsDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As A_BuddyDetailsACCESSDatabaseDataSet.BuddyDetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As A_BuddyDetailsACCESSDatabaseDataSet.BuddyDetailsDataTable = New A_BuddyDetailsACCESSDatabaseDataSet.BuddyDetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As A_BuddyDetailsACCESSDatabaseDataSet.BuddyDetailsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As A_BuddyDetailsACCESSDatabaseDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "BuddyDetails")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
