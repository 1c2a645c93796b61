''' <summary>
''' Lets the user copy one command's settings onto many other commands in the shared XTRCommandsList
''' array. On load, both list boxes are filled with the section names of usable entries, in array
''' order. The click handler then reads one source name from ListBox1 and the selected target names
''' from ListBox2. It finds the matching array slots again by scanning the whole array for those
''' names, overwrites each target's Settings field by field from the source slot, and closes the
''' form. Entries are found by section text, not by list position, so a name in either list maps
''' back through the same filter.
''' </summary>
Public Class Frm_MassiveCopy

    ''' <summary>
    ''' Both lists get the same items in the same order, so each name shown can be resolved to array
    ''' slots by the filter that Button1_Click uses later.
    ''' </summary>
    Private Sub Frm_MassiveCopy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The bound is inclusive, so MaxCommands + 1 slots are scanned, from 0 through
        ' MaxCommands.
        For Cmd = 0 To LecturaCMD.MaxCommands
            ' A slot counts as usable only when CommandIndex is not -1, it is enabled, and Section
            ' is not Nothing. VB's string comparison treats Nothing and "" alike, so entries with
            ' empty section names are skipped as well.
            If XTRCommandsList(Cmd).CommandIndex <> -1 AndAlso XTRCommandsList(Cmd).Section <> Nothing And XTRCommandsList(Cmd).Enable = True Then
                ListBox1.Items.Add(XTRCommandsList(Cmd).Section)
                ListBox2.Items.Add(XTRCommandsList(Cmd).Section)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the source command's settings onto every selected target and closes the form. It does
    ''' nothing if no usable source slot is found.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim CommandsToEdit As New List(Of String)
        Dim index As Integer = 0
        ' Selected indices are turned into item texts because the array is searched by section
        ' name. For example, with indices 0 and 2 selected, the first and third names are
        ' collected. With nothing selected the list stays empty and no entry changes, but the
        ' message still shows and the form still closes.
        For Cmd = 0 To ListBox2.SelectedIndices.Count - 1
            index = ListBox2.SelectedIndices.Item(Cmd)
            CommandsToEdit.Add(ListBox2.Items.Item(index).ToString)
        Next
        ' SelectedItem is Nothing when no source is chosen. The Section <> Nothing test below then
        ' rejects every slot, so CmdFromIndex stays at -1.
        Dim CmdFrom As String = ListBox1.SelectedItem
        Dim CmdFromIndex As Integer = -1
        ' The loop has no early exit, so when several usable slots share the source name, the last
        ' one wins. With matches at slots 4 and 9, CmdFromIndex ends as 9.
        For Cmd = 0 To LecturaCMD.MaxCommands
            If XTRCommandsList(Cmd).CommandIndex <> -1 AndAlso XTRCommandsList(Cmd).Section <> Nothing AndAlso XTRCommandsList(Cmd).Section = CmdFrom And XTRCommandsList(Cmd).Enable = True Then
                CmdFromIndex = Cmd
            End If
        Next
        ' Leaves without a message and keeps the form open, so the user can choose a source and
        ' click again.
        If CmdFromIndex = -1 Then Exit Sub
        ' Each target name is matched against the whole array, so every usable slot with that
        ' section name is updated, not just the first one. A source that is also selected as a
        ' target simply receives its own values.
        For CmdsEdit = 0 To CommandsToEdit.Count - 1
            For Cmd = 0 To LecturaCMD.MaxCommands
                ' This filter mirrors the load filter except for the Nothing check. That check
                ' isn't needed here, because target names come from the list, which Load filled
                ' with no empty names.
                If XTRCommandsList(Cmd).CommandIndex <> -1 AndAlso XTRCommandsList(Cmd).Section = CommandsToEdit(CmdsEdit) And XTRCommandsList(Cmd).Enable = True Then
                    ' Only values under Settings are copied. The target's CommandIndex, Section
                    ' and Enable stay as they were, so it keeps its identity and its on/off state.
                    ' Each tiered group is copied one tier at a time: Free, VIP1, VIP2, then VIP3.
                    XTRCommandsList(Cmd).Settings.GameMaster = XTRCommandsList(CmdFromIndex).Settings.GameMaster
                    XTRCommandsList(Cmd).Settings.OnlyGuildMaster = XTRCommandsList(CmdFromIndex).Settings.OnlyGuildMaster
                    XTRCommandsList(Cmd).Settings.OnlySafeZone = XTRCommandsList(CmdFromIndex).Settings.OnlySafeZone
                    XTRCommandsList(Cmd).Settings.Enable.Free = XTRCommandsList(CmdFromIndex).Settings.Enable.Free
                    XTRCommandsList(Cmd).Settings.Enable.VIP1 = XTRCommandsList(CmdFromIndex).Settings.Enable.VIP1
                    XTRCommandsList(Cmd).Settings.Enable.VIP2 = XTRCommandsList(CmdFromIndex).Settings.Enable.VIP2
                    XTRCommandsList(Cmd).Settings.Enable.VIP3 = XTRCommandsList(CmdFromIndex).Settings.Enable.VIP3
                    XTRCommandsList(Cmd).Settings.Money.Free = XTRCommandsList(CmdFromIndex).Settings.Money.Free
                    XTRCommandsList(Cmd).Settings.Money.VIP1 = XTRCommandsList(CmdFromIndex).Settings.Money.VIP1
                    XTRCommandsList(Cmd).Settings.Money.VIP2 = XTRCommandsList(CmdFromIndex).Settings.Money.VIP2
                    XTRCommandsList(Cmd).Settings.Money.VIP3 = XTRCommandsList(CmdFromIndex).Settings.Money.VIP3
                    XTRCommandsList(Cmd).Settings.MinLevel.Free = XTRCommandsList(CmdFromIndex).Settings.MinLevel.Free
                    XTRCommandsList(Cmd).Settings.MinLevel.VIP1 = XTRCommandsList(CmdFromIndex).Settings.MinLevel.VIP1
                    XTRCommandsList(Cmd).Settings.MinLevel.VIP2 = XTRCommandsList(CmdFromIndex).Settings.MinLevel.VIP2
                    XTRCommandsList(Cmd).Settings.MinLevel.VIP3 = XTRCommandsList(CmdFromIndex).Settings.MinLevel.VIP3
                    XTRCommandsList(Cmd).Settings.MaxLevel.Free = XTRCommandsList(CmdFromIndex).Settings.MaxLevel.Free
                    XTRCommandsList(Cmd).Settings.MaxLevel.VIP1 = XTRCommandsList(CmdFromIndex).Settings.MaxLevel.VIP1
                    XTRCommandsList(Cmd).Settings.MaxLevel.VIP2 = XTRCommandsList(CmdFromIndex).Settings.MaxLevel.VIP2
                    XTRCommandsList(Cmd).Settings.MaxLevel.VIP3 = XTRCommandsList(CmdFromIndex).Settings.MaxLevel.VIP3
                    XTRCommandsList(Cmd).Settings.MinReset.Free = XTRCommandsList(CmdFromIndex).Settings.MinReset.Free
                    XTRCommandsList(Cmd).Settings.MinReset.VIP1 = XTRCommandsList(CmdFromIndex).Settings.MinReset.VIP1
                    XTRCommandsList(Cmd).Settings.MinReset.VIP2 = XTRCommandsList(CmdFromIndex).Settings.MinReset.VIP2
                    XTRCommandsList(Cmd).Settings.MinReset.VIP3 = XTRCommandsList(CmdFromIndex).Settings.MinReset.VIP3
                    XTRCommandsList(Cmd).Settings.MaxReset.Free = XTRCommandsList(CmdFromIndex).Settings.MaxReset.Free
                    XTRCommandsList(Cmd).Settings.MaxReset.VIP1 = XTRCommandsList(CmdFromIndex).Settings.MaxReset.VIP1
                    XTRCommandsList(Cmd).Settings.MaxReset.VIP2 = XTRCommandsList(CmdFromIndex).Settings.MaxReset.VIP2
                    XTRCommandsList(Cmd).Settings.MaxReset.VIP3 = XTRCommandsList(CmdFromIndex).Settings.MaxReset.VIP3
                    XTRCommandsList(Cmd).Settings.MinMasterReset.Free = XTRCommandsList(CmdFromIndex).Settings.MinMasterReset.Free
                    XTRCommandsList(Cmd).Settings.MinMasterReset.VIP1 = XTRCommandsList(CmdFromIndex).Settings.MinMasterReset.VIP1
                    XTRCommandsList(Cmd).Settings.MinMasterReset.VIP2 = XTRCommandsList(CmdFromIndex).Settings.MinMasterReset.VIP2
                    XTRCommandsList(Cmd).Settings.MinMasterReset.VIP3 = XTRCommandsList(CmdFromIndex).Settings.MinMasterReset.VIP3
                    XTRCommandsList(Cmd).Settings.MaxMasterReset.Free = XTRCommandsList(CmdFromIndex).Settings.MaxMasterReset.Free
                    XTRCommandsList(Cmd).Settings.MaxMasterReset.VIP1 = XTRCommandsList(CmdFromIndex).Settings.MaxMasterReset.VIP1
                    XTRCommandsList(Cmd).Settings.MaxMasterReset.VIP2 = XTRCommandsList(CmdFromIndex).Settings.MaxMasterReset.VIP2
                    XTRCommandsList(Cmd).Settings.MaxMasterReset.VIP3 = XTRCommandsList(CmdFromIndex).Settings.MaxMasterReset.VIP3
                    ' Class permissions are copied flag by flag across the seven class fields
                    ' instead of per tier.
                    XTRCommandsList(Cmd).Settings.AllowClass.DK = XTRCommandsList(CmdFromIndex).Settings.AllowClass.DK
                    XTRCommandsList(Cmd).Settings.AllowClass.DW = XTRCommandsList(CmdFromIndex).Settings.AllowClass.DW
                    XTRCommandsList(Cmd).Settings.AllowClass.FE = XTRCommandsList(CmdFromIndex).Settings.AllowClass.FE
                    XTRCommandsList(Cmd).Settings.AllowClass.MG = XTRCommandsList(CmdFromIndex).Settings.AllowClass.MG
                    XTRCommandsList(Cmd).Settings.AllowClass.DL = XTRCommandsList(CmdFromIndex).Settings.AllowClass.DL
                    XTRCommandsList(Cmd).Settings.AllowClass.SU = XTRCommandsList(CmdFromIndex).Settings.AllowClass.SU
                    XTRCommandsList(Cmd).Settings.AllowClass.RF = XTRCommandsList(CmdFromIndex).Settings.AllowClass.RF
                    ' AllowPK and the groups after it go back to the per-tier pattern of Free,
                    ' then VIP1 through VIP3.
                    XTRCommandsList(Cmd).Settings.AllowPK.Free = XTRCommandsList(CmdFromIndex).Settings.AllowPK.Free
                    XTRCommandsList(Cmd).Settings.AllowPK.VIP1 = XTRCommandsList(CmdFromIndex).Settings.AllowPK.VIP1
                    XTRCommandsList(Cmd).Settings.AllowPK.VIP2 = XTRCommandsList(CmdFromIndex).Settings.AllowPK.VIP2
                    XTRCommandsList(Cmd).Settings.AllowPK.VIP3 = XTRCommandsList(CmdFromIndex).Settings.AllowPK.VIP3
                    XTRCommandsList(Cmd).Settings.MsgDelay.Free = XTRCommandsList(CmdFromIndex).Settings.MsgDelay.Free
                    XTRCommandsList(Cmd).Settings.MsgDelay.VIP1 = XTRCommandsList(CmdFromIndex).Settings.MsgDelay.VIP1
                    XTRCommandsList(Cmd).Settings.MsgDelay.VIP2 = XTRCommandsList(CmdFromIndex).Settings.MsgDelay.VIP2
                    XTRCommandsList(Cmd).Settings.MsgDelay.VIP3 = XTRCommandsList(CmdFromIndex).Settings.MsgDelay.VIP3
                    XTRCommandsList(Cmd).Settings.WC.Free = XTRCommandsList(CmdFromIndex).Settings.WC.Free
                    XTRCommandsList(Cmd).Settings.WC.VIP1 = XTRCommandsList(CmdFromIndex).Settings.WC.VIP1
                    XTRCommandsList(Cmd).Settings.WC.VIP2 = XTRCommandsList(CmdFromIndex).Settings.WC.VIP2
                    XTRCommandsList(Cmd).Settings.WC.VIP3 = XTRCommandsList(CmdFromIndex).Settings.WC.VIP3
                    XTRCommandsList(Cmd).Settings.WP.Free = XTRCommandsList(CmdFromIndex).Settings.WP.Free
                    XTRCommandsList(Cmd).Settings.WP.VIP1 = XTRCommandsList(CmdFromIndex).Settings.WP.VIP1
                    XTRCommandsList(Cmd).Settings.WP.VIP2 = XTRCommandsList(CmdFromIndex).Settings.WP.VIP2
                    XTRCommandsList(Cmd).Settings.WP.VIP3 = XTRCommandsList(CmdFromIndex).Settings.WP.VIP3
                    XTRCommandsList(Cmd).Settings.GP.Free = XTRCommandsList(CmdFromIndex).Settings.GP.Free
                    XTRCommandsList(Cmd).Settings.GP.VIP1 = XTRCommandsList(CmdFromIndex).Settings.GP.VIP1
                    XTRCommandsList(Cmd).Settings.GP.VIP2 = XTRCommandsList(CmdFromIndex).Settings.GP.VIP2
                    XTRCommandsList(Cmd).Settings.GP.VIP3 = XTRCommandsList(CmdFromIndex).Settings.GP.VIP3
                    XTRCommandsList(Cmd).Settings.Ruud.Free = XTRCommandsList(CmdFromIndex).Settings.Ruud.Free
                    XTRCommandsList(Cmd).Settings.Ruud.VIP1 = XTRCommandsList(CmdFromIndex).Settings.Ruud.VIP1
                    XTRCommandsList(Cmd).Settings.Ruud.VIP2 = XTRCommandsList(CmdFromIndex).Settings.Ruud.VIP2
                    XTRCommandsList(Cmd).Settings.Ruud.VIP3 = XTRCommandsList(CmdFromIndex).Settings.Ruud.VIP3
                    XTRCommandsList(Cmd).Settings.ValueLimit.Free = XTRCommandsList(CmdFromIndex).Settings.ValueLimit.Free
                    XTRCommandsList(Cmd).Settings.ValueLimit.VIP1 = XTRCommandsList(CmdFromIndex).Settings.ValueLimit.VIP1
                    XTRCommandsList(Cmd).Settings.ValueLimit.VIP2 = XTRCommandsList(CmdFromIndex).Settings.ValueLimit.VIP2
                    XTRCommandsList(Cmd).Settings.ValueLimit.VIP3 = XTRCommandsList(CmdFromIndex).Settings.ValueLimit.VIP3
                End If
            Next
        Next

        ' At this point the changes exist only in XTRCommandsList. This handler writes nothing
        ' else before it closes the form.
        MsgBox("Copy Finished")
        Me.Close()
    End Sub
End Class
