Option Strict Off
Option Explicit On

Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SendBookProfessorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SendBookProfessor"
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
        Public ReadOnly Property IDProfessorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProfessor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfessorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfessorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfessorFamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfessorFamily
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfessorDataBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfessorDataBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfessorGenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfessorGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfessorIDCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfessorIDCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfessorPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfessorPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfessorAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfessorAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EbookNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEbookName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SendBookProfessorRow
            Get
                Return CType(Me.Rows(index),SendBookProfessorRow)
            End Get
        End Property
        
        Public Event SendBookProfessorRowChanging As SendBookProfessorRowChangeEventHandler
        
        Public Event SendBookProfessorRowChanged As SendBookProfessorRowChangeEventHandler
        
        Public Event SendBookProfessorRowDeleting As SendBookProfessorRowChangeEventHandler
        
        Public Event SendBookProfessorRowDeleted As SendBookProfessorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSendBookProfessorRow(ByVal row As SendBookProfessorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSendBookProfessorRow( _
                    ByVal IDProfessor As Decimal,  _
                    ByVal ProfessorName As String,  _
                    ByVal ProfessorFamily As String,  _
                    ByVal ProfessorDataBirth As String,  _
                    ByVal ProfessorGender As String,  _
                    ByVal ProfessorIDCard As String,  _
                    ByVal ProfessorPhone As String,  _
                    ByVal ProfessorAddress As String,  _
                    ByVal BookID As String,  _
                    ByVal EbookName As String,  _
                    ByVal BookWritenBy As String,  _
                    ByVal BookData As String,  _
                    ByVal BookDescription As String,  _
                    ByVal BookISBN As String) As SendBookProfessorRow
            Dim rowSendBookProfessorRow As SendBookProfessorRow = CType(Me.NewRow,SendBookProfessorRow)
            Dim columnValuesArray() As Object = New Object() {IDProfessor, ProfessorName, ProfessorFamily, ProfessorDataBirth, ProfessorGender, ProfessorIDCard, ProfessorPhone, ProfessorAddress, BookID, EbookName, BookWritenBy, BookData, BookDescription, BookISBN}
            rowSendBookProfessorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSendBookProfessorRow)
            Return rowSendBookProfessorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDProfessor(ByVal IDProfessor As Decimal) As SendBookProfessorRow
            Return CType(Me.Rows.Find(New Object() {IDProfessor}),SendBookProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SendBookProfessorDataTable = CType(MyBase.Clone,SendBookProfessorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SendBookProfessorDataTable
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
            Me.columnBookID = MyBase.Columns("BookID")
            Me.columnEbookName = MyBase.Columns("EbookName")
            Me.columnBookWritenBy = MyBase.Columns("BookWritenBy")
            Me.columnBookData = MyBase.Columns("BookData")
            Me.columnBookDescription = MyBase.Columns("BookDescription")
            Me.columnBookISBN = MyBase.Columns("BookISBN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDProfessor = New Global.System.Data.DataColumn("IDProfessor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnBookID = New Global.System.Data.DataColumn("BookID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookID)
            Me.columnEbookName = New Global.System.Data.DataColumn("EbookName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEbookName)
            Me.columnBookWritenBy = New Global.System.Data.DataColumn("BookWritenBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookWritenBy)
            Me.columnBookData = New Global.System.Data.DataColumn("BookData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookData)
            Me.columnBookDescription = New Global.System.Data.DataColumn("BookDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookDescription)
            Me.columnBookISBN = New Global.System.Data.DataColumn("BookISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookISBN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDProfessor}, true))
            Me.columnIDProfessor.AllowDBNull = false
            Me.columnIDProfessor.Unique = true
            Me.columnProfessorName.MaxLength = 20
            Me.columnProfessorFamily.MaxLength = 50
            Me.columnProfessorDataBirth.MaxLength = 50
            Me.columnProfessorGender.MaxLength = 3
            Me.columnProfessorIDCard.MaxLength = 50
            Me.columnProfessorPhone.MaxLength = 20
            Me.columnProfessorAddress.MaxLength = 200
            Me.columnBookID.MaxLength = 20
            Me.columnEbookName.MaxLength = 50
            Me.columnBookWritenBy.MaxLength = 50
            Me.columnBookData.MaxLength = 50
            Me.columnBookDescription.MaxLength = 500
            Me.columnBookISBN.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSendBookProfessorRow() As SendBookProfessorRow
            Return CType(Me.NewRow,SendBookProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SendBookProfessorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SendBookProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SendBookProfessorRowChangedEvent) Is Nothing) Then
                RaiseEvent SendBookProfessorRowChanged(Me, New SendBookProfessorRowChangeEvent(CType(e.Row,SendBookProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SendBookProfessorRowChangingEvent) Is Nothing) Then
                RaiseEvent SendBookProfessorRowChanging(Me, New SendBookProfessorRowChangeEvent(CType(e.Row,SendBookProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SendBookProfessorRowDeletedEvent) Is Nothing) Then
                RaiseEvent SendBookProfessorRowDeleted(Me, New SendBookProfessorRowChangeEvent(CType(e.Row,SendBookProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SendBookProfessorRowDeletingEvent) Is Nothing) Then
                RaiseEvent SendBookProfessorRowDeleting(Me, New SendBookProfessorRowChangeEvent(CType(e.Row,SendBookProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSendBookProfessorRow(ByVal row As SendBookProfessorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ProjectLibraryDataSet = New ProjectLibraryDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SendBookProfessorDataTable"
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
    Partial Public Class SendBookStudentDataTable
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
            Me.TableName = "SendBookStudent"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SendBookStudentRow
            Get
                Return CType(Me.Rows(index),SendBookStudentRow)
            End Get
        End Property
        
        Public Event SendBookStudentRowChanging As SendBookStudentRowChangeEventHandler
        
        Public Event SendBookStudentRowChanged As SendBookStudentRowChangeEventHandler
        
        Public Event SendBookStudentRowDeleting As SendBookStudentRowChangeEventHandler
        
        Public Event SendBookStudentRowDeleted As SendBookStudentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSendBookStudentRow(ByVal row As SendBookStudentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSendBookStudentRow( _
                    ByVal BookID As String,  _
                    ByVal BookName As String,  _
                    ByVal BookWritenBy As String,  _
                    ByVal BookData As String,  _
                    ByVal BookDescription As String,  _
                    ByVal BookISBN As String,  _
                    ByVal IDStudent As String,  _
                    ByVal StudentName As String,  _
                    ByVal StudentFamily As String,  _
                    ByVal StudentDataBirth As String,  _
                    ByVal StudentGender As String,  _
                    ByVal StudentIDCard As String,  _
                    ByVal StudentPhone As String,  _
                    ByVal StudentAddress As String) As SendBookStudentRow
            Dim rowSendBookStudentRow As SendBookStudentRow = CType(Me.NewRow,SendBookStudentRow)
            Dim columnValuesArray() As Object = New Object() {BookID, BookName, BookWritenBy, BookData, BookDescription, BookISBN, IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress}
            rowSendBookStudentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSendBookStudentRow)
            Return rowSendBookStudentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBookID(ByVal BookID As String) As SendBookStudentRow
            Return CType(Me.Rows.Find(New Object() {BookID}),SendBookStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SendBookStudentDataTable = CType(MyBase.Clone,SendBookStudentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SendBookStudentDataTable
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
        
    End Class
    
End Class
