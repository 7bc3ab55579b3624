Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Imaging

''' <summary>
''' Stores a book through the procedure InsertBook; ErrorMessage keeps the text of the last failure.
''' </summary>
Public Class Book

    ''' <summary>
    ''' InsertBook sets this only when it fails, so after a success it still holds the text of an
    ''' earlier failure.
    ''' </summary>
    Public ErrorMessage As String

    ''' <summary>
    ''' Every text argument is sent under a parameter of the same name. The result is True only when
    ''' Db.DoCommad reports success. img must be an image, because Save is called on it with no
    ''' check.
    ''' </summary>
    Public Function InsertBook(ByVal BookID As String, ByVal BookName As String, ByVal BookWritenBy As String, ByVal BookData As String, ByVal BookDescription As String, ByVal BookTitle As String, ByVal BookISBN As String, ByVal img As Image) As Boolean
        Dim Db As New Full_Library_.MainDb
        Dim Command As New SqlCommand
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandText = "InsertBook"
        Command.Parameters.AddWithValue("@BookID", BookID)
        Command.Parameters.AddWithValue("@BookName", BookName)
        Command.Parameters.AddWithValue("@BookWritenBy", BookWritenBy)
        Command.Parameters.AddWithValue("@BookData", BookData)
        Command.Parameters.AddWithValue("@BookDescription", BookDescription)
        Command.Parameters.AddWithValue("@BookTitle", BookTitle)
        Command.Parameters.AddWithValue("@BookISBN", BookISBN)
        ' The photo is stored as JPEG bytes, as RegisterStudent sends it.
        Using ms As New MemoryStream
            img.Save(ms, ImageFormat.Jpeg)
            ' ToArray copies the encoded bytes before the Using block disposes the stream, so the
            ' parameter keeps the whole picture.
            Command.Parameters.AddWithValue("@img", ms.ToArray())
        End Using
        If Db.DoCommad(Command) Then
            Return True
        End If
        ' The database wrapper's message is copied here so that a caller holding this Book can
        ' show why the insert failed.
        ErrorMessage = Db.ErrorMessage
        Return False
    End Function

End Class
