Partial Public Class A_BuddyDetailsACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BuddyDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberInteger001() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberInteger001Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberInteger001' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberInteger001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberInteger002() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberInteger002Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberInteger002' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberInteger002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberInteger003() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberInteger003Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberInteger003' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberInteger003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberInteger004() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberInteger004Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberInteger004' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberInteger004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberInteger005() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberInteger005Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberInteger005' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberInteger005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberSingle001() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberSingle001Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberSingle001' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberSingle001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberSingle002() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberSingle002Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberSingle002' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberSingle002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberSingle003() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberSingle003Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberSingle003' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberSingle003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberSingle004() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberSingle004Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberSingle004' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberSingle004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyNumberSingle005() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyNumberSingle005Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNumberSingle005' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyNumberSingle005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate001() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate001' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate002() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate002' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate003() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate003Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate003' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate004() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate004Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate004' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate005() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate005Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate005' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate006() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate006Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate006' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate007() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate007Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate007' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate008() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate008Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate008' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate009() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate009Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate009' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyDate010() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyDate010Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDate010' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyDate010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo001' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo002' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo003() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo003Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo003' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo004() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo004Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo004' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo005() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo005Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo005' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo006() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo006Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo006' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo007() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo007Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo007' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo008() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo008Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo008' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo009() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo009Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo009' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuddyYesNo010() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuddyDetails.BuddyYesNo010Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyYesNo010' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuddyDetails.BuddyYesNo010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBuddyFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableBuddyDetails.BuddyFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBuddyFirstNameNull()
            Me(Me.tableBuddyDetails.BuddyFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBuddyLastNameNull() As Boolean
            Return Me.IsNull(Me.tableBuddyDetails.BuddyLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBuddyLastNameNull()
            Me(Me.tableBuddyDetails.BuddyLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBuddyHouseNumberNull() As Boolean
            Return Me.IsNull(Me.tableBuddyDetails.BuddyHouseNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBuddyHouseNumberNull()
            Me(Me.tableBuddyDetails.BuddyHouseNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBuddyStreetNull() As Boolean
            Return Me.IsNull(Me.tableBuddyDetails.BuddyStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBuddyStreetNull()
            Me(Me.tableBuddyDetails.BuddyStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBuddyTownNull() As Boolean
            Return Me.IsNull(Me.tableBuddyDetails.BuddyTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBuddyTownNull()
            Me(Me.tableBuddyDetails.BuddyTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBuddyCountyNull() As Boolean
            Return Me.IsNull(Me.tableBuddyDetails.BuddyCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBuddyCountyNull()
            Me(Me.tableBuddyDetails.BuddyCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBuddyCountryNull() As Boolean
            Return Me.IsNull(Me.tableBuddyDetails.BuddyCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBuddyCountryNull()
            Me(Me.tableBuddyDetails.BuddyCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBuddyPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableBuddyDetails.BuddyPostCodeColumn)
        End Function
        
    End Class
    
End Class
