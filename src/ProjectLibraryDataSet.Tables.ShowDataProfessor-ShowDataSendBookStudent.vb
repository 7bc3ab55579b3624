' Defines typed DataTable classes nested in ProjectLibraryDataSet for professor data, book
' reservations, and books sent to students, each exposing fixed string columns through cached
' DataColumn fields. Where shown, the parameterless constructor sets the table name and runs
' InitClass between BeginInit and EndInit to build the columns and constraints. The serialization
' constructor and Clone instead rebind the cached fields by column name through InitVars. Row
' creation is routed through NewRowFromBuilder, so rows the table creates are its typed row class,
' and the row-event overrides re-raise each base event as a typed event. A primary key on the ID
' column backs FindByBookID and rejects duplicate IDs, and GetTypedTableSchema supplies the XML
' schema used when XmlSerializer handles a table.
Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShowDataProfessorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the professor table's schema: the order of the Columns.Add calls fixes each
        ''' column's ordinal, so any code that fills rows by position must follow this order
        ''' (IDProfessor at 0 through ProfessorTimeOut at 8). ProfessorDataBirth is a string column,
        ''' so no date parsing or validation happens here, while ProfessorTimeOut is a Date column.
        ''' MaxLength applies only to the string columns, so ProfessorTimeOut has no length limit.
        ''' </summary>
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
            ' The final True argument makes this constraint the table's primary key, which is what
            ' lets Rows.Find look rows up by IDProfessor and what raises a ConstraintException
            ' when a second row with the same ID is added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDProfessor}, true))
            ' A row whose IDProfessor is null or DBNull is rejected when it is added to the table,
            ' so every stored row has a key that Find can match.
            Me.columnIDProfessor.AllowDBNull = false
            Me.columnIDProfessor.Unique = true
            ' Assigning a string longer than the MaxLength value to one of these columns raises an
            ' exception instead of truncating it; for example, a 21-character ID fails against the
            ' limit of 20.
            Me.columnIDProfessor.MaxLength = 20
            Me.columnProfessorName.MaxLength = 20
            Me.columnProfessorFamily.MaxLength = 20
            Me.columnProfessorDataBirth.MaxLength = 10
            Me.columnProfessorGender.MaxLength = 3
            Me.columnProfessorIDCard.MaxLength = 10
            Me.columnProfessorPhone.MaxLength = 20
            Me.columnProfessorAddress.MaxLength = 200
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema but is not yet in Rows; it has to be
        ''' passed to Rows.Add before it counts, takes part in constraints, or can be found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShowDataProfessorRow() As ShowDataProfessorRow
            ' The cast cannot fail because NewRow goes through the NewRowFromBuilder override,
            ' which always builds a ShowDataProfessorRow.
            Return CType(Me.NewRow,ShowDataProfessorRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow, loading, or
        ''' merging, so overriding it is what makes the typed row class the only row type in this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShowDataProfessorRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets the base DataTable create arrays of the typed row class, for example when it
        ''' returns rows from Select, so callers can cast those arrays to ShowDataProfessorRow().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShowDataProfessorRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before
        ''' subscribers to the typed event; the typed event carries the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ShowDataProfessorRowChanged(Me, New ShowDataProfessorRowChangeEvent(CType(e.Row,ShowDataProfessorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ShowDataProfessorRowChanging(Me, New ShowDataProfessorRowChangeEvent(CType(e.Row,ShowDataProfessorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ShowDataProfessorRowDeleted(Me, New ShowDataProfessorRowChangeEvent(CType(e.Row,ShowDataProfessorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ShowDataProfessorRowDeleting(Me, New ShowDataProfessorRowChangeEvent(CType(e.Row,ShowDataProfessorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShowDataProfessorRow(ByVal row As ShowDataProfessorRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Referenced by the XmlSchemaProvider attribute, so XmlSerializer calls it to get the
        ''' table's XML type. It adds the whole dataset schema to xs and returns a complex type made
        ''' of an optional inline schema followed by a required diffgram body. It builds a new
        ''' ProjectLibraryDataSet on every call only to read its schema and namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ProjectLibraryDataSet = New ProjectLibraryDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of XML Schema elements,
            ' including none, may appear first, which allows an inline schema but does not require
            ' one.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a matching schema is known and
            ' skips them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly the opposite of the first wildcard: at least one element from the DataSet
            ' diffgram namespace must follow, carrying the row data and its change state.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixing the namespace attribute to the dataset's namespace ties the serialized table
            ' to the schema added to xs above.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The fixed type name tells the reader which typed table class the XML belongs to; the
            ' second table's copy of this method uses its own class name here.
            attribute2.FixedValue = "ShowDataProfessorDataTable"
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
    Public Class ShowDataReservationBookDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references to this table's columns, filled either by InitClass when the columns
        ''' are first created or by InitVars when existing columns are looked up by name; the Column
        ''' properties return these fields directly.
        ''' </summary>
        Private columnBookID As Global.System.Data.DataColumn
        
        Private columnBookName As Global.System.Data.DataColumn
        
        Private columnBookWritenBy As Global.System.Data.DataColumn
        
        Private columnBookData As Global.System.Data.DataColumn
        
        Private columnIDStudent As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnStudentFamily As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the columns and the primary-key constraint
        ''' are added as one initialization step; TableName is set first so the table is named
        ''' before any column exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShowDataReservationBook"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the settings of another table without copying its columns or calling InitClass,
        ''' so the column fields stay Nothing until InitVars runs. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the source's dataset, so values the
        ''' source took from its dataset are not fixed on the new table. table.DataSet must not be
        ''' Nothing, since each comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by reference, so two
            ' CultureInfo objects for the same culture count as equal and the locale is left
            ' alone.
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
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(False) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The row at the given position in Rows, cast to the typed row class; an index outside 0
        ''' to Count minus 1 makes Rows throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShowDataReservationBookRow
            Get
                Return CType(Me.Rows(index),ShowDataReservationBookRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed row events are raised from the OnRow overrides below after the matching
        ''' base DataTable event, each with the row already cast to ShowDataReservationBookRow.
        ''' </summary>
        Public Event ShowDataReservationBookRowChanging As ShowDataReservationBookRowChangeEventHandler
        
        Public Event ShowDataReservationBookRowChanged As ShowDataReservationBookRowChangeEventHandler
        
        Public Event ShowDataReservationBookRowDeleting As ShowDataReservationBookRowChangeEventHandler
        
        Public Event ShowDataReservationBookRowDeleted As ShowDataReservationBookRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewShowDataReservationBookRow on this same table; Rows.Add
        ''' rejects a row that belongs to another table and enforces the primary key and the
        ''' non-null columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShowDataReservationBookRow(ByVal row As ShowDataReservationBookRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills, and adds a row in one call and returns it once it is in the table. The
        ''' ItemArray values are matched to columns by position, following the InitClass order. For
        ''' example, passing "B1", "Title", "Author", "Data", "S7", "Name", "Family" puts "B1" in
        ''' BookID and "S7" in IDStudent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShowDataReservationBookRow(ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, ByVal IDStudent As String, ByVal StudentName As String, ByVal StudentFamily As String) As ShowDataReservationBookRow
            Dim rowShowDataReservationBookRow As ShowDataReservationBookRow = CType(Me.NewRow,ShowDataReservationBookRow)
            rowShowDataReservationBookRow.ItemArray = New Object() {BookID, BookName, BookWritenBy, BookData, IDStudent, StudentName, StudentFamily}
            ' Constraints are checked here, not when ItemArray is set. A BookID already in the
            ' table raises a ConstraintException, and Nothing for BookID or IDStudent raises a
            ' NoNullAllowedException, so in both cases the row is not added.
            Me.Rows.Add(rowShowDataReservationBookRow)
            Return rowShowDataReservationBookRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key that Constraint1 defines, so it needs that key to
        ''' exist. It returns Nothing when no row has the given BookID, and the CType passes Nothing
        ''' through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBookID(ByVal BookID As String) As ShowDataReservationBookRow
            Return CType(Me.Rows.Find(New Object() {BookID}),ShowDataReservationBookRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the same rows as Rows, typed only as Object, so For Each callers must cast to
        ''' ShowDataReservationBookRow themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies only the schema, not the rows, into a new instance made by
        ''' CreateInstance. InitVars then points the cached fields at the clone's own columns so its
        ''' Column properties do not return columns of another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShowDataReservationBookDataTable = CType(MyBase.Clone,ShowDataReservationBookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when cloning or copying, so the new table is this typed
        ''' class and not a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShowDataReservationBookDataTable
        End Function
        
        ''' <summary>
        ''' Binds each cached field to the column with the same name. If a column with that name is
        ''' absent, the DataColumnCollection indexer returns Nothing, so renaming a column in
        ''' InitClass requires the same change here.
        ''' </summary>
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
        
        ''' <summary>
        ''' Builds the reservation table's seven string columns in the order the value-based
        ''' AddShowDataReservationBookRow relies on, then makes BookID the primary key.
        ''' </summary>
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
            ' The True argument makes BookID the primary key, so each book appears at most once
            ' and FindByBookID can look rows up by it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBookID}, true))
            Me.columnBookID.AllowDBNull = false
            Me.columnBookID.Unique = true
            ' Every string column here is limited to 20 characters, so a longer value, such as a
            ' 21-character book name, raises an exception when assigned.
            Me.columnBookID.MaxLength = 20
            Me.columnBookName.MaxLength = 20
            Me.columnBookWritenBy.MaxLength = 20
            Me.columnBookData.MaxLength = 20
            ' IDStudent must have a value but is not unique, so one student may appear on several
            ' rows while each BookID still appears only once.
            Me.columnIDStudent.AllowDBNull = false
            Me.columnIDStudent.MaxLength = 20
            Me.columnStudentName.MaxLength = 20
            Me.columnStudentFamily.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShowDataReservationBookRow() As ShowDataReservationBookRow
            Return CType(Me.NewRow,ShowDataReservationBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShowDataReservationBookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShowDataReservationBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ShowDataReservationBookRowChanged(Me, New ShowDataReservationBookRowChangeEvent(CType(e.Row,ShowDataReservationBookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a handler of either the base or the typed changing event
            ' stops the pending change from being applied.
            MyBase.OnRowChanging(e)
            RaiseEvent ShowDataReservationBookRowChanging(Me, New ShowDataReservationBookRowChangeEvent(CType(e.Row,ShowDataReservationBookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already marked Deleted here, so handlers can read only its Original
            ' values.
            MyBase.OnRowDeleted(e)
            RaiseEvent ShowDataReservationBookRowDeleted(Me, New ShowDataReservationBookRowChangeEvent(CType(e.Row,ShowDataReservationBookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ShowDataReservationBookRowDeleting(Me, New ShowDataReservationBookRowChangeEvent(CType(e.Row,ShowDataReservationBookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShowDataReservationBookRow(ByVal row As ShowDataReservationBookRow)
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
            ' Decimal.MaxValue stands for an unbounded maximum, so any number of inline schema
            ' elements is allowed.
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
            ' This fixed name must match this class so that XML written for this table is read
            ' back into the same typed table.
            attribute2.FixedValue = "ShowDataReservationBookDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShowDataSendBookStudentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Names the table before InitClass runs. BeginInit defers constraint work until EndInit,
        ''' so the columns and key are put in place together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShowDataSendBookStudent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies another table's settings without creating columns, and copies CaseSensitive,
        ''' Locale and Namespace only when they differ from the source's dataset. The source table
        ''' must belong to a DataSet, because each comparison reads table.DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each Column property returns a field bound by InitClass or InitVars; until one of those
        ''' has run, as after the Friend constructor, the property returns Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returns the description and ISBN columns in the same way; these two columns exist in
        ''' this table but not in the reservation table, so code shared between the two tables
        ''' cannot assume they are present.
        ''' </summary>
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
        
        ''' <summary>
        ''' The student detail columns below give this table the student's birth data, gender, ID
        ''' card, phone and address together with the book columns, and they follow the same
        ''' field-backed pattern as the book columns above.
        ''' </summary>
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
        
    End Class
    
End Class
