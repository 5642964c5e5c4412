Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileTimeOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileTimeOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileTimeOut' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileLoadingComputer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileLoadingComputerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileLoadingComputer' in table 'DiveProfile' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileLoadingComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileLoadingTables() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileLoadingTablesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileLoadingTables' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileLoadingTablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileH2ValueComputer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileH2ValueComputerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileH2ValueComputer' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileH2ValueComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileO2ValueComputer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileO2ValueComputerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileO2ValueComputer' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileO2ValueComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileH2ValueTables() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileH2ValueTablesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileH2ValueTables' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileH2ValueTablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileO2ValueTables() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileO2ValueTablesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileO2ValueTables' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileO2ValueTablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileTotalHours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileTotalHoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileTotalHours' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileTotalHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileTotalMinutes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileTotalMinutesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileTotalMinutes' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileTotalMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileNStopLimit01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileNStopLimit01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileNStopLimit01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileNStopLimit01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileNStopLimit02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileNStopLimit02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileNStopLimit02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileNStopLimit02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileNStopLimit03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileNStopLimit03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileNStopLimit03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileNStopLimit03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileWStopLimit01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileWStopLimit01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileWStopLimit01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileWStopLimit01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileWStopLimit02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileWStopLimit02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileWStopLimit02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileWStopLimit02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileWStopLimit03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileWStopLimit03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileWStopLimit03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileWStopLimit03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileRNT01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileRNT01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileRNT01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileRNT01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileRNT02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileRNT02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileRNT02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileRNT02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileRNT03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileRNT03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileRNT03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileRNT03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileMaxDepth01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileMaxDepth01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileMaxDepth01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileMaxDepth01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileMaxDepth02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileMaxDepth02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileMaxDepth02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileMaxDepth02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileMaxDepth03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileMaxDepth03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileMaxDepth03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileMaxDepth03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteRow() As DiveSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DiveSite_DiveProfile")),DiveSiteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DiveSite_DiveProfile"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableDiveProfile.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileMainFO2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileMainFO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileMainFO2Null()
            Me(Me.tableDiveProfile.ProfileMainFO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileMainSPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileMainSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileMainSPNull()
            Me(Me.tableDiveProfile.ProfileMainSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileMainEPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileMainEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileMainEPNull()
            Me(Me.tableDiveProfile.ProfileMainEPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileMainUPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileMainUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileMainUPNull()
            Me(Me.tableDiveProfile.ProfileMainUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileMainSACNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileMainSACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileMainSACNull()
            Me(Me.tableDiveProfile.ProfileMainSACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfilePonyFO2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfilePonyFO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfilePonyFO2Null()
            Me(Me.tableDiveProfile.ProfilePonyFO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfilePonySPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfilePonySPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfilePonySPNull()
            Me(Me.tableDiveProfile.ProfilePonySPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfilePonyEPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfilePonyEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfilePonyEPNull()
            Me(Me.tableDiveProfile.ProfilePonyEPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfilePonyUPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfilePonyUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfilePonyUPNull()
            Me(Me.tableDiveProfile.ProfilePonyUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfilePonySACNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfilePonySACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfilePonySACNull()
            Me(Me.tableDiveProfile.ProfilePonySACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileDC1FO2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileDC1FO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileDC1FO2Null()
            Me(Me.tableDiveProfile.ProfileDC1FO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileDC1SPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileDC1SPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileDC1SPNull()
            Me(Me.tableDiveProfile.ProfileDC1SPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileDC1EPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileDC1EPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileDC1EPNull()
            Me(Me.tableDiveProfile.ProfileDC1EPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileDC1UPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileDC1UPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileDC1UPNull()
            Me(Me.tableDiveProfile.ProfileDC1UPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileDC1SACNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileDC1SACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileDC1SACNull()
            Me(Me.tableDiveProfile.ProfileDC1SACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileDC2FO2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileDC2FO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileDC2FO2Null()
            Me(Me.tableDiveProfile.ProfileDC2FO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileDC2SPNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileDC2SPColumn)
        End Function
        
    End Class
    
End Class
