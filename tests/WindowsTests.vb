''' <summary>
''' Checks the secondary windows Form1 opens: Form3 from the Edit menu and from real-time output,
''' Form2 for building a MsgBox line, and AboutBox1 from the toolbar. Each test reaches the windows
''' through UI.Forms, the default instances on the shared UI thread.
''' </summary>
Public Class WindowsTests
    <Fact>
    Sub EditMenuPage_OpensForm3()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 2)
                   ' The menu item stores PageURL before showing Form3, whose Load navigates to
                   ' it.
                   f.RaldanixgithubiotoolsToolStripMenuItem.PerformClick()
                   Assert.Equal("scripttools.example/tools", f.PageURL)
                   Assert.True(UI.Forms.Form3.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub RealTimeOutput_OpensOneForm3()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 2)
                   f.TabControl1.SelectedTab = f.TabPage3
                   f.CheckBox1.Checked = True
                   Assert.Equal(1, f.RTOP)
                   Assert.True(UI.Forms.Form3.Visible)
                   f.CheckBox1.Checked = False
                   ' Checking again after unchecking must reuse the open Form3 and not open a
                   ' second one.
                   f.CheckBox1.Checked = True
                   Assert.Single(Application.OpenForms.OfType(Of script_maker.Form3))
               End Sub)
    End Sub

    <Fact>
    Sub CustomErrorMaker_AppendsTheMsgBoxLine()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 0)
                   f.RTBScripts.Text = "' start"
                   f.TabControl1.SelectedTab = f.TabPage1
                   f.BCustomErrorMaker.PerformClick()
                   Dim maker = UI.Forms.Form2
                   Assert.True(maker.Visible)
                   maker.TBText.Text = "Disk full"
                   maker.TBTitle.Text = "Backup"
                   ' CBButtons' index is used as its value (5). CBIcon index 3 maps through
                   ' Form2's IconValues to 48, which gives "5+48".
                   maker.CBButtons.SelectedIndex = 5
                   maker.CBIcon.SelectedIndex = 3
                   maker.BAdd.PerformClick()
                   Assert.Equal("' start" & vbCrLf & "x=MSGBox(""Disk full"",5+48,""Backup"")", f.RTBScripts.Text)
                   ' BAdd closes Form2 after appending, and the test expects it disposed.
                   Assert.True(maker.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub Help_ShowsTheAssemblyInformation()
        UI.Run(Sub()
                   Dim f = UI.StartNew("demo", 1)
                   f.ToolStripButton2.PerformClick()
                   Dim about = UI.Forms.AboutBox1
                   Assert.True(about.Visible)
                   Assert.Equal("Raldanix Script Maker", about.LabelProductName.Text)
                   ' Both labels come from the assembly information, read when AboutBox1 loads.
                   Assert.Equal("Version 1.2.0.0", about.LabelVersion.Text)
                   about.OKButton.PerformClick()
                   Assert.False(about.Visible)
               End Sub)
    End Sub
End Class
