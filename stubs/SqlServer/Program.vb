' Stand-in for SQL Server: speaks TDS on a loopback port and hands the SQL to SQLite
' (one SQLite file per database in the data folder). This file: command line, start scripts, listener.
'
'   SqlServerStub.exe <port> <dataFolder> [script.sql ...]
'
' Runs each script as `sqlcmd -i` would, listens on 127.0.0.1:<port>, prints "ready" and serves
' every connection on its own thread until killed.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program

    Function Main(args As String()) As Integer
        Dim port As Integer
        If args.Length < 2 OrElse Not Integer.TryParse(args(0), port) Then
            Console.Error.WriteLine("usage: SqlServerStub.exe <port> <dataFolder> [script.sql ...]")
            Return 2
        End If
        Dim folder = Path.GetFullPath(args(1))
        Directory.CreateDirectory(folder)
        For Each script In args.Skip(2)
            RunScript(script, folder)
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.Out.WriteLine("ready")
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Call New TdsConnection(client, folder).Run())
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

    ''' <summary>Runs a script as sqlcmd -i does: batches end at lines that are just GO; a failing
    ''' batch is reported on stderr and the next one runs.</summary>
    Sub RunScript(file As String, folder As String)
        Using session As New SqlSession(folder, "master")
            Dim batch As New StringBuilder
            For Each line In IO.File.ReadAllLines(file).Concat({"GO"})
                If Not line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                    batch.AppendLine(line)
                    Continue For
                End If
                If batch.ToString().Trim() <> "" Then
                    Try
                        session.Execute(batch.ToString(), Nothing)
                    Catch ex As SqlFailure
                        Console.Error.WriteLine($"{Path.GetFileName(file)}: {ex.Message}")
                    End Try
                End If
                batch.Clear()
            Next
        End Using
    End Sub

End Module
