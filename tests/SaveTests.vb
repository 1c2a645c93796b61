''' <summary>
''' Drives the main form's save, reset and copy jobs against a temporary command file, then reads
''' the written file back section by section or checks the in-memory command list. Each test starts
''' from OpenCommandFile, which loads the text the way the open handler does, and AnswerBoxes
''' answers the modal message boxes in the order they appear. The save tests depend on the order in
''' SaveCommand_Click: the backup prompt comes first, then the selected command's form edits are
''' folded into memory, then the whole file is written, then the confirmation box appears.
''' </summary>
Public Class SaveTests
    <Fact>
    Public Sub SavingWritesEveryEnabledCommandAfterADatedBackup()
        Dim path = OpenCommandFile(SampleFile)
        Dim form = MainForm()
        ' Selecting MOVE loads its settings into the form. The Zen0 edit then reaches the file
        ' only through the SaveCommandChanges call that the save makes before SaveFile.
        form.CommandList.SelectedItem = "MOVE"
        form.Zen0.Text = "4321"
        ' "Yes" accepts the backup prompt and "OK" closes the saved box, matching the two
        ' MessageBox.Show calls in SaveCommand_Click.
        Using AnswerBoxes("Yes", "OK")
            form.SaveCommand.PerformClick()
        End Using

        ' The backup sits beside the file and is named from the file name without its extension,
        ' plus a space and the stamp. Single fails if the copy was skipped or made twice.
        Dim backup = IO.Directory.GetFiles(IO.Path.GetDirectoryName(path), "Command *.txt").Single()
        ' The stamp parts have one or two digits, and the year has four, because the handler joins
        ' Now's fields without padding.
        Assert.Matches("^Command \d{1,2}-\d{1,2}-\d{4}-\d{1,2}_\d{1,2}_\d{1,2}\.txt$", IO.Path.GetFileName(backup))
        ' The copy is taken before the save, so it still equals the sample text.
        Assert.Equal(SampleFile, IO.File.ReadAllText(backup))
        Dim lines = IO.File.ReadAllLines(path)
        Assert.StartsWith("// " & form.Text & " ", lines(1))
        ' A plain save writes only the five sections the sample held, in file order.
        Assert.Equal({"[MOVE]", "[POST]", "[WARE]", "[HELPER]", "[RENAME_CHARACTER]"}, lines.Where(Function(line) line.StartsWith("[")))
        ' Keys the sample lacked come out as 0. Money's first value is the 4321 typed into Zen0,
        ' while 900,800,700 stay as they were. AllowPK's -1 and AllowClass's 2 pass through
        ' unchanged.
        Assert.Equal({"Syntax = ""/move""", "OnlyGameMaster = 0", "OnlyGuildMaster = 1", "OnlyUseSafeZone = 0", "Enable = 1,0,1,1", "Money = 4321,900,800,700",
                      "MinLevel = 10,20,30,40", "AllowClass = 1,0,2,0,1,0,1", "AllowPK = -1,0,3,6", "Delay = 5,4,3,2"}, SectionLines(path, "MOVE"))
        ' The colour lines keep the file's four numbers in R,G,B,A order, and the absent
        ' ShowServerName is written as 0.
        Assert.Equal({"Syntax = ""/post""", "OnlyGameMaster = 2", "OnlyGuildMaster = 0", "OnlyUseSafeZone = 0", "Enable = 1,1,1,1",
                      "BG_RGBA = 10,20,30,200", "Font_RGBA = 250,240,230,128", "SendAllServers = 1", "ShowServerName = 0"}, SectionLines(path, "POST"))
        Assert.Equal({"Syntax = ""/ware""", "OnlyGameMaster = 0", "OnlyGuildMaster = 0", "OnlyUseSafeZone = 1", "Enable = 1,1,1,1", "ValueLimit = 2,4,6,8"}, SectionLines(path, "WARE"))
        ' Skip(5) steps over the five header keys, Syntax through Enable, leaving the command's
        ' own keys.
        Assert.Equal({"MonsterID = 151", "MonsterCount = 3"}, SectionLines(path, "HELPER").Skip(5))
        ' ValueLimit is absent from the sample yet written as 3600 four times, while NeedTicket
        ' keeps the file's 1.
        Assert.Equal({"ValueLimit = 3600,3600,3600,3600", "NeedTicket = 1"}, SectionLines(path, "RENAME_CHARACTER").Skip(5))

        ' Reopening the written text shows that the checked values also parse back into the
        ' settings list.
        OpenCommandFile(IO.File.ReadAllText(path))
        ' Money.Free is the first Money value, AllowClass.FE is the third class value (2), and
        ' AllowPK.VIP3 is the fourth PK value (6).
        Assert.Equal(4321, XTRCommandsList(eCmdNumber.CMD_MOVE).Settings.Money.Free)
        Assert.Equal(2, XTRCommandsList(eCmdNumber.CMD_MOVE).Settings.AllowClass.FE)
        Assert.Equal(6, XTRCommandsList(eCmdNumber.CMD_MOVE).Settings.AllowPK.VIP3)
        Assert.Equal(200, XTRCommandsList(eCmdNumber.CMD_POST).Settings.BG_RGBAColor.Alpha)
        Assert.Equal(151, XTRCommandsList(eCmdNumber.CMD_HELPER).Settings.HelperMonsterID)
        Assert.True(XTRCommandsList(eCmdNumber.CMD_RENAME).Settings.RenameUseTicket)
    End Sub

    <Fact>
    Public Sub TheBackupOfAnUpperCaseTxtFileIsANewDatedFile()
        ' ChangeExtension drops ".TXT" and the stamp appends a lower-case ".txt", so the backup is
        ' a new file beside the original.
        Dim path = OpenCommandFile(SampleFile, "COMMAND.TXT")
        Using AnswerBoxes("Yes", "OK")
            MainForm().SaveCommand.PerformClick()
        End Using

        Dim backup = IO.Directory.GetFiles(IO.Path.GetDirectoryName(path), "COMMAND *.txt").Single()
        Assert.Equal(SampleFile, IO.File.ReadAllText(backup))
        Assert.Equal("Syntax = ""/move""", SectionLines(path, "MOVE")(0))
    End Sub

    <Fact>
    Public Sub ResetWritesEveryNamedCommandWithItsFactoryDefaults()
        Dim path = OpenCommandFile(SampleFile)
        ' The reset asks only once. CreateNewCommand_Click offers no backup and shows no
        ' confirmation.
        Using AnswerBoxes("Yes")
            MainForm().CreateNewCommand.PerformClick()
        End Using

        ' A header count of 110 shows the reset writes every command, not only the five the sample
        ' held.
        Assert.Equal(110, IO.File.ReadAllLines(path).Count(Function(line) line.StartsWith("[")))
        ' The sample's MOVE lists are gone, leaving only the five header keys.
        Assert.Equal({"Syntax = ""/move""", "OnlyGameMaster = 0", "OnlyGuildMaster = 0", "OnlyUseSafeZone = 0", "Enable = 1,1,1,1"}, SectionLines(path, "MOVE"))
        Assert.Equal({"Syntax = ""/post""", "OnlyGameMaster = 0", "OnlyGuildMaster = 0", "OnlyUseSafeZone = 0", "Enable = 1,1,1,1",
                      "BG_RGBA = 47,117,81,255", "Font_RGBA = 255,255,255,255", "SendAllServers = 1", "ShowServerName = 1"}, SectionLines(path, "POST"))
        Assert.Equal({"Syntax = ""/help""", "OnlyGameMaster = 0", "OnlyGuildMaster = 0", "OnlyUseSafeZone = 0", "Enable = 1,1,1,1", "MonsterID = 151", "MonsterCount = 3"}, SectionLines(path, "HELPER"))
        Assert.Equal({"Syntax = ""/ware""", "OnlyGameMaster = 0", "OnlyGuildMaster = 0", "OnlyUseSafeZone = 0", "Enable = 1,1,1,1", "ValueLimit = 5,10,15,20"}, SectionLines(path, "WARE"))
        Assert.Equal({"ValueLimit = 3600,3600,3600,3600", "NeedTicket = 0"}, SectionLines(path, "RENAME_CHARACTER").Skip(5))
        ' Index 3 is OnlyUseSafeZone, and index 5 is the first key after the header.
        Assert.Equal("OnlyUseSafeZone = 1", SectionLines(path, "OPENWARE")(3))
        Assert.Equal("AllowClass = 0,0,0,0,1,0,0", SectionLines(path, "ADDCMD")(5))
        Assert.Equal("ResetAutoEnable = 0", SectionLines(path, "RESET")(5))
        Assert.Equal("MaxPerAccount = 1", SectionLines(path, "GIFT")(5))
        Assert.Equal("Syntax = ""/joinparty""", SectionLines(path, "JOIN_PARTY")(0))
    End Sub

    <Fact>
    Public Sub CopyingSettingsOverwritesEveryPickedTargetAndTheNextSaveWritesThem()
        Dim path = OpenCommandFile(SampleFile)
        MainForm().CopySettingsFromXToYToolStripMenuItem.PerformClick()
        Dim copy = Global.CommandManager.My.MyProject.Forms.Frm_MassiveCopy
        ' Both lists of the copy form hold the same 110 command names in the same order.
        Assert.Equal(110, copy.ListBox1.Items.Count)
        Assert.Equal(copy.ListBox1.Items.Cast(Of String)(), copy.ListBox2.Items.Cast(Of String)())
        copy.ListBox1.SelectedItem = "MOVE"
        copy.ListBox2.SelectedItems.Add("WARE")
        copy.ListBox2.SelectedItems.Add("HELPER")
        Using AnswerBoxes("OK")
            copy.Button1.PerformClick()
        End Using

        ' A successful copy closes and disposes the copy form.
        Assert.True(copy.IsDisposed)
        Dim source = XTRCommandsList(eCmdNumber.CMD_MOVE).Settings
        For Each target In {XTRCommandsList(eCmdNumber.CMD_WARE).Settings, XTRCommandsList(eCmdNumber.CMD_HELPER).Settings}
            Assert.Equal(source.OnlyGuildMaster, target.OnlyGuildMaster)
            Assert.Equal(source.Enable, target.Enable)
            Assert.Equal(source.Money, target.Money)
            Assert.Equal(source.MinLevel, target.MinLevel)
            Assert.Equal(source.AllowClass, target.AllowClass)
            Assert.Equal(source.AllowPK, target.AllowPK)
            Assert.Equal(source.MsgDelay, target.MsgDelay)
            Assert.Equal(source.ValueLimit, target.ValueLimit)
        Next
        ' Syntax is not among the copied fields, so WARE keeps "/ware".
        Assert.Equal("/ware", XTRCommandsList(eCmdNumber.CMD_WARE).Settings.Syntax)
        ' SaveFile is called directly, so no backup prompt appears and no form edits are folded
        ' in.
        LecturaCMD.SaveFile()
        ' OnlyUseSafeZone drops from WARE's 1 to MOVE's 0. WARE's old ValueLimit line vanishes
        ' because MOVE's value was copied over it.
        Assert.Equal({"Syntax = ""/ware""", "OnlyGameMaster = 0", "OnlyGuildMaster = 1", "OnlyUseSafeZone = 0", "Enable = 1,0,1,1", "Money = 1000,900,800,700",
                      "MinLevel = 10,20,30,40", "AllowClass = 1,0,2,0,1,0,1", "AllowPK = -1,0,3,6", "Delay = 5,4,3,2"}, SectionLines(path, "WARE"))
    End Sub

    <Fact>
    Public Sub CopyingWithNoSourcePickedChangesNothingAndStaysOpen()
        OpenCommandFile(SampleFile)
        MainForm().CopySettingsFromXToYToolStripMenuItem.PerformClick()
        Dim copy = Global.CommandManager.My.MyProject.Forms.Frm_MassiveCopy
        copy.ListBox2.SelectedItems.Add("WARE")
        Using AnswerBoxes("OK")
            copy.Button1.PerformClick()
        End Using

        ' With no source picked, the form stays open and WARE keeps its sample ValueLimit.Free of
        ' 2.
        Assert.False(copy.IsDisposed)
        Assert.Equal(2, XTRCommandsList(eCmdNumber.CMD_WARE).Settings.ValueLimit.Free)
        ' The copy form is a shared default instance, so closing it here keeps it from staying
        ' open into later tests.
        copy.Close()
    End Sub

    <Fact>
    Public Sub ListsOfOnlyMinusOneAreLeftOutAndAnyOtherIsWrittenInFull()
        ' A list is dropped only when every entry is -1. MaxLevel, with one 0, is written in full,
        ' while MinReset and AllowClass are left out.
        Dim path = OpenCommandFile("[MOVE]" & vbLf & "Syntax = ""/move""" & vbLf & "MaxLevel = -1,-1,-1,0" & vbLf & "MinReset = -1,-1,-1,-1" & vbLf & "AllowClass = -1,-1,-1,-1,-1,-1,-1" & vbLf)
        LecturaCMD.SaveFile()
        Assert.Equal({"Syntax = ""/move""", "OnlyGameMaster = 0", "OnlyGuildMaster = 0", "OnlyUseSafeZone = 0", "Enable = 1,1,1,1", "MaxLevel = -1,-1,-1,0"}, SectionLines(path, "MOVE"))
    End Sub

    <Fact>
    Public Sub TheFormStoresPkLevelsAndClassBoxesAsTheFileHoldsThem()
        OpenCommandFile("[MOVE]" & vbLf & "Syntax = ""/move""" & vbLf & "AllowPK = -1,0,3,6" & vbLf & "AllowClass = -1,1,-1,-1,-1,-1,-1" & vbLf)
        Dim form = MainForm()
        form.CommandList.SelectedItem = "MOVE"
        form.PKLevel3.SelectedIndex = 0
        ' An Indeterminate box stores 2, a checked box stores 1 and an unchecked box stores 0. The
        ' file's -1 entries therefore come back as 0.
        form.Class2.CheckState = CheckState.Indeterminate
        LecturaCMD.SaveCommandChanges(LecturaCMD.SelectedCommandIndex)
        Dim move = XTRCommandsList(eCmdNumber.CMD_MOVE).Settings
        Assert.Equal({-1, 0, 3, -1}, {move.AllowPK.Free, move.AllowPK.VIP1, move.AllowPK.VIP2, move.AllowPK.VIP3})
        Assert.Equal({0, 1, 2, 0, 0, 0, 0}, {move.AllowClass.DW, move.AllowClass.DK, move.AllowClass.FE, move.AllowClass.MG, move.AllowClass.DL, move.AllowClass.SU, move.AllowClass.RF})

        ' With NoCheckClass ticked, every class value is stored as -1, whatever the boxes show.
        form.NoCheckClass.Checked = True
        LecturaCMD.SaveCommandChanges(LecturaCMD.SelectedCommandIndex)
        move = XTRCommandsList(eCmdNumber.CMD_MOVE).Settings
        Assert.Equal({-1, -1, -1, -1, -1, -1, -1}, {move.AllowClass.DW, move.AllowClass.DK, move.AllowClass.FE, move.AllowClass.MG, move.AllowClass.DL, move.AllowClass.SU, move.AllowClass.RF})
    End Sub

    <Fact>
    Public Sub FactoryDefaultsMakeGameMastersOfTheNamedRangesOnly()
        ' InitCommands gives ForceFillCommand a fresh set to fill, in the same order the open
        ' handler uses before reading.
        LecturaCMD.InitCommands()
        LecturaCMD.ForceFillCommand()
        ' Each tuple pairs a command id with the GameMaster value the defaults must give it.
        For Each level In {(eCmdNumber.CMD_EVENTGETJOIN, 0), (eCmdNumber.CMD_RELOAD, 1), (eCmdNumber.CMD_REWARDALL, 1), (eCmdNumber.CMD_BOTSTORE_START, 1),
                           (eCmdNumber.CMD_EVENT_START, 1), (eCmdNumber.CMD_EVENT_STARTJOIN, 0), (eCmdNumber.CMD_EVENT_HIDE_SEEK_ESCAPE, 0),
                           (eCmdNumber.CMD_JOIN_KING_OF_MU, 1), (eCmdNumber.CMD_MARRY, 0), (eCmdNumber.CMD_JOIN_PARTY, 0)}
            Assert.Equal(level.Item2, XTRCommandsList(level.Item1).Settings.GameMaster)
        Next
    End Sub
End Class
