Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveSiteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteBuddyQualification() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteBuddyQualificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteBuddyQualification' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteBuddyQualificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteAirTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteAirTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteAirTemp' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteAirTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteSurfaceTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteSurfaceTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteSurfaceTemp' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteSurfaceTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteBottomTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteBottomTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteBottomTemp' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteBottomTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteNorthCoordinate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteNorthCoordinateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteNorthCoordinate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteNorthCoordinateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteNorthanDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteNorthanDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteNorthanDec' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteNorthanDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteNorthanMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteNorthanMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteNorthanMin' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteNorthanMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteNorthanSec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteNorthanSecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteNorthanSec' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteNorthanSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteEastCooardinate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteEastCooardinateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteEastCooardinate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteEastCooardinateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEasternDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEasternDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEasternDec' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEasternDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEasternMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEasternMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEasternMin' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEasternMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEasternSec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEasternSecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEasternSec' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEasternSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteAltitude() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteAltitudeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteAltitude' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteAltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteAltatudeDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteAltatudeDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteAltatudeDec' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteAltatudeDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteSataliteView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteSataliteViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteSataliteView' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteSataliteViewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteNumberAndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteNumberAndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteNumberAndDate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteNumberAndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteNotes' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEmergencyText001() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEmergencyText001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEmergencyText001' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEmergencyText001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEmergencyNumber001() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEmergencyNumber001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEmergencyNumber001' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEmergencyNumber001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEmergencyText002() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEmergencyText002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEmergencyText002' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEmergencyText002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEmergencyNumber002() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEmergencyNumber002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEmergencyNumber002' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEmergencyNumber002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEmergencyText003() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEmergencyText003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEmergencyText003' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEmergencyText003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEmergencyNumber003() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEmergencyNumber003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEmergencyNumber003' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEmergencyNumber003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEmergencyText004() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEmergencyText004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEmergencyText004' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEmergencyText004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteEmergencyNumber004() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteEmergencyNumber004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteEmergencyNumber004' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteEmergencyNumber004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteSketch() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteSketchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteSketch' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteSketchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteJoinDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteJoinDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteJoinDate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteJoinDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteMembershipType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteMembershipTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteMembershipType' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteMembershipTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteMembershipRenualDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteMembershipRenualDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteMembershipRenualDate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteMembershipRenualDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteText001() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteText001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteText001' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteText001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteText002() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteText002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteText002' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteText002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteNumberInteger001() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteNumberInteger001Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteNumberInteger001' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteNumberInteger001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteNumberInteger002() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteNumberInteger002Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteNumberInteger002' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteNumberInteger002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteNumberSingle001() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteNumberSingle001Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteNumberSingle001' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteNumberSingle001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteNumberSingle002() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteNumberSingle002Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteNumberSingle002' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteNumberSingle002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteDate001() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteDate001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteDate001' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteDate001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteDate002() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.SiteDate002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteDate002' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.SiteDate002Column) = value
            End Set
        End Property
        
    End Class
    
End Class
