' The working directory is process-wide, so the tests of an assembly run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts in a new temporary folder, made the working directory, holding a fresh
''' Northwind.mdb made from Northwind.sql with sqlite3, as the README makes it.
''' </summary>
Public MustInherit Class DatabaseTest
    Implements IDisposable

    Private ReadOnly previousDirectory As String = Directory.GetCurrentDirectory()
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        Sql(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Northwind.sql")))
    End Sub

    ''' <summary>Runs statements on Northwind.mdb with sqlite3 and returns what it prints, a row a line.</summary>
    Protected Shared Function Sql(ByVal statements As String) As String
        Dim info As New ProcessStartInfo("sqlite3", "Northwind.mdb") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Using sqlite3 As Process = Process.Start(info)
            sqlite3.StandardInput.Write(statements)
            sqlite3.StandardInput.Close()
            Dim output As String = sqlite3.StandardOutput.ReadToEnd()
            sqlite3.WaitForExit()
            Return output
        End Using
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(previousDirectory)
        Directory.Delete(folder, True)
    End Sub
End Class
