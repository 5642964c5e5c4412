Option Strict Off
Option Explicit On

Partial Public Class A_BuddyDetailsACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BuddyDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDetails' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyInfo' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNorthan() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNorthanColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNorthan' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNorthanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNorthanDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNorthanDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNorthanDec' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNorthanDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNorthanMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNorthanMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNorthanMin' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNorthanMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNorthanSec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNorthanSecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNorthanSec' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNorthanSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEastern() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEasternColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEastern' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEasternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEasternDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEasternDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEasternDec' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEasternDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEasternMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEasternMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEasternMin' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEasternMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEasternSec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEasternSecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEasternSec' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEasternSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyAltatude() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyAltatudeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyAltatude' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyAltatudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyAltatudeDec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyAltatudeDecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyAltatudeDec' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyAltatudeDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEmergencyText001() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmergencyText001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmergencyText001' in table 'BuddyDetails' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEmergencyText001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEmergencyNumber001() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmergencyNumber001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmergencyNumber001' in table 'BuddyDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEmergencyNumber001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEmergencyText002() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmergencyText002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmergencyText002' in table 'BuddyDetails' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEmergencyText002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEmergencyNumber002() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmergencyNumber002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmergencyNumber002' in table 'BuddyDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEmergencyNumber002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEmergencyText003() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmergencyText003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmergencyText003' in table 'BuddyDetails' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEmergencyText003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEmergencyNumber003() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmergencyNumber003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmergencyNumber003' in table 'BuddyDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEmergencyNumber003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEmergencyText004() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmergencyText004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmergencyText004' in table 'BuddyDetails' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEmergencyText004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyEmergencyNumber004() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmergencyNumber004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmergencyNumber004' in table 'BuddyDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyEmergencyNumber004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddySketch() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddySketchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddySketch' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddySketchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyJoinDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyJoinDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyJoinDate' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyJoinDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyMembershipType() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyMembershipTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyMembershipType' in table 'BuddyDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyMembershipTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyMembershipRenualDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyMembershipRenualDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyMembershipRenualDate' in table 'BuddyDetails' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyMembershipRenualDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyTrainingOrganization() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyTrainingOrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyTrainingOrganization' in table 'BuddyDetails' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyTrainingOrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyQualififation() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyQualififationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyQualififation' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyQualififationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText001() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText001' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText002() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText002' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText003() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText003' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText004() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText004' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText005() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText005' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText006() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText006' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText007() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText007' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText008() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText008' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText009() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText009Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText009' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyText010() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyText010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyText010' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyText010Column) = value
            End Set
        End Property
        
    End Class
    
End Class
