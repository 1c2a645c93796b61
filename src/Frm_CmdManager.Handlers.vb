' Lets the user open a text command file, pick a command, edit its settings in panels and tabs,
' and write the file back. Load fills the PK level lists, wires the colour preview, hides the
' editing tabs and disables the toolbar until a file is read. ReadCommand_Click hands the path to
' LecturaCMD and unlocks the UI. Selecting a command reads its settings and shows the matching
' panel, and SaveCommand_Click flushes the selected command before writing the file. FilePath and
' Readed are the shared state that gates saving, resetting and opening the file in an editor.
Partial Public Class Frm_CmdManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True after the first successful open and never set back to False here, so the main
    ''' tab is added only once and saving is allowed from then on.
    ''' </summary>
    Dim Readed As Boolean = False

    ''' <summary>
    ''' An empty value means no file has been opened yet; saving and opening in an editor exit
    ''' silently while it is empty.
    ''' </summary>
    Public FilePath As String = ""

    'Requerido por el Diseñador de Windows Forms

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With PKLevel0.Items
            .Add("Todos")
            .Add("Normal")
            .Add("Hero2")
            .Add("Hero1")
            .Add("Commoner")
            .Add("Outraw")
            .Add("Warning")
            .Add("Outlaw")
        End With

        ' The other three lists are copied from PKLevel0, so all four hold the same labels in the
        ' same order; this must run after PKLevel0 is filled or they would stay empty.
        PKLevel1.Items.AddRange((From num As String In PKLevel0.Items).ToArray)
        PKLevel2.Items.AddRange((From num As String In PKLevel0.Items).ToArray)
        PKLevel3.Items.AddRange((From num As String In PKLevel0.Items).ToArray)

        ' All eight channel controls share one handler that rebuilds both colours from every
        ' value, so a change to any channel refreshes the background and the text colour together.
        AddHandler BG_R.ValueChanged, AddressOf UpdateRGBColor
        AddHandler BG_G.ValueChanged, AddressOf UpdateRGBColor
        AddHandler BG_B.ValueChanged, AddressOf UpdateRGBColor
        AddHandler BG_A.ValueChanged, AddressOf UpdateRGBColor

        AddHandler Text_R.ValueChanged, AddressOf UpdateRGBColor
        AddHandler Text_G.ValueChanged, AddressOf UpdateRGBColor
        AddHandler Text_B.ValueChanged, AddressOf UpdateRGBColor
        AddHandler Text_A.ValueChanged, AddressOf UpdateRGBColor

        ' The tabs are detached rather than hidden; ReadCommand_Click adds TabMain back once a
        ' file has been read.
        Tabs.TabPages.Remove(TabMain)
        Tabs.TabPages.Remove(TabPost)
        Tabs.TabPages.Remove(TabAvanzado)

        ' Toolbar items are looked up by name, so renaming them in the designer breaks these lines
        ' and the matching ones in ReadCommand_Click.
        ToolStrip1.Items("CreateNewCommand").Enabled = False
        ToolStrip1.Items("SaveCommand").Enabled = False
        ToolStrip1.Items("Options").Enabled = False
    End Sub

    ''' <summary>
    ''' The settings are read before the panel switch. Only the helper, gift, party, rename and reset
    ''' commands have a panel. Any other id leaves the panels exactly as the last matching command
    ''' left them.
    ''' </summary>
    Private Sub CommandList_SelectedValueChanged(sender As Object, e As EventArgs) Handles CommandList.SelectedValueChanged
        LecturaCMD.ReadCommandSetting(CommandList.SelectedItem)
        Select Case LecturaCMD.GetCommandId(CommandList.SelectedItem)
            Case eCmdNumber.CMD_HELPER
                Panel1.Visible = True
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = False
                ' Each visible panel is moved to the same spot, so whichever one is shown sits at
                ' the top-left of its container.
                Panel1.Location = New Point(5, 5)
            Case eCmdNumber.CMD_GIFT
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = False
                Panel2.Location = New Point(5, 5)
            Case eCmdNumber.CMD_SET_PARTY
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = True
                Panel4.Visible = False
                Panel5.Visible = False
                Panel3.Location = New Point(5, 5)
            Case eCmdNumber.CMD_RENAME
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = True
                Panel5.Visible = False
                Panel4.Location = New Point(5, 5)
            Case eCmdNumber.CMD_RESET
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = True
                Panel5.Location = New Point(5, 5)
        End Select
    End Sub

    Private Sub UpdateRGBColor(sender As Object, e As EventArgs)
        ' FromArgb takes alpha first and throws if any value falls outside 0 to 255, so the
        ' up-down ranges must stay inside that; for example A=128, R=255, G=0, B=0 gives a
        ' half-transparent red.
        PostPreview.BackColor = Color.FromArgb(Convert.ToInt32(BG_A.Value), Convert.ToInt32(BG_R.Value), Convert.ToInt32(BG_G.Value), Convert.ToInt32(BG_B.Value))
        PostPreview.ForeColor = Color.FromArgb(Convert.ToInt32(Text_A.Value), Convert.ToInt32(Text_R.Value), Convert.ToInt32(Text_G.Value), Convert.ToInt32(Text_B.Value))
    End Sub

    ''' <summary>
    ''' Unchecks all seven class boxes; SetAllClassYes_Click is the mirror that checks them all.
    ''' </summary>
    Private Sub SetAllClassNo_Click(sender As Object, e As EventArgs) Handles SetAllClassNo.Click
        Class0.CheckState = CheckState.Unchecked
        Class1.CheckState = CheckState.Unchecked
        Class2.CheckState = CheckState.Unchecked
        Class3.CheckState = CheckState.Unchecked
        Class4.CheckState = CheckState.Unchecked
        Class5.CheckState = CheckState.Unchecked
        Class6.CheckState = CheckState.Unchecked
    End Sub

    Private Sub SetAllClassYes_Click(sender As Object, e As EventArgs) Handles SetAllClassYes.Click
        Class0.CheckState = CheckState.Checked
        Class1.CheckState = CheckState.Checked
        Class2.CheckState = CheckState.Checked
        Class3.CheckState = CheckState.Checked
        Class4.CheckState = CheckState.Checked
        Class5.CheckState = CheckState.Checked
        Class6.CheckState = CheckState.Checked
    End Sub

    Private Sub ReadCommand_Click(sender As Object, e As EventArgs) Handles ReadCommand.Click
        Dim openFileDlg As New OpenFileDialog
        openFileDlg.Multiselect = False
        openFileDlg.Filter = "Archivo de Texto (.TXT)|*.txt"
        If openFileDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Clearing the selection before reloading stops a later save from writing edits of a
            ' command that belonged to the previously opened file.
            LecturaCMD.SelectedCommandIndex = -1
            FilePath = openFileDlg.FileName
            OpenedFileStatus.Text = "Archivo Abierto: " & FilePath
            LecturaCMD.InitCommands()
            LecturaCMD.ReadConfigs(FilePath)
            ' Without this guard a second open would try to add TabMain again.
            If Not Readed Then
                Tabs.TabPages.Add(TabMain)
            End If
            Readed = True
            ToolStrip1.Items("CreateNewCommand").Enabled = True
            ToolStrip1.Items("SaveCommand").Enabled = True
            ToolStrip1.Items("Options").Enabled = True
        End If

    End Sub

    Private Sub SaveCommand_Click(sender As Object, e As EventArgs) Handles SaveCommand.Click
        Dim SaveFile As Boolean = False

        ' Returns with no message when nothing has been opened.
        If FilePath = "" Then Exit Sub

        If Readed = True Then

            If MessageBox.Show("Deseas crear una copia antes de guardar los cambios?", "OblaNo", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Dim DateX As String = " " & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".txt" 'Obtiene la Fecha Actual
                'Generar BackUP
                Dim Original As String = FilePath
                ' ChangeExtension with Nothing strips ".txt", and the stamp is appended after a
                ' space, so "C:\data\cmd.txt" becomes "C:\data\cmd" followed by a space,
                ' day-month-year-hour_minute_second and ".txt". Numbers are not zero-padded, and
                ' two backups taken in the same second get the same name.
                Dim Dest As String = IO.Path.ChangeExtension(Original, Nothing) & DateX
                ' AllDialogs shows the shell's progress and conflict dialogs, and DoNothing means
                ' a cancelled copy raises no error; saving goes ahead whether or not the copy
                ' happened.
                My.Computer.FileSystem.CopyFile(Original, Dest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
            SaveFile = True
        Else
            MessageBox.Show("Debes abrir el archivo Primero!", "OblaNo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        If SaveFile Then
            ' The edits of the currently selected command are written into the in-memory commands
            ' before the whole file is written.
            If Not LecturaCMD.SelectedCommandIndex = -1 Then
                LecturaCMD.SaveCommandChanges(LecturaCMD.SelectedCommandIndex)
            End If
            LecturaCMD.SaveFile()
            MessageBox.Show("Archivo Guardado!", "OblaNo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub CreateNewCommand_Click(sender As Object, e As EventArgs) Handles CreateNewCommand.Click
        If MessageBox.Show("Atención! Esto reseteara el archivo por completo a la configuración de fabrica y se borraran todos los cambios", "OblaNo", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            ' The reset is written to disk right away and no backup is offered, unlike in
            ' SaveCommand_Click.
            LecturaCMD.ForceFillCommand()
            LecturaCMD.SaveFile()
        End If
    End Sub

    Private Sub CopySettingsFromXToYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopySettingsFromXToYToolStripMenuItem.Click
        ' Opened without a modal dialog, so the manager stays usable while it is open.
        Frm_MassiveCopy.Show()
    End Sub

    ''' <summary>
    ''' Only enables or disables the class boxes; their checked states are kept, so unticking
    ''' restores the earlier choices.
    ''' </summary>
    Private Sub NoCheckClass_CheckedChanged(sender As Object, e As EventArgs) Handles NoCheckClass.CheckedChanged
        If NoCheckClass.Checked = True Then
            Class0.Enabled = False
            Class1.Enabled = False
            Class2.Enabled = False
            Class3.Enabled = False
            Class4.Enabled = False
            Class5.Enabled = False
            Class6.Enabled = False
        Else
            Class0.Enabled = True
            Class1.Enabled = True
            Class2.Enabled = True
            Class3.Enabled = True
            Class4.Enabled = True
            Class5.Enabled = True
            Class6.Enabled = True
        End If
    End Sub

    Private Sub AbrirConEditorDeTextoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbrirConEditorDeTextoToolStripMenuItem.Click
        If FilePath = "" Then Exit Sub
        Try
            ' Starting a process on a file path opens it with the application the shell links to
            ' .txt files; any failure is shown as one generic message.
            Process.Start(FilePath)
        Catch ex As Exception
            MessageBox.Show("Se produjo un error al abrir el Archivo con el Editor de Texto", "OblaNo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is disposed only on an explicit dispose, and MyBase.Dispose
            ' sits in Finally so it runs even if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
