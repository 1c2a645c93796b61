''' <summary>
''' The program keeps its state in LecturaCMD and in the main form's default instance, so the tests of
''' the file jobs start from a file opened the way ReadCommand's click handler opens it.
''' </summary>
Module TestHelpers
    Public Const SampleFile As String = "// before any section" & vbLf &
        "[MOVE]" & vbLf &
        "Syntax = ""/move""" & vbLf &
        "OnlyGuildMaster = 1" & vbLf &
        "Enable = 1,0,1,1" & vbLf &
        "Money = 1000,900,800,700" & vbLf &
        "MinLevel = 10,20,30,40" & vbLf &
        "AllowClass = 1,0,2,0,1,0,1" & vbLf &
        "AllowPK = -1,0,3,6" & vbLf &
        "Delay = 5,4,3,2" & vbLf &
        "[POST]" & vbLf &
        "Syntax = ""/post""" & vbLf &
        "OnlyGameMaster = 2" & vbLf &
        "BG_RGBA = 10,20,30,200" & vbLf &
        "Font_RGBA = 250,240,230,128" & vbLf &
        "SendAllServers = 1" & vbLf &
        "[WARE]" & vbLf &
        "Syntax = ""/ware""" & vbLf &
        "OnlyUseSafeZone = 1" & vbLf &
        "ValueLimit = 2,4,6,8" & vbLf &
        "[HELPER]" & vbLf &
        "Syntax = ""/help""" & vbLf &
        "MonsterID = 151" & vbLf &
        "MonsterCount = 3" & vbLf &
        "[RENAME_CHARACTER]" & vbLf &
        "Syntax = ""/rename""" & vbLf &
        "NeedTicket = 1" & vbLf

    ''' <summary>The main form as the program shows it; Main_Load runs on its first Show.</summary>
    Public Function MainForm() As Frm_CmdManager
        Dim form = Global.CommandManager.My.MyProject.Forms.Frm_CmdManager
        If Not form.Visible Then form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Writes text to a new file (Command.txt unless named) and runs what ReadCommand's click handler runs once its file
    ''' dialog has given that path.
    ''' </summary>
    Public Function OpenCommandFile(text As String, Optional name As String = "Command.txt") As String
        Dim form = MainForm()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(path)
        path = IO.Path.Combine(path, name)
        IO.File.WriteAllText(path, text)
        LecturaCMD.SelectedCommandIndex = -1
        form.FilePath = path
        LecturaCMD.InitCommands()
        LecturaCMD.ReadConfigs(path)
        GetType(Frm_CmdManager).GetField("Readed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, True)
        form.ToolStrip1.Items("CreateNewCommand").Enabled = True
        form.ToolStrip1.Items("SaveCommand").Enabled = True
        form.ToolStrip1.Items("Options").Enabled = True
        Return path
    End Function

    ''' <summary>The key lines of one section of a written file, up to the blank line that ends it.</summary>
    Public Function SectionLines(path As String, section As String) As String()
        Return IO.File.ReadAllLines(path).SkipWhile(Function(line) line <> "[" & section & "]").Skip(1).TakeWhile(Function(line) line <> "").Where(Function(line) Not line.StartsWith("//")).ToArray()
    End Function

    ''' <summary>
    ''' Presses the named buttons of the modal boxes as they come up, one box each, in order. Disposing
    ''' the result stops waiting for boxes that never came.
    ''' </summary>
    Public Function AnswerBoxes(ParamArray buttons As String()) As IDisposable
        Dim pending As New Queue(Of String)(buttons)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    Dim button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) pending.Count > 0 AndAlso b.Text = pending.Peek())
                    If button IsNot Nothing Then
                        pending.Dequeue()
                        button.PerformClick()
                    End If
                Next
                If pending.Count = 0 Then timer.Stop()
            End Sub
        timer.Start()
        Return timer
    End Function
End Module
