Option Strict Off
Option Explicit On

Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProfessorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ProfessorRowChanged As ProfessorRowChangeEventHandler
        
        Public Event ProfessorRowDeleting As ProfessorRowChangeEventHandler
        
        Public Event ProfessorRowDeleted As ProfessorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProfessorRow(ByVal row As ProfessorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProfessorRow(ByVal IDProfessor As String, ByVal ProfessorName As String, ByVal ProfessorFamily As String, ByVal ProfessorDataBirth As String, ByVal ProfessorGender As String, ByVal ProfessorIDCard As String, ByVal ProfessorPhone As String, ByVal ProfessorAddress As String, ByVal ProfessorTimeOut As Date) As ProfessorRow
            Dim rowProfessorRow As ProfessorRow = CType(Me.NewRow,ProfessorRow)
            Dim columnValuesArray() As Object = New Object() {IDProfessor, ProfessorName, ProfessorFamily, ProfessorDataBirth, ProfessorGender, ProfessorIDCard, ProfessorPhone, ProfessorAddress, ProfessorTimeOut}
            rowProfessorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProfessorRow)
            Return rowProfessorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDProfessor(ByVal IDProfessor As String) As ProfessorRow
            Return CType(Me.Rows.Find(New Object() {IDProfessor}),ProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProfessorDataTable = CType(MyBase.Clone,ProfessorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProfessorDataTable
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
        Public Function NewProfessorRow() As ProfessorRow
            Return CType(Me.NewRow,ProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProfessorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProfessorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProfessorRowChangedEvent) Is Nothing) Then
                RaiseEvent ProfessorRowChanged(Me, New ProfessorRowChangeEvent(CType(e.Row,ProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProfessorRowChangingEvent) Is Nothing) Then
                RaiseEvent ProfessorRowChanging(Me, New ProfessorRowChangeEvent(CType(e.Row,ProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProfessorRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProfessorRowDeleted(Me, New ProfessorRowChangeEvent(CType(e.Row,ProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProfessorRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProfessorRowDeleting(Me, New ProfessorRowChangeEvent(CType(e.Row,ProfessorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProfessorRow(ByVal row As ProfessorRow)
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
            any1.MaxOccurs =  _
                Decimal.MaxValue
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
            attribute2.FixedValue = "ProfessorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ReservationBookDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBookID As Global.System.Data.DataColumn
        
        Private columnBookName As Global.System.Data.DataColumn
        
        Private columnBookWritenBy As Global.System.Data.DataColumn
        
        Private columnBookData As Global.System.Data.DataColumn
        
        Private columnIDStudent As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnStudentFamily As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ReservationBook"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReservationBookRow
            Get
                Return CType(Me.Rows(index),ReservationBookRow)
            End Get
        End Property
        
        Public Event ReservationBookRowChanging As ReservationBookRowChangeEventHandler
        
        Public Event ReservationBookRowChanged As ReservationBookRowChangeEventHandler
        
        Public Event ReservationBookRowDeleting As ReservationBookRowChangeEventHandler
        
        Public Event ReservationBookRowDeleted As ReservationBookRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReservationBookRow(ByVal row As ReservationBookRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReservationBookRow(ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String) As ReservationBookRow
            Dim rowReservationBookRow As ReservationBookRow = CType(Me.NewRow,ReservationBookRow)
            Dim columnValuesArray() As Object = New Object() {BookID, BookName, BookWritenBy, BookData, IDStudent, StudentName, StudentFamily}
            rowReservationBookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservationBookRow)
            Return rowReservationBookRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBookID(ByVal BookID As String) As ReservationBookRow
            Return CType(Me.Rows.Find(New Object() {BookID}),ReservationBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReservationBookDataTable = CType(MyBase.Clone,ReservationBookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReservationBookDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBookID = MyBase.Columns("BookID")
            Me.columnBookName = MyBase.Columns("BookName")
            Me.columnBookWritenBy = MyBase.Columns("BookWritenBy")
            Me.columnBookData = MyBase.Columns("BookData")
            Me.columnIDStudent = MyBase.Columns("IDStudent")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnStudentFamily = MyBase.Columns("StudentFamily")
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
            Me.columnIDStudent = New Global.System.Data.DataColumn("IDStudent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDStudent)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnStudentFamily = New Global.System.Data.DataColumn("StudentFamily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentFamily)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBookID}, true))
            Me.columnBookID.AllowDBNull = false
            Me.columnBookID.Unique = true
            Me.columnBookID.MaxLength = 20
            Me.columnBookName.MaxLength = 20
            Me.columnBookWritenBy.MaxLength = 20
            Me.columnBookData.MaxLength = 20
            Me.columnIDStudent.AllowDBNull = false
            Me.columnIDStudent.MaxLength = 20
            Me.columnStudentName.MaxLength = 20
            Me.columnStudentFamily.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReservationBookRow() As ReservationBookRow
            Return CType(Me.NewRow,ReservationBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReservationBookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReservationBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReservationBookRowChangedEvent) Is Nothing) Then
                RaiseEvent ReservationBookRowChanged(Me, New ReservationBookRowChangeEvent(CType(e.Row,ReservationBookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReservationBookRowChangingEvent) Is Nothing) Then
                RaiseEvent ReservationBookRowChanging(Me, New ReservationBookRowChangeEvent(CType(e.Row,ReservationBookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReservationBookRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReservationBookRowDeleted(Me, New ReservationBookRowChangeEvent(CType(e.Row,ReservationBookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReservationBookRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReservationBookRowDeleting(Me, New ReservationBookRowChangeEvent(CType(e.Row,ReservationBookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReservationBookRow(ByVal row As ReservationBookRow)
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
            any1.MaxOccurs =  _
                Decimal.MaxValue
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
            attribute2.FixedValue = "ReservationBookDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SendBookProfessorDataTable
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
        
        Private columnBookID As Global.System.Data.DataColumn
        
        Private columnEbookName As Global.System.Data.DataColumn
        
        Private columnBookWritenBy As Global.System.Data.DataColumn
        
        Private columnBookData As Global.System.Data.DataColumn
        
        Private columnBookDescription As Global.System.Data.DataColumn
        
        Private columnBookISBN As Global.System.Data.DataColumn
        
    End Class
    
End Class
