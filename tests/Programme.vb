Imports System.Runtime.InteropServices

''' <summary>
''' L'entrée de l'exe des tests : lance xunit, ou, avec "--scenario Nom", le scénario Nom de
''' Scenarios dans ce processus (un scénario qui finit par End termine le processus).
''' </summary>
Module Programme

    ' Mono plante parfois en s'arrêtant après les tests (un thread du pool pendant l'arrêt) :
    ' la sortie est vidée puis le processus quitte sans ce passage.
    <DllImport("libc", EntryPoint:="_exit")>
    Private Sub Quitter(code As Integer)
    End Sub

    Function Main(args As String()) As Integer
        If args.Length = 2 AndAlso args(0) = "--scenario" Then
            Console.OutputEncoding = Text.Encoding.UTF8
            GetType(Scenarios).GetMethod(args(1)).Invoke(Nothing, Nothing)
            Console.WriteLine("Toujours là")
            Return 0
        End If
        Dim code As Integer = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Console.Out.Flush()
        Quitter(code)
        Return code
    End Function

End Module
