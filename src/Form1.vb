''' <summary>
''' Main window that serves as a menu hub: each menu or toolbar handler opens one other form modally
''' through that form's Visual Basic default instance, and one menu item closes this window. No data
''' passes between Form1 and the forms it opens. Each handler hands control to its dialog and waits
''' until that dialog is closed before Form1 takes input again.
''' </summary>
Public Class Form1
    
    ''' <summary>
    ''' Nothing is set up at load, because each dialog's default instance is created the first time
    ''' its handler references it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub toolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripMenuItem2.Click
        ' ShowDialog is modal, so this handler returns only after the dialog closes. A form closed
        ' this way is hidden rather than disposed, so the next click brings back the same default
        ' instance, with whatever its controls held, unless that form resets itself.
        RegisterStudent.ShowDialog()
    End Sub

    Private Sub toolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripMenuItem3.Click
        RegisterProfessor.ShowDialog()
    End Sub

    Private Sub toolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripMenuItem4.Click
        RegisterBook.ShowDialog()
    End Sub

    Private Sub toolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripMenuItem5.Click
        GroupBook.ShowDialog()
    End Sub

    Private Sub toolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripMenuItem6.Click
        ReservationBook.ShowDialog()
    End Sub

    Private Sub toolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripMenuItem7.Click
        ' Because every dialog runs modally, none is open when this item can be clicked, so
        ' closing Form1 leaves no dialog behind.
        Close()
    End Sub

    Private Sub TlsInputBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsInputBook.Click
        FormSendBookStudent.ShowDialog()
    End Sub

    Private Sub TlsSendBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsSendBook.Click
        FormReciveBookStudent.ShowDialog()
    End Sub

    Private Sub TlsInputBookProfessor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsInputBookProfessor.Click
        FormSendBookProfessor.ShowDialog()
    End Sub

    Private Sub TlsSendBookProfessor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsSendBookProfessor.Click
        FormReciveBookProfessor.ShowDialog()
    End Sub

    Private Sub TlsFullListBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsFullListBook.Click
        ListFullBook.ShowDialog()
    End Sub

    Private Sub TlsSearchStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsSearchStudent.Click
        SearchStudent.ShowDialog()
    End Sub

    Private Sub TlsSearchProfessor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsSearchProfessor.Click
        SearchProfessort.ShowDialog()
    End Sub

    Private Sub TlsSearchBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsSearchBook.Click
        SearchBook.ShowDialog()
    End Sub

    Private Sub TlsMasterListBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsMasterListBook.Click
        ListMasterBook.ShowDialog()
    End Sub

    Private Sub TlsReservationListBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsReservationListBook.Click
        ListReservationBook.ShowDialog()
    End Sub

    Private Sub TlsExitListBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsExitListBook.Click
        ' As with each handler here, this item cannot be clicked again while its list is open,
        ' since the modal dialog blocks input to Form1.
        ListExitBook.ShowDialog()
    End Sub
End Class
