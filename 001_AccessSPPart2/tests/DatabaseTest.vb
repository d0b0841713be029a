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

    ''' <summary>
    ''' Runs a click and returns the titles of the dialogs it shows, a title a line. As a user would,
    ''' it types each answer in turn into a dialog's text box and presses OK, and closes the
    ''' dialogs that come after the answers run out.
    ''' </summary>
    Protected Shared Function Dialogs(ByVal click As Action, ByVal ParamArray answers As String()) As String
        Dim titles As String = ""
        Dim answered As Integer = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each dialog As Form In Application.OpenForms
                                           If dialog.Modal AndAlso dialog.Visible Then
                                               titles &= dialog.Text & vbLf
                                               If answered < answers.Length Then
                                                   dialog.Controls.OfType(Of TextBox)().First().Text = answers(answered)
                                                   answered += 1
                                                   dialog.AcceptButton.PerformClick()
                                               Else
                                                   dialog.Close()
                                               End If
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
