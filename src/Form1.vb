' Builds script text in an editor and saves, exports or runs it. Buttons and menu items append
' fixed batch, VBScript or HTML snippets to RTBScripts, and the start panel PStart picks the first
' document name and extension. DocumentName, DocumentExt and path are shared state: they build the
' window title, the .fsm save file (path\DocumentName.fsm) and the compiled file
' (path\DocumentName plus DocumentExt). Running a script writes "temp" plus the extension into the
' current directory and then either launches it or shows it in Form3. A toolbar button compares
' the product version with a downloaded version file.
Imports System.IO
Imports System.Net

Public Class Form1
    ''' <summary>
    ''' The title is rebuilt in several handlers as TitleText &amp; " - " &amp; DocumentName &amp;
    ''' DocumentExt, and a trailing * marks edits made since the last save or export.
    ''' </summary>
    Public TitleText As String = "Raldanix Script Maker"
    ''' <summary>
    ''' The update check skips the comparison when this is empty and otherwise looks for it as a
    ''' substring of the downloaded page.
    ''' </summary>
    Private versiontext As String = Application.ProductVersion
    Public DocumentName As String = "untitled"
    Public DocumentExt As String = ".bat"
    Public ScriptText As String
    ''' <summary>
    ''' Empty until a save or compile folder is chosen; VB string "=" treats Nothing as "", so
    ''' SaveDoc asks for a folder in both cases.
    ''' </summary>
    Public path As String
    Public PageURL As String
    ''' <summary>
    ''' Set to 1 while CheckBox1 is checked and to 0 when it is unchecked.
    ''' </summary>
    Public RTOP As Integer
    Dim TextScript As String
    ''' <summary>
    ''' Set to True when the ping or the version request fails; nothing in this class sets it back
    ''' to False.
    ''' </summary>
    Dim offline As Boolean
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Puts the start panel at Tind's position so it occupies the same area on screen.
        PStart.Location = Tind.Location
        ' Index 1 is ".bat" in StartCheckExt, matching the DocumentExt default; the change event
        ' runs StartCheckExt only if the index actually changes.
        CBStartDocExt.SelectedIndex = 1
        'Check Language
        If My.Computer.FileSystem.FileExists("rus") Then
            Russian.Translate()

        End If
        'set Documetn Name to TexBox Start
        TBStartDocNom.Text = DocumentName
        ' set Formtext
        Me.Text = TitleText & " - " & DocumentName & DocumentExt
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub BGText_Click(sender As Object, e As EventArgs) Handles BGText.Click
        ' Each snippet handler appends TEnter.Text and then the snippet, with TQA.Text placed on
        ' both sides of every literal; assigning Text raises RTBScripts_TextChanged, which adds
        ' the * and may rewrite the live output file.
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ")"
    End Sub

    ''' <summary>
    ''' Runs the current text: it overwrites "temp" plus DocumentExt in the current directory (False
    ''' means no append), then hands the file to the shell or shows it in Form3.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim fs As System.IO.StreamWriter
        fs = New System.IO.StreamWriter("temp" & DocumentExt, False)
        fs.Write(RTBScripts.Text)
        fs.Close()
        If DocumentExt <> ".html" Then
            If My.Computer.FileSystem.FileExists("temp" & DocumentExt) Then
                ' Process.Start on a file name opens it with the program that the shell associates
                ' with its extension, for example .bat with the command interpreter.
                System.Diagnostics.Process.Start("temp" & DocumentExt)
            End If
        Else
            Form3.Show()
            ' The URL is built from the current directory, which must be the same directory the
            ' file was just written to under its relative name.
            Form3.WebBrowser1.Navigate("file:\\" & My.Computer.FileSystem.CurrentDirectory & "\temp" & DocumentExt)
        End If
    End Sub

    Private Sub BEText_Click(sender As Object, e As EventArgs) Handles BEText.Click
        ' The second MSGBox argument 0+16 asks VBScript for the critical-stop icon, where the
        ' plain variant passes only the text.
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ",0+16)"
    End Sub

    Private Sub BETextT_Click(sender As Object, e As EventArgs) Handles BETextT.Click
        ' Same as the error box, with a third argument that sets the box title.
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ",0+16," + TQA.Text + "Title" + TQA.Text + ")"
    End Sub

    Private Sub BIQTextT_Click(sender As Object, e As EventArgs) Handles BIQTextT.Click
        ' 0+32 selects the question-mark icon in VBScript's MsgBox.
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ",0+32," + TQA.Text + "Title" + TQA.Text + ")"
    End Sub

    Private Sub MessageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MessageToolStripMenuItem.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox()"
    End Sub

    ''' <summary>
    ''' Runs on every edit, including edits made by snippet buttons and by loading a file, so typing
    ''' ten characters with live output on rewrites the temp file ten times.
    ''' </summary>
    Private Sub RTBScripts_TextChanged(sender As Object, e As EventArgs) Handles RTBScripts.TextChanged
        ' Realtimeoutput
        If CheckBox1.Checked = True Then
            RTOP = 1
            ScriptText = RTBScripts.Text
            Dim fs As System.IO.StreamWriter
            fs = New System.IO.StreamWriter("temp" & DocumentExt, False)
            fs.Write(ScriptText)
            fs.Close()
        End If

        'add a * to documetn name 
        If Me.Text <> TitleText & " - " & DocumentName & DocumentExt & "*" Then
            Me.Text = TitleText & " - " & DocumentName & DocumentExt & "*"
        End If
    End Sub
    ''' <summary>
    ''' FolderBrowserDialog1 asks for a folder, and SelectedPath holds it. The file name comes
    ''' from DocumentName, for example folder C:\work and name demo give C:\work\demo.fsm. The .fsm
    ''' file holds only the editor text; the extension is not stored.
    ''' </summary>
    Public Sub SaveAsScript()
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The * is removed only when the dialog returns OK; after a cancel the title and path
            ' stay unchanged.
            Me.Text = TitleText & " - " & DocumentName & DocumentExt

            'save as 
            path = FolderBrowserDialog1.SelectedPath
            Dim f As StreamWriter
            f = New StreamWriter(path & "\" & DocumentName & ".fsm", False)
            f.Write(RTBScripts.Text)
            f.Close()
        End If
    End Sub
    ''' <summary>
    ''' Exports the editor text under the chosen extension, for example folder C:\work, name demo
    ''' and ".bat" give C:\work\demo.bat. It also sets path, so a later SaveDoc writes demo.fsm into
    ''' the same folder without asking.
    ''' </summary>
    Public Sub CompileAsScript()
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.Text = TitleText & " - " & DocumentName & DocumentExt

            ' Snapshot of the text as exported; the file itself is written from RTBScripts.Text.
            ScriptText = RTBScripts.Text
            'save as 
            path = FolderBrowserDialog1.SelectedPath
            Dim f As StreamWriter
            f = New StreamWriter(path & "\" & DocumentName & DocumentExt, False)
            f.Write(RTBScripts.Text)
            f.Close()
        End If
    End Sub
    ''' <summary>
    ''' Overwrites path\DocumentName.fsm once a folder is known; DocumentName at save time decides
    ''' the file name, so renaming through TTBName clears path first and forces a new folder choice.
    ''' </summary>
    Public Sub SaveDoc()
        If path = "" Then
            SaveAsScript()
        Else
            Me.Text = TitleText & " - " & DocumentName & DocumentExt
            Dim f As StreamWriter
            f = New StreamWriter(path & "\" & DocumentName & ".fsm", False)
            f.Write(RTBScripts.Text)
            f.Close()
        End If
    End Sub
    Private Sub TSBSave_Click(sender As Object, e As EventArgs) Handles TSBSave.Click
        SaveDoc()
    End Sub

    Private Sub BCustomErrorMaker_Click(sender As Object, e As EventArgs) Handles BCustomErrorMaker.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Appends six identical message-box lines, each through its own Text assignment, so
    ''' TextChanged fires six times.
    ''' </summary>
    Private Sub BGTextchain_Click(sender As Object, e As EventArgs) Handles BGTextchain.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ")"
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ")"
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ")"
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ")"
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ")"
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "x=MSGBox(" + TQA.Text + "Hello" + TQA.Text + ")"
    End Sub


    ''' <summary>
    ''' Opens the site in the default browser through the shell.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("https://scripttools.example")
    End Sub

    ''' <summary>
    ''' Loading leaves path and DocumentExt as they were, so a later Save writes to the previous
    ''' folder if one was set, and the title is updated only by the * from TextChanged.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' DocumentName becomes the opened file's bare name; the folder and extension come at save.
        DocumentName = System.IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)
        Dim OpenDoc As StreamReader
        OpenDoc = New StreamReader(OpenFileDialog1.FileName)
        RTBScripts.Text = OpenDoc.ReadToEnd()
        OpenDoc.Close()

    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveAsScript()
    End Sub

    ''' <summary>
    ''' Any rename clears path so the next Save asks for a folder again; here the title shows ".fsm"
    ''' rather than DocumentExt.
    ''' </summary>
    Private Sub TTBName_TextChanged(sender As Object, e As EventArgs) Handles TTBName.TextChanged
        DocumentName = TTBName.Text
        path = ""
        Me.Text = TitleText & " - " & DocumentName & ".fsm"
    End Sub

    Private Sub SaveToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem1.Click
        SaveDoc()
    End Sub

    Private Sub CompileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompileToolStripMenuItem.Click
        CompileAsScript()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        AboutBox1.Show()
    End Sub

    Private Sub BBatint_Click(sender As Object, e As EventArgs) Handles BBatint.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "@echo off"
    End Sub

    Private Sub BBatTitle_Click(sender As Object, e As EventArgs) Handles BBatTitle.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "title (your title)"
    End Sub

    Private Sub BBatcls_Click(sender As Object, e As EventArgs) Handles BBatcls.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "cls"
    End Sub

    Private Sub BBatText_Click(sender As Object, e As EventArgs) Handles BBatText.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "echo (your text)"
    End Sub

    Private Sub BBatMakeBlock_Click(sender As Object, e As EventArgs) Handles BBatMakeBlock.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + ":your_block_name"
    End Sub

    Private Sub BBatGoToBlock_Click(sender As Object, e As EventArgs) Handles BBatGoToBlock.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "goto your_block_name"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "if %your_variable%==%your_varible_or_number% goto your_block_name"
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "pause"
    End Sub

    ''' <summary>
    ''' Indices 0 to 3 map to .vbs, .bat, .html and .txt; any other index, including -1 when nothing
    ''' is selected, leaves DocumentExt unchanged.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DocumentExt = ".vbs"
        ElseIf ToolStripComboBox1.SelectedIndex = 1 Then
            DocumentExt = ".bat"
        ElseIf ToolStripComboBox1.SelectedIndex = 2 Then
            DocumentExt = ".html"
        ElseIf ToolStripComboBox1.SelectedIndex = 3 Then
            DocumentExt = ".txt"
        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "set your_variable=your_number_or_text_or_variable"
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "set /p your_variable=YourText:"
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "echo."
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "timeout /t 10 >nul"
    End Sub


    Private Sub RaldanixgithubiotoolsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RaldanixgithubiotoolsToolStripMenuItem.Click
        ' Stores the address on the form and then shows Form3.
        PageURL = "scripttools.example/tools"
        Form3.Show()
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' The version file is requested only after a ping succeeds; when the ping or the request
        ' fails, only the offline flag is set.
        If My.Computer.Network.Ping(New Uri("https://scripttools.example")) Then
            ' WebRequest.Create returns the general WebRequest type, which is narrowed to
            ' HttpWebRequest for an https address.
            Dim q As HttpWebRequest = WebRequest.Create("https://scripttools.example/version.txt")

            Dim s As HttpWebResponse
            Try
                ' GetResponse throws WebException for connection failures and for error status
                ' codes such as 404, and both are treated as offline.
                s = q.GetResponse
            Catch ex As WebException
                offline = True
                Exit Sub
            End Try
            Dim rs As StreamReader = New StreamReader(s.GetResponseStream)

            Dim page As String = rs.ReadToEnd
            rs.Close()
            s.Close()
            If versiontext <> "" Then
                If page.Contains(versiontext) Then
                    MsgBox("This Script Maker is on it's Latest Version!", MsgBoxStyle.OkOnly, "Raldanix Script Maker")
                Else
                    ' Removes an existing Updater.exe from the current directory, opens the
                    ' updater download in the browser and closes this form.
                    If My.Computer.FileSystem.FileExists("Updater.exe") Then
                        My.Computer.FileSystem.DeleteFile("Updater.exe")
                    End If
                    MsgBox("Update to " & page & "!", MsgBoxStyle.OkOnly, "Raldanix Script Maker")
                    System.Diagnostics.Process.Start("https://scripttools.example/store/FSMUpdater.exe")
                    Me.Close()

                End If
            End If
        Else
            offline = True
        End If
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Keeps the toolbar combo and DocumentExt matched to the start-panel choice; setting
    ''' ToolStripComboBox1.SelectedIndex can also run its own handler, which assigns the same
    ''' extension.
    ''' </summary>
    Private Sub StartCheckExt()
        If CBStartDocExt.SelectedIndex = 0 Then
            ToolStripComboBox1.SelectedIndex = 0
            DocumentExt = ".vbs"
        ElseIf CBStartDocExt.SelectedIndex = 1 Then
            ToolStripComboBox1.SelectedIndex = 1
            DocumentExt = ".bat"
        ElseIf CBStartDocExt.SelectedIndex = 2 Then
            ToolStripComboBox1.SelectedIndex = 2
            DocumentExt = ".html"
        ElseIf CBStartDocExt.SelectedIndex = 3 Then
            ToolStripComboBox1.SelectedIndex = 3
            DocumentExt = ".txt"
        End If
    End Sub

    ''' <summary>
    ''' Switches from the start panel to the editor. Setting TTBName.Text raises TTBName_TextChanged
    ''' when the text differs, and that handler clears path and sets the title with ".fsm".
    ''' </summary>
    Private Sub BStartNew_Click(sender As Object, e As EventArgs) Handles BStartNew.Click
        TabControl1.Visible = True
        PStart.Visible = False
        ToolStrip1.Visible = True
        StartCheckExt()
        DocumentName = TBStartDocNom.Text
        TTBName.Text = DocumentName
    End Sub

    Private Sub CBStartDocExt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBStartDocExt.SelectedIndexChanged
        StartCheckExt()
    End Sub

    ''' <summary>
    ''' Opens a file from the start panel. The final DocumentName comes from TBStartDocNom.Text, not
    ''' from the chosen file, and DocumentExt is not taken from the file's extension.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        DocumentName = OpenFileDialog1.FileName
        Dim OpenDoc As StreamReader
        OpenDoc = New StreamReader(OpenFileDialog1.FileName)
        RTBScripts.Text = OpenDoc.ReadToEnd()
        OpenDoc.Close()
        TabControl1.Visible = True
        PStart.Visible = False
        ToolStrip1.Visible = True
        DocumentName = TBStartDocNom.Text
        TTBName.Text = DocumentName
    End Sub

    ''' <summary>
    ''' Returns to the start panel with an empty editor and name. path is cleared only later, if
    ''' TTBName.Text actually changes when BStartNew runs.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        RTBScripts.Text = ""
        TBStartDocNom.Text = ""
        ' If the index is already 1, no change event fires and DocumentExt keeps its previous
        ' value until BStartNew runs StartCheckExt.
        CBStartDocExt.SelectedIndex = 1
        PStart.Visible = True
        ToolStrip1.Visible = False
    End Sub

    Private Sub BHTMText_Click(sender As Object, e As EventArgs) Handles BHTMText.Click
        ' HTML snippets have no quoted literals, so TQA.Text is not used here.
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "<p>YourText</p>"

    End Sub

    Private Sub BHTMHeadingBiggest_Click(sender As Object, e As EventArgs) Handles BHTMHeadingBiggest.Click
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "<h1>YourText</h1>"
    End Sub

    ''' <summary>
    ''' Checking the box only shows Form3; the temp file is first written on the next edit, not at
    ''' the moment the box is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = False Then
            RTOP = 0
        Else
            RTOP = 1
            If Form3.Visible = False Then
                Form3.Show()
            End If
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' TQA.Text encloses the src attribute value.
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "<iframe src=" & TQA.Text & "https://scripttools.example" & TQA.Text & "></iframe>"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Builds a text input with a name and a default value, each attribute value enclosed in
        ' TQA.Text.
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "<input type = " & TQA.Text & "text" & TQA.Text & " name=" & TQA.Text & "Objname" & TQA.Text & "value=" & TQA.Text & "YourText" & TQA.Text & ">"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Builds a submit button whose caption comes from the value attribute.
        RTBScripts.Text = RTBScripts.Text + TEnter.Text + "<input type = " & TQA.Text & "submit" & TQA.Text & "value=" & TQA.Text & "YourText" & TQA.Text & ">"
    End Sub

End Class
