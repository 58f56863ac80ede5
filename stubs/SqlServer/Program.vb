' Stand-in for Microsoft SQL Server for MIBENIA's tests and runs.
' Usage: SqlServer --port N --db FILE --script FILE.sql [--reset]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        Text.Encoding.RegisterProvider(Text.CodePagesEncodingProvider.Instance)
        Dim port = 14330, db = "MIBENIA.db", script As String = Nothing, reset = False
        For i = 0 To args.Length - 1
            Select Case args(i).ToLowerInvariant()
                Case "--port" : i += 1 : port = CInt(args(i))
                Case "--db" : i += 1 : db = args(i)
                Case "--script" : i += 1 : script = args(i)
                Case "--reset" : reset = True
            End Select
        Next
        If reset AndAlso File.Exists(db) Then File.Delete(db)
        Dim fresh = Not File.Exists(db)
        Dim engine As New Engine(db)
        If fresh AndAlso script IsNot Nothing Then engine.RunScript(script)
        ' Listens on the loopback address only, with port 14330 by default, whereas a default SQL
        ' Server instance uses TCP port 1433.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("ready")
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim conn As New TdsConn(client, engine)
            Dim th As New Thread(AddressOf conn.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function
End Module
