'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProjectLibraryDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class ProjectLibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableBook As BookDataTable
    
    Private tableGroupBook As GroupBookDataTable
    
    Private tableProfessor As ProfessorDataTable
    
    Private tableReservationBook As ReservationBookDataTable
    
    Private tableSendBookProfessor As SendBookProfessorDataTable
    
    Private tableSendBookStudent As SendBookStudentDataTable
    
    Private tableStudent As StudentDataTable
    
    Private tableUserLogin As UserLoginDataTable
    
    Private tableLoginChek As LoginChekDataTable
    
    Private tableSearchBookReservation As SearchBookReservationDataTable
    
    Private tableSearchBookSendBookStudent As SearchBookSendBookStudentDataTable
    
    Private tableSearchProfessorReservation As SearchProfessorReservationDataTable
    
    Private tableSearchReciveBookStudent As SearchReciveBookStudentDataTable
    
    Private tableSearchSendBookProfessor As SearchSendBookProfessorDataTable
    
    Private tableSearchSendBookStudent As SearchSendBookStudentDataTable
    
    Private tableSearchStudenetReservation As SearchStudenetReservationDataTable
    
    Private tableSelectBook As SelectBookDataTable
    
    Private tableSelectBookReservation As SelectBookReservationDataTable
    
    Private tableSelectGroupBook As SelectGroupBookDataTable
    
    Private tableSelectLogin As SelectLoginDataTable
    
    Private tableSelectProfessor As SelectProfessorDataTable
    
    Private tableSelectSendBookStudent As SelectSendBookStudentDataTable
    
    Private tableSelectStudent As SelectStudentDataTable
    
    Private tableShowDataBook As ShowDataBookDataTable
    
    Private tableShowDataGroupBook As ShowDataGroupBookDataTable
    
    Private tableShowDataProfessor As ShowDataProfessorDataTable
    
    Private tableShowDataReservationBook As ShowDataReservationBookDataTable
    
    Private tableShowDataSendBookStudent As ShowDataSendBookStudentDataTable
    
    Private tableShowDataStudent As ShowDataStudentDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Book() As BookDataTable
        Get
            Return Me.tableBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GroupBook() As GroupBookDataTable
        Get
            Return Me.tableGroupBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Professor() As ProfessorDataTable
        Get
            Return Me.tableProfessor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReservationBook() As ReservationBookDataTable
        Get
            Return Me.tableReservationBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SendBookProfessor() As SendBookProfessorDataTable
        Get
            Return Me.tableSendBookProfessor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SendBookStudent() As SendBookStudentDataTable
        Get
            Return Me.tableSendBookStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Student() As StudentDataTable
        Get
            Return Me.tableStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserLogin() As UserLoginDataTable
        Get
            Return Me.tableUserLogin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LoginChek() As LoginChekDataTable
        Get
            Return Me.tableLoginChek
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchBookReservation() As SearchBookReservationDataTable
        Get
            Return Me.tableSearchBookReservation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchBookSendBookStudent() As SearchBookSendBookStudentDataTable
        Get
            Return Me.tableSearchBookSendBookStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchProfessorReservation() As SearchProfessorReservationDataTable
        Get
            Return Me.tableSearchProfessorReservation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchReciveBookStudent() As SearchReciveBookStudentDataTable
        Get
            Return Me.tableSearchReciveBookStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchSendBookProfessor() As SearchSendBookProfessorDataTable
        Get
            Return Me.tableSearchSendBookProfessor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchSendBookStudent() As SearchSendBookStudentDataTable
        Get
            Return Me.tableSearchSendBookStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchStudenetReservation() As SearchStudenetReservationDataTable
        Get
            Return Me.tableSearchStudenetReservation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectBook() As SelectBookDataTable
        Get
            Return Me.tableSelectBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectBookReservation() As SelectBookReservationDataTable
        Get
            Return Me.tableSelectBookReservation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectGroupBook() As SelectGroupBookDataTable
        Get
            Return Me.tableSelectGroupBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectLogin() As SelectLoginDataTable
        Get
            Return Me.tableSelectLogin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectProfessor() As SelectProfessorDataTable
        Get
            Return Me.tableSelectProfessor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectSendBookStudent() As SelectSendBookStudentDataTable
        Get
            Return Me.tableSelectSendBookStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectStudent() As SelectStudentDataTable
        Get
            Return Me.tableSelectStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShowDataBook() As ShowDataBookDataTable
        Get
            Return Me.tableShowDataBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShowDataGroupBook() As ShowDataGroupBookDataTable
        Get
            Return Me.tableShowDataGroupBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShowDataProfessor() As ShowDataProfessorDataTable
        Get
            Return Me.tableShowDataProfessor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShowDataReservationBook() As ShowDataReservationBookDataTable
        Get
            Return Me.tableShowDataReservationBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShowDataSendBookStudent() As ShowDataSendBookStudentDataTable
        Get
            Return Me.tableShowDataSendBookStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShowDataStudent() As ShowDataStudentDataTable
        Get
            Return Me.tableShowDataStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ProjectLibraryDataSet = CType(MyBase.Clone,ProjectLibraryDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
