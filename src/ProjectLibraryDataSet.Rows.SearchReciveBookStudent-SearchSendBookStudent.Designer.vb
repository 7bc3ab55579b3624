Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SearchReciveBookStudentRow
        Inherits Global.System.Data.DataRow
        
        Private tableSearchReciveBookStudent As SearchReciveBookStudentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.BookISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookISBN' in table 'SearchReciveBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.BookISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.IDStudentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDStudent' in table 'SearchReciveBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'SearchReciveBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'SearchReciveBookStudent' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.StudentDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentDataBirth' in table 'SearchReciveBookStudent' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.StudentDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.StudentGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentGender' in table 'SearchReciveBookStudent' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.StudentGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.StudentIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentIDCard' in table 'SearchReciveBookStudent' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.StudentIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.StudentPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentPhone' in table 'SearchReciveBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.StudentPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchReciveBookStudent.StudentAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentAddress' in table 'SearchReciveBookStudent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchReciveBookStudent.StudentAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookNameNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.BookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookNameNull()
            Me(Me.tableSearchReciveBookStudent.BookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookWritenByNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.BookWritenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookWritenByNull()
            Me(Me.tableSearchReciveBookStudent.BookWritenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDataNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.BookDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDataNull()
            Me(Me.tableSearchReciveBookStudent.BookDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.BookDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookDescriptionNull()
            Me(Me.tableSearchReciveBookStudent.BookDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookISBNNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.BookISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookISBNNull()
            Me(Me.tableSearchReciveBookStudent.BookISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDStudentNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.IDStudentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDStudentNull()
            Me(Me.tableSearchReciveBookStudent.IDStudentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableSearchReciveBookStudent.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableSearchReciveBookStudent.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.StudentDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentDataBirthNull()
            Me(Me.tableSearchReciveBookStudent.StudentDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentGenderNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.StudentGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentGenderNull()
            Me(Me.tableSearchReciveBookStudent.StudentGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentIDCardNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.StudentIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentIDCardNull()
            Me(Me.tableSearchReciveBookStudent.StudentIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.StudentPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentPhoneNull()
            Me(Me.tableSearchReciveBookStudent.StudentPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentAddressNull() As Boolean
            Return Me.IsNull(Me.tableSearchReciveBookStudent.StudentAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentAddressNull()
            Me(Me.tableSearchReciveBookStudent.StudentAddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SearchSendBookProfessorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSearchSendBookProfessor As SearchSendBookProfessorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSearchSendBookProfessor = CType(Me.Table,SearchSendBookProfessorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProfessor() As String
            Get
                Return CType(Me(Me.tableSearchSendBookProfessor.IDProfessorColumn),String)
            End Get
            Set
                Me(Me.tableSearchSendBookProfessor.IDProfessorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookProfessor.ProfessorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorName' in table 'SearchSendBookProfessor' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookProfessor.ProfessorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookProfessor.ProfessorFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorFamily' in table 'SearchSendBookProfessor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookProfessor.ProfessorFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookProfessor.ProfessorDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorDataBirth' in table 'SearchSendBookProfessor' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookProfessor.ProfessorDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookProfessor.ProfessorGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorGender' in table 'SearchSendBookProfessor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookProfessor.ProfessorGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookProfessor.ProfessorIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorIDCard' in table 'SearchSendBookProfessor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookProfessor.ProfessorIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookProfessor.ProfessorPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorPhone' in table 'SearchSendBookProfessor' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookProfessor.ProfessorPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfessorAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookProfessor.ProfessorAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfessorAddress' in table 'SearchSendBookProfessor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookProfessor.ProfessorAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorNameNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookProfessor.ProfessorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorNameNull()
            Me(Me.tableSearchSendBookProfessor.ProfessorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookProfessor.ProfessorFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorFamilyNull()
            Me(Me.tableSearchSendBookProfessor.ProfessorFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookProfessor.ProfessorDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorDataBirthNull()
            Me(Me.tableSearchSendBookProfessor.ProfessorDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorGenderNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookProfessor.ProfessorGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorGenderNull()
            Me(Me.tableSearchSendBookProfessor.ProfessorGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorIDCardNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookProfessor.ProfessorIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorIDCardNull()
            Me(Me.tableSearchSendBookProfessor.ProfessorIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookProfessor.ProfessorPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorPhoneNull()
            Me(Me.tableSearchSendBookProfessor.ProfessorPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessorAddressNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookProfessor.ProfessorAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessorAddressNull()
            Me(Me.tableSearchSendBookProfessor.ProfessorAddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SearchSendBookStudentRow
        Inherits Global.System.Data.DataRow
        
        Private tableSearchSendBookStudent As SearchSendBookStudentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSearchSendBookStudent = CType(Me.Table,SearchSendBookStudentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDStudent() As String
            Get
                Return CType(Me(Me.tableSearchSendBookStudent.IDStudentColumn),String)
            End Get
            Set
                Me(Me.tableSearchSendBookStudent.IDStudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookStudent.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'SearchSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookStudent.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookStudent.StudentFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentFamily' in table 'SearchSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookStudent.StudentFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentDataBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookStudent.StudentDataBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentDataBirth' in table 'SearchSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookStudent.StudentDataBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookStudent.StudentGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentGender' in table 'SearchSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookStudent.StudentGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentIDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookStudent.StudentIDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentIDCard' in table 'SearchSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookStudent.StudentIDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookStudent.StudentPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentPhone' in table 'SearchSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookStudent.StudentPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSearchSendBookStudent.StudentAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentAddress' in table 'SearchSendBookStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchSendBookStudent.StudentAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookStudent.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tableSearchSendBookStudent.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentFamilyNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookStudent.StudentFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentFamilyNull()
            Me(Me.tableSearchSendBookStudent.StudentFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentDataBirthNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookStudent.StudentDataBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentDataBirthNull()
            Me(Me.tableSearchSendBookStudent.StudentDataBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentGenderNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookStudent.StudentGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentGenderNull()
            Me(Me.tableSearchSendBookStudent.StudentGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentIDCardNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookStudent.StudentIDCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentIDCardNull()
            Me(Me.tableSearchSendBookStudent.StudentIDCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentPhoneNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookStudent.StudentPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentPhoneNull()
            Me(Me.tableSearchSendBookStudent.StudentPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentAddressNull() As Boolean
            Return Me.IsNull(Me.tableSearchSendBookStudent.StudentAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentAddressNull()
            Me(Me.tableSearchSendBookStudent.StudentAddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
