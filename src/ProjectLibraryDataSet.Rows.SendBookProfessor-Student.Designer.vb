Option Strict Off
Option Explicit On

Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SendBookProfessorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.ProfessorFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorFamily' in table 'SendBookProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.ProfessorFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.ProfessorDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorDataBirth' in table 'SendBookProfessor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.ProfessorDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.ProfessorGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorGender' in table 'SendBookProfessor' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.ProfessorGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.ProfessorIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorIDCard' in table 'SendBookProfessor' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.ProfessorIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.ProfessorPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorPhone' in table 'SendBookProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.ProfessorPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.ProfessorAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorAddress' in table 'SendBookProfessor' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.ProfessorAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.BookIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookID' in table 'SendBookProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EbookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.EbookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EbookName' in table 'SendBookProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.EbookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'SendBookProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'SendBookProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.BookDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookDescription' in table 'SendBookProfessor' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.BookDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookProfessor.BookISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookISBN' in table 'SendBookProfessor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookProfessor.BookISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorNameNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.ProfessorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorNameNull()
            Me(Me.tableSendBookProfessor.ProfessorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.ProfessorFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorFamilyNull()
            Me(Me.tableSendBookProfessor.ProfessorFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.ProfessorDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorDataBirthNull()
            Me(Me.tableSendBookProfessor.ProfessorDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorGenderNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.ProfessorGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorGenderNull()
            Me(Me.tableSendBookProfessor.ProfessorGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorIDCardNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.ProfessorIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorIDCardNull()
            Me(Me.tableSendBookProfessor.ProfessorIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.ProfessorPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorPhoneNull()
            Me(Me.tableSendBookProfessor.ProfessorPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorAddressNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.ProfessorAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorAddressNull()
            Me(Me.tableSendBookProfessor.ProfessorAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookIDNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.BookIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookIDNull()
            Me(Me.tableSendBookProfessor.BookIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEbookNameNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.EbookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEbookNameNull()
            Me(Me.tableSendBookProfessor.EbookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableSendBookProfessor.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableSendBookProfessor.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.BookDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDescriptionNull()
            Me(Me.tableSendBookProfessor.BookDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookISBNNull() As Boolean
            Return Me.IsNull(Me.tableSendBookProfessor.BookISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookISBNNull()
            Me(Me.tableSendBookProfessor.BookISBNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SendBookStudentRow
        Inherits Global.System.Data.DataRow
        
        Private tableSendBookStudent As SendBookStudentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSendBookStudent = CType(Me.Table,SendBookStudentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookID() As String
            Get
                Return CType(Me(Me.tableSendBookStudent.BookIDColumn),String)
            End Get
            Set
                Me(Me.tableSendBookStudent.BookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.BookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookName' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.BookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookWritenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.BookWritenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookWritenBy' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.BookWritenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookData() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.BookDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookData' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.BookDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.BookDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookDescription' in table 'SendBookStudent' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.BookDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.BookISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookISBN' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.BookISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.IDStudentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDStudent' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.StudentDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentDataBirth' in table 'SendBookStudent' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.StudentDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.StudentGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentGender' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.StudentGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.StudentIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentIDCard' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.StudentIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.StudentPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentPhone' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.StudentPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSendBookStudent.StudentAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentAddress' in table 'SendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSendBookStudent.StudentAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableSendBookStudent.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableSendBookStudent.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableSendBookStudent.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.BookDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDescriptionNull()
            Me(Me.tableSendBookStudent.BookDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookISBNNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.BookISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookISBNNull()
            Me(Me.tableSendBookStudent.BookISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDStudentNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.IDStudentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDStudentNull()
            Me(Me.tableSendBookStudent.IDStudentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableSendBookStudent.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableSendBookStudent.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.StudentDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentDataBirthNull()
            Me(Me.tableSendBookStudent.StudentDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentGenderNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.StudentGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentGenderNull()
            Me(Me.tableSendBookStudent.StudentGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentIDCardNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.StudentIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentIDCardNull()
            Me(Me.tableSendBookStudent.StudentIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.StudentPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentPhoneNull()
            Me(Me.tableSendBookStudent.StudentPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentAddressNull() As Boolean
            Return Me.IsNull(Me.tableSendBookStudent.StudentAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentAddressNull()
            Me(Me.tableSendBookStudent.StudentAddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StudentRow
        Inherits Global.System.Data.DataRow
        
        Private tableStudent As StudentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStudent = CType(Me.Table,StudentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Return CType(Me(Me.tableStudent.IDStudentColumn),String)
            End Get
            Set
                Me(Me.tableStudent.IDStudentColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
