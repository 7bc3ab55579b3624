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

    Public Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        Box(f, name).Text = text
    End Sub

    ''' <summary>
    ''' Presses a button after the current step, so that a screen or message box that it opens
    ''' modally runs its own loop while the script goes on.
    ''' </summary>
    Public Sub Press(ByVal f As Form, ByVal name As String)
        Dim b As Button = CType(Box(f, name), Button)
        f.BeginInvoke(New MethodInvoker(AddressOf b.PerformClick))
    End Sub

    ''' <summary>
    ''' The text of the message box that comes up, closed by the script as the user's OK; Nothing
    ''' if none comes.
    ''' </summary>
    Public Async Function Message() As Task(Of String)
        Dim found As Form = Nothing
        Await Until(Function()
                        found = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                        Return found IsNot Nothing
                    End Function)
        If found Is Nothing Then Return Nothing
        Dim text As String = CStr(found.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(found))
        found.Close()
        Await Until(Function() Not Application.OpenForms.Cast(Of Form).Contains(found))
        Return text
    End Function

End Module
