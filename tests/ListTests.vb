''' <summary>
''' The four lists, each opened from the main window and shown by its report's
''' viewer, and the report screen, which lists the books as ListFullBook does.
''' </summary>
Module ListTests

    Private ReadOnly Lists As New Dictionary(Of Keys, String) From {
        {Keys.F9, "ListFullBook"}, {Keys.F10, "ListMasterBook"}, {Keys.F12, "ListReservationBook"}, {Keys.Control Or Keys.X, "ListExitBook"}}

    ''' <summary>The rows that the screen's report viewer shows, each as its cells' text.</summary>
    Private Function Rows(ByVal f As Form) As String()()
        Dim grid As DataGridView = Box(f, "CrystalReportViewer1").Controls.OfType(Of DataGridView)().Single()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)).ToArray()).ToArray()
    End Function

    ''' <summary>Before anything is stored, each list shows no rows and no error.</summary>
    Public Async Function Empty() As Task
        Dim wrong As New List(Of String)
        For Each list As KeyValuePair(Of Keys, String) In Lists
            Dim f As Form = Await Open(list.Key, list.Value)
            If f Is Nothing OrElse Rows(f).Length <> 0 OrElse Application.OpenForms.Cast(Of Form).Any(Function(m) m.GetType().Name = "MessageBoxForm") Then wrong.Add(list.Value)
            If f IsNot Nothing Then f.Close()
        Next
        Check("with nothing stored, each list shows no rows and no error", wrong.Count = 0, String.Join(", ", wrong))
    End Function

    ''' <summary>The first row that the list shows, once it is up; Nothing if it shows none.</summary>
    Private Async Function FirstRow(ByVal key As Keys, ByVal name As String) As Task(Of String())
        Dim f As Form = Await Open(key, name)
        Dim shown As String()() = Rows(f)
        f.Close()
        Return If(shown.Length = 1, shown(0), Nothing)
    End Function

    Public Async Function Run() As Task
        Dim row As String() = Await FirstRow(Keys.F9, "ListFullBook")
        Check("ListFullBook lists the stored book", row IsNot Nothing AndAlso row.Contains("B1") AndAlso row.Contains("شاهنامه") AndAlso row.Contains("رمان"))
        row = Await FirstRow(Keys.F10, "ListMasterBook")
        Check("ListMasterBook lists the stored group", row IsNot Nothing AndAlso row.SequenceEqual({"G1", "رمان"}))
        row = Await FirstRow(Keys.F12, "ListReservationBook")
        Check("ListReservationBook lists the reserved book and who reserved it", row IsNot Nothing AndAlso row.Contains("B1") AndAlso row.Contains("مریم"))
        row = Await FirstRow(Keys.Control Or Keys.X, "ListExitBook")
        Check("ListExitBook lists the book on loan and its borrower", row IsNot Nothing AndAlso row.Contains("B1") AndAlso row.Contains("علی"))

        ' Nothing in the main window opens the report screen: it is opened here as the lists are.
        Dim opened As IAsyncResult = Shown("Form1").BeginInvoke(New MethodInvoker(Sub()
                                                                                      Using screen As New library_VB.report()
                                                                                          screen.ShowDialog()
                                                                                      End Using
                                                                                  End Sub))
        Dim report As Form = Await WaitForm("report")
        Check("the report screen lists the stored book", report IsNot Nothing AndAlso Rows(report).Length = 1 AndAlso Rows(report)(0).Contains("B1"))
        report.Close()
        Await Until(Function() opened.IsCompleted)
    End Function

End Module
