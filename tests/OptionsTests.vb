''' <summary>
''' Each option control writes its setting into [Data] of zoomacc.ini as soon as it changes. A menu
''' started again without data reads the file back into the controls. Checkboxes are set through
''' Checked or through a raised OnClick, and the combo boxes through SelectedIndex.
''' </summary>
Public Class OptionsTests
    Inherits MenuTest

    <Fact>
    Public Sub ChangedOptionsAreSavedAndShownAgain()
        Dim menu As MainForm = Start("macAddress=00:11:22:33:44:55")
        ' CheckBox1 is stored as clickdialer and shows Button3, while newcheck is stored as
        ' newversion.
        menu.CheckBox1.Checked = True
        menu.newcheck.Checked = True
        Assert.True(menu.Button3.Visible)
        Assert.Equal("True", Ini("clickdialer"))
        Assert.Equal("True", Ini("newversion"))
        menu.Dispose()
        ' Start without data keeps the file the checkboxes just wrote.
        menu = Start()
        Assert.True(menu.CheckBox1.Checked)
        Assert.True(menu.Button3.Visible)
        Assert.True(menu.newcheck.Checked)
    End Sub

    <Fact>
    Public Sub WorkstationHidesListManagerAndClickDialerAndCustomerCommunicatorTogglesDolphinCrm()
        ' With usecrm True, Button4 is shown from the start.
        Dim menu As MainForm = Start("macAddress=00:11:22:33:44:55", "usecrm=True")
        Assert.True(menu.Button4.Visible)
        ' OnClick is raised so that the checkbox's click handling runs, not just a change of
        ' Checked.
        Raise(menu.workstationCheck, "OnClick")
        Assert.False(menu.Button2.Visible)
        Assert.False(menu.Button3.Visible)
        Assert.Equal("True", Ini("workstation"))
        ' Clicking CheckBox2 turns usecrm from True to False and hides Button4.
        Raise(menu.CheckBox2, "OnClick")
        Assert.False(menu.Button4.Visible)
        Assert.Equal("False", Ini("usecrm"))
    End Sub

    <Fact>
    Public Sub CrmAndEmailPostChoicesAreSavedAndShownAgain()
        Dim menu As MainForm = Start()
        ' Indexes 1 and 2 need crmlist.txt and emaillist.txt to hold at least two and three lines.
        menu.ComboBox1.SelectedIndex = 1
        menu.ComboBox2.SelectedIndex = 2
        ' The item's text is saved, not its index.
        Assert.Equal(menu.ComboBox1.Text, Ini("crmapi"))
        Assert.Equal(menu.ComboBox2.Text, Ini("emailapi"))
        menu.Dispose()
        menu = Start()
        Assert.Equal(menu.ComboBox1.Items(1), menu.ComboBox1.Text)
        Assert.Equal(menu.ComboBox2.Items(2), menu.ComboBox2.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMenu()
        Dim menu As MainForm = Start()
        menu.ExitToolStripMenuItem.PerformClick()
        Assert.True(menu.IsDisposed)
    End Sub

End Class
