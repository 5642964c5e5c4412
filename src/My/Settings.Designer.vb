Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\My Dive Documents")> _
        Public Property aDataFolderPath() As String
            Get
                Return CType(Me("aDataFolderPath"),String)
            End Get
            Set
                Me("aDataFolderPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\My Dive Documents\Buddy Photos\Diver.gif")> _
        Public Property aPictureFilePath() As String
            Get
                Return CType(Me("aPictureFilePath"),String)
            End Get
            Set
                Me("aPictureFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Metric")> _
        Public Property ChosenMesurement() As String
            Get
                Return CType(Me("ChosenMesurement"),String)
            End Get
            Set
                Me("ChosenMesurement") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("UKFlag")> _
        Public Property ChosenFlag() As String
            Get
                Return CType(Me("ChosenFlag"),String)
            End Get
            Set
                Me("ChosenFlag") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("24")> _
        Public Property Organization() As Integer
            Get
                Return CType(Me("Organization"),Integer)
            End Get
            Set
                Me("Organization") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property aImportFilePath() As String
            Get
                Return CType(Me("aImportFilePath"),String)
            End Get
            Set
                Me("aImportFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\Sample Diver" & _ 
            " 2.2.4.dlg"";Persist Security Info=True")> _
        Public ReadOnly Property OceanicConnectionString() As String
            Get
                Return CType(Me("OceanicConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\My Dive Documents\My Dive Logs.Log")> _
        Public Property aDataFilePath() As String
            Get
                Return CType(Me("aDataFilePath"),String)
            End Get
            Set
                Me("aDataFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\Dive Computer" & _ 
            " Databases\SmartTRAK.slg"";Persist Security Info=True;Jet OLEDB:Database Password" & _ 
            "=YOUR_DATABASE_PASSWORD")> _
        Public ReadOnly Property SmartTRAKConnectionString() As String
            Get
                Return CType(Me("SmartTRAKConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Oceanic")> _
        Public Property DiveComputerManufacturer() As String
            Get
                Return CType(Me("DiveComputerManufacturer"),String)
            End Get
            Set
                Me("DiveComputerManufacturer") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\Dive Computer" & _ 
            " Databases\Suunto.mdb"";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_"& _ 
            "PASSWORD")> _
        Public ReadOnly Property SuuntoConnectionString() As String
            Get
                Return CType(Me("SuuntoConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DatabaseUserName() As String
            Get
                Return CType(Me("DatabaseUserName"),String)
            End Get
            Set
                Me("DatabaseUserName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DiveComputerModel() As String
            Get
                Return CType(Me("DiveComputerModel"),String)
            End Get
            Set
                Me("DiveComputerModel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SuuntoUserID() As String
            Get
                Return CType(Me("SuuntoUserID"),String)
            End Get
            Set
                Me("SuuntoUserID") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\Dive Computer" & _ 
            " Databases\IRIS.mdb"""),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property IRISConnectionString() As String
            Get
                Return CType(Me("IRISConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property ComputerID() As Integer
            Get
                Return CType(Me("ComputerID"),Integer)
            End Get
            Set
                Me("ComputerID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16")> _
        Public Property DiveSampleLength() As Integer
            Get
                Return CType(Me("DiveSampleLength"),Integer)
            End Get
            Set
                Me("DiveSampleLength") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Enabeld() As Boolean
            Get
                Return CType(Me("Enabeld"),Boolean)
            End Get
            Set
                Me("Enabeld") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\My Dive Documents\DiveBuddies.tim")> _
        Public Property aBuddyFilePath() As String
            Get
                Return CType(Me("aBuddyFilePath"),String)
            End Get
            Set
                Me("aBuddyFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\My Dive Documents\DiveTraining.tim")> _
        Public Property aTrainingFilePath() As String
            Get
                Return CType(Me("aTrainingFilePath"),String)
            End Get
            Set
                Me("aTrainingFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\My Dive Docum"& _ 
            "ents\Master Databases\NewDatabase.mdb"""),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property DiveLogACCESSConnectionString() As String
            Get
                Return CType(Me("DiveLogACCESSConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\My Dive Docum"& _ 
            "ents\Master Databases\DiveBuddies.mdb"""),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property DiveBuddiesACCESSConnectionString() As String
            Get
                Return CType(Me("DiveBuddiesACCESSConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\My Dive Docum"& _ 
            "ents\Master Databases\DiveTraining.mdb"""),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property DiveTrainingACCESSConnectionString() As String
            Get
                Return CType(Me("DiveTrainingACCESSConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserFirstName() As String
            Get
                Return CType(Me("UserFirstName"),String)
            End Get
            Set
                Me("UserFirstName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserLastName() As String
            Get
                Return CType(Me("UserLastName"),String)
            End Get
            Set
                Me("UserLastName") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\My Dive Docum"& _ 
            "ents\Master Databases\DiveKit.mdb"""),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property DiveKitACCESSConnectionString() As String
            Get
                Return CType(Me("DiveKitACCESSConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\My Dive Documents\DiveKit.tim")> _
        Public Property aKitFilePath() As String
            Get
                Return CType(Me("aKitFilePath"),String)
            End Get
            Set
                Me("aKitFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fineprint")> _
        Public Property ChosenPrinter() As String
            Get
                Return CType(Me("ChosenPrinter"),String)
            End Get
            Set
                Me("ChosenPrinter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DiveLogPageSettings() As Global.System.Drawing.Printing.PageSettings
            Get
                Return CType(Me("DiveLogPageSettings"),Global.System.Drawing.Printing.PageSettings)
            End Get
            Set
                Me("DiveLogPageSettings") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\My Dive Docum"& _ 
            "ents\Master Databases\DiveClubs.mdb"""),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property DiveClubsACCESSConnectionString() As String
            Get
                Return CType(Me("DiveClubsACCESSConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\My Dive Documents\DiveClubs.tim")> _
        Public Property aClubFilePath() As String
            Get
                Return CType(Me("aClubFilePath"),String)
            End Get
            Set
                Me("aClubFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\SampleUser\Documents\My Dive Docum"& _ 
            "ents\Master Databases\DiveSites.mdb"""),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property DiveSitesACCESSConnectionString() As String
            Get
                Return CType(Me("DiveSitesACCESSConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\My Dive Documents\DiveSites.tim")> _
        Public Property aSiteFilePath() As String
            Get
                Return CType(Me("aSiteFilePath"),String)
            End Get
            Set
                Me("aSiteFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|\Database1.sdf"),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property Database1ConnectionString() As String
            Get
                Return CType(Me("Database1ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=C:\Users\SampleUser\Documents\My Dive Documents\Master Databases\DiveLog.sdf"),  _
         Global.System.Configuration.TypeConverterAttribute(GetType(Global.System.Data.Design.ConnectionStringConverter))> _
        Public ReadOnly Property PDA_DiveLogConnectionString() As String
            Get
                Return CType(Me("PDA_DiveLogConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property aPDASyncFilePath() As String
            Get
                Return CType(Me("aPDASyncFilePath"),String)
            End Get
            Set
                Me("aPDASyncFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DiveLogPrinterSettings() As Global.System.Drawing.Printing.PrinterSettings
            Get
                Return CType(Me("DiveLogPrinterSettings"),Global.System.Drawing.Printing.PrinterSettings)
            End Get
            Set
                Me("DiveLogPrinterSettings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Setting() As String
            Get
                Return CType(Me("Setting"),String)
            End Get
            Set
                Me("Setting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DiveLogPaperSize() As Global.System.Drawing.Printing.PaperSize
            Get
                Return CType(Me("DiveLogPaperSize"),Global.System.Drawing.Printing.PaperSize)
            End Get
            Set
                Me("DiveLogPaperSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("IExplore")> _
        Public Property aChosenInternetExplorer() As String
            Get
                Return CType(Me("aChosenInternetExplorer"),String)
            End Get
            Set
                Me("aChosenInternetExplorer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("IExplore")> _
        Public Property aChosenWebBrowserName() As String
            Get
                Return CType(Me("aChosenWebBrowserName"),String)
            End Get
            Set
                Me("aChosenWebBrowserName") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.ObvaBex.My.MySettings
            Get
                Return Global.ObvaBex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
