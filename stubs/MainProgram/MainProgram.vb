' Stand-in for the main school program, which is not part of this project: the updater's
' RunFile starts it. It only records that it was started, in MainProgram.log beside it.
Imports System.IO

Module MainProgram
    Sub Main()
        Dim line As String = "MainProgram started " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        Console.WriteLine(line)
        File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MainProgram.log"), line & Environment.NewLine)
    End Sub
End Module
