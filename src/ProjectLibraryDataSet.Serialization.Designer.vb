Option Strict Off
Option Explicit On

Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Book")) Is Nothing) Then
                MyBase.Tables.Add(New BookDataTable(ds.Tables("Book")))
            End If
            If (Not (ds.Tables("GroupBook")) Is Nothing) Then
                MyBase.Tables.Add(New GroupBookDataTable(ds.Tables("GroupBook")))
            End If
            If (Not (ds.Tables("Professor")) Is Nothing) Then
                MyBase.Tables.Add(New ProfessorDataTable(ds.Tables("Professor")))
            End If
            If (Not (ds.Tables("ReservationBook")) Is Nothing) Then
                MyBase.Tables.Add(New ReservationBookDataTable(ds.Tables("ReservationBook")))
            End If
            If (Not (ds.Tables("SendBookProfessor")) Is Nothing) Then
                MyBase.Tables.Add(New SendBookProfessorDataTable(ds.Tables("SendBookProfessor")))
            End If
            If (Not (ds.Tables("SendBookStudent")) Is Nothing) Then
                MyBase.Tables.Add(New SendBookStudentDataTable(ds.Tables("SendBookStudent")))
            End If
            If (Not (ds.Tables("Student")) Is Nothing) Then
                MyBase.Tables.Add(New StudentDataTable(ds.Tables("Student")))
            End If
            If (Not (ds.Tables("UserLogin")) Is Nothing) Then
                MyBase.Tables.Add(New UserLoginDataTable(ds.Tables("UserLogin")))
            End If
            If (Not (ds.Tables("LoginChek")) Is Nothing) Then
                MyBase.Tables.Add(New LoginChekDataTable(ds.Tables("LoginChek")))
            End If
            If (Not (ds.Tables("SearchBookReservation")) Is Nothing) Then
                MyBase.Tables.Add(New SearchBookReservationDataTable(ds.Tables("SearchBookReservation")))
            End If
            If (Not (ds.Tables("SearchBookSendBookStudent")) Is Nothing) Then
                MyBase.Tables.Add(New SearchBookSendBookStudentDataTable(ds.Tables("SearchBookSendBookStudent")))
            End If
            If (Not (ds.Tables("SearchProfessorReservation")) Is Nothing) Then
                MyBase.Tables.Add(New SearchProfessorReservationDataTable(ds.Tables("SearchProfessorReservation")))
            End If
            If (Not (ds.Tables("SearchReciveBookStudent")) Is Nothing) Then
                MyBase.Tables.Add(New SearchReciveBookStudentDataTable(ds.Tables("SearchReciveBookStudent")))
            End If
            If (Not (ds.Tables("SearchSendBookProfessor")) Is Nothing) Then
                MyBase.Tables.Add(New SearchSendBookProfessorDataTable(ds.Tables("SearchSendBookProfessor")))
            End If
            If (Not (ds.Tables("SearchSendBookStudent")) Is Nothing) Then
                MyBase.Tables.Add(New SearchSendBookStudentDataTable(ds.Tables("SearchSendBookStudent")))
            End If
            If (Not (ds.Tables("SearchStudenetReservation")) Is Nothing) Then
                MyBase.Tables.Add(New SearchStudenetReservationDataTable(ds.Tables("SearchStudenetReservation")))
            End If
            If (Not (ds.Tables("SelectBook")) Is Nothing) Then
                MyBase.Tables.Add(New SelectBookDataTable(ds.Tables("SelectBook")))
            End If
            If (Not (ds.Tables("SelectBookReservation")) Is Nothing) Then
                MyBase.Tables.Add(New SelectBookReservationDataTable(ds.Tables("SelectBookReservation")))
            End If
            If (Not (ds.Tables("SelectGroupBook")) Is Nothing) Then
                MyBase.Tables.Add(New SelectGroupBookDataTable(ds.Tables("SelectGroupBook")))
            End If
            If (Not (ds.Tables("SelectLogin")) Is Nothing) Then
                MyBase.Tables.Add(New SelectLoginDataTable(ds.Tables("SelectLogin")))
            End If
            If (Not (ds.Tables("SelectProfessor")) Is Nothing) Then
                MyBase.Tables.Add(New SelectProfessorDataTable(ds.Tables("SelectProfessor")))
            End If
            If (Not (ds.Tables("SelectSendBookStudent")) Is Nothing) Then
                MyBase.Tables.Add(New SelectSendBookStudentDataTable(ds.Tables("SelectSendBookStudent")))
            End If
            If (Not (ds.Tables("SelectStudent")) Is Nothing) Then
                MyBase.Tables.Add(New SelectStudentDataTable(ds.Tables("SelectStudent")))
            End If
            If (Not (ds.Tables("ShowDataBook")) Is Nothing) Then
                MyBase.Tables.Add(New ShowDataBookDataTable(ds.Tables("ShowDataBook")))
            End If
            If (Not (ds.Tables("ShowDataGroupBook")) Is Nothing) Then
                MyBase.Tables.Add(New ShowDataGroupBookDataTable(ds.Tables("ShowDataGroupBook")))
            End If
            If (Not (ds.Tables("ShowDataProfessor")) Is Nothing) Then
                MyBase.Tables.Add(New ShowDataProfessorDataTable(ds.Tables("ShowDataProfessor")))
            End If
            If (Not (ds.Tables("ShowDataReservationBook")) Is Nothing) Then
                MyBase.Tables.Add(New ShowDataReservationBookDataTable(ds.Tables("ShowDataReservationBook")))
            End If
            If (Not (ds.Tables("ShowDataSendBookStudent")) Is Nothing) Then
                MyBase.Tables.Add(New ShowDataSendBookStudentDataTable(ds.Tables("ShowDataSendBookStudent")))
            End If
            If (Not (ds.Tables("ShowDataStudent")) Is Nothing) Then
                MyBase.Tables.Add(New ShowDataStudentDataTable(ds.Tables("ShowDataStudent")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBook = CType(MyBase.Tables("Book"),BookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBook) Is Nothing) Then
                Me.tableBook.InitVars
            End If
        End If
        Me.tableGroupBook = CType(MyBase.Tables("GroupBook"),GroupBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGroupBook) Is Nothing) Then
                Me.tableGroupBook.InitVars
            End If
        End If
        Me.tableProfessor = CType(MyBase.Tables("Professor"),ProfessorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProfessor) Is Nothing) Then
                Me.tableProfessor.InitVars
            End If
        End If
        Me.tableReservationBook = CType(MyBase.Tables("ReservationBook"),ReservationBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservationBook) Is Nothing) Then
                Me.tableReservationBook.InitVars
            End If
        End If
        Me.tableSendBookProfessor = CType(MyBase.Tables("SendBookProfessor"),SendBookProfessorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSendBookProfessor) Is Nothing) Then
                Me.tableSendBookProfessor.InitVars
            End If
        End If
        Me.tableSendBookStudent = CType(MyBase.Tables("SendBookStudent"),SendBookStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSendBookStudent) Is Nothing) Then
                Me.tableSendBookStudent.InitVars
            End If
        End If
        Me.tableStudent = CType(MyBase.Tables("Student"),StudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudent) Is Nothing) Then
                Me.tableStudent.InitVars
            End If
        End If
        Me.tableUserLogin = CType(MyBase.Tables("UserLogin"),UserLoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserLogin) Is Nothing) Then
                Me.tableUserLogin.InitVars
            End If
        End If
        Me.tableLoginChek = CType(MyBase.Tables("LoginChek"),LoginChekDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoginChek) Is Nothing) Then
                Me.tableLoginChek.InitVars
            End If
        End If
        Me.tableSearchBookReservation = CType(MyBase.Tables("SearchBookReservation"),SearchBookReservationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchBookReservation) Is Nothing) Then
                Me.tableSearchBookReservation.InitVars
            End If
        End If
        Me.tableSearchBookSendBookStudent = CType(MyBase.Tables("SearchBookSendBookStudent"),SearchBookSendBookStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchBookSendBookStudent) Is Nothing) Then
                Me.tableSearchBookSendBookStudent.InitVars
            End If
        End If
        Me.tableSearchProfessorReservation = CType(MyBase.Tables("SearchProfessorReservation"),SearchProfessorReservationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchProfessorReservation) Is Nothing) Then
                Me.tableSearchProfessorReservation.InitVars
            End If
        End If
        Me.tableSearchReciveBookStudent = CType(MyBase.Tables("SearchReciveBookStudent"),SearchReciveBookStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchReciveBookStudent) Is Nothing) Then
                Me.tableSearchReciveBookStudent.InitVars
            End If
        End If
        Me.tableSearchSendBookProfessor = CType(MyBase.Tables("SearchSendBookProfessor"),SearchSendBookProfessorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchSendBookProfessor) Is Nothing) Then
                Me.tableSearchSendBookProfessor.InitVars
            End If
        End If
        Me.tableSearchSendBookStudent = CType(MyBase.Tables("SearchSendBookStudent"),SearchSendBookStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchSendBookStudent) Is Nothing) Then
                Me.tableSearchSendBookStudent.InitVars
            End If
        End If
        Me.tableSearchStudenetReservation = CType(MyBase.Tables("SearchStudenetReservation"),SearchStudenetReservationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchStudenetReservation) Is Nothing) Then
                Me.tableSearchStudenetReservation.InitVars
            End If
        End If
        Me.tableSelectBook = CType(MyBase.Tables("SelectBook"),SelectBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectBook) Is Nothing) Then
                Me.tableSelectBook.InitVars
            End If
        End If
        Me.tableSelectBookReservation = CType(MyBase.Tables("SelectBookReservation"),SelectBookReservationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectBookReservation) Is Nothing) Then
                Me.tableSelectBookReservation.InitVars
            End If
        End If
        Me.tableSelectGroupBook = CType(MyBase.Tables("SelectGroupBook"),SelectGroupBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectGroupBook) Is Nothing) Then
                Me.tableSelectGroupBook.InitVars
            End If
        End If
        Me.tableSelectLogin = CType(MyBase.Tables("SelectLogin"),SelectLoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectLogin) Is Nothing) Then
                Me.tableSelectLogin.InitVars
            End If
        End If
        Me.tableSelectProfessor = CType(MyBase.Tables("SelectProfessor"),SelectProfessorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectProfessor) Is Nothing) Then
                Me.tableSelectProfessor.InitVars
            End If
        End If
        Me.tableSelectSendBookStudent = CType(MyBase.Tables("SelectSendBookStudent"),SelectSendBookStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectSendBookStudent) Is Nothing) Then
                Me.tableSelectSendBookStudent.InitVars
            End If
        End If
        Me.tableSelectStudent = CType(MyBase.Tables("SelectStudent"),SelectStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectStudent) Is Nothing) Then
                Me.tableSelectStudent.InitVars
            End If
        End If
        Me.tableShowDataBook = CType(MyBase.Tables("ShowDataBook"),ShowDataBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShowDataBook) Is Nothing) Then
                Me.tableShowDataBook.InitVars
            End If
        End If
        Me.tableShowDataGroupBook = CType(MyBase.Tables("ShowDataGroupBook"),ShowDataGroupBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShowDataGroupBook) Is Nothing) Then
                Me.tableShowDataGroupBook.InitVars
            End If
        End If
        Me.tableShowDataProfessor = CType(MyBase.Tables("ShowDataProfessor"),ShowDataProfessorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShowDataProfessor) Is Nothing) Then
                Me.tableShowDataProfessor.InitVars
            End If
        End If
        Me.tableShowDataReservationBook = CType(MyBase.Tables("ShowDataReservationBook"),ShowDataReservationBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShowDataReservationBook) Is Nothing) Then
                Me.tableShowDataReservationBook.InitVars
            End If
        End If
        Me.tableShowDataSendBookStudent = CType(MyBase.Tables("ShowDataSendBookStudent"),ShowDataSendBookStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShowDataSendBookStudent) Is Nothing) Then
                Me.tableShowDataSendBookStudent.InitVars
            End If
        End If
        Me.tableShowDataStudent = CType(MyBase.Tables("ShowDataStudent"),ShowDataStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShowDataStudent) Is Nothing) Then
                Me.tableShowDataStudent.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass
        Me.DataSetName = "ProjectLibraryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ProjectLibraryDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBook = New BookDataTable
        MyBase.Tables.Add(Me.tableBook)
        Me.tableGroupBook = New GroupBookDataTable
        MyBase.Tables.Add(Me.tableGroupBook)
        Me.tableProfessor = New ProfessorDataTable
        MyBase.Tables.Add(Me.tableProfessor)
        Me.tableReservationBook = New ReservationBookDataTable
        MyBase.Tables.Add(Me.tableReservationBook)
        Me.tableSendBookProfessor = New SendBookProfessorDataTable
        MyBase.Tables.Add(Me.tableSendBookProfessor)
        Me.tableSendBookStudent = New SendBookStudentDataTable
        MyBase.Tables.Add(Me.tableSendBookStudent)
        Me.tableStudent = New StudentDataTable
        MyBase.Tables.Add(Me.tableStudent)
        Me.tableUserLogin = New UserLoginDataTable
        MyBase.Tables.Add(Me.tableUserLogin)
        Me.tableLoginChek = New LoginChekDataTable
        MyBase.Tables.Add(Me.tableLoginChek)
        Me.tableSearchBookReservation = New SearchBookReservationDataTable
        MyBase.Tables.Add(Me.tableSearchBookReservation)
        Me.tableSearchBookSendBookStudent = New SearchBookSendBookStudentDataTable
        MyBase.Tables.Add(Me.tableSearchBookSendBookStudent)
        Me.tableSearchProfessorReservation = New SearchProfessorReservationDataTable
        MyBase.Tables.Add(Me.tableSearchProfessorReservation)
        Me.tableSearchReciveBookStudent = New SearchReciveBookStudentDataTable
        MyBase.Tables.Add(Me.tableSearchReciveBookStudent)
        Me.tableSearchSendBookProfessor = New SearchSendBookProfessorDataTable
        MyBase.Tables.Add(Me.tableSearchSendBookProfessor)
        Me.tableSearchSendBookStudent = New SearchSendBookStudentDataTable
        MyBase.Tables.Add(Me.tableSearchSendBookStudent)
        Me.tableSearchStudenetReservation = New SearchStudenetReservationDataTable
        MyBase.Tables.Add(Me.tableSearchStudenetReservation)
        Me.tableSelectBook = New SelectBookDataTable
        MyBase.Tables.Add(Me.tableSelectBook)
        Me.tableSelectBookReservation = New SelectBookReservationDataTable
        MyBase.Tables.Add(Me.tableSelectBookReservation)
        Me.tableSelectGroupBook = New SelectGroupBookDataTable
        MyBase.Tables.Add(Me.tableSelectGroupBook)
        Me.tableSelectLogin = New SelectLoginDataTable
        MyBase.Tables.Add(Me.tableSelectLogin)
        Me.tableSelectProfessor = New SelectProfessorDataTable
        MyBase.Tables.Add(Me.tableSelectProfessor)
        Me.tableSelectSendBookStudent = New SelectSendBookStudentDataTable
        MyBase.Tables.Add(Me.tableSelectSendBookStudent)
        Me.tableSelectStudent = New SelectStudentDataTable
        MyBase.Tables.Add(Me.tableSelectStudent)
        Me.tableShowDataBook = New ShowDataBookDataTable
        MyBase.Tables.Add(Me.tableShowDataBook)
        Me.tableShowDataGroupBook = New ShowDataGroupBookDataTable
        MyBase.Tables.Add(Me.tableShowDataGroupBook)
        Me.tableShowDataProfessor = New ShowDataProfessorDataTable
        MyBase.Tables.Add(Me.tableShowDataProfessor)
        Me.tableShowDataReservationBook = New ShowDataReservationBookDataTable
        MyBase.Tables.Add(Me.tableShowDataReservationBook)
        Me.tableShowDataSendBookStudent = New ShowDataSendBookStudentDataTable
        MyBase.Tables.Add(Me.tableShowDataSendBookStudent)
        Me.tableShowDataStudent = New ShowDataStudentDataTable
        MyBase.Tables.Add(Me.tableShowDataStudent)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGroupBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProfessor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReservationBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSendBookProfessor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSendBookStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserLogin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLoginChek() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchBookReservation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchBookSendBookStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchProfessorReservation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchReciveBookStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchSendBookProfessor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchSendBookStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchStudenetReservation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectBookReservation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectGroupBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectLogin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectProfessor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectSendBookStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShowDataBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShowDataGroupBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShowDataProfessor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShowDataReservationBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShowDataSendBookStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShowDataStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ProjectLibraryDataSet = New ProjectLibraryDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BookDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Book"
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
        Public ReadOnly Property BookTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookTitle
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BookRow
            Get
                Return CType(Me.Rows(index),BookRow)
            End Get
        End Property
        
        Public Event BookRowChanging As BookRowChangeEventHandler
        
    End Class
    
End Class
