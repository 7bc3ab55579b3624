Imports System.Reflection

''' <summary>
''' Drives the program's own screens from inside its message loop, as a user does: finds the shown
''' screens, types into their boxes, presses their buttons, and reads back boxes and message boxes.
''' </summary>
Module Harness

    Public Passed As Integer
    Public Failed As Integer
    Public Unhandled As Exception

    Public Sub Check(ByVal name As String, ByVal ok As Boolean, Optional ByVal detail As String = "")
        If ok Then
            Passed += 1
            Console.WriteLine("PASS " & name)
        Else
            Failed += 1
            Console.WriteLine("FAIL " & name & " " & detail)
        End If
    End Sub

    ''' <summary>Waits up to ten seconds for the condition; True once it holds.</summary>
    Public Async Function Until(ByVal condition As Func(Of Boolean)) As Task(Of Boolean)
        For i As Integer = 1 To 200
            If condition() Then Return True
            Await Task.Delay(50)
        Next
        Return False
    End Function

    Public Function Shown(ByVal name As String) As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Name = name AndAlso f.Visible)
    End Function

    ''' <summary>The shown screen of that name, once it is up; Nothing if it does not come.</summary>
    Public Async Function WaitForm(ByVal name As String) As Task(Of Form)
        Await Until(Function() Shown(name) IsNot Nothing)
        Return Shown(name)
    End Function

    Public Function Box(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>The last press or double-click, done once its handler has returned.</summary>
    Private Pending As IAsyncResult

    Public Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        Box(f, name).Text = text
    End Sub

    ''' <summary>
    ''' Presses a button after the current step, so that a screen or message box that it opens
    ''' modally runs its own loop while the script goes on.
    ''' </summary>
    Public Sub Press(ByVal f As Form, ByVal name As String)
        Dim b As Button = CType(Box(f, name), Button)
        Pending = f.BeginInvoke(New MethodInvoker(AddressOf b.PerformClick))
    End Sub

    ''' <summary>
    ''' The text of the message box that comes up, answered by its button of that result (OK
    ''' unless told), once the handler that showed it has returned; Nothing if none comes.
    ''' </summary>
    Public Async Function Message(Optional ByVal answer As DialogResult = DialogResult.OK) As Task(Of String)
        Dim found As Form = Nothing
        Await Until(Function()
                        found = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                        Return found IsNot Nothing
                    End Function)
        If found Is Nothing Then Return Nothing
        Dim text As String = CStr(found.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(found))
        Dim button As Button = found.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = answer.ToString())
        If button IsNot Nothing Then button.PerformClick() Else found.Close()
        Await Until(Function() Not Application.OpenForms.Cast(Of Form).Contains(found) AndAlso (Pending Is Nothing OrElse Pending.IsCompleted))
        Return text
    End Function

    ''' <summary>True once the last press has returned without a message box; one that comes is closed.</summary>
    Public Async Function Quiet() As Task(Of Boolean)
        Await Until(Function() Pending.IsCompleted OrElse Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType().Name = "MessageBoxForm"))
        If Pending.IsCompleted Then Return True
        Console.WriteLine("  message: " & Await Message())
        Return False
    End Function

    ''' <summary>
    ''' Presses a shortcut key on the screen, as its message loop hands a key down on; done once
    ''' what the key opened has closed again.
    ''' </summary>
    Public Function PressKey(ByVal f As Form, ByVal key As Keys) As IAsyncResult
        Return f.BeginInvoke(New MethodInvoker(Sub()
                                                   Dim down As Message = Windows.Forms.Message.Create(f.Handle, &H100, New IntPtr(key And Keys.KeyCode), IntPtr.Zero)
                                                   GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {down, key})
                                               End Sub))
    End Function

    ''' <summary>The row of the grid whose first cell holds the code.</summary>
    Public Function Row(ByVal f As Form, ByVal gridName As String, ByVal code As String) As DataGridViewRow
        Return CType(Box(f, gridName), DataGridView).Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value).Trim() = code)
    End Function

    Public Function Cell(ByVal f As Form, ByVal gridName As String, ByVal code As String, ByVal column As String) As DataGridViewCell
        Return Row(f, gridName, code).Cells(column)
    End Function

    ''' <summary>The codes in the first column of the grid, row by row.</summary>
    Public Function Codes(ByVal f As Form, ByVal gridName As String) As String()
        Return CType(Box(f, gridName), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value).Trim()).ToArray()
    End Function

    Public Sub DoubleClickRow(ByVal f As Form, ByVal gridName As String, ByVal code As String)
        Dim grid As DataGridView = CType(Box(f, gridName), DataGridView)
        grid.CurrentCell = Row(f, gridName, code).Cells(0)
        Pending = f.BeginInvoke(New MethodInvoker(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {EventArgs.Empty})))
    End Sub

    Private LastOpened As IAsyncResult

    ''' <summary>
    ''' Opens a screen from the main window by its shortcut key, once the screen opened before has
    ''' given the main window back; Nothing if it does not come up.
    ''' </summary>
    Public Async Function Open(ByVal key As Keys, ByVal name As String) As Task(Of Form)
        Await Until(Function() LastOpened Is Nothing OrElse LastOpened.IsCompleted)
        LastOpened = PressKey(Shown("Form1"), key)
        Return Await WaitForm(name)
    End Function

    ''' <summary>Closes the screen by its exit button and waits until it is gone.</summary>
    Public Async Function CloseScreen(ByVal f As Form, Optional ByVal exitButton As String = "BtnExit") As Task
        Press(f, exitButton)
        Await Until(Function() Not f.Visible)
    End Function

End Module
