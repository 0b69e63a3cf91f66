<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RTBScripts = New System.Windows.Forms.RichTextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BBatint = New System.Windows.Forms.Button()
        Me.BBatTitle = New System.Windows.Forms.Button()
        Me.BBatcls = New System.Windows.Forms.Button()
        Me.BBatText = New System.Windows.Forms.Button()
        Me.BBatMakeBlock = New System.Windows.Forms.Button()
        Me.BBatGoToBlock = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BHTMText = New System.Windows.Forms.Button()
        Me.BHTMHeadingBiggest = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BCustomErrorMaker = New System.Windows.Forms.Button()
        Me.BGText = New System.Windows.Forms.Button()
        Me.BEText = New System.Windows.Forms.Button()
        Me.BETextT = New System.Windows.Forms.Button()
        Me.BIQTextT = New System.Windows.Forms.Button()
        Me.BGTextchain = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TEnter = New System.Windows.Forms.Label()
        Me.TQA = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.VbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaldanixgithubiotoolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSBSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TTBName = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PStart = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TBStartDocNom = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BStartNew = New System.Windows.Forms.Button()
        Me.CBStartDocExt = New System.Windows.Forms.ComboBox()
        Me.Tind = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.PStart.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RTBScripts
        '
        Me.RTBScripts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RTBScripts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTBScripts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTBScripts.Location = New System.Drawing.Point(0, 0)
        Me.RTBScripts.Margin = New System.Windows.Forms.Padding(2)
        Me.RTBScripts.Name = "RTBScripts"
        Me.RTBScripts.Size = New System.Drawing.Size(455, 350)
        Me.RTBScripts.TabIndex = 0
        Me.RTBScripts.Text = ""
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 34)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1MinSize = 297
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TEnter)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TQA)
        Me.SplitContainer1.Panel2.Controls.Add(Me.RTBScripts)
        Me.SplitContainer1.Size = New System.Drawing.Size(755, 350)
        Me.SplitContainer1.SplitterDistance = 297
        Me.SplitContainer1.SplitterWidth = 3
        Me.SplitContainer1.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(297, 350)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.BackgroundImage = Global.script_maker.My.Resources.Resources.bgfsm
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Button19)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.BBatint)
        Me.TabPage2.Controls.Add(Me.BBatTitle)
        Me.TabPage2.Controls.Add(Me.BBatcls)
        Me.TabPage2.Controls.Add(Me.BBatText)
        Me.TabPage2.Controls.Add(Me.BBatMakeBlock)
        Me.TabPage2.Controls.Add(Me.BBatGoToBlock)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(289, 324)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "BatchCode (.bat)"
        '
        'Button19
        '
        Me.Button19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.BackColor = System.Drawing.Color.LightGray
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(10, 404)
        Me.Button19.Margin = New System.Windows.Forms.Padding(2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(133, 24)
        Me.Button19.TabIndex = 32
        Me.Button19.Text = "wait for 10 sek. (timeout /t 10 >nul)"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.BackColor = System.Drawing.Color.LightGray
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(10, 376)
        Me.Button18.Margin = New System.Windows.Forms.Padding(2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(133, 24)
        Me.Button18.TabIndex = 31
        Me.Button18.Text = "skip 1 line (echo.)"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.Color.LightGray
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(10, 348)
        Me.Button17.Margin = New System.Windows.Forms.Padding(2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(133, 24)
        Me.Button17.TabIndex = 30
        Me.Button17.Text = "User input (set /p =) "
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackColor = System.Drawing.Color.LightGray
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(10, 320)
        Me.Button16.Margin = New System.Windows.Forms.Padding(2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(133, 24)
        Me.Button16.TabIndex = 29
        Me.Button16.Text = "Set Variable (set =)"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.Color.LightGray
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(10, 292)
        Me.Button15.Margin = New System.Windows.Forms.Padding(2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(133, 24)
        Me.Button15.TabIndex = 28
        Me.Button15.Text = "pause (pause)"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(10, 265)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 24)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Go to Block under if statement (if goto)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(16, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 48)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "BatchCode - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Commands (.bat)"
        '
        'BBatint
        '
        Me.BBatint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BBatint.BackColor = System.Drawing.Color.LightGray
        Me.BBatint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBatint.Location = New System.Drawing.Point(10, 97)
        Me.BBatint.Margin = New System.Windows.Forms.Padding(2)
        Me.BBatint.Name = "BBatint"
        Me.BBatint.Size = New System.Drawing.Size(133, 24)
        Me.BBatint.TabIndex = 21
        Me.BBatint.Text = "init (@echo off)always at beginning"
        Me.BBatint.UseVisualStyleBackColor = False
        '
        'BBatTitle
        '
        Me.BBatTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BBatTitle.BackColor = System.Drawing.Color.LightGray
        Me.BBatTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBatTitle.Location = New System.Drawing.Point(10, 125)
        Me.BBatTitle.Margin = New System.Windows.Forms.Padding(2)
        Me.BBatTitle.Name = "BBatTitle"
        Me.BBatTitle.Size = New System.Drawing.Size(133, 24)
        Me.BBatTitle.TabIndex = 22
        Me.BBatTitle.Text = "title (title)"
        Me.BBatTitle.UseVisualStyleBackColor = False
        '
        'BBatcls
        '
        Me.BBatcls.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BBatcls.BackColor = System.Drawing.Color.LightGray
        Me.BBatcls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBatcls.Location = New System.Drawing.Point(10, 153)
        Me.BBatcls.Margin = New System.Windows.Forms.Padding(2)
        Me.BBatcls.Name = "BBatcls"
        Me.BBatcls.Size = New System.Drawing.Size(133, 24)
        Me.BBatcls.TabIndex = 23
        Me.BBatcls.Text = "clear screen (cls)"
        Me.BBatcls.UseVisualStyleBackColor = False
        '
        'BBatText
        '
        Me.BBatText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BBatText.BackColor = System.Drawing.Color.LightGray
        Me.BBatText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBatText.Location = New System.Drawing.Point(10, 181)
        Me.BBatText.Margin = New System.Windows.Forms.Padding(2)
        Me.BBatText.Name = "BBatText"
        Me.BBatText.Size = New System.Drawing.Size(133, 24)
        Me.BBatText.TabIndex = 24
        Me.BBatText.Text = "text (echo)"
        Me.BBatText.UseVisualStyleBackColor = False
        '
        'BBatMakeBlock
        '
        Me.BBatMakeBlock.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BBatMakeBlock.BackColor = System.Drawing.Color.LightGray
        Me.BBatMakeBlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBatMakeBlock.Location = New System.Drawing.Point(10, 209)
        Me.BBatMakeBlock.Margin = New System.Windows.Forms.Padding(2)
        Me.BBatMakeBlock.Name = "BBatMakeBlock"
        Me.BBatMakeBlock.Size = New System.Drawing.Size(133, 24)
        Me.BBatMakeBlock.TabIndex = 25
        Me.BBatMakeBlock.Text = "Make Block (:)"
        Me.BBatMakeBlock.UseVisualStyleBackColor = False
        '
        'BBatGoToBlock
        '
        Me.BBatGoToBlock.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BBatGoToBlock.BackColor = System.Drawing.Color.LightGray
        Me.BBatGoToBlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBatGoToBlock.Location = New System.Drawing.Point(10, 237)
        Me.BBatGoToBlock.Margin = New System.Windows.Forms.Padding(2)
        Me.BBatGoToBlock.Name = "BBatGoToBlock"
        Me.BBatGoToBlock.Size = New System.Drawing.Size(133, 24)
        Me.BBatGoToBlock.TabIndex = 26
        Me.BBatGoToBlock.Text = "Go to Block (goto)"
        Me.BBatGoToBlock.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = Global.script_maker.My.Resources.Resources.bgfsm
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.BHTMText)
        Me.TabPage3.Controls.Add(Me.BHTMHeadingBiggest)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(289, 324)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "HTML-Code (.html)"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckBox1.Location = New System.Drawing.Point(180, 26)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(106, 17)
        Me.CheckBox1.TabIndex = 27
        Me.CheckBox1.Text = "RealTime Output"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.LightGray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(10, 166)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(248, 24)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "button <input type=""submit"" value=""YourText"">"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.LightGray
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(10, 138)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(248, 24)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "textbox <input type=""text"" name=""Objname"" value=""YourText"">"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(10, 110)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(248, 24)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "frame (<iframe>yourOBJorURL</iframe>)"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(60, 290)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "More Coming in the next Update"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(13, 19)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(171, 24)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "HTML-Code (.html)"
        '
        'BHTMText
        '
        Me.BHTMText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BHTMText.BackColor = System.Drawing.Color.LightGray
        Me.BHTMText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BHTMText.Location = New System.Drawing.Point(10, 54)
        Me.BHTMText.Margin = New System.Windows.Forms.Padding(2)
        Me.BHTMText.Name = "BHTMText"
        Me.BHTMText.Size = New System.Drawing.Size(248, 24)
        Me.BHTMText.TabIndex = 21
        Me.BHTMText.Text = "text (<p>yourText</P>)"
        Me.BHTMText.UseVisualStyleBackColor = False
        '
        'BHTMHeadingBiggest
        '
        Me.BHTMHeadingBiggest.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BHTMHeadingBiggest.BackColor = System.Drawing.Color.LightGray
        Me.BHTMHeadingBiggest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BHTMHeadingBiggest.Location = New System.Drawing.Point(10, 82)
        Me.BHTMHeadingBiggest.Margin = New System.Windows.Forms.Padding(2)
        Me.BHTMHeadingBiggest.Name = "BHTMHeadingBiggest"
        Me.BHTMHeadingBiggest.Size = New System.Drawing.Size(248, 24)
        Me.BHTMHeadingBiggest.TabIndex = 22
        Me.BHTMHeadingBiggest.Text = "Heading biggest (<h1></h1>)"
        Me.BHTMHeadingBiggest.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(289, 324)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ErrorMessages (.vbs)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DarkGray
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel1.Controls.Add(Me.BCustomErrorMaker)
        Me.FlowLayoutPanel1.Controls.Add(Me.BGText)
        Me.FlowLayoutPanel1.Controls.Add(Me.BEText)
        Me.FlowLayoutPanel1.Controls.Add(Me.BETextT)
        Me.FlowLayoutPanel1.Controls.Add(Me.BIQTextT)
        Me.FlowLayoutPanel1.Controls.Add(Me.BGTextchain)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button9)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(285, 320)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(2, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Presets - Error Messages (.vbs)"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(2, 26)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(874, 24)
        Me.Panel1.TabIndex = 10
        '
        'BCustomErrorMaker
        '
        Me.BCustomErrorMaker.BackColor = System.Drawing.Color.LightGray
        Me.BCustomErrorMaker.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BCustomErrorMaker.ForeColor = System.Drawing.Color.Maroon
        Me.BCustomErrorMaker.Location = New System.Drawing.Point(2, 54)
        Me.BCustomErrorMaker.Margin = New System.Windows.Forms.Padding(2)
        Me.BCustomErrorMaker.Name = "BCustomErrorMaker"
        Me.BCustomErrorMaker.Size = New System.Drawing.Size(95, 63)
        Me.BCustomErrorMaker.TabIndex = 5
        Me.BCustomErrorMaker.Text = "Custom Error Maker"
        Me.BCustomErrorMaker.UseVisualStyleBackColor = False
        '
        'BGText
        '
        Me.BGText.BackColor = System.Drawing.Color.LightGray
        Me.BGText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BGText.Location = New System.Drawing.Point(101, 54)
        Me.BGText.Margin = New System.Windows.Forms.Padding(2)
        Me.BGText.Name = "BGText"
        Me.BGText.Size = New System.Drawing.Size(95, 63)
        Me.BGText.TabIndex = 1
        Me.BGText.Text = "Generic Text"
        Me.BGText.UseVisualStyleBackColor = False
        '
        'BEText
        '
        Me.BEText.BackColor = System.Drawing.Color.LightGray
        Me.BEText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BEText.Location = New System.Drawing.Point(2, 121)
        Me.BEText.Margin = New System.Windows.Forms.Padding(2)
        Me.BEText.Name = "BEText"
        Me.BEText.Size = New System.Drawing.Size(95, 63)
        Me.BEText.TabIndex = 2
        Me.BEText.Text = "ErrorText"
        Me.BEText.UseVisualStyleBackColor = False
        '
        'BETextT
        '
        Me.BETextT.BackColor = System.Drawing.Color.LightGray
        Me.BETextT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BETextT.Location = New System.Drawing.Point(101, 121)
        Me.BETextT.Margin = New System.Windows.Forms.Padding(2)
        Me.BETextT.Name = "BETextT"
        Me.BETextT.Size = New System.Drawing.Size(95, 63)
        Me.BETextT.TabIndex = 3
        Me.BETextT.Text = "ErrorText + Title"
        Me.BETextT.UseVisualStyleBackColor = False
        '
        'BIQTextT
        '
        Me.BIQTextT.BackColor = System.Drawing.Color.LightGray
        Me.BIQTextT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BIQTextT.Location = New System.Drawing.Point(2, 188)
        Me.BIQTextT.Margin = New System.Windows.Forms.Padding(2)
        Me.BIQTextT.Name = "BIQTextT"
        Me.BIQTextT.Size = New System.Drawing.Size(95, 63)
        Me.BIQTextT.TabIndex = 4
        Me.BIQTextT.Text = "InfoQuestionText + Title"
        Me.BIQTextT.UseVisualStyleBackColor = False
        '
        'BGTextchain
        '
        Me.BGTextchain.BackColor = System.Drawing.Color.LightGray
        Me.BGTextchain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BGTextchain.Location = New System.Drawing.Point(101, 188)
        Me.BGTextchain.Margin = New System.Windows.Forms.Padding(2)
        Me.BGTextchain.Name = "BGTextchain"
        Me.BGTextchain.Size = New System.Drawing.Size(95, 63)
        Me.BGTextchain.TabIndex = 6
        Me.BGTextchain.Text = "GenericText chain"
        Me.BGTextchain.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LightGray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(2, 255)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(95, 63)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button8.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LightGray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(101, 255)
        Me.Button9.Margin = New System.Windows.Forms.Padding(2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(95, 63)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Visible = False
        '
        'TEnter
        '
        Me.TEnter.AutoSize = True
        Me.TEnter.Location = New System.Drawing.Point(125, -103)
        Me.TEnter.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TEnter.Name = "TEnter"
        Me.TEnter.Size = New System.Drawing.Size(7, 13)
        Me.TEnter.TabIndex = 2
        Me.TEnter.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TQA
        '
        Me.TQA.AutoSize = True
        Me.TQA.Location = New System.Drawing.Point(300, -103)
        Me.TQA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TQA.Name = "TQA"
        Me.TQA.Size = New System.Drawing.Size(12, 13)
        Me.TQA.TabIndex = 1
        Me.TQA.Text = """"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Gray
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2, Me.ToolStripSeparator3, Me.TSBSave, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.TTBName, Me.ToolStripComboBox1, Me.ToolStripButton3})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(755, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStrip1.Visible = False
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.CompileToolStripMenuItem, Me.SaveToolStripMenuItem, Me.NewToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem})
        Me.ToolStripDropDownButton1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripDropDownButton1.Image = Global.script_maker.My.Resources.Resources.File
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton1.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'CompileToolStripMenuItem
        '
        Me.CompileToolStripMenuItem.Name = "CompileToolStripMenuItem"
        Me.CompileToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.CompileToolStripMenuItem.Text = "Compile"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsToolStripMenuItem, Me.SaveToolStripMenuItem1})
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(131, 26)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(131, 26)
        Me.SaveToolStripMenuItem1.Text = "Save"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(166, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VbsToolStripMenuItem, Me.RaldanixgithubiotoolsToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.ToolStripDropDownButton2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripDropDownButton2.Image = Global.script_maker.My.Resources.Resources.Edit
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton2.Text = "Edit"
        '
        'VbsToolStripMenuItem
        '
        Me.VbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MessageToolStripMenuItem})
        Me.VbsToolStripMenuItem.Name = "VbsToolStripMenuItem"
        Me.VbsToolStripMenuItem.Size = New System.Drawing.Size(257, 26)
        Me.VbsToolStripMenuItem.Text = "vbs"
        '
        'MessageToolStripMenuItem
        '
        Me.MessageToolStripMenuItem.Name = "MessageToolStripMenuItem"
        Me.MessageToolStripMenuItem.Size = New System.Drawing.Size(147, 26)
        Me.MessageToolStripMenuItem.Text = "MSGBox()"
        '
        'RaldanixgithubiotoolsToolStripMenuItem
        '
        Me.RaldanixgithubiotoolsToolStripMenuItem.Name = "RaldanixgithubiotoolsToolStripMenuItem"
        Me.RaldanixgithubiotoolsToolStripMenuItem.Size = New System.Drawing.Size(257, 26)
        Me.RaldanixgithubiotoolsToolStripMenuItem.Text = "scripttools.example/tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(257, 26)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'TSBSave
        '
        Me.TSBSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBSave.Image = Global.script_maker.My.Resources.Resources.Saveonesmaller2
        Me.TSBSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBSave.Name = "TSBSave"
        Me.TSBSave.Size = New System.Drawing.Size(23, 22)
        Me.TSBSave.Text = "Save"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = Global.script_maker.My.Resources.Resources.Start
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Execute"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.ForeColor = System.Drawing.SystemColors.Control
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripButton2.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI Light", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripLabel1.Text = "DocumentName:"
        '
        'TTBName
        '
        Me.TTBName.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTBName.Name = "TTBName"
        Me.TTBName.Size = New System.Drawing.Size(201, 25)
        Me.TTBName.Text = "untitled"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {".vbs", ".bat", ".html", ".txt"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(165, 25)
        Me.ToolStripComboBox1.Text = ".vbs"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton3.BackColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripButton3.Text = "Update"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Gray
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 394)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 9, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(759, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Gray
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(314, 17)
        Me.ToolStripStatusLabel1.Text = "Alpha 1.2.0.0 Raldanix (c) 2020 on scripttools.example"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "untitled"
        '
        'PStart
        '
        Me.PStart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PStart.BackColor = System.Drawing.Color.Transparent
        Me.PStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PStart.Controls.Add(Me.Label3)
        Me.PStart.Controls.Add(Me.PictureBox1)
        Me.PStart.Controls.Add(Me.Panel2)
        Me.PStart.Location = New System.Drawing.Point(743, 404)
        Me.PStart.Margin = New System.Windows.Forms.Padding(2)
        Me.PStart.Name = "PStart"
        Me.PStart.Size = New System.Drawing.Size(755, 356)
        Me.PStart.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 28.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(539, 155)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(221, 102)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Raldanix" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Script Maker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.script_maker.My.Resources.Resources.iconthing
        Me.PictureBox1.Location = New System.Drawing.Point(419, -5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(303, 184)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.TBStartDocNom)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.BStartNew)
        Me.Panel2.Controls.Add(Me.CBStartDocExt)
        Me.Panel2.Location = New System.Drawing.Point(0, 75)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(378, 283)
        Me.Panel2.TabIndex = 31
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(25, 148)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(316, 24)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Load Project"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TBStartDocNom
        '
        Me.TBStartDocNom.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBStartDocNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.TBStartDocNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBStartDocNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBStartDocNom.ForeColor = System.Drawing.Color.White
        Me.TBStartDocNom.Location = New System.Drawing.Point(25, 64)
        Me.TBStartDocNom.Margin = New System.Windows.Forms.Padding(2)
        Me.TBStartDocNom.Name = "TBStartDocNom"
        Me.TBStartDocNom.Size = New System.Drawing.Size(185, 26)
        Me.TBStartDocNom.TabIndex = 27
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(23, 38)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 25)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "New Project Name:"
        '
        'BStartNew
        '
        Me.BStartNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BStartNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.BStartNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BStartNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.BStartNew.Location = New System.Drawing.Point(25, 97)
        Me.BStartNew.Margin = New System.Windows.Forms.Padding(2)
        Me.BStartNew.Name = "BStartNew"
        Me.BStartNew.Size = New System.Drawing.Size(316, 24)
        Me.BStartNew.TabIndex = 24
        Me.BStartNew.Text = "Start New Project"
        Me.BStartNew.UseVisualStyleBackColor = False
        '
        'CBStartDocExt
        '
        Me.CBStartDocExt.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.CBStartDocExt.AutoCompleteCustomSource.AddRange(New String() {".vbs", ".bat", ".html", ".txt"})
        Me.CBStartDocExt.BackColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.CBStartDocExt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBStartDocExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBStartDocExt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.CBStartDocExt.FormattingEnabled = True
        Me.CBStartDocExt.Items.AddRange(New Object() {".vbs", ".bat", ".html", ".txt"})
        Me.CBStartDocExt.Location = New System.Drawing.Point(223, 64)
        Me.CBStartDocExt.Margin = New System.Windows.Forms.Padding(2)
        Me.CBStartDocExt.Name = "CBStartDocExt"
        Me.CBStartDocExt.Size = New System.Drawing.Size(119, 28)
        Me.CBStartDocExt.TabIndex = 28
        Me.CBStartDocExt.Text = ".vbs"
        '
        'Tind
        '
        Me.Tind.AutoSize = True
        Me.Tind.Location = New System.Drawing.Point(0, 34)
        Me.Tind.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tind.Name = "Tind"
        Me.Tind.Size = New System.Drawing.Size(39, 13)
        Me.Tind.TabIndex = 4
        Me.Tind.Text = "Label6"
        Me.Tind.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = Global.script_maker.My.Resources.Resources.FlogSetupCloud
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(759, 416)
        Me.Controls.Add(Me.PStart)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Tind)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(775, 455)
        Me.Name = "Form1"
        Me.Text = "Raldanix Script Maker"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PStart.ResumeLayout(False)
        Me.PStart.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RTBScripts As System.Windows.Forms.RichTextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BGText As System.Windows.Forms.Button
    Friend WithEvents BEText As System.Windows.Forms.Button
    Friend WithEvents BETextT As System.Windows.Forms.Button
    Friend WithEvents BIQTextT As System.Windows.Forms.Button
    Friend WithEvents BCustomErrorMaker As System.Windows.Forms.Button
    Friend WithEvents BGTextchain As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents VbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TQA As System.Windows.Forms.Label
    Friend WithEvents TEnter As System.Windows.Forms.Label
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BBatint As System.Windows.Forms.Button
    Friend WithEvents BBatTitle As System.Windows.Forms.Button
    Friend WithEvents BBatcls As System.Windows.Forms.Button
    Friend WithEvents BBatText As System.Windows.Forms.Button
    Friend WithEvents BBatMakeBlock As System.Windows.Forms.Button
    Friend WithEvents BBatGoToBlock As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TTBName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents CompileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents RaldanixgithubiotoolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PStart As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BStartNew As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TBStartDocNom As System.Windows.Forms.TextBox
    Friend WithEvents CBStartDocExt As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label5 As Label
    Friend WithEvents BHTMText As Button
    Friend WithEvents BHTMHeadingBiggest As Button
    Friend WithEvents Tind As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
End Class
