Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SelectProfessorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SelectProfessorDataTable = CType(MyBase.Clone, SelectProfessorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SelectProfessorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDProfessor = MyBase.Columns("IDProfessor")
            Me.columnProfessorName = MyBase.Columns("ProfessorName")
            Me.columnProfessorFamily = MyBase.Columns("ProfessorFamily")
            Me.columnProfessorDataBirth = MyBase.Columns("ProfessorDataBirth")
            Me.columnProfessorGender = MyBase.Columns("ProfessorGender")
            Me.columnProfessorIDCard = MyBase.Columns("ProfessorIDCard")
            Me.columnProfessorPhone = MyBase.Columns("ProfessorPhone")
            Me.columnProfessorAddress = MyBase.Columns("ProfessorAddress")
            Me.columnProfessorTimeOut = MyBase.Columns("ProfessorTimeOut")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDProfessor = New Global.System.Data.DataColumn("IDProfessor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProfessor)
            Me.columnProfessorName = New Global.System.Data.DataColumn("ProfessorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfessorName)
            Me.columnProfessorFamily = New Global.System.Data.DataColumn("ProfessorFamily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfessorFamily)
            Me.columnProfessorDataBirth = New Global.System.Data.DataColumn("ProfessorDataBirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfessorDataBirth)
            Me.columnProfessorGender = New Global.System.Data.DataColumn("ProfessorGender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfessorGender)
            Me.columnProfessorIDCard = New Global.System.Data.DataColumn("ProfessorIDCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfessorIDCard)
            Me.columnProfessorPhone = New Global.System.Data.DataColumn("ProfessorPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfessorPhone)
            Me.columnProfessorAddress = New Global.System.Data.DataColumn("ProfessorAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfessorAddress)
            Me.columnProfessorTimeOut = New Global.System.Data.DataColumn("ProfessorTimeOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfessorTimeOut)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDProfessor}, true))
            Me.columnIDProfessor.AllowDBNull = false
            Me.columnIDProfessor.Unique = true
            Me.columnIDProfessor.MaxLength = 20
            Me.columnProfessorName.MaxLength = 20
            Me.columnProfessorFamily.MaxLength = 20
            Me.columnProfessorDataBirth.MaxLength = 10
            Me.columnProfessorGender.MaxLength = 3
            Me.columnProfessorIDCard.MaxLength = 10
            Me.columnProfessorPhone.MaxLength = 20
            Me.columnProfessorAddress.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSelectProfessorRow() As SelectProfessorRow
            Return CType(Me.NewRow,SelectProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SelectProfessorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SelectProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SelectProfessorRowChangedEvent) Is Nothing) Then
                RaiseEvent SelectProfessorRowChanged(Me, New SelectProfessorRowChangeEvent(CType(e.Row,SelectProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SelectProfessorRowChangingEvent) Is Nothing) Then
                RaiseEvent SelectProfessorRowChanging(Me, New SelectProfessorRowChangeEvent(CType(e.Row,SelectProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SelectProfessorRowDeletedEvent) Is Nothing) Then
                RaiseEvent SelectProfessorRowDeleted(Me, New SelectProfessorRowChangeEvent(CType(e.Row,SelectProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SelectProfessorRowDeletingEvent) Is Nothing) Then
                RaiseEvent SelectProfessorRowDeleting(Me, New SelectProfessorRowChangeEvent(CType(e.Row,SelectProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSelectProfessorRow(ByVal row As SelectProfessorRow)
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
            attribute2.FixedValue = "SelectProfessorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SelectSendBookStudentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBookID As Global.System.Data.DataColumn
        
        Private columnBookName As Global.System.Data.DataColumn
        
        Private columnBookWritenBy As Global.System.Data.DataColumn
        
        Private columnBookData As Global.System.Data.DataColumn
        
        Private columnBookDescription As Global.System.Data.DataColumn
        
        Private columnBookISBN As Global.System.Data.DataColumn
        
        Private columnIDStudent As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnStudentFamily As Global.System.Data.DataColumn
        
        Private columnStudentDataBirth As Global.System.Data.DataColumn
        
        Private columnStudentGender As Global.System.Data.DataColumn
        
        Private columnStudentIDCard As Global.System.Data.DataColumn
        
        Private columnStudentPhone As Global.System.Data.DataColumn
        
        Private columnStudentAddress As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SelectSendBookStudent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookWritenByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookWritenBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookISBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDStudentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDStudent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudentFamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudentFamily
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudentDataBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudentDataBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudentGenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudentGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudentIDCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudentIDCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudentPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudentPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudentAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudentAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SelectSendBookStudentRow
            Get
                Return CType(Me.Rows(index),SelectSendBookStudentRow)
            End Get
        End Property
        
        Public Event SelectSendBookStudentRowChanging As SelectSendBookStudentRowChangeEventHandler
        
        Public Event SelectSendBookStudentRowChanged As SelectSendBookStudentRowChangeEventHandler
        
        Public Event SelectSendBookStudentRowDeleting As SelectSendBookStudentRowChangeEventHandler
        
        Public Event SelectSendBookStudentRowDeleted As SelectSendBookStudentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSelectSendBookStudentRow(ByVal row As SelectSendBookStudentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSelectSendBookStudentRow(ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, ByVal BookDescription As String, ByVal BookISBN As String, ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String) As SelectSendBookStudentRow
            Dim rowSelectSendBookStudentRow As SelectSendBookStudentRow = CType(Me.NewRow,SelectSendBookStudentRow)
            Dim columnValuesArray() As Object = New Object() {BookID, BookName, BookWritenBy, BookData, BookDescription, BookISBN, IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress}
            rowSelectSendBookStudentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSelectSendBookStudentRow)
            Return rowSelectSendBookStudentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBookID(ByVal BookID As String) As SelectSendBookStudentRow
            Return CType(Me.Rows.Find(New Object() {BookID}),SelectSendBookStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SelectSendBookStudentDataTable = CType(MyBase.Clone, SelectSendBookStudentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SelectSendBookStudentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBookID = MyBase.Columns("BookID")
            Me.columnBookName = MyBase.Columns("BookName")
            Me.columnBookWritenBy = MyBase.Columns("BookWritenBy")
            Me.columnBookData = MyBase.Columns("BookData")
            Me.columnBookDescription = MyBase.Columns("BookDescription")
            Me.columnBookISBN = MyBase.Columns("BookISBN")
            Me.columnIDStudent = MyBase.Columns("IDStudent")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnStudentFamily = MyBase.Columns("StudentFamily")
            Me.columnStudentDataBirth = MyBase.Columns("StudentDataBirth")
            Me.columnStudentGender = MyBase.Columns("StudentGender")
            Me.columnStudentIDCard = MyBase.Columns("StudentIDCard")
            Me.columnStudentPhone = MyBase.Columns("StudentPhone")
            Me.columnStudentAddress = MyBase.Columns("StudentAddress")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBookID = New Global.System.Data.DataColumn("BookID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookID)
            Me.columnBookName = New Global.System.Data.DataColumn("BookName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookName)
            Me.columnBookWritenBy = New Global.System.Data.DataColumn("BookWritenBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookWritenBy)
            Me.columnBookData = New Global.System.Data.DataColumn("BookData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookData)
            Me.columnBookDescription = New Global.System.Data.DataColumn("BookDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookDescription)
            Me.columnBookISBN = New Global.System.Data.DataColumn("BookISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookISBN)
            Me.columnIDStudent = New Global.System.Data.DataColumn("IDStudent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDStudent)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnStudentFamily = New Global.System.Data.DataColumn("StudentFamily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentFamily)
            Me.columnStudentDataBirth = New Global.System.Data.DataColumn("StudentDataBirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentDataBirth)
            Me.columnStudentGender = New Global.System.Data.DataColumn("StudentGender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentGender)
            Me.columnStudentIDCard = New Global.System.Data.DataColumn("StudentIDCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentIDCard)
            Me.columnStudentPhone = New Global.System.Data.DataColumn("StudentPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentPhone)
            Me.columnStudentAddress = New Global.System.Data.DataColumn("StudentAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentAddress)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBookID}, true))
            Me.columnBookID.AllowDBNull = false
            Me.columnBookID.Unique = true
            Me.columnBookID.MaxLength = 20
            Me.columnBookName.MaxLength = 20
            Me.columnBookWritenBy.MaxLength = 20
            Me.columnBookData.MaxLength = 10
            Me.columnBookDescription.MaxLength = 500
            Me.columnBookISBN.MaxLength = 20
            Me.columnIDStudent.MaxLength = 20
            Me.columnStudentName.MaxLength = 20
            Me.columnStudentFamily.MaxLength = 20
            Me.columnStudentDataBirth.MaxLength = 10
            Me.columnStudentGender.MaxLength = 3
            Me.columnStudentIDCard.MaxLength = 10
            Me.columnStudentPhone.MaxLength = 20
            Me.columnStudentAddress.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSelectSendBookStudentRow() As SelectSendBookStudentRow
            Return CType(Me.NewRow,SelectSendBookStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SelectSendBookStudentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SelectSendBookStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SelectSendBookStudentRowChangedEvent) Is Nothing) Then
                RaiseEvent SelectSendBookStudentRowChanged(Me, New SelectSendBookStudentRowChangeEvent(CType(e.Row,SelectSendBookStudentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SelectSendBookStudentRowChangingEvent) Is Nothing) Then
                RaiseEvent SelectSendBookStudentRowChanging(Me, New SelectSendBookStudentRowChangeEvent(CType(e.Row,SelectSendBookStudentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SelectSendBookStudentRowDeletedEvent) Is Nothing) Then
                RaiseEvent SelectSendBookStudentRowDeleted(Me, New SelectSendBookStudentRowChangeEvent(CType(e.Row,SelectSendBookStudentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SelectSendBookStudentRowDeletingEvent) Is Nothing) Then
                RaiseEvent SelectSendBookStudentRowDeleting(Me, New SelectSendBookStudentRowChangeEvent(CType(e.Row,SelectSendBookStudentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSelectSendBookStudentRow(ByVal row As SelectSendBookStudentRow)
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
            attribute2.FixedValue = "SelectSendBookStudentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
