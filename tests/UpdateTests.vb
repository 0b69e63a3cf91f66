''' <summary>Update button against stubs/update-server.sh, which serves version.txt on this machine.</summary>
Public Class UpdateTests
    ''' <summary>
    ''' Runs the stub with the version to serve and fails the test unless the script exits with 0,
    ''' before any test body starts.
    ''' </summary>
    Private Shared Sub Serve(version As String)
        Using server = Process.Start("bash", """" & UI.RepoFile("stubs/update-server.sh") & """ " & version)
            server.WaitForExit()
            Assert.Equal(0, server.ExitCode)
        End Using
    End Sub

    <Fact>
    Sub SameVersion_SaysItIsTheLatest()
        Serve("1.2.0.0")
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   f.ToolStripButton3.PerformClick()
                   Assert.Equal({"This Script Maker is on it's Latest Version!"}, UI.Modals)
               End Sub)
    End Sub

    <Fact>
    Sub OtherVersion_RemovesTheOldUpdaterAndNamesTheNewVersion()
        Serve("1.3.0.0")
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   File.WriteAllText("Updater.exe", "old")
                   Try
                       f.ToolStripButton3.PerformClick()
                   Catch ex As ComponentModel.Win32Exception
                       ' Mono here can't hand the download address to a shell.
                   End Try
                   Assert.False(File.Exists("Updater.exe"))
                   ' The only modal message names the served version.
                   Assert.Equal({"Update to 1.3.0.0!"}, UI.Modals)
               End Sub)
    End Sub

    <Fact>
    Sub StoppedServer_LeavesTheEditorOpenWithNoMessage()
        ' The host still answers a ping, but nothing answers the version file request.
        Using kill = Process.Start("pkill", "-f ""s_server .*scripttools-example""")
            kill.WaitForExit()
        End Using
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   f.ToolStripButton3.PerformClick()
                   ' A failed request shows no window and leaves the editor open.
                   Assert.Empty(UI.Modals)
                   Assert.False(f.IsDisposed)
               End Sub)
    End Sub
End Class
