<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.LText = New System.Windows.Forms.Label()
        Me.TBText = New System.Windows.Forms.TextBox()
        Me.LTitle = New System.Windows.Forms.Label()
        Me.TBTitle = New System.Windows.Forms.TextBox()
        Me.LButtons = New System.Windows.Forms.Label()
        Me.CBButtons = New System.Windows.Forms.ComboBox()
        Me.LIcon = New System.Windows.Forms.Label()
        Me.CBIcon = New System.Windows.Forms.ComboBox()
        Me.BAdd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LText
        '
        Me.LText.AutoSize = True
        Me.LText.Location = New System.Drawing.Point(12, 15)
        Me.LText.Name = "LText"
        Me.LText.Size = New System.Drawing.Size(31, 13)
        Me.LText.TabIndex = 0
        Me.LText.Text = "Text:"
        '
        'TBText
        '
        Me.TBText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBText.Location = New System.Drawing.Point(80, 12)
        Me.TBText.Name = "TBText"
        Me.TBText.Size = New System.Drawing.Size(200, 20)
        Me.TBText.TabIndex = 1
        Me.TBText.Text = "Hello"
        '
        'LTitle
        '
        Me.LTitle.AutoSize = True
        Me.LTitle.Location = New System.Drawing.Point(12, 41)
        Me.LTitle.Name = "LTitle"
        Me.LTitle.Size = New System.Drawing.Size(30, 13)
        Me.LTitle.TabIndex = 2
        Me.LTitle.Text = "Title:"
        '
        'TBTitle
        '
        Me.TBTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBTitle.Location = New System.Drawing.Point(80, 38)
        Me.TBTitle.Name = "TBTitle"
        Me.TBTitle.Size = New System.Drawing.Size(200, 20)
        Me.TBTitle.TabIndex = 3
        Me.TBTitle.Text = "Title"
        '
        'LButtons
        '
        Me.LButtons.AutoSize = True
        Me.LButtons.Location = New System.Drawing.Point(12, 67)
        Me.LButtons.Name = "LButtons"
        Me.LButtons.Size = New System.Drawing.Size(46, 13)
        Me.LButtons.TabIndex = 4
        Me.LButtons.Text = "Buttons:"
        '
        'CBButtons
        '
        Me.CBButtons.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBButtons.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBButtons.Items.AddRange(New Object() {"OK", "OK / Cancel", "Abort / Retry / Ignore", "Yes / No / Cancel", "Yes / No", "Retry / Cancel"})
        Me.CBButtons.Location = New System.Drawing.Point(80, 64)
        Me.CBButtons.Name = "CBButtons"
        Me.CBButtons.Size = New System.Drawing.Size(200, 21)
        Me.CBButtons.TabIndex = 5
        '
        'LIcon
        '
        Me.LIcon.AutoSize = True
        Me.LIcon.Location = New System.Drawing.Point(12, 94)
        Me.LIcon.Name = "LIcon"
        Me.LIcon.Size = New System.Drawing.Size(31, 13)
        Me.LIcon.TabIndex = 6
        Me.LIcon.Text = "Icon:"
        '
        'CBIcon
        '
        Me.CBIcon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBIcon.Items.AddRange(New Object() {"None", "Critical", "Question", "Exclamation", "Information"})
        Me.CBIcon.Location = New System.Drawing.Point(80, 91)
        Me.CBIcon.Name = "CBIcon"
        Me.CBIcon.Size = New System.Drawing.Size(200, 21)
        Me.CBIcon.TabIndex = 7
        '
        'BAdd
        '
        Me.BAdd.BackColor = System.Drawing.Color.LightGray
        Me.BAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BAdd.Location = New System.Drawing.Point(80, 122)
        Me.BAdd.Name = "BAdd"
        Me.BAdd.Size = New System.Drawing.Size(200, 24)
        Me.BAdd.TabIndex = 8
        Me.BAdd.Text = "Add to Script"
        Me.BAdd.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 158)
        Me.Controls.Add(Me.LText)
        Me.Controls.Add(Me.TBText)
        Me.Controls.Add(Me.LTitle)
        Me.Controls.Add(Me.TBTitle)
        Me.Controls.Add(Me.LButtons)
        Me.Controls.Add(Me.CBButtons)
        Me.Controls.Add(Me.LIcon)
        Me.Controls.Add(Me.CBIcon)
        Me.Controls.Add(Me.BAdd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form2"
        Me.Text = "Custom Error Maker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LText As System.Windows.Forms.Label
    Friend WithEvents TBText As System.Windows.Forms.TextBox
    Friend WithEvents LTitle As System.Windows.Forms.Label
    Friend WithEvents TBTitle As System.Windows.Forms.TextBox
    Friend WithEvents LButtons As System.Windows.Forms.Label
    Friend WithEvents CBButtons As System.Windows.Forms.ComboBox
    Friend WithEvents LIcon As System.Windows.Forms.Label
    Friend WithEvents CBIcon As System.Windows.Forms.ComboBox
    Friend WithEvents BAdd As System.Windows.Forms.Button
End Class
