' Stands in for the BusinessLog server (not part of this project): the console program that
' answers the viewer on the named pipe BusinessLogPipe from SQLite databases in a data folder.
' Usage: mono BusinessLogServer.exe <dataFolder>
Imports System.IO
Imports System.Threading

Module Program

    Sub Main(args As String())
        Dim cartella As String = "data"
        If args.Length > 0 Then
            cartella = args(0)
        End If
        cartella = Path.GetFullPath(cartella)

        Try
            Server.Avvia(cartella)
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Environment.Exit(1)
        End Try
        Console.WriteLine("BusinessLogServer in ascolto sulla pipe " & Server.NomePipe & ", dati in " & cartella)
        Console.WriteLine("Ctrl+C per terminare.")

        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
