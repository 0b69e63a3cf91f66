''' <summary>
''' Checks how the program starts, once as a separate built process and once with the Russian texts
''' loaded. The first test counts top-level windows titled with the untitled start caption before
''' and after launching the program. The second test recreates Form1 once a "rus" file exists in the
''' working folder.
''' </summary>
Public Class StartTests
    Private Shared Function StartWindows() As Integer
        ' xdotool prints one window id per line. Removing empty entries makes empty output count
        ' as 0.
        Using search = Process.Start(New ProcessStartInfo("xdotool", "search --name ""^Raldanix Script Maker - untitled.bat$""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return search.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        End Using
    End Function

    <Fact>
    Sub Program_OpensTheStartScreen()
        ' The built program as the README starts it, in its own process: one more start window.
        Dim before = StartWindows()
        ' A new empty working folder has no "rus" file, so the start caption is the English one
        ' being counted.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & UI.RepoFile("src/bin/Debug/net48/scriptmaker.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = UI.NewFolder()})
            Try
                Dim deadline = Date.Now.AddSeconds(30)
                ' Polls every 300 ms and stops at the first new window, after 30 seconds, or when
                ' the program exits.
                Do While StartWindows() = before AndAlso Date.Now < deadline AndAlso Not program.HasExited
                    Threading.Thread.Sleep(300)
                Loop
                Assert.False(program.HasExited)
                Assert.Equal(before + 1, StartWindows())
            Finally
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Sub RusFile_LoadsTheRussianTexts()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   Assert.Equal("Start New Project", f.BStartNew.Text)
                   ' Only the file's presence matters; its content is empty.
                   File.WriteAllText("rus", "")
                   ' Clearing the default instance makes the next access build a new Form1, whose
                   ' Load sees the file and calls Russian.Translate.
                   UI.Forms.Form1 = Nothing
                   f = UI.Forms.Form1
                   f.Show()
                   Assert.Equal("Начать новый проект", f.BStartNew.Text)
                   Assert.Equal("Сообщения об ошибках (.vbs)", f.TabPage1.Text)
                   Assert.Equal("очистить экран (cls)", f.BBatcls.Text)
                   Assert.Equal("Открыть", f.OpenToolStripMenuItem.Text)
                   Assert.Equal("Справка", f.ToolStripButton2.Text)
               End Sub)
    End Sub
End Class
