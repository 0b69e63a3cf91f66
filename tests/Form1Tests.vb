''' <summary>
''' Drives Form1 on the shared UI thread through button, menu and text changes, then checks the
''' editor's text, the window title, Form1's public state (DocumentExt, DocumentName, path, RTOP,
''' ScriptText) and the files written. Each test gets fresh default forms in a new empty working
''' folder from UI.Start or UI.StartNew. Every dialog is answered with OK by UI's timer, so a test
''' presets FolderBrowserDialog1.SelectedPath or OpenFileDialog1.FileName before the click that
''' opens it. It then checks UI.Modals for the captions or messages that appeared.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Snippets and expected texts are joined with CRLF, the separator Form1 puts before each
    ''' appended snippet.
    ''' </summary>
    ReadOnly NL As String = vbCrLf

    <Fact>
    Sub StartNewProject_OpensEditorWithNameAndExtension()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   Assert.Equal("Raldanix Script Maker - untitled.bat", f.Text)
                   Assert.True(f.PStart.Visible)
                   f.TBStartDocNom.Text = "demo"
                   ' The start combo uses the same order as the toolbar combo (0 .vbs, 1 .bat, 2
                   ' .html), so index 2 gives .html.
                   f.CBStartDocExt.SelectedIndex = 2
                   f.BStartNew.PerformClick()
                   Assert.False(f.PStart.Visible)
                   Assert.True(f.TabControl1.Visible And f.ToolStrip1.Visible)
                   Assert.Equal(".html", f.DocumentExt)
                   Assert.Equal(".html", f.ToolStripComboBox1.Text)
                   Assert.Equal("demo", f.TTBName.Text)
                   ' Renaming through the DocumentName field, as this does, shows the project file's .fsm.
                   Assert.Equal("Raldanix Script Maker - demo.fsm", f.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SnippetButtons_AppendEachOnANewLine()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   ' q holds one double-quote character, for building expected lines that contain
                   ' quotes.
                   Dim q = """"
                   ' Selecting the tab page first makes its buttons visible, and PerformClick
                   ' raises Click only on a control that can be selected.
                   f.TabControl1.SelectedTab = f.TabPage2
                   For Each b In {f.BBatint, f.BBatTitle, f.BBatcls, f.BBatText, f.BBatMakeBlock, f.BBatGoToBlock, f.Button1, f.Button15, f.Button16, f.Button17, f.Button18, f.Button19}
                       b.PerformClick()
                   Next
                   f.TabControl1.SelectedTab = f.TabPage3
                   For Each b In {f.BHTMText, f.BHTMHeadingBiggest, f.Button3, f.Button4, f.Button5}
                       b.PerformClick()
                   Next
                   f.TabControl1.SelectedTab = f.TabPage1
                   For Each b In {f.BGText, f.BEText, f.BETextT, f.BIQTextT, f.BGTextchain}
                       b.PerformClick()
                   Next
                   ' This menu item appends an empty call, the final "x=MSGBox()" in the expected
                   ' list.
                   f.MessageToolStripMenuItem.PerformClick()
                   Dim hello = "x=MSGBox(" & q & "Hello" & q & ")"
                   ' The list opens with "" because each snippet is preceded by a newline, so the
                   ' first one leaves an empty first line. The order follows the clicks: 12 batch
                   ' lines, 5 HTML lines, then the presets. BGTextchain adds six "Hello" lines in
                   ' a row.
                   Dim expected = {"", "@echo off", "title (your title)", "cls", "echo (your text)", ":your_block_name", "goto your_block_name",
                       "if %your_variable%==%your_varible_or_number% goto your_block_name", "pause",
                       "set your_variable=your_number_or_text_or_variable", "set /p your_variable=YourText:", "echo.", "timeout /t 10 >nul",
                       "<p>YourText</p>", "<h1>YourText</h1>", "<iframe src=" & q & "https://scripttools.example" & q & "></iframe>",
                       "<input type = " & q & "text" & q & " name=" & q & "Objname" & q & "value=" & q & "YourText" & q & ">",
                       "<input type = " & q & "submit" & q & "value=" & q & "YourText" & q & ">",
                       hello, "x=MSGBox(" & q & "Hello" & q & ",0+16)", "x=MSGBox(" & q & "Hello" & q & ",0+16," & q & "Title" & q & ")",
                       "x=MSGBox(" & q & "Hello" & q & ",0+32," & q & "Title" & q & ")", hello, hello, hello, hello, hello, hello, "x=MSGBox()"}
                   ' Comparing the whole text at once checks the order, the separators and the
                   ' fact that earlier lines are never replaced.
                   Assert.Equal(String.Join(NL, expected), f.RTBScripts.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ExtensionBox_SetsTheDocumentExtension()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   Dim exts = {".vbs", ".bat", ".html", ".txt"}
                   ' The toolbar combo's index i must give exts(i): 0 .vbs, 1 .bat, 2 .html, 3
                   ' .txt.
                   For i = 0 To 3
                       f.ToolStripComboBox1.SelectedIndex = i
                       Assert.Equal(exts(i), f.DocumentExt)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub Renaming_ClearsTheChosenFolder()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   ' Setting path directly stands for a folder already chosen. Typing in TTBName
                   ' then has to clear it again.
                   f.path = UI.NewFolder()
                   f.TTBName.Text = "other"
                   Assert.Equal("other", f.DocumentName)
                   Assert.Equal("", f.path)
                   Assert.Equal("Raldanix Script Maker - other.fsm", f.Text)
                   ' with no folder, Save asks for one
                   Dim folder = UI.NewFolder()
                   ' UI's timer answers the folder dialog with OK, so Save uses this preset
                   ' folder. "Browse For Folder" is the caption that dialog shows.
                   f.FolderBrowserDialog1.SelectedPath = folder
                   f.TSBSave.PerformClick()
                   Assert.Equal({"Browse For Folder"}, UI.Modals)
                   ' The project file is the document name plus .fsm, whatever the document's
                   ' extension.
                   Assert.True(File.Exists(Path.Combine(folder, "other.fsm")))
               End Sub)
    End Sub

    <Fact>
    Sub Save_WithAFolderChosen_WritesWithoutAsking()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 0)
                   f.path = UI.NewFolder()
                   f.RTBScripts.Text = "x=1"
                   ' Editing the script switches the title to the document's extension with a
                   ' trailing "*". A save removes the "*".
                   Assert.Equal("Raldanix Script Maker - demo.vbs*", f.Text)
                   f.SaveToolStripMenuItem1.PerformClick()
                   Assert.Empty(UI.Modals)
                   ' Save writes the editor's text unchanged into name.fsm inside path.
                   Assert.Equal("x=1", File.ReadAllText(Path.Combine(f.path, "demo.fsm")))
                   Assert.Equal("Raldanix Script Maker - demo.vbs", f.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SaveAsAndCompile_WriteIntoTheChosenFolder()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   Dim folder = UI.NewFolder()
                   f.RTBScripts.Text = "@echo off"
                   f.FolderBrowserDialog1.SelectedPath = folder
                   f.SaveAsToolStripMenuItem.PerformClick()
                   f.CompileToolStripMenuItem.PerformClick()
                   ' Save As and Compile together show two modal windows. Save As also stores the
                   ' picked folder in path, and Compile then writes name plus DocumentExt there.
                   Assert.Equal(2, UI.Modals.Count)
                   Assert.Equal(folder, f.path)
                   Assert.Equal("@echo off", File.ReadAllText(Path.Combine(folder, "demo.fsm")))
                   Assert.Equal("@echo off", File.ReadAllText(Path.Combine(folder, "demo.bat")))
               End Sub)
    End Sub

    <Fact>
    Sub FileNew_GoesBackToTheStartScreen()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 2)
                   f.RTBScripts.Text = "<p>x</p>"
                   ' File > New returns to the start screen and resets the editor text, the start
                   ' name and the start extension (back to .bat).
                   f.NewToolStripMenuItem.PerformClick()
                   Assert.True(f.PStart.Visible)
                   Assert.False(f.ToolStrip1.Visible)
                   Assert.Equal("", f.RTBScripts.Text)
                   Assert.Equal("", f.TBStartDocNom.Text)
                   Assert.Equal(".bat", f.CBStartDocExt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FileOpen_ThenSaveAs_WritesTheOpenedName()
        UI.Run(Sub()
                   ' The start name is "untitled", so the "demo" written later can only come from
                   ' the opened file's name without .fsm.
                   Dim f = UI.StartNew("untitled", 1)
                   Dim source = Path.Combine(UI.NewFolder(), "demo.fsm")
                   File.WriteAllText(source, "echo opened")
                   f.OpenFileDialog1.FileName = source
                   f.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal("echo opened", f.RTBScripts.Text)
                   Assert.Equal("demo", f.DocumentName)
                   Dim folder = UI.NewFolder()
                   f.FolderBrowserDialog1.SelectedPath = folder
                   f.SaveAsToolStripMenuItem.PerformClick()
                   Assert.Equal("echo opened", File.ReadAllText(Path.Combine(folder, "demo.fsm")))
               End Sub)
    End Sub

    <Fact>
    Sub LoadProject_OpensTheEditorWithTheFileAndTheStartName()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   Dim source = Path.Combine(UI.NewFolder(), "demo.fsm")
                   File.WriteAllText(source, "echo loaded")
                   f.TBStartDocNom.Text = "project"
                   f.OpenFileDialog1.FileName = source
                   ' Unlike the menu's Open, Button2 keeps the name typed on the start screen as
                   ' DocumentName and takes only the text from the file.
                   f.Button2.PerformClick()
                   Assert.Equal("echo loaded", f.RTBScripts.Text)
                   Assert.False(f.PStart.Visible)
                   Assert.Equal("project", f.DocumentName)
               End Sub)
    End Sub

    <Fact>
    Sub Execute_WritesTempFile_AndShowsHtmlInForm3()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   f.RTBScripts.Text = "echo hi"
                   ' Other extensions go to the shell's file association, which Mono here can't run.
                   Try
                       ' ToolStripButton1 writes the editor's text to "temp" plus DocumentExt in
                       ' the working folder, then runs that file.
                       f.ToolStripButton1.PerformClick()
                   Catch ex As ComponentModel.Win32Exception
                   End Try
                   Assert.Equal("echo hi", File.ReadAllText("temp.bat"))
                   ' Only .html output opens Form3.
                   Assert.False(UI.Forms.Form3.Visible)
                   ' Index 2 switches DocumentExt to .html, so the next run writes temp.html and
                   ' shows it in Form3.
                   f.ToolStripComboBox1.SelectedIndex = 2
                   f.RTBScripts.Text = "<p>hi</p>"
                   f.ToolStripButton1.PerformClick()
                   Assert.Equal("<p>hi</p>", File.ReadAllText("temp.html"))
                   Assert.True(UI.Forms.Form3.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub RealTimeOutput_RewritesTheTempFileOnEachEdit()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 2)
                   f.TabControl1.SelectedTab = f.TabPage3
                   f.CheckBox1.Checked = True
                   f.BHTMText.PerformClick()
                   ' With real-time output on, each change to the editor rewrites temp.html. The
                   ' file begins with CRLF because the snippet was appended to empty text.
                   Assert.Equal(NL & "<p>YourText</p>", File.ReadAllText("temp.html"))
                   f.RTBScripts.Text = "<h1>x</h1>"
                   Assert.Equal("<h1>x</h1>", File.ReadAllText("temp.html"))
                   ' ScriptText follows the editor as well, and Form3's timer displays it.
                   Assert.Equal("<h1>x</h1>", f.ScriptText)
                   f.CheckBox1.Checked = False
                   f.RTBScripts.Text = "unchanged"
                   ' Unchecking sets RTOP to 0, after which edits no longer touch temp.html.
                   Assert.Equal(0, f.RTOP)
                   Assert.Equal("<h1>x</h1>", File.ReadAllText("temp.html"))
               End Sub)
    End Sub
End Class
