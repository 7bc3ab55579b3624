Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SearchStudenetReservationRow
        Inherits Global.System.Data.DataRow
        
        Private tableSearchStudenetReservation As SearchStudenetReservationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSearchStudenetReservation = CType(Me.Table,SearchStudenetReservationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Return CType(Me(Me.tableSearchStudenetReservation.IDStudentColumn),String)
            End Get
            Set
                Me(Me.tableSearchStudenetReservation.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchStudenetReservation.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'SearchStudenetReservation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchStudenetReservation.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchStudenetReservation.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'SearchStudenetReservation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchStudenetReservation.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableSearchStudenetReservation.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableSearchStudenetReservation.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSearchStudenetReservation.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableSearchStudenetReservation.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SelectBookRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectBook As SelectBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectBook = CType(Me.Table,SelectBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableSelectBook.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableSelectBook.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBook.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'SelectBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBook.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBook.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'SelectBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBook.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBook.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'SelectBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBook.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBook.BookDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookDescription' in table 'SelectBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBook.BookDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBook.BookTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookTitle' in table 'SelectBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBook.BookTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBook.BookISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookISBN' in table 'SelectBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBook.BookISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableSelectBook.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableSelectBook.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableSelectBook.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableSelectBook.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableSelectBook.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableSelectBook.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSelectBook.BookDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDescriptionNull()
            Me(Me.tableSelectBook.BookDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookTitleNull() As Boolean
            Return Me.IsNull(Me.tableSelectBook.BookTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookTitleNull()
            Me(Me.tableSelectBook.BookTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookISBNNull() As Boolean
            Return Me.IsNull(Me.tableSelectBook.BookISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookISBNNull()
            Me(Me.tableSelectBook.BookISBNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SelectBookReservationRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectBookReservation As SelectBookReservationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectBookReservation = CType(Me.Table,SelectBookReservationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableSelectBookReservation.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableSelectBookReservation.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBookReservation.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'SelectBookReservation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBookReservation.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBookReservation.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'SelectBookReservation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBookReservation.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBookReservation.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'SelectBookReservation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBookReservation.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Return CType(Me(Me.tableSelectBookReservation.IDStudentColumn),String)
            End Get
            Set
                Me(Me.tableSelectBookReservation.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBookReservation.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'SelectBookReservation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBookReservation.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectBookReservation.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'SelectBookReservation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectBookReservation.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableSelectBookReservation.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableSelectBookReservation.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableSelectBookReservation.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableSelectBookReservation.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableSelectBookReservation.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableSelectBookReservation.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableSelectBookReservation.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableSelectBookReservation.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSelectBookReservation.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableSelectBookReservation.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SelectGroupBookRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectGroupBook As SelectGroupBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectGroupBook = CType(Me.Table,SelectGroupBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookIDGroup() As String
            Get
                Return CType(Me(Me.tableSelectGroupBook.BookIDGroupColumn),String)
            End Get
            Set
                Me(Me.tableSelectGroupBook.BookIDGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectGroupBook.BookGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookGroupName' in table 'SelectGroupBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectGroupBook.BookGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableSelectGroupBook.BookGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookGroupNameNull()
            Me(Me.tableSelectGroupBook.BookGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SelectLoginRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectLogin As SelectLoginDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectLogin = CType(Me.Table,SelectLoginDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoginID() As String
            Get
                Return CType(Me(Me.tableSelectLogin.LoginIDColumn),String)
            End Get
            Set
                Me(Me.tableSelectLogin.LoginIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoginPass() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectLogin.LoginPassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginPass' in table 'SelectLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectLogin.LoginPassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoginPassNull() As Boolean
            Return Me.IsNull(Me.tableSelectLogin.LoginPassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoginPassNull()
            Me(Me.tableSelectLogin.LoginPassColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SelectProfessorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectProfessor As SelectProfessorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectProfessor = CType(Me.Table,SelectProfessorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProfessor() As String
            Get
                Return CType(Me(Me.tableSelectProfessor.IDProfessorColumn),String)
            End Get
            Set
                Me(Me.tableSelectProfessor.IDProfessorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectProfessor.ProfessorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorName' in table 'SelectProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectProfessor.ProfessorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectProfessor.ProfessorFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorFamily' in table 'SelectProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectProfessor.ProfessorFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectProfessor.ProfessorDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorDataBirth' in table 'SelectProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectProfessor.ProfessorDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectProfessor.ProfessorGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorGender' in table 'SelectProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectProfessor.ProfessorGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectProfessor.ProfessorIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorIDCard' in table 'SelectProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectProfessor.ProfessorIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectProfessor.ProfessorPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorPhone' in table 'SelectProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectProfessor.ProfessorPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectProfessor.ProfessorAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorAddress' in table 'SelectProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectProfessor.ProfessorAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorTimeOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSelectProfessor.ProfessorTimeOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorTimeOut' in table 'SelectProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectProfessor.ProfessorTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorNameNull() As Boolean
            Return Me.IsNull(Me.tableSelectProfessor.ProfessorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorNameNull()
            Me(Me.tableSelectProfessor.ProfessorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSelectProfessor.ProfessorFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorFamilyNull()
            Me(Me.tableSelectProfessor.ProfessorFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableSelectProfessor.ProfessorDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorDataBirthNull()
            Me(Me.tableSelectProfessor.ProfessorDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorGenderNull() As Boolean
            Return Me.IsNull(Me.tableSelectProfessor.ProfessorGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorGenderNull()
            Me(Me.tableSelectProfessor.ProfessorGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorIDCardNull() As Boolean
            Return Me.IsNull(Me.tableSelectProfessor.ProfessorIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorIDCardNull()
            Me(Me.tableSelectProfessor.ProfessorIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSelectProfessor.ProfessorPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorPhoneNull()
            Me(Me.tableSelectProfessor.ProfessorPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorAddressNull() As Boolean
            Return Me.IsNull(Me.tableSelectProfessor.ProfessorAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorAddressNull()
            Me(Me.tableSelectProfessor.ProfessorAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
