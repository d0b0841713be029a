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

    ''' <summary>Runs a click, closes each dialog it shows as a user would, and returns their titles, a title a line.</summary>
    Protected Shared Function Dialogs(ByVal click As Action) As String
        Dim titles As String = ""
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each dialog As Form In Application.OpenForms
                                           If dialog.Modal AndAlso dialog.Visible Then
                                               titles &= dialog.Text & vbLf
                                               dialog.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            click()
        End Using
        Return titles
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(previousDirectory)
        Directory.Delete(folder, True)
    End Sub
End Class
