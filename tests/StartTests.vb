''' <summary>
''' Checks the main form's start-up state and its class and colour controls. The first test runs the
''' real application loop and reads the form from a timer tick, because Run blocks until the form
''' closes. The others create their own form and show it so that Main_Load runs.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartingShowsTheMainWindowWithPkListsFilledAndEditingHidden()
        Dim form As Frm_CmdManager = Nothing, levels As String()() = Nothing, tabs = -1, enabled As Boolean() = Nothing
        ' The timer fires once inside Run's message loop, captures the state, and closes the form,
        ' which ends Run.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                form = Application.OpenForms.OfType(Of Frm_CmdManager)().Single()
                levels = {form.PKLevel0, form.PKLevel1, form.PKLevel2, form.PKLevel3}.Select(Function(list) list.Items.Cast(Of String)().ToArray()).ToArray()
                tabs = form.Tabs.TabPages.Count
                enabled = {"ReadCommand", "CreateNewCommand", "SaveCommand", "Options"}.Select(Function(name) form.ToolStrip1.Items(name).Enabled).ToArray()
                form.Close()
            End Sub
        timer.Start()
        ' Clearing the default instance makes Run build a fresh main form, so state left by other
        ' tests does not leak in.
        Global.CommandManager.My.MyProject.Forms.Frm_CmdManager = Nothing
        Global.CommandManager.My.MyProject.Application.Run({})

        Assert.Equal("OblaNo - www.cmdtools.example", form.Text)
        ' All four lists match because PKLevel1 to PKLevel3 copy PKLevel0 after its eight items
        ' are added.
        Assert.All(levels, Sub(list) Assert.Equal({"Todos", "Normal", "Hero2", "Hero1", "Commoner", "Outraw", "Warning", "Outlaw"}, list))
        Assert.Equal(0, tabs)
        ' Only ReadCommand starts enabled, and the other three wait for a file to be opened.
        Assert.Equal({True, False, False, False}, enabled)
    End Sub

    <Fact>
    Public Sub ClassButtonsTickAndClearAndTodasDisablesWithoutChangingTicks()
        Using form As New Frm_CmdManager
            form.Show()
            Dim classes = {form.Class0, form.Class1, form.Class2, form.Class3, form.Class4, form.Class5, form.Class6}
            form.SetAllClassYes.PerformClick()
            Assert.All(classes, Sub(box) Assert.True(box.Checked))
            ' Ticking NoCheckClass disables the boxes but leaves their ticks in place.
            form.NoCheckClass.Checked = True
            Assert.All(classes, Sub(box) Assert.False(box.Enabled))
            Assert.All(classes, Sub(box) Assert.True(box.Checked))
            form.NoCheckClass.Checked = False
            Assert.All(classes, Sub(box) Assert.True(box.Enabled))
            form.SetAllClassNo.PerformClick()
            Assert.All(classes, Sub(box) Assert.False(box.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub ColourBoxesRecolourThePostPreview()
        Using form As New Frm_CmdManager
            form.Show()
            form.BG_R.Value = 200
            form.BG_G.Value = 100
            form.BG_B.Value = 50
            form.BG_A.Value = 128
            form.Text_R.Value = 1
            form.Text_G.Value = 2
            form.Text_B.Value = 3
            form.Text_A.Value = 4
            ' FromArgb takes alpha first, so 128 here is BG_A.
            Assert.Equal(Color.FromArgb(128, 200, 100, 50), form.PostPreview.BackColor)
            Assert.Equal(Color.FromArgb(4, 1, 2, 3), form.PostPreview.ForeColor)
        End Using
    End Sub
End Class
