Option Strict Off
Option Explicit On

Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShowDataStudentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ShowDataStudentRowDeleted(Me, New ShowDataStudentRowChangeEvent(CType(e.Row,ShowDataStudentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ShowDataStudentRowDeleting(Me, New ShowDataStudentRowChangeEvent(CType(e.Row,ShowDataStudentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShowDataStudentRow(ByVal row As ShowDataStudentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProjectLibraryDataSet = New ProjectLibraryDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "ShowDataStudentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BookRow
        Inherits Global.System.Data.DataRow
        
        Private tableBook As BookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBook = CType(Me.Table,BookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableBook.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableBook.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.BookDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookDescription' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.BookDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.BookTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookTitle' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.BookTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.BookISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookISBN' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.BookISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableBook.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableBook.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableBook.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableBook.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableBook.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableBook.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableBook.BookDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDescriptionNull()
            Me(Me.tableBook.BookDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookTitleNull() As Boolean
            Return Me.IsNull(Me.tableBook.BookTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookTitleNull()
            Me(Me.tableBook.BookTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookISBNNull() As Boolean
            Return Me.IsNull(Me.tableBook.BookISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookISBNNull()
            Me(Me.tableBook.BookISBNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GroupBookRow
        Inherits Global.System.Data.DataRow
        
        Private tableGroupBook As GroupBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGroupBook = CType(Me.Table,GroupBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookIDGroup() As String
            Get
                Return CType(Me(Me.tableGroupBook.BookIDGroupColumn),String)
            End Get
            Set
                Me(Me.tableGroupBook.BookIDGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGroupBook.BookGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookGroupName' in table 'GroupBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGroupBook.BookGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableGroupBook.BookGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookGroupNameNull()
            Me(Me.tableGroupBook.BookGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProfessorRow
        Inherits Global.System.Data.DataRow
        
        Private tableProfessor As ProfessorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProfessor = CType(Me.Table,ProfessorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProfessor() As String
            Get
                Return CType(Me(Me.tableProfessor.IDProfessorColumn),String)
            End Get
            Set
                Me(Me.tableProfessor.IDProfessorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfessor.ProfessorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorName' in table 'Professor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfessor.ProfessorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfessor.ProfessorFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorFamily' in table 'Professor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfessor.ProfessorFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfessor.ProfessorDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorDataBirth' in table 'Professor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfessor.ProfessorDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfessor.ProfessorGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorGender' in table 'Professor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfessor.ProfessorGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfessor.ProfessorIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorIDCard' in table 'Professor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfessor.ProfessorIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfessor.ProfessorPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorPhone' in table 'Professor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfessor.ProfessorPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfessor.ProfessorAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorAddress' in table 'Professor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfessor.ProfessorAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorTimeOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProfessor.ProfessorTimeOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorTimeOut' in table 'Professor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfessor.ProfessorTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorNameNull() As Boolean
            Return Me.IsNull(Me.tableProfessor.ProfessorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorNameNull()
            Me(Me.tableProfessor.ProfessorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorFamilyNull() As Boolean
            Return Me.IsNull(Me.tableProfessor.ProfessorFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorFamilyNull()
            Me(Me.tableProfessor.ProfessorFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableProfessor.ProfessorDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorDataBirthNull()
            Me(Me.tableProfessor.ProfessorDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorGenderNull() As Boolean
            Return Me.IsNull(Me.tableProfessor.ProfessorGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorGenderNull()
            Me(Me.tableProfessor.ProfessorGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorIDCardNull() As Boolean
            Return Me.IsNull(Me.tableProfessor.ProfessorIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorIDCardNull()
            Me(Me.tableProfessor.ProfessorIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorPhoneNull() As Boolean
            Return Me.IsNull(Me.tableProfessor.ProfessorPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorPhoneNull()
            Me(Me.tableProfessor.ProfessorPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorAddressNull() As Boolean
            Return Me.IsNull(Me.tableProfessor.ProfessorAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorAddressNull()
            Me(Me.tableProfessor.ProfessorAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorTimeOutNull() As Boolean
            Return Me.IsNull(Me.tableProfessor.ProfessorTimeOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorTimeOutNull()
            Me(Me.tableProfessor.ProfessorTimeOutColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReservationBookRow
        Inherits Global.System.Data.DataRow
        
        Private tableReservationBook As ReservationBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservationBook = CType(Me.Table,ReservationBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableReservationBook.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableReservationBook.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservationBook.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'ReservationBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservationBook.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservationBook.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'ReservationBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservationBook.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservationBook.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'ReservationBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservationBook.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Return CType(Me(Me.tableReservationBook.IDStudentColumn),String)
            End Get
            Set
                Me(Me.tableReservationBook.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservationBook.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'ReservationBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservationBook.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservationBook.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'ReservationBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservationBook.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableReservationBook.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableReservationBook.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableReservationBook.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableReservationBook.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableReservationBook.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableReservationBook.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableReservationBook.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableReservationBook.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableReservationBook.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableReservationBook.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SendBookProfessorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSendBookProfessor As SendBookProfessorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSendBookProfessor = CType(Me.Table,SendBookProfessorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProfessor() As Decimal
            Get
                Return CType(Me(Me.tableSendBookProfessor.IDProfessorColumn),Decimal)
            End Get
            Set
                Me(Me.tableSendBookProfessor.IDProfessorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.ProfessorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorName' in table 'SendBookProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.ProfessorNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
