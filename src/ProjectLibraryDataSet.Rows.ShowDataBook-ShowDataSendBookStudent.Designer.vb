Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShowDataBookRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataBook.BookISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookISBN' in table 'ShowDataBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataBook.BookISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableShowDataBook.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableShowDataBook.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableShowDataBook.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableShowDataBook.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableShowDataBook.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableShowDataBook.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableShowDataBook.BookDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDescriptionNull()
            Me(Me.tableShowDataBook.BookDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookTitleNull() As Boolean
            Return Me.IsNull(Me.tableShowDataBook.BookTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookTitleNull()
            Me(Me.tableShowDataBook.BookTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookISBNNull() As Boolean
            Return Me.IsNull(Me.tableShowDataBook.BookISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookISBNNull()
            Me(Me.tableShowDataBook.BookISBNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShowDataGroupBookRow
        Inherits Global.System.Data.DataRow
        
        Private tableShowDataGroupBook As ShowDataGroupBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShowDataGroupBook = CType(Me.Table,ShowDataGroupBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookIDGroup() As String
            Get
                Return CType(Me(Me.tableShowDataGroupBook.BookIDGroupColumn),String)
            End Get
            Set
                Me(Me.tableShowDataGroupBook.BookIDGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataGroupBook.BookGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookGroupName' in table 'ShowDataGroupBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataGroupBook.BookGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableShowDataGroupBook.BookGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookGroupNameNull()
            Me(Me.tableShowDataGroupBook.BookGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShowDataProfessorRow
        Inherits Global.System.Data.DataRow
        
        Private tableShowDataProfessor As ShowDataProfessorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShowDataProfessor = CType(Me.Table,ShowDataProfessorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProfessor() As String
            Get
                Return CType(Me(Me.tableShowDataProfessor.IDProfessorColumn),String)
            End Get
            Set
                Me(Me.tableShowDataProfessor.IDProfessorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataProfessor.ProfessorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorName' in table 'ShowDataProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataProfessor.ProfessorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataProfessor.ProfessorFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorFamily' in table 'ShowDataProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataProfessor.ProfessorFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataProfessor.ProfessorDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorDataBirth' in table 'ShowDataProfessor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataProfessor.ProfessorDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataProfessor.ProfessorGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorGender' in table 'ShowDataProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataProfessor.ProfessorGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataProfessor.ProfessorIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorIDCard' in table 'ShowDataProfessor' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataProfessor.ProfessorIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataProfessor.ProfessorPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorPhone' in table 'ShowDataProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataProfessor.ProfessorPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataProfessor.ProfessorAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorAddress' in table 'ShowDataProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataProfessor.ProfessorAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorTimeOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableShowDataProfessor.ProfessorTimeOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorTimeOut' in table 'ShowDataProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataProfessor.ProfessorTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorNameNull() As Boolean
            Return Me.IsNull(Me.tableShowDataProfessor.ProfessorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorNameNull()
            Me(Me.tableShowDataProfessor.ProfessorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorFamilyNull() As Boolean
            Return Me.IsNull(Me.tableShowDataProfessor.ProfessorFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorFamilyNull()
            Me(Me.tableShowDataProfessor.ProfessorFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableShowDataProfessor.ProfessorDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorDataBirthNull()
            Me(Me.tableShowDataProfessor.ProfessorDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorGenderNull() As Boolean
            Return Me.IsNull(Me.tableShowDataProfessor.ProfessorGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorGenderNull()
            Me(Me.tableShowDataProfessor.ProfessorGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorIDCardNull() As Boolean
            Return Me.IsNull(Me.tableShowDataProfessor.ProfessorIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorIDCardNull()
            Me(Me.tableShowDataProfessor.ProfessorIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorPhoneNull() As Boolean
            Return Me.IsNull(Me.tableShowDataProfessor.ProfessorPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorPhoneNull()
            Me(Me.tableShowDataProfessor.ProfessorPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorAddressNull() As Boolean
            Return Me.IsNull(Me.tableShowDataProfessor.ProfessorAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorAddressNull()
            Me(Me.tableShowDataProfessor.ProfessorAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorTimeOutNull() As Boolean
            Return Me.IsNull(Me.tableShowDataProfessor.ProfessorTimeOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorTimeOutNull()
            Me(Me.tableShowDataProfessor.ProfessorTimeOutColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShowDataReservationBookRow
        Inherits Global.System.Data.DataRow
        
        Private tableShowDataReservationBook As ShowDataReservationBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShowDataReservationBook = CType(Me.Table,ShowDataReservationBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableShowDataReservationBook.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableShowDataReservationBook.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataReservationBook.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'ShowDataReservationBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataReservationBook.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataReservationBook.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'ShowDataReservationBook' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataReservationBook.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataReservationBook.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'ShowDataReservationBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataReservationBook.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Return CType(Me(Me.tableShowDataReservationBook.IDStudentColumn),String)
            End Get
            Set
                Me(Me.tableShowDataReservationBook.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataReservationBook.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'ShowDataReservationBook' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataReservationBook.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataReservationBook.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'ShowDataReservationBook' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataReservationBook.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableShowDataReservationBook.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableShowDataReservationBook.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableShowDataReservationBook.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableShowDataReservationBook.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableShowDataReservationBook.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableShowDataReservationBook.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableShowDataReservationBook.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableShowDataReservationBook.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableShowDataReservationBook.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableShowDataReservationBook.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShowDataSendBookStudentRow
        Inherits Global.System.Data.DataRow
        
        Private tableShowDataSendBookStudent As ShowDataSendBookStudentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShowDataSendBookStudent = CType(Me.Table,ShowDataSendBookStudentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableShowDataSendBookStudent.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'ShowDataSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'ShowDataSendBookStudent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'ShowDataSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.BookDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookDescription' in table 'ShowDataSendBookStudent' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.BookDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.BookISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookISBN' in table 'ShowDataSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.BookISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.IDStudentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDStudent' in table 'ShowDataSendBookStudent' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'ShowDataSendBookStudent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'ShowDataSendBookStudent' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.StudentDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentDataBirth' in table 'ShowDataSendBookStudent' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.StudentDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataSendBookStudent.StudentGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentGender' in table 'ShowDataSendBookStudent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataSendBookStudent.StudentGenderColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
