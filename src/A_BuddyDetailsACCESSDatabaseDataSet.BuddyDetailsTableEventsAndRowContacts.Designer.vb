Option Strict Off
Option Explicit On

Partial Public Class A_BuddyDetailsACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class BuddyDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BuddyDetailsRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event BuddyDetailsRowChanging As BuddyDetailsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event BuddyDetailsRowDeleting As BuddyDetailsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event BuddyDetailsRowDeleted As BuddyDetailsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BuddyDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent BuddyDetailsRowChanging(Me, New BuddyDetailsRowChangeEvent(CType(e.Row, BuddyDetailsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BuddyDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent BuddyDetailsRowDeleted(Me, New BuddyDetailsRowChangeEvent(CType(e.Row, BuddyDetailsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BuddyDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent BuddyDetailsRowDeleting(Me, New BuddyDetailsRowChangeEvent(CType(e.Row, BuddyDetailsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveBuddyDetailsRow(ByVal row As BuddyDetailsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_BuddyDetailsACCESSDatabaseDataSet = New A_BuddyDetailsACCESSDatabaseDataSet()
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
            attribute2.FixedValue = "BuddyDetailsDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BuddyDetailsRow
        Inherits Global.System.Data.DataRow

        Private tableBuddyDetails As BuddyDetailsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBuddyDetails = CType(Me.Table, BuddyDetailsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyID() As Integer
            Get
                Return CType(Me(Me.tableBuddyDetails.BuddyIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBuddyDetails.BuddyIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyFirstName() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyFirstNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyFirstName' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyFirstNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyLastName() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyLastNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyLastName' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyLastNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyHouseNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyHouseNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyHouseNumber' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyHouseNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyStreet() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyStreetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyStreet' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyStreetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyTown() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyTownColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyTown' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyTownColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyCounty() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyCountyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyCounty' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyCountyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyCountry() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyCountryColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyCountry' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyPostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyPostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyPostCode' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyPostCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyAddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyAddress' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyPhoneNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyPhoneNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyPhoneNumber' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyPhoneNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyMobileNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyMobileNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyMobileNumber' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyMobileNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyEmail' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyWebPage() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyWebPageColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyWebPage' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyWebPageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyInstructor() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyInstructorColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyInstructor' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableBuddyDetails.BuddyInstructorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyDiveMaster() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyDiveMasterColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyDiveMaster' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableBuddyDetails.BuddyDiveMasterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyRescue() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyRescueColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyRescue' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableBuddyDetails.BuddyRescueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyBuddy() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyBuddyColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyBuddy' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableBuddyDetails.BuddyBuddyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyClubName() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyClubNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyClubName' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyClubNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyClubAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyClubAddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyClubAddress' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyClubAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyClubPhoneNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyClubPhoneNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyClubPhoneNumber' in table 'BuddyDetails' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyClubPhoneNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyClubEMail() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyClubEMailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyClubEMail' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyClubEMailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyClubWebPage() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyClubWebPageColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyClubWebPage' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyClubWebPageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyNotes() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyNotesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyNotes' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyNotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyPhoto() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyPhotoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyPhoto' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyPhotoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyFirstAndLastName() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyFirstAndLastNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyFirstAndLastName' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyFirstAndLastNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyCertificateNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyCertificateNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyCertificateNumber' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBuddyDetails.BuddyCertificateNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BuddyFitPhoto() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableBuddyDetails.BuddyFitPhotoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuddyFitPhoto' in table 'BuddyDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableBuddyDetails.BuddyFitPhotoColumn) = value
            End Set
        End Property

    End Class

End Class
