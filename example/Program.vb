Imports System.IO

Module Program

    ''' <summary>Usage: POPrintExample.exe storecode yyyy-MM-dd series number [pending]</summary>
    Sub Main(ByVal args() As String)
        Dim site As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))
        Console.WriteLine(POPrintHost.Run(site, args))
    End Sub

End Module
