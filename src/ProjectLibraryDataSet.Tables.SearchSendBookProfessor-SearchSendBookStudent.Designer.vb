Option Strict Off
Option Explicit On

Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SearchSendBookProfessorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDProfessor As Global.System.Data.DataColumn
        
        Private columnProfessorName As Global.System.Data.DataColumn
        
        Private columnProfessorFamily As Global.System.Data.DataColumn
        
        Private columnProfessorDataBirth As Global.System.Data.DataColumn
        
        Private columnProfessorGender As Global.System.Data.DataColumn
        
        Private columnProfessorIDCard As Global.System.Data.DataColumn
        
        Private columnProfessorPhone As Global.System.Data.DataColumn
        
        Private columnProfessorAddress As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SearchSendBookProfessor"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As SearchSendBookProfessorRow
            Get
                Return CType(Me.Rows(index),SearchSendBookProfessorRow)
            End Get
        End Property
        
        Public Event SearchSendBookProfessorRowChanging As SearchSendBookProfessorRowChangeEventHandler
        
        Public Event SearchSendBookProfessorRowChanged As SearchSendBookProfessorRowChangeEventHandler
        
        Public Event SearchSendBookProfessorRowDeleting As SearchSendBookProfessorRowChangeEventHandler
        
        Public Event SearchSendBookProfessorRowDeleted As SearchSendBookProfessorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSearchSendBookProfessorRow(ByVal row As SearchSendBookProfessorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSearchSendBookProfessorRow(ByVal IDProfessor As String, ByVal ProfessorName As String, ByVal ProfessorFamily As String, ByVal ProfessorDataBirth As String, ByVal ProfessorGender As String, ByVal ProfessorIDCard As String, ByVal ProfessorPhone As String, ByVal ProfessorAddress As String) As SearchSendBookProfessorRow
            Dim rowSearchSendBookProfessorRow As SearchSendBookProfessorRow = CType(Me.NewRow,SearchSendBookProfessorRow)
            Dim columnValuesArray() As Object = New Object() {IDProfessor, ProfessorName, ProfessorFamily, ProfessorDataBirth, ProfessorGender, ProfessorIDCard, ProfessorPhone, ProfessorAddress}
            rowSearchSendBookProfessorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSearchSendBookProfessorRow)
            Return rowSearchSendBookProfessorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDProfessor(ByVal IDProfessor As String) As SearchSendBookProfessorRow
            Return CType(Me.Rows.Find(New Object() {IDProfessor}),SearchSendBookProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SearchSendBookProfessorDataTable = CType(MyBase.Clone,SearchSendBookProfessorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SearchSendBookProfessorDataTable()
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
        Public Function NewSearchSendBookProfessorRow() As SearchSendBookProfessorRow
            Return CType(Me.NewRow,SearchSendBookProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SearchSendBookProfessorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SearchSendBookProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SearchSendBookProfessorRowChanged(Me, New SearchSendBookProfessorRowChangeEvent(CType(e.Row,SearchSendBookProfessorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SearchSendBookProfessorRowChanging(Me, New SearchSendBookProfessorRowChangeEvent(CType(e.Row,SearchSendBookProfessorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SearchSendBookProfessorRowDeleted(Me, New SearchSendBookProfessorRowChangeEvent(CType(e.Row,SearchSendBookProfessorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SearchSendBookProfessorRowDeleting(Me, New SearchSendBookProfessorRowChangeEvent(CType(e.Row,SearchSendBookProfessorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSearchSendBookProfessorRow(ByVal row As SearchSendBookProfessorRow)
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
            attribute2.FixedValue = "SearchSendBookProfessorDataTable"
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
    Partial Public Class SearchSendBookStudentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.TableName = "SearchSendBookStudent"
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As SearchSendBookStudentRow
            Get
                Return CType(Me.Rows(index),SearchSendBookStudentRow)
            End Get
        End Property
        
        Public Event SearchSendBookStudentRowChanging As SearchSendBookStudentRowChangeEventHandler
        
        Public Event SearchSendBookStudentRowChanged As SearchSendBookStudentRowChangeEventHandler
        
        Public Event SearchSendBookStudentRowDeleting As SearchSendBookStudentRowChangeEventHandler
        
        Public Event SearchSendBookStudentRowDeleted As SearchSendBookStudentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSearchSendBookStudentRow(ByVal row As SearchSendBookStudentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSearchSendBookStudentRow(ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String, ByVal StudentDataBirth As String, ByVal StudentGender As String, ByVal StudentIDCard As String, ByVal StudentPhone As String, ByVal StudentAddress As String) As SearchSendBookStudentRow
            Dim rowSearchSendBookStudentRow As SearchSendBookStudentRow = CType(Me.NewRow,SearchSendBookStudentRow)
            Dim columnValuesArray() As Object = New Object() {IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress}
            rowSearchSendBookStudentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSearchSendBookStudentRow)
            Return rowSearchSendBookStudentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDStudent(ByVal IDStudent As String) As SearchSendBookStudentRow
            Return CType(Me.Rows.Find(New Object() {IDStudent}),SearchSendBookStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SearchSendBookStudentDataTable = CType(MyBase.Clone,SearchSendBookStudentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SearchSendBookStudentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDStudent}, true))
            Me.columnIDStudent.AllowDBNull = false
            Me.columnIDStudent.Unique = true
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
        Public Function NewSearchSendBookStudentRow() As SearchSendBookStudentRow
            Return CType(Me.NewRow,SearchSendBookStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SearchSendBookStudentRow(builder)
        End Function
        
    End Class
    
End Class
