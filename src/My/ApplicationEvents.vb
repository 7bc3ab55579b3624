Namespace My

    Partial Friend Class MyApplication

        ' The main window opens its screens as their default instances with ShowDialog, which leaves
        ' them undisposed; they are disposed as the program ends, while the drawing library is still up.
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shutdown
            For Each screen As Reflection.PropertyInfo In My.Forms.GetType().GetProperties()
                screen.SetValue(My.Forms, Nothing)
            Next
        End Sub

    End Class

End Namespace
