Option Strict Off
Option Explicit On

Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SelectProfessorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorTimeOutNull() As Boolean
            Return Me.IsNull(Me.tableSelectProfessor.ProfessorTimeOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorTimeOutNull()
            Me(Me.tableSelectProfessor.ProfessorTimeOutColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SelectSendBookStudentRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectSendBookStudent As SelectSendBookStudentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectSendBookStudent = CType(Me.Table,SelectSendBookStudentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableSelectSendBookStudent.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'SelectSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'SelectSendBookStudent' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'SelectSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.BookDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookDescription' in table 'SelectSendBookStudent' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.BookDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.BookISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookISBN' in table 'SelectSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.BookISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.IDStudentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDStudent' in table 'SelectSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'SelectSendBookStudent' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'SelectSendBookStudent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.StudentDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentDataBirth' in table 'SelectSendBookStudent' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.StudentDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.StudentGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentGender' in table 'SelectSendBookStudent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.StudentGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.StudentIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentIDCard' in table 'SelectSendBookStudent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.StudentIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.StudentPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentPhone' in table 'SelectSendBookStudent' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.StudentPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectSendBookStudent.StudentAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentAddress' in table 'SelectSendBookStudent' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectSendBookStudent.StudentAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableSelectSendBookStudent.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableSelectSendBookStudent.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableSelectSendBookStudent.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.BookDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDescriptionNull()
            Me(Me.tableSelectSendBookStudent.BookDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookISBNNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.BookISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookISBNNull()
            Me(Me.tableSelectSendBookStudent.BookISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDStudentNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.IDStudentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDStudentNull()
            Me(Me.tableSelectSendBookStudent.IDStudentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableSelectSendBookStudent.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableSelectSendBookStudent.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.StudentDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentDataBirthNull()
            Me(Me.tableSelectSendBookStudent.StudentDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentGenderNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.StudentGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentGenderNull()
            Me(Me.tableSelectSendBookStudent.StudentGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentIDCardNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.StudentIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentIDCardNull()
            Me(Me.tableSelectSendBookStudent.StudentIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.StudentPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentPhoneNull()
            Me(Me.tableSelectSendBookStudent.StudentPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentAddressNull() As Boolean
            Return Me.IsNull(Me.tableSelectSendBookStudent.StudentAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentAddressNull()
            Me(Me.tableSelectSendBookStudent.StudentAddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SelectStudentRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectStudent As SelectStudentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectStudent = CType(Me.Table,SelectStudentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Return CType(Me(Me.tableSelectStudent.IDStudentColumn),String)
            End Get
            Set
                Me(Me.tableSelectStudent.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectStudent.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'SelectStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectStudent.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectStudent.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'SelectStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectStudent.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectStudent.StudentDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentDataBirth' in table 'SelectStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectStudent.StudentDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectStudent.StudentGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentGender' in table 'SelectStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectStudent.StudentGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectStudent.StudentIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentIDCard' in table 'SelectStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectStudent.StudentIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectStudent.StudentPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentPhone' in table 'SelectStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectStudent.StudentPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectStudent.StudentAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentAddress' in table 'SelectStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectStudent.StudentAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentTimeOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSelectStudent.StudentTimeOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentTimeOut' in table 'SelectStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectStudent.StudentTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableSelectStudent.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableSelectStudent.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSelectStudent.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableSelectStudent.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableSelectStudent.StudentDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentDataBirthNull()
            Me(Me.tableSelectStudent.StudentDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentGenderNull() As Boolean
            Return Me.IsNull(Me.tableSelectStudent.StudentGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentGenderNull()
            Me(Me.tableSelectStudent.StudentGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentIDCardNull() As Boolean
            Return Me.IsNull(Me.tableSelectStudent.StudentIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentIDCardNull()
            Me(Me.tableSelectStudent.StudentIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSelectStudent.StudentPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentPhoneNull()
            Me(Me.tableSelectStudent.StudentPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentAddressNull() As Boolean
            Return Me.IsNull(Me.tableSelectStudent.StudentAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentAddressNull()
            Me(Me.tableSelectStudent.StudentAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentTimeOutNull() As Boolean
            Return Me.IsNull(Me.tableSelectStudent.StudentTimeOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentTimeOutNull()
            Me(Me.tableSelectStudent.StudentTimeOutColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShowDataBookRow
        Inherits Global.System.Data.DataRow
        
        Private tableShowDataBook As ShowDataBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShowDataBook = CType(Me.Table,ShowDataBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableShowDataBook.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableShowDataBook.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataBook.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'ShowDataBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataBook.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataBook.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'ShowDataBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataBook.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataBook.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'ShowDataBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataBook.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataBook.BookDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookDescription' in table 'ShowDataBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataBook.BookDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowDataBook.BookTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookTitle' in table 'ShowDataBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowDataBook.BookTitleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
