''' <summary>
''' Test helper: runs the SQL Server stand-in (stubs/SqlServer, built beside the tests with its
''' scripts) while the SQL tests run.
''' </summary>
Public Class SqlServerStandIn
    Implements IDisposable

    Private ReadOnly Server As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServer.exe") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})

    Public Sub New()
        ' It writes its first line once it listens.
        Server.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
    End Sub

End Class
