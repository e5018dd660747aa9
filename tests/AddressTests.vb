''' <summary>
''' Checks that clicking by_Label1 on Main opens its address through xdg-open. A temporary folder
''' holding an xdg-open script is put first on PATH, and the script records its argument by writing
''' a ".new" file and then renaming it, so the file appears only once it is complete. The test polls
''' for that file for up to ten seconds, and the Finally block restores PATH and deletes the folder
''' even when the assertion fails.
''' </summary>
Public Class AddressTests

    <Fact>
    Public Sub ClickingTheAddressOpensItInTheBrowser()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim opened = IO.Path.Combine(folder, "opened")
        ' A stand-in xdg-open, first on PATH, that records the address that it is given.
        Dim script = IO.Path.Combine(folder, "xdg-open")
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$1"" > '" & opened & ".new' && mv '" & opened & ".new' '" & opened & "'" & vbLf)
        ' Without the execute bit, the PATH lookup would pass over the script.
        Process.Start("chmod", "+x " & script).WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            Using form As New torsalor.Main
                form.Show()
                ' OnClick is Protected and a Label has no PerformClick, so the Click is raised
                ' through reflection.
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.by_Label1, {EventArgs.Empty})
                Dim waited = Stopwatch.StartNew()
                While Not IO.File.Exists(opened) AndAlso waited.Elapsed.TotalSeconds < 10
                    Threading.Thread.Sleep(100)
                End While
                ' echo ends its line with a newline, hence the trailing vbLf.
                Assert.Equal("http://wordgame.example/" & vbLf, IO.File.ReadAllText(opened))
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Class
