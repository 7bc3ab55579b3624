''' <summary>The main window opens each screen by its menu item's shortcut key.</summary>
Module MainWindowTests

    ''' <summary>
    ''' Open sends each key through the main window's ProcessCmdKey, and the value is the Name of
    ''' the form that Shown must then find visible; combined entries such as Control Or S are Keys
    ''' flags.
    ''' </summary>
    Private ReadOnly Shortcuts As New Dictionary(Of Keys, String) From {
        {Keys.F1, "RegisterStudent"}, {Keys.F2, "RegisterProfessor"}, {Keys.F3, "RegisterBook"},
        {Keys.F4, "GroupBook"}, {Keys.F5, "ReservationBook"}, {Keys.Control Or Keys.S, "FormSendBookStudent"},
        {Keys.Control Or Keys.R, "FormReciveBookStudent"}, {Keys.Control Or Keys.O, "FormSendBookProfessor"},
        {Keys.Control Or Keys.P, "FormReciveBookProfessor"}, {Keys.F6, "SearchStudent"}, {Keys.F7, "SearchProfessort"},
        {Keys.F8, "SearchBook"}, {Keys.F9, "ListFullBook"}, {Keys.F10, "ListMasterBook"},
        {Keys.F12, "ListReservationBook"}, {Keys.Control Or Keys.X, "ListExitBook"}}

    Public Async Function Run() As Task
        Dim missing As New List(Of String)
        For Each item As KeyValuePair(Of Keys, String) In Shortcuts
            ' Open waits for the screen opened before to give the main window back, so each screen
            ' is closed below before the next key is sent; a screen that does not come within ten
            ' seconds gives Nothing.
            Dim screen As Form = Await Open(item.Key, item.Value)
            If screen Is Nothing Then
                missing.Add(item.Value)
            Else
                screen.Close()
                ' Waiting until the screen is hidden keeps Shown in the next round from finding
                ' this form.
                Await Until(Function() Not screen.Visible)
            End If
        Next
        ' The detail names each screen that did not come up.
        Check("each shortcut key of the main window opens its screen", missing.Count = 0, String.Join(", ", missing))
    End Function

End Module
