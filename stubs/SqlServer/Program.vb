' SQL Server stand-in: listens on 127.0.0.1 and serves each client connection on its own thread.
' Arguments: the database file (made from the schema when it does not exist yet), the schema
' file, and the port.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Sub Main(ByVal args As String())
        Dim data As New Database(args(0), args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(2)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & args(2))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(AddressOf New Session(client, data).Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

End Module
