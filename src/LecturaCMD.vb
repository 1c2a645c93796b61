''' <summary>
''' Keeps the settings of every command in one module-level array indexed by eCmdNumber. It moves
''' them between a sectioned key/value file read through CIniClass, the Frm_CmdManager editor form,
''' and a freshly written file. InitCommands must run first: it resets every slot to defaults, gives
''' each slot its file section name and fills the form's command list. ReadConfigs or
''' ForceFillCommand then overwrite those defaults slot by slot. When a section is picked,
''' ReadCommandSetting copies the form back into the previously selected slot through
''' SaveCommandChanges before loading the new one, so SelectedCommandIndex is the cursor both rely
''' on. SaveFile walks the array in slot order and writes one section per usable command, leaving
''' out lists that still hold only -1.
''' </summary>
Module LecturaCMD
    ''' <summary>
    ''' Four values for one setting, one per account tier. The file stores them as a comma list in
    ''' the order Free, VIP1, VIP2, VIP3. InitCommands uses -1 for every limit that has no value,
    ''' and SaveFile omits a list whose four entries are all -1; Enable uses 1 and 0 instead of -1.
    ''' </summary>
    Public Structure AccountLevel
        Dim Free As Integer
        Dim VIP1 As Integer
        Dim VIP2 As Integer
        Dim VIP3 As Integer
    End Structure

    ''' <summary>
    ''' All settings of one command as kept in memory. Some file keys differ from the field names:
    ''' OnlyGameMaster, OnlyUseSafeZone, Delay, MonsterID, MonsterCount, MaxPerAccount and
    ''' NeedTicket.
    ''' </summary>
    Public Structure XTRSettings
        ''' <summary>
        ''' Kept as the raw integer and written back as OnlyGameMaster unchanged. ForceFillCommand
        ''' sets 1 for two ranges of slots and 0 for the rest, and the form shows it in GMLevel.
        ''' </summary>
        Dim GameMaster As Integer
        ''' <summary>
        ''' The Boolean flags here come from ReadInteger, where any nonzero value converts to True.
        ''' They go back to the file through Convert.ToInt32, so they are always written as 1 or 0.
        ''' </summary>
        Dim OnlyGuildMaster As Boolean
        ''' <summary>
        ''' Syntax must be non-empty for SaveFile to write the command's section at all. It is
        ''' written between double quotes.
        ''' </summary>
        Dim Syntax As String
        Dim OnlySafeZone As Boolean
        Dim Enable As AccountLevel
        Dim Money As AccountLevel
        Dim MinLevel As AccountLevel
        Dim MaxLevel As AccountLevel
        Dim MinReset As AccountLevel
        Dim MaxReset As AccountLevel
        Dim MinMasterReset As AccountLevel
        Dim MaxMasterReset As AccountLevel
        ''' <summary>
        ''' Class permissions use seven values instead of four tiers, in the file order DW, DK, FE,
        ''' MG, DL, SU, RF. All seven at -1 means the class check is off; otherwise the form
        ''' produces 0, 1 or 2 from each checkbox state.
        ''' </summary>
        Dim AllowClass As DBClass
        Dim AllowPK As AccountLevel
        Dim MsgDelay As AccountLevel
        Dim WC As AccountLevel
        Dim WP As AccountLevel
        Dim GP As AccountLevel
        Dim Ruud As AccountLevel
        ''' <summary>
        ''' Edited on the form only for CMD_EVO, CMD_WARE and CMD_RENAME, where ReadCommandSetting
        ''' shows the Value boxes. SaveFile still writes it for any command whose four values are
        ''' not all -1.
        ''' </summary>
        Dim ValueLimit As AccountLevel 'To EVO
        ''' <summary>
        ''' Components are bytes, so each value in the file must lie in 0 to 255 or the conversion
        ''' in ReadConfigs throws. SaveFile writes both colors only for CMD_POST.
        ''' </summary>
        Dim BG_RGBAColor As CustomRGB
        Dim Font_RGBAColor As CustomRGB
        ''' <summary>
        ''' On the form these flags appear as AllowMultiServer and ShowServerName on the post tab.
        ''' </summary>
        Dim SendAllServers As Boolean
        Dim ShowServerName As Boolean
        ''' <summary>
        ''' Each of these fields belongs to one command and SaveFile writes it only for that
        ''' command: MonsterID and MonsterCount for CMD_HELPER, NeedTicket for CMD_RENAME,
        ''' ResetAutoEnable for CMD_RESET and MaxPerAccount for CMD_GIFT.
        ''' </summary>
        Dim HelperMonsterID As Integer
        Dim HelperMonsterCount As Integer
        Dim RenameUseTicket As Boolean
        Dim ResetAutoEnable As Boolean
        Dim GiftCountPerAcc As Integer
    End Structure

    ''' <summary>
    ''' Four bytes per color. ReadCommandSetting builds its preview from them with Color.FromArgb,
    ''' which takes alpha first.
    ''' </summary>
    Public Structure CustomRGB
        Dim Red As Byte, Green As Byte, Blue As Byte, Alpha As Byte
    End Structure

    ''' <summary>
    ''' One permission per character class. The fields are declared starting with DK, but the file,
    ''' the form's Class0 to Class6 boxes and SaveFile all use the order DW, DK, FE, MG, DL, SU, RF.
    ''' Code must therefore assign these fields by name, never by position.
    ''' </summary>
    Public Structure DBClass
        Dim DK As Integer
        Dim DW As Integer
        Dim FE As Integer
        Dim MG As Integer
        Dim DL As Integer
        Dim SU As Integer
        Dim RF As Integer
    End Structure

    ''' <summary>
    ''' One slot of the command table. After InitCommands, CommandIndex equals the slot's array
    ''' index. Section is both the file's section header and the text in the form's list, and
    ''' Comments is written verbatim under that header. Enable gates whether the slot is listed,
    ''' saved and given ForceFillCommand's defaults.
    ''' </summary>
    Public Structure StoreInfo
        Dim CommandIndex As Integer
        Dim Section As String
        Dim Comments As String
        Dim Settings As XTRSettings
        Dim Enable As Boolean
    End Structure
    ''' <summary>
    ''' An upper bound, not a count: the array declared with it holds 111 slots, numbered 0 to 110,
    ''' and every loop runs 0 To MaxCommands inclusive. Any eCmdNumber member used as an index must
    ''' be at most this value.
    ''' </summary>
    Public MaxCommands As Integer = 110
    ''' <summary>
    ''' Indexed directly by eCmdNumber values, so a command's slot is fixed by its position in the
    ''' enum. Inserting an enum member shifts every later slot, while the file stays keyed by
    ''' Section.
    ''' </summary>
    Public XTRCommandsList(MaxCommands) As StoreInfo
    ''' <summary>
    ''' The slot whose settings the form currently shows, or -1 before any selection.
    ''' ReadCommandSetting uses it to store the form's edits into the right slot before switching to
    ''' another command.
    ''' </summary>
    Public SelectedCommandIndex As Integer = -1
    '-------------------------------------------------------------------------------------------------------------------
    '- Init Commands
    '-------------------------------------------------------------------------------------------------------------------
    Public Sub InitCommands()
        ' Resets every slot, including slots already loaded, so calling InitCommands after
        ' ReadConfigs discards the loaded values. CommandIndex is set to the slot number here,
        ' which the list filter and SaveFile's CommandIndex <> -1 test depend on. Section is not
        ' cleared in this loop; SetReadSection reassigns it afterwards.
        For i = 0 To MaxCommands
            XTRCommandsList(i).CommandIndex = i
            XTRCommandsList(i).Settings.GameMaster = 0
            XTRCommandsList(i).Settings.OnlyGuildMaster = False
            XTRCommandsList(i).Settings.OnlySafeZone = False
            XTRCommandsList(i).Settings.Syntax = ""
            ' Comments is cleared for every slot, so SaveFile writes only the texts SetReadSection
            ' assigns afterwards.
            XTRCommandsList(i).Comments = ""

            ' Every tier starts enabled, while every limit below starts at -1, the value
            ' CheckValue treats as unset when saving.
            XTRCommandsList(i).Settings.Enable.Free = 1
            XTRCommandsList(i).Settings.Enable.VIP1 = 1
            XTRCommandsList(i).Settings.Enable.VIP2 = 1
            XTRCommandsList(i).Settings.Enable.VIP3 = 1

            XTRCommandsList(i).Settings.Money.Free = -1
            XTRCommandsList(i).Settings.Money.VIP1 = -1
            XTRCommandsList(i).Settings.Money.VIP2 = -1
            XTRCommandsList(i).Settings.Money.VIP3 = -1

            XTRCommandsList(i).Settings.MinLevel.Free = -1
            XTRCommandsList(i).Settings.MinLevel.VIP1 = -1
            XTRCommandsList(i).Settings.MinLevel.VIP2 = -1
            XTRCommandsList(i).Settings.MinLevel.VIP3 = -1

            XTRCommandsList(i).Settings.MaxLevel.Free = -1
            XTRCommandsList(i).Settings.MaxLevel.VIP1 = -1
            XTRCommandsList(i).Settings.MaxLevel.VIP2 = -1
            XTRCommandsList(i).Settings.MaxLevel.VIP3 = -1

            XTRCommandsList(i).Settings.MinReset.Free = -1
            XTRCommandsList(i).Settings.MinReset.VIP1 = -1
            XTRCommandsList(i).Settings.MinReset.VIP2 = -1
            XTRCommandsList(i).Settings.MinReset.VIP3 = -1

            XTRCommandsList(i).Settings.MaxReset.Free = -1
            XTRCommandsList(i).Settings.MaxReset.VIP1 = -1
            XTRCommandsList(i).Settings.MaxReset.VIP2 = -1
            XTRCommandsList(i).Settings.MaxReset.VIP3 = -1

            XTRCommandsList(i).Settings.MinMasterReset.Free = -1
            XTRCommandsList(i).Settings.MinMasterReset.VIP1 = -1
            XTRCommandsList(i).Settings.MinMasterReset.VIP2 = -1
            XTRCommandsList(i).Settings.MinMasterReset.VIP3 = -1

            XTRCommandsList(i).Settings.MaxMasterReset.Free = -1
            XTRCommandsList(i).Settings.MaxMasterReset.VIP1 = -1
            XTRCommandsList(i).Settings.MaxMasterReset.VIP2 = -1
            XTRCommandsList(i).Settings.MaxMasterReset.VIP3 = -1

            ' All seven classes at -1 is the state ReadCommandSetting shows with NoCheckClass
            ' checked and every class box cleared.
            XTRCommandsList(i).Settings.AllowClass.DK = -1
            XTRCommandsList(i).Settings.AllowClass.DW = -1
            XTRCommandsList(i).Settings.AllowClass.FE = -1
            XTRCommandsList(i).Settings.AllowClass.MG = -1
            XTRCommandsList(i).Settings.AllowClass.DL = -1
            XTRCommandsList(i).Settings.AllowClass.SU = -1
            XTRCommandsList(i).Settings.AllowClass.RF = -1

            ' AllowPK -1 selects the first entry of each PKLevel combo once the slot is shown on
            ' the form.
            XTRCommandsList(i).Settings.AllowPK.Free = -1
            XTRCommandsList(i).Settings.AllowPK.VIP1 = -1
            XTRCommandsList(i).Settings.AllowPK.VIP2 = -1
            XTRCommandsList(i).Settings.AllowPK.VIP3 = -1

            XTRCommandsList(i).Settings.MsgDelay.Free = -1
            XTRCommandsList(i).Settings.MsgDelay.VIP1 = -1
            XTRCommandsList(i).Settings.MsgDelay.VIP2 = -1
            XTRCommandsList(i).Settings.MsgDelay.VIP3 = -1

            XTRCommandsList(i).Settings.WC.Free = -1
            XTRCommandsList(i).Settings.WC.VIP1 = -1
            XTRCommandsList(i).Settings.WC.VIP2 = -1
            XTRCommandsList(i).Settings.WC.VIP3 = -1

            XTRCommandsList(i).Settings.WP.Free = -1
            XTRCommandsList(i).Settings.WP.VIP1 = -1
            XTRCommandsList(i).Settings.WP.VIP2 = -1
            XTRCommandsList(i).Settings.WP.VIP3 = -1

            XTRCommandsList(i).Settings.GP.Free = -1
            XTRCommandsList(i).Settings.GP.VIP1 = -1
            XTRCommandsList(i).Settings.GP.VIP2 = -1
            XTRCommandsList(i).Settings.GP.VIP3 = -1

            XTRCommandsList(i).Settings.Ruud.Free = -1
            XTRCommandsList(i).Settings.Ruud.VIP1 = -1
            XTRCommandsList(i).Settings.Ruud.VIP2 = -1
            XTRCommandsList(i).Settings.Ruud.VIP3 = -1

            ' Only CMD_WARE and CMD_RENAME get real ValueLimit defaults: 5, 10, 15 and 20 for
            ' WARE, and 3600 for every RENAME tier. Their ValueLimit line is therefore written
            ' even when nobody edits it. ForceFillCommand repeats the same numbers.
            If i = eCmdNumber.CMD_WARE Then
                XTRCommandsList(i).Settings.ValueLimit.Free = 5
                XTRCommandsList(i).Settings.ValueLimit.VIP1 = 10
                XTRCommandsList(i).Settings.ValueLimit.VIP2 = 15
                XTRCommandsList(i).Settings.ValueLimit.VIP3 = 20
            ElseIf i = eCmdNumber.CMD_RENAME Then
                XTRCommandsList(i).Settings.ValueLimit.Free = 3600
                XTRCommandsList(i).Settings.ValueLimit.VIP1 = 3600
                XTRCommandsList(i).Settings.ValueLimit.VIP2 = 3600
                XTRCommandsList(i).Settings.ValueLimit.VIP3 = 3600
            Else
                XTRCommandsList(i).Settings.ValueLimit.Free = -1
                XTRCommandsList(i).Settings.ValueLimit.VIP1 = -1
                XTRCommandsList(i).Settings.ValueLimit.VIP2 = -1
                XTRCommandsList(i).Settings.ValueLimit.VIP3 = -1
            End If

            ' Both colors start at 255 in every channel. For CMD_POST the preview shows opaque
            ' white on white until a file or ForceFillCommand supplies other values.
            XTRCommandsList(i).Settings.BG_RGBAColor.Red = 255
            XTRCommandsList(i).Settings.BG_RGBAColor.Green = 255
            XTRCommandsList(i).Settings.BG_RGBAColor.Blue = 255
            XTRCommandsList(i).Settings.BG_RGBAColor.Alpha = 255
            XTRCommandsList(i).Settings.Font_RGBAColor.Red = 255
            XTRCommandsList(i).Settings.Font_RGBAColor.Green = 255
            XTRCommandsList(i).Settings.Font_RGBAColor.Blue = 255
            XTRCommandsList(i).Settings.Font_RGBAColor.Alpha = 255
            ' These flags and the fields below are set for every slot, even though SaveFile writes
            ' each of them for only one command.
            XTRCommandsList(i).Settings.SendAllServers = False
            XTRCommandsList(i).Settings.ShowServerName = False

            ' These defaults, 15 and 1, differ from the 151 and 3 that ForceFillCommand gives
            ' CMD_HELPER. ReadConfigs replaces both unconditionally.
            XTRCommandsList(i).Settings.HelperMonsterID = 15
            XTRCommandsList(i).Settings.HelperMonsterCount = 1
            XTRCommandsList(i).Settings.RenameUseTicket = False
            XTRCommandsList(i).Settings.ResetAutoEnable = False
            XTRCommandsList(i).Settings.GiftCountPerAcc = 1
            ' Enable must be True before SetReadSection runs, because the list fill at its end
            ' adds only enabled slots.
            XTRCommandsList(i).Enable = True
        Next
        ' Called last because it names the sections and then fills the form's list, which needs
        ' CommandIndex and Enable as set by the loop.
        SetReadSection()
    End Sub

    ''' <summary>
    ''' Gives commands their file section names and help texts, then rebuilds the form's command
    ''' list. ReadConfigs reads under these Section strings, ReadCommandSetting and GetCommandId
    ''' match against them, and SaveFile writes them as [headers]. Renaming one changes the section
    ''' name the program expects, so a file written under the old name no longer loads into that
    ''' slot.
    ''' </summary>
    Private Sub SetReadSection()
        XTRCommandsList(eCmdNumber.CMD_MOVE).Section = "MOVE"
        XTRCommandsList(eCmdNumber.CMD_POST).Section = "POST"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT1).Section = "ADDSTR"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT2).Section = "ADDAGI"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT3).Section = "ADDVIT"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT4).Section = "ADDENE"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT5).Section = "ADDCMD"
        XTRCommandsList(eCmdNumber.CMD_MONEY).Section = "MONEY"
        XTRCommandsList(eCmdNumber.CMD_PK_CLEAR).Section = "PKCLEAR"
        XTRCommandsList(eCmdNumber.CMD_READD).Section = "READD"
        XTRCommandsList(eCmdNumber.CMD_REMASTER).Section = "READD_SKILLTREE"
        XTRCommandsList(eCmdNumber.CMD_WARE).Section = "WARE"
        XTRCommandsList(eCmdNumber.CMD_HELPER).Section = "HELPER"
        XTRCommandsList(eCmdNumber.CMD_GUILD_WAR).Section = "GUILD_WAR"
        XTRCommandsList(eCmdNumber.CMD_BATTLE_SOCCER).Section = "BATTLE_SOCCER"
        XTRCommandsList(eCmdNumber.CMD_HIDE).Section = "HIDE"
        XTRCommandsList(eCmdNumber.CMD_FIREWORKS).Section = "FIREWORKS"
        XTRCommandsList(eCmdNumber.CMD_RESET).Section = "RESET"
        XTRCommandsList(eCmdNumber.CMD_MASTER_RESET).Section = "MASTERRESET"
        XTRCommandsList(eCmdNumber.CMD_CLEAR_INVENTORY).Section = "CLEARINVENTORY"
        XTRCommandsList(eCmdNumber.CMD_TRACK_GUILD).Section = "TRACKGUILD"
        XTRCommandsList(eCmdNumber.CMD_SERVERINFO).Section = "SERVERINFO"
        XTRCommandsList(eCmdNumber.CMD_DISABLEPVP).Section = "DISABLE_PVP"
        XTRCommandsList(eCmdNumber.CMD_JEWEL_PACK).Section = "JEWEL_PACK"
        XTRCommandsList(eCmdNumber.CMD_JEWEL_UNPACK).Section = "JEWEL_UNPACK"
        XTRCommandsList(eCmdNumber.CMD_PICK_ITEM).Section = "PICK"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_ATTACK).Section = "ATTACK"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_OFFATTACK).Section = "OFFATTACK"
        XTRCommandsList(eCmdNumber.CMD_REQUEST).Section = "REQUEST"
        XTRCommandsList(eCmdNumber.CMD_QUEST).Section = "QUEST"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_STORE).Section = "STORE"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_OFFSTORE).Section = "OFFSTORE"
        XTRCommandsList(eCmdNumber.CMD_OFFHELPER).Section = "OFFHELPER"
        XTRCommandsList(eCmdNumber.CMD_OPENWAREHOUSE).Section = "OPENWARE"
        XTRCommandsList(eCmdNumber.CMD_LOCK).Section = "LOCK"
        XTRCommandsList(eCmdNumber.CMD_UNLOCK).Section = "UNLOCK"
        XTRCommandsList(eCmdNumber.CMD_EVO).Section = "EVO"
        XTRCommandsList(eCmdNumber.CMD_EVENTGETJOIN).Section = "EVENT_JOIN"
        XTRCommandsList(eCmdNumber.CMD_RELOAD).Section = "RELOAD"
        XTRCommandsList(eCmdNumber.CMD_INFO).Section = "INFO"
        XTRCommandsList(eCmdNumber.CMD_MAKE).Section = "MAKE"
        XTRCommandsList(eCmdNumber.CMD_MAKESET).Section = "MAKE_SET"
        XTRCommandsList(eCmdNumber.CMD_DROP).Section = "DROP"
        XTRCommandsList(eCmdNumber.CMD_SKIN).Section = "SKIN"
        XTRCommandsList(eCmdNumber.CMD_TRACK).Section = "TRACK"
        XTRCommandsList(eCmdNumber.CMD_TRACE).Section = "TRACE"
        XTRCommandsList(eCmdNumber.CMD_DISCONNECT).Section = "DISCONNECT"
        XTRCommandsList(eCmdNumber.CMD_GM_MOVE).Section = "GMMOVE"
        XTRCommandsList(eCmdNumber.CMD_GM_POST).Section = "GMPOST"
        XTRCommandsList(eCmdNumber.CMD_NOTICE).Section = "NOTICE"
        XTRCommandsList(eCmdNumber.CMD_BLOCACC).Section = "BAN_CHARACTER"
        XTRCommandsList(eCmdNumber.CMD_BLOCCHAR).Section = "BAN_ACCOUNT"
        XTRCommandsList(eCmdNumber.CMD_GIFT).Section = "GIFT"
        XTRCommandsList(eCmdNumber.CMD_MOVEALL).Section = "MOVEALL"
        XTRCommandsList(eCmdNumber.CMD_MOVEGUILD).Section = "MOVEGUILD"
        XTRCommandsList(eCmdNumber.CMD_SPOT).Section = "SPOT"
        XTRCommandsList(eCmdNumber.CMD_CHANGECLASS).Section = "CHANGECLASS"
        XTRCommandsList(eCmdNumber.CMD_SET_MONEY).Section = "SET_MONEY"
        XTRCommandsList(eCmdNumber.CMD_SETVIP).Section = "SET_VIP"
        XTRCommandsList(eCmdNumber.CMD_SETCOIN).Section = "SET_COIN"
        XTRCommandsList(eCmdNumber.CMD_SET_RUUD).Section = "SET_RUUD"
        XTRCommandsList(eCmdNumber.CMD_SET_LEVEL).Section = "SET_LEVEL"
        XTRCommandsList(eCmdNumber.CMD_MOVEGATE).Section = "MOVEGATE"
        XTRCommandsList(eCmdNumber.CMD_BAG).Section = "DROP_BAG"
        XTRCommandsList(eCmdNumber.CMD_RENAME).Section = "RENAME_CHARACTER"
        XTRCommandsList(eCmdNumber.CMD_REWARD).Section = "REWARD_COINS"
        XTRCommandsList(eCmdNumber.CMD_DROP_MONEY).Section = "DROP_ZEN"
        XTRCommandsList(eCmdNumber.CMD_MODITEM).Section = "MOD_ITEM"
        XTRCommandsList(eCmdNumber.CMD_SETSTATS).Section = "SET_STATS"
        XTRCommandsList(eCmdNumber.CMD_MOVEALLWITHPARAMS).Section = "MOVEALL_WITHPARAMS"
        XTRCommandsList(eCmdNumber.CMD_REWARDALL).Section = "REWARD_COINSALL"
        XTRCommandsList(eCmdNumber.CMD_BOTSTORE_START).Section = "START_BOTSTORE"
        XTRCommandsList(eCmdNumber.CMD_STARTBC).Section = "START_BC"
        XTRCommandsList(eCmdNumber.CMD_STARTDS).Section = "START_DS"
        XTRCommandsList(eCmdNumber.CMD_STARTCC).Section = "START_CC"
        XTRCommandsList(eCmdNumber.CMD_STARTIT).Section = "START_IT"
        XTRCommandsList(eCmdNumber.CMD_STARTQUIZ).Section = "START_QUIZ"
        XTRCommandsList(eCmdNumber.CMD_STARTDROP).Section = "START_EVENT_DROP"
        XTRCommandsList(eCmdNumber.CMD_STARTKING).Section = "START_KING_OF_MU"
        XTRCommandsList(eCmdNumber.CMD_STARTTVT).Section = "START_TVT"
        XTRCommandsList(eCmdNumber.CMD_STARTINVASION).Section = "START_INVASION"
        XTRCommandsList(eCmdNumber.CMD_STARTARENA).Section = "START_CUSTOM_ARENA"
        XTRCommandsList(eCmdNumber.CMD_START_SIEGE).Section = "START_CASTLESIEGE"
        XTRCommandsList(eCmdNumber.CMD_START_RAKLION).Section = "START_RAKLION"
        XTRCommandsList(eCmdNumber.CMD_START_NPCINVASION).Section = "START_NPCINVASION"
        XTRCommandsList(eCmdNumber.CMD_START_FEREA).Section = "START_FEREA"
        XTRCommandsList(eCmdNumber.CMD_START_NIXIE).Section = "START_NIXIE"
        XTRCommandsList(eCmdNumber.CMD_START_CORE_MAGRIFFY).Section = "START_CORE"
        XTRCommandsList(eCmdNumber.CMD_START_PVP).Section = "START_PVP"
        XTRCommandsList(eCmdNumber.CMD_START_KILLALL).Section = "START_KILLALL"
        XTRCommandsList(eCmdNumber.CMD_START_HIDE_AND_SEEK).Section = "START_HIDEANDSEEK"
        XTRCommandsList(eCmdNumber.CMD_START_SKY).Section = "START_SKY_EVENT"
        XTRCommandsList(eCmdNumber.CMD_START_EVENTROULETTE).Section = "START_ROULETTE"
        XTRCommandsList(eCmdNumber.CMD_START_EVENTQUICKLY).Section = "START_SEARCH_EVENT"
        XTRCommandsList(eCmdNumber.CMD_EVENT_START).Section = "START_GMEVENT"
        XTRCommandsList(eCmdNumber.CMD_EVENT_STARTJOIN).Section = "START_GMEVENT_JOIN"
        XTRCommandsList(eCmdNumber.CMD_EVENT_RUN_AND_CATCH).Section = "START_RUN_AND_CATCH"
        XTRCommandsList(eCmdNumber.CMD_EVENT_QUIZ_RESP).Section = "QUIZ_RESP"
        XTRCommandsList(eCmdNumber.CMD_EVENT_HIDE_SEEK_ESCAPE).Section = "START_HIDE_AND_SEEK_ESCAPE"
        XTRCommandsList(eCmdNumber.CMD_JOIN_KING_OF_MU).Section = "KING_OF_MU"
        XTRCommandsList(eCmdNumber.CMD_DOMINATION_START).Section = "START_DOMINATION"
        XTRCommandsList(eCmdNumber.CMD_ARKA_WAR).Section = "START_ARKAWAR"
        XTRCommandsList(eCmdNumber.CMD_ACHERON_PROTECTOR).Section = "START_ACHERON"
        XTRCommandsList(eCmdNumber.CMD_MARRY).Section = "MARRY_PROPOSE"
        XTRCommandsList(eCmdNumber.CMD_MARRY_ANSWER).Section = "MARRY_ACCEPT"
        XTRCommandsList(eCmdNumber.CMD_MARRY_DIVORCE).Section = "MARRY_DIVORCE"
        XTRCommandsList(eCmdNumber.CMD_MARRY_DIVORCE_FORCE).Section = "MARRY_FORCEDIVORCE"
        XTRCommandsList(eCmdNumber.CMD_MARRY_TRACE).Section = "TRACE_MARRY"
        XTRCommandsList(eCmdNumber.CMD_SET_PARTY).Section = "SET_PARTY"
        XTRCommandsList(eCmdNumber.CMD_JOIN_PARTY).Section = "JOIN_PARTY"

        'Comments
        XTRCommandsList(eCmdNumber.CMD_MONEY).Comments = "//Info - /money			<Value>						- Add Zen"
        ' Each Comments string is written as-is by SaveFile between //----- lines. It must begin
        ' with //, like every line of the file header, to stay a comment in the output.
        XTRCommandsList(eCmdNumber.CMD_GM_MOVE).Comments = "//Info - /gmmove			<Name> <Map> <X> <Y>	- Move a Player"
        XTRCommandsList(eCmdNumber.CMD_TRACK).Comments = "//Info - /track			<Name>						- Go to Player"
        XTRCommandsList(eCmdNumber.CMD_TRACE).Comments = "//Info - /trace			<Name>						- Bring a Player to us"
        XTRCommandsList(eCmdNumber.CMD_DISCONNECT).Comments = "//Info - /disconnect		<Name>					- Disconnect Player"
        XTRCommandsList(eCmdNumber.CMD_MAKE).Comments = "//Info - /make				<Group> <Item> <Level> <Skill> <Luck> <Option> <Exe> <Set> <Socket 1 to 5>"
        XTRCommandsList(eCmdNumber.CMD_SKIN).Comments = "//Info - /skin				<Name> <MonsterNumber>	- Change player Skin"
        XTRCommandsList(eCmdNumber.CMD_SET_MONEY).Comments = "//Info - /setmoney			<Name> <Value>			- Change player Zen"
        XTRCommandsList(eCmdNumber.CMD_GUILD_WAR).Comments = "//Info - /war				<Guild>					- Challenge another Guild"
        XTRCommandsList(eCmdNumber.CMD_BATTLE_SOCCER).Comments = "//Info - /battlesoccer		<Guild>					- Challenge another Guild to Battle Soccer"
        XTRCommandsList(eCmdNumber.CMD_REQUEST).Comments = "//Info - /re				<On / Off / Auto>		- Resquest System"
        XTRCommandsList(eCmdNumber.CMD_STARTKING).Comments = "//Info - /king										- Seize throne in King of MU Event"
        XTRCommandsList(eCmdNumber.CMD_CLEAR_INVENTORY).Comments = "//Info - /limpiarinv								- Clear Inventory"
        XTRCommandsList(eCmdNumber.CMD_SETVIP).Comments = "//Info - /setvip			<Account> <Type> <Days>	- Add VIP to Account"
        XTRCommandsList(eCmdNumber.CMD_MARRY).Comments = "//Info - /marry			<Name>						- Marry Character"
        XTRCommandsList(eCmdNumber.CMD_MARRY_ANSWER).Comments = "//Info - /accept										- Accept Marry"
        XTRCommandsList(eCmdNumber.CMD_MARRY_DIVORCE).Comments = "//Info - /divorce										- Try to Divorce"
        XTRCommandsList(eCmdNumber.CMD_MARRY_DIVORCE_FORCE).Comments = "//Info - /forcedivorce									- Force Divorce"
        XTRCommandsList(eCmdNumber.CMD_MARRY_TRACE).Comments = "//Info - /tracemarry									- Go to Married Character"
        XTRCommandsList(eCmdNumber.CMD_SET_PARTY).Comments = "//Info - /setparty			<Password>					- Create Password for Party"
        XTRCommandsList(eCmdNumber.CMD_JOIN_PARTY).Comments = "//Info - /joinparty		<Password>					- Join to Party using password created with /setparty"
        XTRCommandsList(eCmdNumber.CMD_CHANGECLASS).Comments = "//Info - /class			<Type>						- Change Character Class"
        XTRCommandsList(eCmdNumber.CMD_RELOAD).Comments = "//Info - /reload			<Type>					- Reload Config"
        XTRCommandsList(eCmdNumber.CMD_BLOCCHAR).Comments = "//Info - /banchar			<Name>					- Ban Character"
        XTRCommandsList(eCmdNumber.CMD_BLOCACC).Comments = "//Info - /banacc			<Account>				- Ban Account"
        XTRCommandsList(eCmdNumber.CMD_INFO).Comments = "//Info - /info				<Name>					- Character Status"
        XTRCommandsList(eCmdNumber.CMD_EVENT_RUN_AND_CATCH).Comments = "//Info - /startrunandcatch                   	     - Start Run and Catch Event"
        XTRCommandsList(eCmdNumber.CMD_EVENTGETJOIN).Comments = "//Info - /join  									- Go to Run and Catch event"
        XTRCommandsList(eCmdNumber.CMD_START_HIDE_AND_SEEK).Comments = "//Info - /starthideandseek								- Start Hide and Seek Event"
        XTRCommandsList(eCmdNumber.CMD_MAKESET).Comments = "//Info - /makeset			<Item> <Level> <Skill> <Luck> <Option> <Exe> <Set> <Socket>"
        XTRCommandsList(eCmdNumber.CMD_DROP).Comments = "//Info - /drop				<Group> <Item> <Level> <Skill> <Luck> <Option> <Exe> <Set> <Socket>"
        XTRCommandsList(eCmdNumber.CMD_QUEST).Comments = "//Info - /quest										- Quest Command"
        XTRCommandsList(eCmdNumber.CMD_GIFT).Comments = "//Info - /gift										- Gift Command"
        XTRCommandsList(eCmdNumber.CMD_START_EVENTROULETTE).Comments = "//Info - /ruletarusa									- Start Russian Roullete Event"
        XTRCommandsList(eCmdNumber.CMD_READD).Comments = "//Info - /readd										- ReAdd Stats"
        XTRCommandsList(eCmdNumber.CMD_EVENT_QUIZ_RESP).Comments = "//Info - /resp				<Msg>					- Quiz Event"
        XTRCommandsList(eCmdNumber.CMD_HELPER).Comments = "//Info - /help										- Summon Help Monster"
        XTRCommandsList(eCmdNumber.CMD_REMASTER).Comments = "//Info - /remaster									- ReAdd Master Skill Tree"
        XTRCommandsList(eCmdNumber.CMD_STARTBC).Comments = "//Info - /startbc									- Start Blood Castle Event"
        XTRCommandsList(eCmdNumber.CMD_STARTDS).Comments = "//Info - /startds									- Start Devil Square Event"
        XTRCommandsList(eCmdNumber.CMD_STARTCC).Comments = "//Info - /startcc									- Start Chaos Castle Event"
        XTRCommandsList(eCmdNumber.CMD_STARTIT).Comments = "//Info - /startit									- Start Illusion Temple Event"
        XTRCommandsList(eCmdNumber.CMD_DISABLEPVP).Comments = "//Info - /offpvp									- Disable PvP"
        XTRCommandsList(eCmdNumber.CMD_LOCK).Comments = "//Info - /lock				<Password>				- Block Itens Move"
        XTRCommandsList(eCmdNumber.CMD_UNLOCK).Comments = "//Info - /unlock			<Password>				- Desbloc Itens Move"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_STORE).Comments = "//Info - /store			<Type>						- Open Custom Store"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_OFFSTORE).Comments = "//Info - /offstore									- Open Custom Store Offline"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_ATTACK).Comments = "//Info - /attack			<Skill> <Buff>			- Start Custom Attack"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_OFFATTACK).Comments = "//Info - /offattack								- Start Custom Attack Offline"
        XTRCommandsList(eCmdNumber.CMD_MOVEALL).Comments = "//Info - /moveall			<Map> <X> <Y>			- Move all Players"
        XTRCommandsList(eCmdNumber.CMD_MOVEGUILD).Comments = "//Info - /moveguild		<Guild> <Map> <X> <Y>		- Move all Guild"
        XTRCommandsList(eCmdNumber.CMD_START_PVP).Comments = "//Info - /startpvp										- Start PvP Event"
        XTRCommandsList(eCmdNumber.CMD_START_KILLALL).Comments = "//Info - /startkillall									- Start Kill All Event"
        XTRCommandsList(eCmdNumber.CMD_STARTTVT).Comments = "//Info - /starttvt									- Start Team vs Team Event"
        XTRCommandsList(eCmdNumber.CMD_SPOT).Comments = "//Info - /spot				<Monster> <Value>		- Summon monsters"
        XTRCommandsList(eCmdNumber.CMD_SETCOIN).Comments = "//Info - /setcoin			<Char> <Coin> <Value>	- Command for Add or Remove Coins"
        XTRCommandsList(eCmdNumber.CMD_JEWEL_PACK).Comments = "//Info - /pack				<Type> <Value>			- Command for Pack Jewels"
        XTRCommandsList(eCmdNumber.CMD_JEWEL_UNPACK).Comments = "//Info - /unpack			<Type> <Value>			- Command for Unpack Jewels"
        XTRCommandsList(eCmdNumber.CMD_STARTQUIZ).Comments = "//Info - /startquiz									- Start Quiz Event"
        XTRCommandsList(eCmdNumber.CMD_STARTDROP).Comments = "//Info - /startdrop									- Start Drop Event"
        XTRCommandsList(eCmdNumber.CMD_STARTKING).Comments = "//Info - /startking									- Start King of MU Event"
        XTRCommandsList(eCmdNumber.CMD_STARTINVASION).Comments = "//Info - /startinvasion	<Index>						- Start Invasion"
        XTRCommandsList(eCmdNumber.CMD_STARTARENA).Comments = "//Info - /startarena		<Index>					- Start Custom Arena"
        XTRCommandsList(eCmdNumber.CMD_OFFHELPER).Comments = "//Info - /offhelper										- Start Custom Off Helper"
        XTRCommandsList(eCmdNumber.CMD_START_SKY).Comments = "//Info - /startsky										- Start SkyEvent"
        XTRCommandsList(eCmdNumber.CMD_BAG).Comments = "//Info - /dropbag			<EventItemBag ID>		- Drop ItemBag"
        XTRCommandsList(eCmdNumber.CMD_MODITEM).Comments = "//Info - /moditem <Pos 0 ~ 236> <Level> <Skill> <Luck> <Option> <Exe> <Set> <Socket>"
        XTRCommandsList(eCmdNumber.CMD_SETSTATS).Comments = "//Command to modify Stats - Example /setstats <Name> <Type 0~5> <+ - Amount>"
        ' Multi-line help joins its lines with vbCrLf, and each line starts with //. SaveFile
        ' writes the whole string with a single WriteLine, which yields three comment lines.
        XTRCommandsList(eCmdNumber.CMD_MOVEALLWITHPARAMS).Comments = "//Command to Move Characters with Parameters (Do not move Command Executor)" & vbCrLf & "//Example /moveallp 2 25 30 * 0 * * * 100 <-move all DW bellow 100 Resets to Devias 25 30" & vbCrLf & "//Parameters <Map> <X> <Y> <Count> <Class> <LvlMin> <LvlMax> <RMin> <RMax> <MRMin> <MRMax> <PKLevel>"

        'Fill List
        Frm_CmdManager.CommandList.Items.Clear()
        ' The list was cleared just before this loop, so repeated InitCommands calls do not
        ' duplicate entries. Items are added in slot order, not alphabetically.
        For i = 0 To MaxCommands
            ' VB's <> treats Nothing like the empty string, so slots without a Section, such as
            ' CMD_START_END, are not listed. After InitCommands no CommandIndex is -1, so Section
            ' and Enable decide in practice.
            If XTRCommandsList(i).CommandIndex <> -1 AndAlso (XTRCommandsList(i).Section <> Nothing And XTRCommandsList(i).Enable) Then
                Frm_CmdManager.CommandList.Items.Add(XTRCommandsList(i).Section)
            End If
        Next
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    '- Read Configs
    '-------------------------------------------------------------------------------------------------------------------
    Public Sub ReadConfigs(ByVal GetPath As String)
        ' Requires InitCommands to have run, since every lookup uses the slot's Section. The path
        ' stays in CIniClass.Path until SaveFile replaces it with the form's FilePath.
        CIniClass.Path = GetPath
        For i = 0 To MaxCommands
            ' GameMaster keeps the raw integer. The next two reads convert to Boolean, so a stored
            ' 2 reads as True and is saved back as 1.
            XTRCommandsList(i).Settings.GameMaster = CIniClass.ReadInteger(XTRCommandsList(i).Section, "OnlyGameMaster")
            XTRCommandsList(i).Settings.OnlyGuildMaster = CIniClass.ReadInteger(XTRCommandsList(i).Section, "OnlyGuildMaster")
            XTRCommandsList(i).Settings.OnlySafeZone = CIniClass.ReadInteger(XTRCommandsList(i).Section, "OnlyUseSafeZone")
            XTRCommandsList(i).Settings.Syntax = CIniClass.ReadString(XTRCommandsList(i).Section, "Syntax")

            ' A list value is split on commas. An empty value, or one without commas, becomes a
            ' single item, so the slot keeps its current four values. Items convert to Integer
            ' implicitly, so a non-numeric item throws InvalidCastException.
            Dim EnableValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "Enable"), ",")
            ' The test checks only for more than one item, so a list with exactly two or three
            ' items throws IndexOutOfRangeException when the missing index is read. Items past the
            ' fourth are ignored. Example: Enable = 1,0,1,1 sets Free 1, VIP1 0, VIP2 1 and VIP3
            ' 1.
            If EnableValues.Length > 1 Then
                XTRCommandsList(i).Settings.Enable.Free = EnableValues(0)
                XTRCommandsList(i).Settings.Enable.VIP1 = EnableValues(1)
                XTRCommandsList(i).Settings.Enable.VIP2 = EnableValues(2)
                XTRCommandsList(i).Settings.Enable.VIP3 = EnableValues(3)
            End If
            Dim MoneyValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "Money"), ",")
            If MoneyValues.Length > 1 Then
                XTRCommandsList(i).Settings.Money.Free = MoneyValues(0)
                XTRCommandsList(i).Settings.Money.VIP1 = MoneyValues(1)
                XTRCommandsList(i).Settings.Money.VIP2 = MoneyValues(2)
                XTRCommandsList(i).Settings.Money.VIP3 = MoneyValues(3)
            End If
            Dim MinLevelValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "MinLevel"), ",")
            If MinLevelValues.Length > 1 Then
                XTRCommandsList(i).Settings.MinLevel.Free = MinLevelValues(0)
                XTRCommandsList(i).Settings.MinLevel.VIP1 = MinLevelValues(1)
                XTRCommandsList(i).Settings.MinLevel.VIP2 = MinLevelValues(2)
                XTRCommandsList(i).Settings.MinLevel.VIP3 = MinLevelValues(3)
            End If
            Dim MaxLevelValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "MaxLevel"), ",")
            If MaxLevelValues.Length > 1 Then
                XTRCommandsList(i).Settings.MaxLevel.Free = MaxLevelValues(0)
                XTRCommandsList(i).Settings.MaxLevel.VIP1 = MaxLevelValues(1)
                XTRCommandsList(i).Settings.MaxLevel.VIP2 = MaxLevelValues(2)
                XTRCommandsList(i).Settings.MaxLevel.VIP3 = MaxLevelValues(3)
            End If
            Dim MinResetValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "MinReset"), ",")
            If MinResetValues.Length > 1 Then
                XTRCommandsList(i).Settings.MinReset.Free = MinResetValues(0)
                XTRCommandsList(i).Settings.MinReset.VIP1 = MinResetValues(1)
                XTRCommandsList(i).Settings.MinReset.VIP2 = MinResetValues(2)
                XTRCommandsList(i).Settings.MinReset.VIP3 = MinResetValues(3)
            End If
            Dim MaxResetValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "MaxReset"), ",")
            If MaxResetValues.Length > 1 Then
                XTRCommandsList(i).Settings.MaxReset.Free = MaxResetValues(0)
                XTRCommandsList(i).Settings.MaxReset.VIP1 = MaxResetValues(1)
                XTRCommandsList(i).Settings.MaxReset.VIP2 = MaxResetValues(2)
                XTRCommandsList(i).Settings.MaxReset.VIP3 = MaxResetValues(3)
            End If
            Dim MinMasterResetValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "MinMasterReset"), ",")
            If MinMasterResetValues.Length > 1 Then
                XTRCommandsList(i).Settings.MinMasterReset.Free = MinMasterResetValues(0)
                XTRCommandsList(i).Settings.MinMasterReset.VIP1 = MinMasterResetValues(1)
                XTRCommandsList(i).Settings.MinMasterReset.VIP2 = MinMasterResetValues(2)
                XTRCommandsList(i).Settings.MinMasterReset.VIP3 = MinMasterResetValues(3)
            End If
            Dim MaxMasterResetValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "MaxMasterReset"), ",")
            If MaxMasterResetValues.Length > 1 Then
                XTRCommandsList(i).Settings.MaxMasterReset.Free = MaxMasterResetValues(0)
                XTRCommandsList(i).Settings.MaxMasterReset.VIP1 = MaxMasterResetValues(1)
                XTRCommandsList(i).Settings.MaxMasterReset.VIP2 = MaxMasterResetValues(2)
                XTRCommandsList(i).Settings.MaxMasterReset.VIP3 = MaxMasterResetValues(3)
            End If
            ' AllowClass needs all seven items, read in the order DW, DK, FE, MG, DL, SU, RF that
            ' SaveFile writes. Any count from two to six throws on the first missing index.
            Dim AllowClassValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "AllowClass"), ",")
            If AllowClassValues.Length > 1 Then
                XTRCommandsList(i).Settings.AllowClass.DW = AllowClassValues(0)
                XTRCommandsList(i).Settings.AllowClass.DK = AllowClassValues(1)
                XTRCommandsList(i).Settings.AllowClass.FE = AllowClassValues(2)
                XTRCommandsList(i).Settings.AllowClass.MG = AllowClassValues(3)
                XTRCommandsList(i).Settings.AllowClass.DL = AllowClassValues(4)
                XTRCommandsList(i).Settings.AllowClass.SU = AllowClassValues(5)
                XTRCommandsList(i).Settings.AllowClass.RF = AllowClassValues(6)
            End If
            Dim AllowPKValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "AllowPK"), ",")
            If AllowPKValues.Length > 1 Then
                XTRCommandsList(i).Settings.AllowPK.Free = AllowPKValues(0)
                XTRCommandsList(i).Settings.AllowPK.VIP1 = AllowPKValues(1)
                XTRCommandsList(i).Settings.AllowPK.VIP2 = AllowPKValues(2)
                XTRCommandsList(i).Settings.AllowPK.VIP3 = AllowPKValues(3)
            End If
            ' The file key Delay fills MsgDelay, which the form shows in the Delay0 to Delay3
            ' boxes.
            Dim DelayValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "Delay"), ",")
            If DelayValues.Length > 1 Then
                XTRCommandsList(i).Settings.MsgDelay.Free = DelayValues(0)
                XTRCommandsList(i).Settings.MsgDelay.VIP1 = DelayValues(1)
                XTRCommandsList(i).Settings.MsgDelay.VIP2 = DelayValues(2)
                XTRCommandsList(i).Settings.MsgDelay.VIP3 = DelayValues(3)
            End If
            Dim WCValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "WC"), ",")
            If WCValues.Length > 1 Then
                XTRCommandsList(i).Settings.WC.Free = WCValues(0)
                XTRCommandsList(i).Settings.WC.VIP1 = WCValues(1)
                XTRCommandsList(i).Settings.WC.VIP2 = WCValues(2)
                XTRCommandsList(i).Settings.WC.VIP3 = WCValues(3)
            End If
            Dim WPValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "WP"), ",")
            If WPValues.Length > 1 Then
                XTRCommandsList(i).Settings.WP.Free = WPValues(0)
                XTRCommandsList(i).Settings.WP.VIP1 = WPValues(1)
                XTRCommandsList(i).Settings.WP.VIP2 = WPValues(2)
                XTRCommandsList(i).Settings.WP.VIP3 = WPValues(3)
            End If
            Dim GPValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "GP"), ",")
            If GPValues.Length > 1 Then
                XTRCommandsList(i).Settings.GP.Free = GPValues(0)
                XTRCommandsList(i).Settings.GP.VIP1 = GPValues(1)
                XTRCommandsList(i).Settings.GP.VIP2 = GPValues(2)
                XTRCommandsList(i).Settings.GP.VIP3 = GPValues(3)
            End If
            Dim RuudValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "Ruud"), ",")
            If RuudValues.Length > 1 Then
                XTRCommandsList(i).Settings.Ruud.Free = RuudValues(0)
                XTRCommandsList(i).Settings.Ruud.VIP1 = RuudValues(1)
                XTRCommandsList(i).Settings.Ruud.VIP2 = RuudValues(2)
                XTRCommandsList(i).Settings.Ruud.VIP3 = RuudValues(3)
            End If
            ' ValueLimit follows the same rule, so a file value replaces the CMD_WARE or
            ' CMD_RENAME defaults only when it contains commas.
            Dim ValueLimitValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "ValueLimit"), ",")
            If ValueLimitValues.Length > 1 Then
                XTRCommandsList(i).Settings.ValueLimit.Free = ValueLimitValues(0)
                XTRCommandsList(i).Settings.ValueLimit.VIP1 = ValueLimitValues(1)
                XTRCommandsList(i).Settings.ValueLimit.VIP2 = ValueLimitValues(2)
                XTRCommandsList(i).Settings.ValueLimit.VIP3 = ValueLimitValues(3)
            End If
            ' Color items convert to Byte, so any item outside 0 to 255 throws while reading, and
            ' earlier slots stay updated.
            Dim BG_RGBAValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "BG_RGBA"), ",")
            If BG_RGBAValues.Length > 1 Then
                XTRCommandsList(i).Settings.BG_RGBAColor.Red = BG_RGBAValues(0)
                XTRCommandsList(i).Settings.BG_RGBAColor.Green = BG_RGBAValues(1)
                XTRCommandsList(i).Settings.BG_RGBAColor.Blue = BG_RGBAValues(2)
                XTRCommandsList(i).Settings.BG_RGBAColor.Alpha = BG_RGBAValues(3)
            End If
            Dim Font_RGBAValues() As String = Split(CIniClass.ReadString(XTRCommandsList(i).Section, "Font_RGBA"), ",")
            If Font_RGBAValues.Length > 1 Then
                XTRCommandsList(i).Settings.Font_RGBAColor.Red = Font_RGBAValues(0)
                XTRCommandsList(i).Settings.Font_RGBAColor.Green = Font_RGBAValues(1)
                XTRCommandsList(i).Settings.Font_RGBAColor.Blue = Font_RGBAValues(2)
                XTRCommandsList(i).Settings.Font_RGBAColor.Alpha = Font_RGBAValues(3)
            End If
            ' These are read for every section, but SaveFile writes them only for CMD_POST.
            XTRCommandsList(i).Settings.SendAllServers = CIniClass.ReadInteger(XTRCommandsList(i).Section, "SendAllServers")
            XTRCommandsList(i).Settings.ShowServerName = CIniClass.ReadInteger(XTRCommandsList(i).Section, "ShowServerName")
            ' These scalar reads have no comma test: whatever ReadInteger returns is assigned.
            ' Defaults from InitCommands, such as HelperMonsterID 15, are therefore replaced even
            ' in sections that never had these keys.
            XTRCommandsList(i).Settings.HelperMonsterID = CIniClass.ReadInteger(XTRCommandsList(i).Section, "MonsterID")
            XTRCommandsList(i).Settings.HelperMonsterCount = CIniClass.ReadInteger(XTRCommandsList(i).Section, "MonsterCount")
            XTRCommandsList(i).Settings.GiftCountPerAcc = CIniClass.ReadInteger(XTRCommandsList(i).Section, "MaxPerAccount")
            XTRCommandsList(i).Settings.ResetAutoEnable = CIniClass.ReadInteger(XTRCommandsList(i).Section, "ResetAutoEnable")
            XTRCommandsList(i).Settings.RenameUseTicket = CIniClass.ReadInteger(XTRCommandsList(i).Section, "NeedTicket")
        Next
    End Sub

    ''' <summary>
    ''' Switches the editor to the command whose Section equals the given name, for example an item
    ''' from the form's list. It first stores the form into the previously selected slot. It then
    ''' scans every slot for the match, loads its values into the controls, and shows or hides the
    ''' boxes and tabs that only some commands use. If nothing matches, SelectedCommandIndex and the
    ''' form stay as they were after the save.
    ''' </summary>
    Public Sub ReadCommandSetting(ByVal Section As String)
        ' This save must run before any control is overwritten, or the previous command's edits
        ' would be lost. On the first call SelectedCommandIndex is -1 and nothing is saved.
        If SelectedCommandIndex <> -1 Then
            SaveCommandChanges(SelectedCommandIndex)
        End If

        For i = 0 To MaxCommands
            ' The loop does not stop at a match. Because the names SetReadSection assigns are
            ' distinct, exactly one slot loads for a listed name.
            If XTRCommandsList(i).Section = Section Then
                ' CommandIndex equals i here, so the next switch saves the form back into this
                ' same slot.
                SelectedCommandIndex = XTRCommandsList(i).CommandIndex 'Updtate selectedindex
                Frm_CmdManager.Syntax.Text = XTRCommandsList(i).Settings.Syntax
                Frm_CmdManager.GMLevel.Value = XTRCommandsList(i).Settings.GameMaster
                Frm_CmdManager.OnlyGuildMaster.Checked = XTRCommandsList(i).Settings.OnlyGuildMaster
                Frm_CmdManager.OnlySafeZone.Checked = XTRCommandsList(i).Settings.OnlySafeZone

                'Status
                Frm_CmdManager.Enable0.Checked = XTRCommandsList(i).Settings.Enable.Free
                ' The Enable box just set shows any nonzero tier value as checked. The text boxes
                ' receive integers converted to text, so an unset limit shows as -1 and
                ' SaveCommandChanges reads it back as -1.
                Frm_CmdManager.Delay0.Text = XTRCommandsList(i).Settings.MsgDelay.Free
                Frm_CmdManager.MinLevel0.Text = XTRCommandsList(i).Settings.MinLevel.Free
                Frm_CmdManager.MaxLevel0.Text = XTRCommandsList(i).Settings.MaxLevel.Free
                Frm_CmdManager.MinReset0.Text = XTRCommandsList(i).Settings.MinReset.Free
                Frm_CmdManager.MaxReset0.Text = XTRCommandsList(i).Settings.MaxReset.Free
                Frm_CmdManager.MinMasterReset0.Text = XTRCommandsList(i).Settings.MinMasterReset.Free
                Frm_CmdManager.MaxMasterReset0.Text = XTRCommandsList(i).Settings.MaxMasterReset.Free
                Frm_CmdManager.Zen0.Text = XTRCommandsList(i).Settings.Money.Free
                Frm_CmdManager.GP0.Text = XTRCommandsList(i).Settings.GP.Free
                Frm_CmdManager.WC0.Text = XTRCommandsList(i).Settings.WC.Free
                Frm_CmdManager.WP0.Text = XTRCommandsList(i).Settings.WP.Free
                Frm_CmdManager.Ruud0.Text = XTRCommandsList(i).Settings.Ruud.Free
                Frm_CmdManager.Value0.Text = XTRCommandsList(i).Settings.ValueLimit.Free

                Frm_CmdManager.Enable1.Checked = XTRCommandsList(i).Settings.Enable.VIP1
                Frm_CmdManager.Delay1.Text = XTRCommandsList(i).Settings.MsgDelay.VIP1
                Frm_CmdManager.MinLevel1.Text = XTRCommandsList(i).Settings.MinLevel.VIP1
                Frm_CmdManager.MaxLevel1.Text = XTRCommandsList(i).Settings.MaxLevel.VIP1
                Frm_CmdManager.MinReset1.Text = XTRCommandsList(i).Settings.MinReset.VIP1
                Frm_CmdManager.MaxReset1.Text = XTRCommandsList(i).Settings.MaxReset.VIP1
                Frm_CmdManager.MinMasterReset1.Text = XTRCommandsList(i).Settings.MinMasterReset.VIP1
                Frm_CmdManager.MaxMasterReset1.Text = XTRCommandsList(i).Settings.MaxMasterReset.VIP1
                Frm_CmdManager.Zen1.Text = XTRCommandsList(i).Settings.Money.VIP1
                Frm_CmdManager.GP1.Text = XTRCommandsList(i).Settings.GP.VIP1
                Frm_CmdManager.WC1.Text = XTRCommandsList(i).Settings.WC.VIP1
                Frm_CmdManager.WP1.Text = XTRCommandsList(i).Settings.WP.VIP1
                Frm_CmdManager.Ruud1.Text = XTRCommandsList(i).Settings.Ruud.VIP1
                Frm_CmdManager.Value1.Text = XTRCommandsList(i).Settings.ValueLimit.VIP1

                Frm_CmdManager.Enable2.Checked = XTRCommandsList(i).Settings.Enable.VIP2
                Frm_CmdManager.Delay2.Text = XTRCommandsList(i).Settings.MsgDelay.VIP2
                Frm_CmdManager.MinLevel2.Text = XTRCommandsList(i).Settings.MinLevel.VIP2
                Frm_CmdManager.MaxLevel2.Text = XTRCommandsList(i).Settings.MaxLevel.VIP2
                Frm_CmdManager.MinReset2.Text = XTRCommandsList(i).Settings.MinReset.VIP2
                Frm_CmdManager.MaxReset2.Text = XTRCommandsList(i).Settings.MaxReset.VIP2
                Frm_CmdManager.MinMasterReset2.Text = XTRCommandsList(i).Settings.MinMasterReset.VIP2
                Frm_CmdManager.MaxMasterReset2.Text = XTRCommandsList(i).Settings.MaxMasterReset.VIP2
                Frm_CmdManager.Zen2.Text = XTRCommandsList(i).Settings.Money.VIP2
                Frm_CmdManager.GP2.Text = XTRCommandsList(i).Settings.GP.VIP2
                Frm_CmdManager.WC2.Text = XTRCommandsList(i).Settings.WC.VIP2
                Frm_CmdManager.WP2.Text = XTRCommandsList(i).Settings.WP.VIP2
                Frm_CmdManager.Ruud2.Text = XTRCommandsList(i).Settings.Ruud.VIP2
                Frm_CmdManager.Value2.Text = XTRCommandsList(i).Settings.ValueLimit.VIP2

                Frm_CmdManager.Enable3.Checked = XTRCommandsList(i).Settings.Enable.VIP3
                Frm_CmdManager.Delay3.Text = XTRCommandsList(i).Settings.MsgDelay.VIP3
                Frm_CmdManager.MinLevel3.Text = XTRCommandsList(i).Settings.MinLevel.VIP3
                Frm_CmdManager.MaxLevel3.Text = XTRCommandsList(i).Settings.MaxLevel.VIP3
                Frm_CmdManager.MinReset3.Text = XTRCommandsList(i).Settings.MinReset.VIP3
                Frm_CmdManager.MaxReset3.Text = XTRCommandsList(i).Settings.MaxReset.VIP3
                Frm_CmdManager.MinMasterReset3.Text = XTRCommandsList(i).Settings.MinMasterReset.VIP3
                Frm_CmdManager.MaxMasterReset3.Text = XTRCommandsList(i).Settings.MaxMasterReset.VIP3
                Frm_CmdManager.Zen3.Text = XTRCommandsList(i).Settings.Money.VIP3
                Frm_CmdManager.GP3.Text = XTRCommandsList(i).Settings.GP.VIP3
                Frm_CmdManager.WC3.Text = XTRCommandsList(i).Settings.WC.VIP3
                Frm_CmdManager.WP3.Text = XTRCommandsList(i).Settings.WP.VIP3
                Frm_CmdManager.Ruud3.Text = XTRCommandsList(i).Settings.Ruud.VIP3
                Frm_CmdManager.Value3.Text = XTRCommandsList(i).Settings.ValueLimit.VIP3
                'pklevel
                Frm_CmdManager.PKLevel0.SelectedIndex = AllowPKToIndex(XTRCommandsList(i).Settings.AllowPK.Free)
                ' AllowPKToIndex adds 1, so AllowPK -1 selects the first combo entry and 0 the
                ' second. Each PKLevel combo must hold at least AllowPK + 2 items, or setting
                ' SelectedIndex throws.
                Frm_CmdManager.PKLevel1.SelectedIndex = AllowPKToIndex(XTRCommandsList(i).Settings.AllowPK.VIP1)
                ' PKLevel0 was set just before, so all four combos now follow the same
                ' AllowPK-plus-one mapping.
                Frm_CmdManager.PKLevel2.SelectedIndex = AllowPKToIndex(XTRCommandsList(i).Settings.AllowPK.VIP2)
                Frm_CmdManager.PKLevel3.SelectedIndex = AllowPKToIndex(XTRCommandsList(i).Settings.AllowPK.VIP3)

                'Class
                If XTRCommandsList(i).Settings.AllowClass.DW = -1 And XTRCommandsList(i).Settings.AllowClass.DK = -1 And XTRCommandsList(i).Settings.AllowClass.FE = -1 And XTRCommandsList(i).Settings.AllowClass.MG = -1 And XTRCommandsList(i).Settings.AllowClass.DL = -1 And XTRCommandsList(i).Settings.AllowClass.SU = -1 And XTRCommandsList(i).Settings.AllowClass.RF = -1 Then
                    ' Only all seven classes at -1 selects NoCheckClass. The class boxes are
                    ' cleared so they keep no states from the previously shown command.
                    Frm_CmdManager.NoCheckClass.Checked = True

                    Frm_CmdManager.Class0.CheckState = CheckState.Unchecked
                    Frm_CmdManager.Class1.CheckState = CheckState.Unchecked
                    Frm_CmdManager.Class2.CheckState = CheckState.Unchecked
                    Frm_CmdManager.Class3.CheckState = CheckState.Unchecked
                    Frm_CmdManager.Class4.CheckState = CheckState.Unchecked
                    Frm_CmdManager.Class5.CheckState = CheckState.Unchecked
                    Frm_CmdManager.Class6.CheckState = CheckState.Unchecked
                Else
                    Frm_CmdManager.NoCheckClass.Checked = False
                    ' In a mixed list each -1 shows as Unchecked, and other values are cast to
                    ' CheckState: 0 Unchecked, 1 Checked, 2 Indeterminate. A value above 2 is not
                    ' a valid CheckState and the assignment throws. Example: a slot holding
                    ' 1,-1,-1,-1,-1,-1,-1 shows only Class0, which is DW, checked. Saving stores
                    ' each unchecked box as 0, so the slot then holds 1,0,0,0,0,0,0.
                    Frm_CmdManager.Class0.CheckState = If(XTRCommandsList(i).Settings.AllowClass.DW = -1, 0, XTRCommandsList(i).Settings.AllowClass.DW)
                    Frm_CmdManager.Class1.CheckState = If(XTRCommandsList(i).Settings.AllowClass.DK = -1, 0, XTRCommandsList(i).Settings.AllowClass.DK)
                    Frm_CmdManager.Class2.CheckState = If(XTRCommandsList(i).Settings.AllowClass.FE = -1, 0, XTRCommandsList(i).Settings.AllowClass.FE)
                    Frm_CmdManager.Class3.CheckState = If(XTRCommandsList(i).Settings.AllowClass.MG = -1, 0, XTRCommandsList(i).Settings.AllowClass.MG)
                    Frm_CmdManager.Class4.CheckState = If(XTRCommandsList(i).Settings.AllowClass.DL = -1, 0, XTRCommandsList(i).Settings.AllowClass.DL)
                    Frm_CmdManager.Class5.CheckState = If(XTRCommandsList(i).Settings.AllowClass.SU = -1, 0, XTRCommandsList(i).Settings.AllowClass.SU)
                    Frm_CmdManager.Class6.CheckState = If(XTRCommandsList(i).Settings.AllowClass.RF = -1, 0, XTRCommandsList(i).Settings.AllowClass.RF)
                End If

                ' Only these three commands show the Value boxes. The boxes were filled for every
                ' command, though, and SaveCommandChanges reads them back whether visible or not.
                If i = eCmdNumber.CMD_EVO Or i = eCmdNumber.CMD_WARE Or i = eCmdNumber.CMD_RENAME Then
                    Frm_CmdManager.LabelValue.Visible = True
                    Frm_CmdManager.Value0.Visible = True
                    Frm_CmdManager.Value1.Visible = True
                    Frm_CmdManager.Value2.Visible = True
                    Frm_CmdManager.Value3.Visible = True

                    If i = eCmdNumber.CMD_WARE Then
                        ' The label changes per command while the stored field stays ValueLimit.
                        ' Its numbers for WARE and RENAME are the defaults set in InitCommands.
                        Frm_CmdManager.LabelValue.Text = "Ware Limit"
                    ElseIf i = eCmdNumber.CMD_RENAME Then
                        Frm_CmdManager.LabelValue.Text = "Rename Time"
                    Else
                        Frm_CmdManager.LabelValue.Text = "Value Limit"
                    End If
                Else
                    Frm_CmdManager.LabelValue.Text = "Value Limit"
                    Frm_CmdManager.LabelValue.Visible = False
                    Frm_CmdManager.Value0.Visible = False
                    Frm_CmdManager.Value1.Visible = False
                    Frm_CmdManager.Value2.Visible = False
                    Frm_CmdManager.Value3.Visible = False
                End If

                ''' ## ACA MANEJO ##
                If i = eCmdNumber.CMD_HELPER Then
                    ' Only CMD_HELPER shows its real monster values. Like the other text boxes,
                    ' they must hold whole numbers, or SaveCommandChanges throws when converting
                    ' them back.
                    Frm_CmdManager.HelperMonsterID.Text = XTRCommandsList(i).Settings.HelperMonsterID
                    Frm_CmdManager.HelperMonsterCount.Text = XTRCommandsList(i).Settings.HelperMonsterCount
                Else
                    ' Other commands show 0 here, and in the gift box and unchecked rename and
                    ' reset boxes below. Because SaveCommandChanges copies every box back, a
                    ' viewed slot ends up holding 0 or False in these fields. SaveFile writes them
                    ' only for their own command, so the file is unaffected.
                    Frm_CmdManager.HelperMonsterID.Text = 0
                    Frm_CmdManager.HelperMonsterCount.Text = 0
                End If
                If i = eCmdNumber.CMD_RENAME Then
                    Frm_CmdManager.RenameUseTicket.Checked = XTRCommandsList(i).Settings.RenameUseTicket
                Else
                    Frm_CmdManager.RenameUseTicket.Checked = False
                End If
                If i = eCmdNumber.CMD_GIFT Then
                    Frm_CmdManager.GiftCountPerAcc.Text = XTRCommandsList(i).Settings.GiftCountPerAcc
                Else
                    Frm_CmdManager.GiftCountPerAcc.Text = 0
                End If
                If i = eCmdNumber.CMD_RESET Then
                    Frm_CmdManager.ResetAutoEnable.Checked = XTRCommandsList(i).Settings.ResetAutoEnable
                Else
                    Frm_CmdManager.ResetAutoEnable.Checked = False
                End If

                If i = eCmdNumber.CMD_POST Then
                    ' The post tab is added only when missing, so it never appears twice. Every
                    ' other command removes it.
                    If Not (Frm_CmdManager.Tabs.TabPages.Contains(Frm_CmdManager.TabPost)) Then
                        Frm_CmdManager.Tabs.TabPages.Add(Frm_CmdManager.TabPost)
                    End If
                    'Fuente y Color
                    Frm_CmdManager.BG_R.Value = XTRCommandsList(i).Settings.BG_RGBAColor.Red
                    ' The color controls are loaded only for CMD_POST. For other commands they
                    ' keep whatever they last showed.
                    Frm_CmdManager.BG_G.Value = XTRCommandsList(i).Settings.BG_RGBAColor.Green
                    Frm_CmdManager.BG_B.Value = XTRCommandsList(i).Settings.BG_RGBAColor.Blue
                    Frm_CmdManager.BG_A.Value = XTRCommandsList(i).Settings.BG_RGBAColor.Alpha
                    Frm_CmdManager.Text_R.Value = XTRCommandsList(i).Settings.Font_RGBAColor.Red
                    Frm_CmdManager.Text_G.Value = XTRCommandsList(i).Settings.Font_RGBAColor.Green
                    Frm_CmdManager.Text_B.Value = XTRCommandsList(i).Settings.Font_RGBAColor.Blue
                    Frm_CmdManager.Text_A.Value = XTRCommandsList(i).Settings.Font_RGBAColor.Alpha
                    Frm_CmdManager.AllowMultiServer.Checked = XTRCommandsList(i).Settings.SendAllServers
                    Frm_CmdManager.ShowServerName.Checked = XTRCommandsList(i).Settings.ShowServerName
                    ' The preview reads the controls just set rather than the slot, and
                    ' Color.FromArgb takes alpha first. With ForceFillCommand's background
                    ' 47,117,81 at alpha 255, the call becomes FromArgb(255, 47, 117, 81).
                    Frm_CmdManager.PostPreview.BackColor = Color.FromArgb(Convert.ToInt32(Frm_CmdManager.BG_A.Value), Convert.ToInt32(Frm_CmdManager.BG_R.Value), Convert.ToInt32(Frm_CmdManager.BG_G.Value), Convert.ToInt32(Frm_CmdManager.BG_B.Value))
                    Frm_CmdManager.PostPreview.ForeColor = Color.FromArgb(Convert.ToInt32(Frm_CmdManager.Text_A.Value), Convert.ToInt32(Frm_CmdManager.Text_R.Value), Convert.ToInt32(Frm_CmdManager.Text_G.Value), Convert.ToInt32(Frm_CmdManager.Text_B.Value))
                Else
                    ' SaveCommandChanges still copies the color and server controls into whatever
                    ' slot is shown. For commands other than CMD_POST those values stay in memory
                    ' only, since SaveFile writes them for CMD_POST alone.
                    Frm_CmdManager.Tabs.TabPages.Remove(Frm_CmdManager.TabPost)
                End If

                ' The advanced tab is shown for CMD_HELPER, CMD_GIFT, CMD_SET_PARTY, CMD_RESET and
                ' CMD_RENAME and removed for every other command. The Contains check keeps Add
                ' from inserting it twice.
                If i = eCmdNumber.CMD_HELPER Or i = eCmdNumber.CMD_GIFT Or i = eCmdNumber.CMD_SET_PARTY Or i = eCmdNumber.CMD_RESET Or i = eCmdNumber.CMD_RENAME Then
                    If Not (Frm_CmdManager.Tabs.TabPages.Contains(Frm_CmdManager.TabAvanzado)) Then
                        Frm_CmdManager.Tabs.TabPages.Add(Frm_CmdManager.TabAvanzado)
                    End If
                Else
                    Frm_CmdManager.Tabs.TabPages.Remove(Frm_CmdManager.TabAvanzado)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' ReadCommandSetting uses this to place a stored AllowPK value in a PKLevel combo.
    ''' </summary>
    Private Function AllowPKToIndex(ByVal AllowPK As Integer) As Integer
        ' AllowPK -1 becomes combo index 0 and 0 becomes 1.
        Return AllowPK + 1
    End Function

    ''' <summary>
    ''' SaveCommandChanges uses this to turn a PKLevel selection back into AllowPK.
    ''' </summary>
    Private Function IndexToAllowPK(ByVal Index As Integer) As Integer
        ' This is the inverse of AllowPKToIndex: index 0 saves -1. With nothing selected,
        ' SelectedIndex is -1 and the stored value becomes -2.
        Return Index - 1
    End Function


    ''' <summary>
    ''' Returns the slot whose Section equals the argument, found by a linear scan from slot 0, or
    ''' -1 when none matches. The slot number equals that slot's CommandIndex. VB string equality is
    ''' case-sensitive under the default binary comparison, so "move" does not find "MOVE".
    ''' </summary>
    Public Function GetCommandId(ByVal Section As String) As Integer
        For i = 0 To MaxCommands
            If XTRCommandsList(i).Section = Section Then
                Return i
            End If
        Next i
        Return -1
    End Function

    ''' <summary>
    ''' Writes the whole table to the form's FilePath, replacing the file. Output is a header
    ''' followed by one section per slot that is enabled, has a Section and has a non-empty Syntax,
    ''' in slot order. Only the array is read, so edits still on the form reach the file only if
    ''' SaveCommandChanges ran for the shown command first. Key names, list orders and 0/1 flags
    ''' match what ReadConfigs parses.
    ''' </summary>
    Public Sub SaveFile()
        CIniClass.Path = Frm_CmdManager.FilePath
        ' UTF8Encoding(False) writes UTF-8 without a byte order mark, so the file begins directly
        ' with the header's // characters.
        Dim encoding As New System.Text.UTF8Encoding(False)
        ' The False argument overwrites instead of appending, so each save rewrites the file from
        ' the start.
        Dim myTextStream As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CIniClass.Path, False, encoding)
        ' Every header line starts with //, the same marker the per-command Comments texts begin
        ' with.
        myTextStream.WriteLine("//-------------------------------------------------------------------------------------------------")
        ' The hh pattern is the 12-hour clock with no AM/PM marker, so saves at 14:05 and 02:05
        ' both print 02:05.
        myTextStream.WriteLine("// " & Frm_CmdManager.Text & " " & Date.Now.ToString("dd-MM-yyyy hh:mm:ss"))
        myTextStream.WriteLine("//-------------------------------------------------------------------------------------------------")
        myTextStream.WriteLine("// Funcionamiento: Agrega la opcion que esta en la (Lista de Valores) segun el Formato")
        myTextStream.WriteLine("//---------------------")
        myTextStream.WriteLine("// Si encuentra la opcion aplicara el valor que este colocado.")
        myTextStream.WriteLine("//---------------------")
        myTextStream.WriteLine("// (Lista de Valores)")
        myTextStream.WriteLine("// Syntax 				-> Siempre debe ir el comando entre """" y con el / - Ej: ""/post""")
        myTextStream.WriteLine("// OnlyGameMaster		-> 0 Off - 1 On")
        myTextStream.WriteLine("// OnlyGuildMaster		-> 0 Off - 1 On")
        myTextStream.WriteLine("// Enable				-> 0 Off - 1 On					-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// Delay              	-> -1 Omite / Tiempo (Segundos)	-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// MinLevel				-> -1 Omite / Cantidad 			-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// MaxLevel            	-> -1 Omite / Cantidad 			-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// MinReset			 	-> -1 Omite / Cantidad 			-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// MaxReset            	-> -1 Omite / Cantidad 			-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// MinMasterReset		-> -1 Omite / Cantidad 			-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// MaxMasterReset      	-> -1 Omite / Cantidad 			-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// AllowPK             	-> -1 Omite / Cantidad 			-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// Money               	-> -1 Omite / Cantidad 			-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// WC					-> -1 Omite / 0 Off / 1 On 		-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// WP                  	-> -1 Omite / 0 Off / 1 On 		-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// GP                  	-> -1 Omite / 0 Off / 1 On 		-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// Ruud				 	-> -1 Omite / 0 Off / 1 On 		-> Normal, VIP1, VIP2, VIP3")
        myTextStream.WriteLine("// ValueLimit			-> -1 Omite / 0 Off / 1 On 		-> Normal, VIP1, VIP2, VIP3 (Solo EVO)")
        myTextStream.WriteLine("// AllowClass          	-> -1 Omite / 0 Off / 1 On 		-> DW, DK, FE, MG, DL, SU, RF")
        myTextStream.WriteLine("// BG_RGB				-> Rojo, Verde, Azul, Transparencia (Solo Post)")
        myTextStream.WriteLine("// Font_RGB            	-> Rojo, Verde, Azul, Transparencia (Solo Post)")
        myTextStream.WriteLine("//-------------------------------------------------------------------------------------------------")
        myTextStream.WriteLine("// Commands")
        myTextStream.WriteLine("//-------------------------------------------------------------------------------------------------")
        ' A blank line separates the header from the first section, just as each section ends with
        ' one.
        myTextStream.WriteLine("")
        For i = 0 To MaxCommands
            ' Syntax.Length converts to Boolean, so an empty Syntax, length 0, drops the whole
            ' section with all its settings. AndAlso skips the remaining tests once Enable is
            ' False.
            If XTRCommandsList(i).Enable = True AndAlso XTRCommandsList(i).CommandIndex <> -1 AndAlso XTRCommandsList(i).Settings.Syntax.Length Then
                ' Slots without a Section are skipped, since they would produce an empty []
                ' header.
                If Not XTRCommandsList(i).Section = Nothing Then
                    myTextStream.WriteLine("[" & XTRCommandsList(i).Section & "]")
                    ' Fixed notes for the GM event commands and for CMD_EVENTGETJOIN are written
                    ' ahead of any per-command Comments block.
                    If i = eCmdNumber.CMD_EVENT_START Or i = eCmdNumber.CMD_EVENT_STARTJOIN Then
                        myTextStream.WriteLine("// This is for GM Event Announcement")
                    End If
                    If i = eCmdNumber.CMD_EVENTGETJOIN Then
                        myTextStream.WriteLine("// This is for RUN AND CATCH, EVENT RUSSIAN ROULETTE, EVENT KILL ALL")
                    End If
                    If XTRCommandsList(i).Comments <> "" Then
                        myTextStream.WriteLine("//-----")
                        myTextStream.WriteLine(XTRCommandsList(i).Comments)
                        myTextStream.WriteLine("//-----")
                    End If
                    ' The quotes are added here. A Syntax that itself contains a quote character
                    ' is written unchanged inside them.
                    myTextStream.WriteLine("Syntax = """ & XTRCommandsList(i).Settings.Syntax & """")
                    myTextStream.WriteLine("OnlyGameMaster = " & XTRCommandsList(i).Settings.GameMaster)
                    ' Convert.ToInt32 turns True into 1, whereas VB's CInt(True) gives -1.
                    ' ReadConfigs accepts any nonzero value, and 1 keeps the 0/1 form listed in
                    ' the header.
                    myTextStream.WriteLine("OnlyGuildMaster = " & Convert.ToInt32(XTRCommandsList(i).Settings.OnlyGuildMaster))
                    myTextStream.WriteLine("OnlyUseSafeZone = " & Convert.ToInt32(XTRCommandsList(i).Settings.OnlySafeZone))

                    ' Enable is always written: CheckValue is not applied to it, so even 1,1,1,1
                    ' appears.
                    Dim Valor As String = XTRCommandsList(i).Settings.Enable.Free & "," & XTRCommandsList(i).Settings.Enable.VIP1 & "," & XTRCommandsList(i).Settings.Enable.VIP2 & "," & XTRCommandsList(i).Settings.Enable.VIP3
                    myTextStream.WriteLine("Enable = " & Valor)

                    Valor = XTRCommandsList(i).Settings.Money.Free & "," & XTRCommandsList(i).Settings.Money.VIP1 & "," & XTRCommandsList(i).Settings.Money.VIP2 & "," & XTRCommandsList(i).Settings.Money.VIP3
                    ' Each four-tier list is written only when CheckValue finds something other
                    ' than four -1 items. Example: Money -1,-1,-1,-1 is left out, while
                    ' -1,500,-1,-1 is written in full.
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("Money = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.MinLevel.Free & "," & XTRCommandsList(i).Settings.MinLevel.VIP1 & "," & XTRCommandsList(i).Settings.MinLevel.VIP2 & "," & XTRCommandsList(i).Settings.MinLevel.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("MinLevel = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.MaxLevel.Free & "," & XTRCommandsList(i).Settings.MaxLevel.VIP1 & "," & XTRCommandsList(i).Settings.MaxLevel.VIP2 & "," & XTRCommandsList(i).Settings.MaxLevel.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("MaxLevel = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.MinReset.Free & "," & XTRCommandsList(i).Settings.MinReset.VIP1 & "," & XTRCommandsList(i).Settings.MinReset.VIP2 & "," & XTRCommandsList(i).Settings.MinReset.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("MinReset = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.MaxReset.Free & "," & XTRCommandsList(i).Settings.MaxReset.VIP1 & "," & XTRCommandsList(i).Settings.MaxReset.VIP2 & "," & XTRCommandsList(i).Settings.MaxReset.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("MaxReset = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.MinMasterReset.Free & "," & XTRCommandsList(i).Settings.MinMasterReset.VIP1 & "," & XTRCommandsList(i).Settings.MinMasterReset.VIP2 & "," & XTRCommandsList(i).Settings.MinMasterReset.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("MinMasterReset = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.MaxMasterReset.Free & "," & XTRCommandsList(i).Settings.MaxMasterReset.VIP1 & "," & XTRCommandsList(i).Settings.MaxMasterReset.VIP2 & "," & XTRCommandsList(i).Settings.MaxMasterReset.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("MaxMasterReset = " & Valor)
                    End If
                    ' AllowClass is joined in the order DW, DK, FE, MG, DL, SU, RF, which
                    ' ReadConfigs expects. It is left out only when all seven values are -1.
                    Valor = XTRCommandsList(i).Settings.AllowClass.DW & "," & XTRCommandsList(i).Settings.AllowClass.DK & "," & XTRCommandsList(i).Settings.AllowClass.FE & "," & XTRCommandsList(i).Settings.AllowClass.MG & "," & XTRCommandsList(i).Settings.AllowClass.DL & "," & XTRCommandsList(i).Settings.AllowClass.SU & "," & XTRCommandsList(i).Settings.AllowClass.RF
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("AllowClass = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.AllowPK.Free & "," & XTRCommandsList(i).Settings.AllowPK.VIP1 & "," & XTRCommandsList(i).Settings.AllowPK.VIP2 & "," & XTRCommandsList(i).Settings.AllowPK.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("AllowPK = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.MsgDelay.Free & "," & XTRCommandsList(i).Settings.MsgDelay.VIP1 & "," & XTRCommandsList(i).Settings.MsgDelay.VIP2 & "," & XTRCommandsList(i).Settings.MsgDelay.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("Delay = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.WC.Free & "," & XTRCommandsList(i).Settings.WC.VIP1 & "," & XTRCommandsList(i).Settings.WC.VIP2 & "," & XTRCommandsList(i).Settings.WC.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("WC = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.WP.Free & "," & XTRCommandsList(i).Settings.WP.VIP1 & "," & XTRCommandsList(i).Settings.WP.VIP2 & "," & XTRCommandsList(i).Settings.WP.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("WP = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.GP.Free & "," & XTRCommandsList(i).Settings.GP.VIP1 & "," & XTRCommandsList(i).Settings.GP.VIP2 & "," & XTRCommandsList(i).Settings.GP.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("GP = " & Valor)
                    End If
                    Valor = XTRCommandsList(i).Settings.Ruud.Free & "," & XTRCommandsList(i).Settings.Ruud.VIP1 & "," & XTRCommandsList(i).Settings.Ruud.VIP2 & "," & XTRCommandsList(i).Settings.Ruud.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("Ruud = " & Valor)
                    End If
                    ' ValueLimit is written for any command whose values are not all -1, not only
                    ' for the three whose form shows the Value boxes.
                    Valor = XTRCommandsList(i).Settings.ValueLimit.Free & "," & XTRCommandsList(i).Settings.ValueLimit.VIP1 & "," & XTRCommandsList(i).Settings.ValueLimit.VIP2 & "," & XTRCommandsList(i).Settings.ValueLimit.VIP3
                    If CheckValue(Valor) Then
                        myTextStream.WriteLine("ValueLimit = " & Valor)
                    End If

                    ' Byte components can never be -1, so these two CheckValue calls always pass
                    ' and CMD_POST always gets both color lines.
                    If i = eCmdNumber.CMD_POST Then
                        Valor = XTRCommandsList(i).Settings.BG_RGBAColor.Red & "," & XTRCommandsList(i).Settings.BG_RGBAColor.Green & "," & XTRCommandsList(i).Settings.BG_RGBAColor.Blue & "," & XTRCommandsList(i).Settings.BG_RGBAColor.Alpha
                        If CheckValue(Valor) Then
                            myTextStream.WriteLine("BG_RGBA = " & Valor)
                        End If
                        Valor = XTRCommandsList(i).Settings.Font_RGBAColor.Red & "," & XTRCommandsList(i).Settings.Font_RGBAColor.Green & "," & XTRCommandsList(i).Settings.Font_RGBAColor.Blue & "," & XTRCommandsList(i).Settings.Font_RGBAColor.Alpha
                        If CheckValue(Valor) Then
                            myTextStream.WriteLine("Font_RGBA = " & Valor)
                        End If
                        ' The server flags go out as 1 or 0 through Convert.ToInt32, like the
                        ' other flags.
                        myTextStream.WriteLine("SendAllServers = " & Convert.ToInt32(XTRCommandsList(i).Settings.SendAllServers))
                        myTextStream.WriteLine("ShowServerName = " & Convert.ToInt32(XTRCommandsList(i).Settings.ShowServerName))
                    End If

                    ' Each of these keys is written only for the command that owns it. Zeros that
                    ' other slots picked up from the form never reach the file.
                    If i = eCmdNumber.CMD_HELPER Then
                        myTextStream.WriteLine("MonsterID = " & XTRCommandsList(i).Settings.HelperMonsterID)
                        myTextStream.WriteLine("MonsterCount = " & XTRCommandsList(i).Settings.HelperMonsterCount)
                    End If
                    If i = eCmdNumber.CMD_RENAME Then
                        myTextStream.WriteLine("NeedTicket = " & Convert.ToInt32(XTRCommandsList(i).Settings.RenameUseTicket))
                    End If
                    If i = eCmdNumber.CMD_RESET Then
                        myTextStream.WriteLine("ResetAutoEnable = " & Convert.ToInt32(XTRCommandsList(i).Settings.ResetAutoEnable))
                    End If
                    If i = eCmdNumber.CMD_GIFT Then
                        myTextStream.WriteLine("MaxPerAccount = " & XTRCommandsList(i).Settings.GiftCountPerAcc)
                    End If
                    ' A blank line closes each section.
                    myTextStream.WriteLine("")
                End If
            End If
        Next
        ' Close flushes the buffered text and releases the file, which stays open for the whole
        ' loop.
        myTextStream.Close()
        myTextStream.Dispose()
    End Sub

    ''' <summary>
    ''' Recognises the two all -1 shapes: four items for the tier lists and seven for AllowClass.
    ''' The match is on exact text, which works because SaveFile joins values with bare commas and
    ''' no spaces.
    ''' </summary>
    Private Function CheckValue(ByVal Valor As String) As Boolean
        If Valor = "-1,-1,-1,-1" Then
            Return False
        ElseIf Valor = "-1,-1,-1,-1,-1,-1,-1" Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Copies every editor control into slot i, whatever command it is, without checking which
    ''' controls are visible. ReadCommandSetting calls it before each switch, and it must also run
    ''' for the shown command before SaveFile if those edits are to be written. Text boxes convert
    ''' to Integer implicitly, so an empty or non-numeric box throws InvalidCastException midway,
    ''' after earlier fields of the slot are already updated.
    ''' </summary>
    Public Sub SaveCommandChanges(ByVal i As Integer)
        XTRCommandsList(i).Settings.Syntax = Frm_CmdManager.Syntax.Text
        XTRCommandsList(i).Settings.GameMaster = Convert.ToInt32(Frm_CmdManager.GMLevel.Value)
        XTRCommandsList(i).Settings.OnlyGuildMaster = Frm_CmdManager.OnlyGuildMaster.Checked
        XTRCommandsList(i).Settings.OnlySafeZone = Frm_CmdManager.OnlySafeZone.Checked

        'Status
        '0
        XTRCommandsList(i).Settings.Enable.Free = Convert.ToInt32(Frm_CmdManager.Enable0.Checked)
        ' The Enable box was stored as 1 or 0 through Convert.ToInt32. The text boxes now convert
        ' back to Integer, so -1 keeps a limit unset.
        XTRCommandsList(i).Settings.MsgDelay.Free = Frm_CmdManager.Delay0.Text
        XTRCommandsList(i).Settings.MinLevel.Free = Frm_CmdManager.MinLevel0.Text
        XTRCommandsList(i).Settings.MaxLevel.Free = Frm_CmdManager.MaxLevel0.Text
        XTRCommandsList(i).Settings.MinReset.Free = Frm_CmdManager.MinReset0.Text
        XTRCommandsList(i).Settings.MaxReset.Free = Frm_CmdManager.MaxReset0.Text
        XTRCommandsList(i).Settings.MinMasterReset.Free = Frm_CmdManager.MinMasterReset0.Text
        XTRCommandsList(i).Settings.MaxMasterReset.Free = Frm_CmdManager.MaxMasterReset0.Text
        XTRCommandsList(i).Settings.Money.Free = Frm_CmdManager.Zen0.Text
        XTRCommandsList(i).Settings.GP.Free = Frm_CmdManager.GP0.Text
        XTRCommandsList(i).Settings.WC.Free = Frm_CmdManager.WC0.Text
        XTRCommandsList(i).Settings.WP.Free = Frm_CmdManager.WP0.Text
        XTRCommandsList(i).Settings.Ruud.Free = Frm_CmdManager.Ruud0.Text
        ' The Value box is copied even when hidden, so every command's ValueLimit follows whatever
        ' that box holds.
        XTRCommandsList(i).Settings.ValueLimit.Free = Frm_CmdManager.Value0.Text
        '1
        XTRCommandsList(i).Settings.Enable.VIP1 = Convert.ToInt32(Frm_CmdManager.Enable1.Checked)
        XTRCommandsList(i).Settings.MsgDelay.VIP1 = Frm_CmdManager.Delay1.Text
        XTRCommandsList(i).Settings.MinLevel.VIP1 = Frm_CmdManager.MinLevel1.Text
        XTRCommandsList(i).Settings.MaxLevel.VIP1 = Frm_CmdManager.MaxLevel1.Text
        XTRCommandsList(i).Settings.MinReset.VIP1 = Frm_CmdManager.MinReset1.Text
        XTRCommandsList(i).Settings.MaxReset.VIP1 = Frm_CmdManager.MaxReset1.Text
        XTRCommandsList(i).Settings.MinMasterReset.VIP1 = Frm_CmdManager.MinMasterReset1.Text
        XTRCommandsList(i).Settings.MaxMasterReset.VIP1 = Frm_CmdManager.MaxMasterReset1.Text
        XTRCommandsList(i).Settings.Money.VIP1 = Frm_CmdManager.Zen1.Text
        XTRCommandsList(i).Settings.GP.VIP1 = Frm_CmdManager.GP1.Text
        XTRCommandsList(i).Settings.WC.VIP1 = Frm_CmdManager.WC1.Text
        XTRCommandsList(i).Settings.WP.VIP1 = Frm_CmdManager.WP1.Text
        XTRCommandsList(i).Settings.Ruud.VIP1 = Frm_CmdManager.Ruud1.Text
        XTRCommandsList(i).Settings.ValueLimit.VIP1 = Frm_CmdManager.Value1.Text
        '2
        XTRCommandsList(i).Settings.Enable.VIP2 = Convert.ToInt32(Frm_CmdManager.Enable2.Checked)
        XTRCommandsList(i).Settings.MsgDelay.VIP2 = Frm_CmdManager.Delay2.Text
        XTRCommandsList(i).Settings.MinLevel.VIP2 = Frm_CmdManager.MinLevel2.Text
        XTRCommandsList(i).Settings.MaxLevel.VIP2 = Frm_CmdManager.MaxLevel2.Text
        XTRCommandsList(i).Settings.MinReset.VIP2 = Frm_CmdManager.MinReset2.Text
        XTRCommandsList(i).Settings.MaxReset.VIP2 = Frm_CmdManager.MaxReset2.Text
        XTRCommandsList(i).Settings.MinMasterReset.VIP2 = Frm_CmdManager.MinMasterReset2.Text
        XTRCommandsList(i).Settings.MaxMasterReset.VIP2 = Frm_CmdManager.MaxMasterReset2.Text
        XTRCommandsList(i).Settings.Money.VIP2 = Frm_CmdManager.Zen2.Text
        XTRCommandsList(i).Settings.GP.VIP2 = Frm_CmdManager.GP2.Text
        XTRCommandsList(i).Settings.WC.VIP2 = Frm_CmdManager.WC2.Text
        XTRCommandsList(i).Settings.WP.VIP2 = Frm_CmdManager.WP2.Text
        XTRCommandsList(i).Settings.Ruud.VIP2 = Frm_CmdManager.Ruud2.Text
        XTRCommandsList(i).Settings.ValueLimit.VIP2 = Frm_CmdManager.Value2.Text
        '3
        XTRCommandsList(i).Settings.Enable.VIP3 = Convert.ToInt32(Frm_CmdManager.Enable3.Checked)
        XTRCommandsList(i).Settings.MsgDelay.VIP3 = Frm_CmdManager.Delay3.Text
        XTRCommandsList(i).Settings.MinLevel.VIP3 = Frm_CmdManager.MinLevel3.Text
        XTRCommandsList(i).Settings.MaxLevel.VIP3 = Frm_CmdManager.MaxLevel3.Text
        XTRCommandsList(i).Settings.MinReset.VIP3 = Frm_CmdManager.MinReset3.Text
        XTRCommandsList(i).Settings.MaxReset.VIP3 = Frm_CmdManager.MaxReset3.Text
        XTRCommandsList(i).Settings.MinMasterReset.VIP3 = Frm_CmdManager.MinMasterReset3.Text
        XTRCommandsList(i).Settings.MaxMasterReset.VIP3 = Frm_CmdManager.MaxMasterReset3.Text
        XTRCommandsList(i).Settings.Money.VIP3 = Frm_CmdManager.Zen3.Text
        XTRCommandsList(i).Settings.GP.VIP3 = Frm_CmdManager.GP3.Text
        XTRCommandsList(i).Settings.WC.VIP3 = Frm_CmdManager.WC3.Text
        XTRCommandsList(i).Settings.WP.VIP3 = Frm_CmdManager.WP3.Text
        XTRCommandsList(i).Settings.Ruud.VIP3 = Frm_CmdManager.Ruud3.Text
        XTRCommandsList(i).Settings.ValueLimit.VIP3 = Frm_CmdManager.Value3.Text
        'PKLevel
        XTRCommandsList(i).Settings.AllowPK.Free = IndexToAllowPK(Frm_CmdManager.PKLevel0.SelectedIndex)
        XTRCommandsList(i).Settings.AllowPK.VIP1 = IndexToAllowPK(Frm_CmdManager.PKLevel1.SelectedIndex)
        XTRCommandsList(i).Settings.AllowPK.VIP2 = IndexToAllowPK(Frm_CmdManager.PKLevel2.SelectedIndex)
        XTRCommandsList(i).Settings.AllowPK.VIP3 = IndexToAllowPK(Frm_CmdManager.PKLevel3.SelectedIndex)

        'Class
        If Frm_CmdManager.NoCheckClass.Checked = True Then
            ' NoCheckClass overrides the individual boxes: all seven values become -1, which
            ' SaveFile then leaves out.
            XTRCommandsList(i).Settings.AllowClass.DW = -1
            XTRCommandsList(i).Settings.AllowClass.DK = -1
            XTRCommandsList(i).Settings.AllowClass.FE = -1
            XTRCommandsList(i).Settings.AllowClass.MG = -1
            XTRCommandsList(i).Settings.AllowClass.DL = -1
            XTRCommandsList(i).Settings.AllowClass.SU = -1
            XTRCommandsList(i).Settings.AllowClass.RF = -1
        Else
            ' CInt of a CheckState gives 0, 1 or 2 for Unchecked, Checked and Indeterminate.
            ' Class0 to Class6 map to DW through RF, the same order ReadCommandSetting used.
            XTRCommandsList(i).Settings.AllowClass.DW = CInt(Frm_CmdManager.Class0.CheckState)
            XTRCommandsList(i).Settings.AllowClass.DK = CInt(Frm_CmdManager.Class1.CheckState)
            XTRCommandsList(i).Settings.AllowClass.FE = CInt(Frm_CmdManager.Class2.CheckState)
            XTRCommandsList(i).Settings.AllowClass.MG = CInt(Frm_CmdManager.Class3.CheckState)
            XTRCommandsList(i).Settings.AllowClass.DL = CInt(Frm_CmdManager.Class4.CheckState)
            XTRCommandsList(i).Settings.AllowClass.SU = CInt(Frm_CmdManager.Class5.CheckState)
            XTRCommandsList(i).Settings.AllowClass.RF = CInt(Frm_CmdManager.Class6.CheckState)
        End If

        'Others
        XTRCommandsList(i).Settings.HelperMonsterID = Frm_CmdManager.HelperMonsterID.Text
        ' These boxes are copied for every command. In slots other than their owner they hold the
        ' 0 or False that ReadCommandSetting put there.
        XTRCommandsList(i).Settings.HelperMonsterCount = Frm_CmdManager.HelperMonsterCount.Text
        XTRCommandsList(i).Settings.GiftCountPerAcc = Frm_CmdManager.GiftCountPerAcc.Text
        XTRCommandsList(i).Settings.RenameUseTicket = Frm_CmdManager.RenameUseTicket.Checked
        XTRCommandsList(i).Settings.ResetAutoEnable = Frm_CmdManager.ResetAutoEnable.Checked

        'Save Colores Post
        XTRCommandsList(i).Settings.BG_RGBAColor.Red = Convert.ToByte(Frm_CmdManager.BG_R.Value)
        ' Convert.ToByte throws OverflowException for a control value above 255, so the color
        ' controls must stay within 0 to 255.
        XTRCommandsList(i).Settings.BG_RGBAColor.Green = Convert.ToByte(Frm_CmdManager.BG_G.Value)
        XTRCommandsList(i).Settings.BG_RGBAColor.Blue = Convert.ToByte(Frm_CmdManager.BG_B.Value)
        XTRCommandsList(i).Settings.BG_RGBAColor.Alpha = Convert.ToByte(Frm_CmdManager.BG_A.Value)
        XTRCommandsList(i).Settings.Font_RGBAColor.Red = Convert.ToByte(Frm_CmdManager.Text_R.Value)
        XTRCommandsList(i).Settings.Font_RGBAColor.Green = Convert.ToByte(Frm_CmdManager.Text_G.Value)
        XTRCommandsList(i).Settings.Font_RGBAColor.Blue = Convert.ToByte(Frm_CmdManager.Text_B.Value)
        XTRCommandsList(i).Settings.Font_RGBAColor.Alpha = Convert.ToByte(Frm_CmdManager.Text_A.Value)

        ' AllowMultiServer is the form's control for SendAllServers.
        XTRCommandsList(i).Settings.SendAllServers = Frm_CmdManager.AllowMultiServer.Checked
        XTRCommandsList(i).Settings.ShowServerName = Frm_CmdManager.ShowServerName.Checked
    End Sub

    ''' <summary>
    ''' Replaces the table's values with built-in defaults. It first sets a syntax for each named
    ''' command. Then, for every enabled slot, it turns the GM, guild and zone flags off, enables
    ''' all tiers, sets all limits and classes to -1, and applies a few per-command values. Section,
    ''' Comments and the form are untouched, so InitCommands must have run before it. The form shows
    ''' the new values only after the next ReadCommandSetting, which first copies the form into the
    ''' slot at SelectedCommandIndex and so replaces that slot's new defaults.
    ''' </summary>
    Public Sub ForceFillCommand()
        'Default Syntax
        XTRCommandsList(eCmdNumber.CMD_MOVE).Settings.Syntax = "/move"
        ' SaveFile writes a section only when its Syntax is non-empty. Slots not named in this
        ' list, such as CMD_START_END, keep their current Syntax.
        XTRCommandsList(eCmdNumber.CMD_POST).Settings.Syntax = "/post"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT1).Settings.Syntax = "/addstr"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT2).Settings.Syntax = "/addagi"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT3).Settings.Syntax = "/addvit"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT4).Settings.Syntax = "/addene"
        XTRCommandsList(eCmdNumber.CMD_ADD_POINT5).Settings.Syntax = "/addcmd"
        XTRCommandsList(eCmdNumber.CMD_MONEY).Settings.Syntax = "/zen"
        XTRCommandsList(eCmdNumber.CMD_PK_CLEAR).Settings.Syntax = "/pkclear"
        XTRCommandsList(eCmdNumber.CMD_READD).Settings.Syntax = "/readd"
        XTRCommandsList(eCmdNumber.CMD_REMASTER).Settings.Syntax = "/remaster"
        XTRCommandsList(eCmdNumber.CMD_WARE).Settings.Syntax = "/ware"
        XTRCommandsList(eCmdNumber.CMD_HELPER).Settings.Syntax = "/help"
        XTRCommandsList(eCmdNumber.CMD_GUILD_WAR).Settings.Syntax = "/guildwar"
        XTRCommandsList(eCmdNumber.CMD_BATTLE_SOCCER).Settings.Syntax = "/battlesoccer"
        XTRCommandsList(eCmdNumber.CMD_HIDE).Settings.Syntax = "/hide"
        XTRCommandsList(eCmdNumber.CMD_FIREWORKS).Settings.Syntax = "/fireworks"
        XTRCommandsList(eCmdNumber.CMD_RESET).Settings.Syntax = "/reset"
        XTRCommandsList(eCmdNumber.CMD_MASTER_RESET).Settings.Syntax = "/masterreset"
        XTRCommandsList(eCmdNumber.CMD_CLEAR_INVENTORY).Settings.Syntax = "/limpiarinv"
        XTRCommandsList(eCmdNumber.CMD_TRACK_GUILD).Settings.Syntax = "/trackguild"
        XTRCommandsList(eCmdNumber.CMD_SERVERINFO).Settings.Syntax = "/serverinfo"
        XTRCommandsList(eCmdNumber.CMD_DISABLEPVP).Settings.Syntax = "/offpvp"
        XTRCommandsList(eCmdNumber.CMD_JEWEL_PACK).Settings.Syntax = "/pack"
        XTRCommandsList(eCmdNumber.CMD_JEWEL_UNPACK).Settings.Syntax = "/unpack"
        XTRCommandsList(eCmdNumber.CMD_PICK_ITEM).Settings.Syntax = "/pick"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_ATTACK).Settings.Syntax = "/attack"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_OFFATTACK).Settings.Syntax = "/offattack"
        XTRCommandsList(eCmdNumber.CMD_REQUEST).Settings.Syntax = "/request"
        XTRCommandsList(eCmdNumber.CMD_QUEST).Settings.Syntax = "/quest"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_STORE).Settings.Syntax = "/store"
        XTRCommandsList(eCmdNumber.CMD_CUSTOM_OFFSTORE).Settings.Syntax = "/offstore"
        XTRCommandsList(eCmdNumber.CMD_OFFHELPER).Settings.Syntax = "/offhelper"
        XTRCommandsList(eCmdNumber.CMD_OPENWAREHOUSE).Settings.Syntax = "/openware"
        XTRCommandsList(eCmdNumber.CMD_LOCK).Settings.Syntax = "/lock"
        XTRCommandsList(eCmdNumber.CMD_UNLOCK).Settings.Syntax = "/unlock"
        XTRCommandsList(eCmdNumber.CMD_EVO).Settings.Syntax = "/evo"
        XTRCommandsList(eCmdNumber.CMD_RELOAD).Settings.Syntax = "/reload"
        XTRCommandsList(eCmdNumber.CMD_INFO).Settings.Syntax = "/info"
        XTRCommandsList(eCmdNumber.CMD_MAKE).Settings.Syntax = "/make"
        XTRCommandsList(eCmdNumber.CMD_MAKESET).Settings.Syntax = "/makeset"
        XTRCommandsList(eCmdNumber.CMD_DROP).Settings.Syntax = "/drop"
        XTRCommandsList(eCmdNumber.CMD_SKIN).Settings.Syntax = "/skin"
        XTRCommandsList(eCmdNumber.CMD_TRACK).Settings.Syntax = "/track"
        XTRCommandsList(eCmdNumber.CMD_TRACE).Settings.Syntax = "/trace"
        XTRCommandsList(eCmdNumber.CMD_DISCONNECT).Settings.Syntax = "/disconnect"
        XTRCommandsList(eCmdNumber.CMD_GM_MOVE).Settings.Syntax = "/gmmove"
        XTRCommandsList(eCmdNumber.CMD_GM_POST).Settings.Syntax = "/gmpost"
        XTRCommandsList(eCmdNumber.CMD_NOTICE).Settings.Syntax = "/notice"
        XTRCommandsList(eCmdNumber.CMD_BLOCACC).Settings.Syntax = "/banchar"
        XTRCommandsList(eCmdNumber.CMD_BLOCCHAR).Settings.Syntax = "/banacc"
        XTRCommandsList(eCmdNumber.CMD_GIFT).Settings.Syntax = "/gift"
        XTRCommandsList(eCmdNumber.CMD_MOVEALL).Settings.Syntax = "/moveall"
        XTRCommandsList(eCmdNumber.CMD_MOVEGUILD).Settings.Syntax = "/moveguild"
        XTRCommandsList(eCmdNumber.CMD_SPOT).Settings.Syntax = "/spot"
        XTRCommandsList(eCmdNumber.CMD_CHANGECLASS).Settings.Syntax = "/changeclass"
        XTRCommandsList(eCmdNumber.CMD_SET_MONEY).Settings.Syntax = "/setmoney"
        XTRCommandsList(eCmdNumber.CMD_SETVIP).Settings.Syntax = "/setvip"
        XTRCommandsList(eCmdNumber.CMD_SETCOIN).Settings.Syntax = "/setcoin"
        XTRCommandsList(eCmdNumber.CMD_SET_RUUD).Settings.Syntax = "/setruud"
        XTRCommandsList(eCmdNumber.CMD_SET_LEVEL).Settings.Syntax = "/setlevel"
        XTRCommandsList(eCmdNumber.CMD_MOVEGATE).Settings.Syntax = "/movegate"
        XTRCommandsList(eCmdNumber.CMD_BAG).Settings.Syntax = "/dropbag"
        XTRCommandsList(eCmdNumber.CMD_RENAME).Settings.Syntax = "/rename"
        XTRCommandsList(eCmdNumber.CMD_REWARD).Settings.Syntax = "/rewardcoins"
        XTRCommandsList(eCmdNumber.CMD_DROP_MONEY).Settings.Syntax = "/dropzen"
        XTRCommandsList(eCmdNumber.CMD_MODITEM).Settings.Syntax = "/moditem"
        XTRCommandsList(eCmdNumber.CMD_SETSTATS).Settings.Syntax = "/setstats"
        XTRCommandsList(eCmdNumber.CMD_MOVEALLWITHPARAMS).Settings.Syntax = "/moveallp"
        XTRCommandsList(eCmdNumber.CMD_REWARDALL).Settings.Syntax = "/rewardcoinsall"
        XTRCommandsList(eCmdNumber.CMD_BOTSTORE_START).Settings.Syntax = "/startbostore"
        XTRCommandsList(eCmdNumber.CMD_STARTBC).Settings.Syntax = "/startbc"
        XTRCommandsList(eCmdNumber.CMD_STARTDS).Settings.Syntax = "/startds"
        XTRCommandsList(eCmdNumber.CMD_STARTCC).Settings.Syntax = "/startcc"
        XTRCommandsList(eCmdNumber.CMD_STARTIT).Settings.Syntax = "/startit"
        XTRCommandsList(eCmdNumber.CMD_STARTQUIZ).Settings.Syntax = "/startquiz"
        XTRCommandsList(eCmdNumber.CMD_STARTDROP).Settings.Syntax = "/starteventdrop"
        XTRCommandsList(eCmdNumber.CMD_STARTKING).Settings.Syntax = "/startking"
        XTRCommandsList(eCmdNumber.CMD_STARTTVT).Settings.Syntax = "/starttvt"
        XTRCommandsList(eCmdNumber.CMD_STARTINVASION).Settings.Syntax = "/startinvasion"
        XTRCommandsList(eCmdNumber.CMD_STARTARENA).Settings.Syntax = "/startcustomarena"
        XTRCommandsList(eCmdNumber.CMD_START_SIEGE).Settings.Syntax = "/startcastlesiege"
        XTRCommandsList(eCmdNumber.CMD_START_RAKLION).Settings.Syntax = "/startrakion"
        XTRCommandsList(eCmdNumber.CMD_START_NPCINVASION).Settings.Syntax = "/startnpcinvasion"
        XTRCommandsList(eCmdNumber.CMD_START_FEREA).Settings.Syntax = "/startferea"
        XTRCommandsList(eCmdNumber.CMD_START_NIXIE).Settings.Syntax = "/startnixie"
        XTRCommandsList(eCmdNumber.CMD_START_CORE_MAGRIFFY).Settings.Syntax = "/startcore"
        XTRCommandsList(eCmdNumber.CMD_START_PVP).Settings.Syntax = "/startpvp"
        XTRCommandsList(eCmdNumber.CMD_START_KILLALL).Settings.Syntax = "/startkillall"
        XTRCommandsList(eCmdNumber.CMD_START_HIDE_AND_SEEK).Settings.Syntax = "/starthideandseek"
        XTRCommandsList(eCmdNumber.CMD_START_SKY).Settings.Syntax = "/startsky"
        XTRCommandsList(eCmdNumber.CMD_START_EVENTROULETTE).Settings.Syntax = "/startroulette"
        XTRCommandsList(eCmdNumber.CMD_START_EVENTQUICKLY).Settings.Syntax = "/startsearchevent"
        XTRCommandsList(eCmdNumber.CMD_EVENT_START).Settings.Syntax = "/startgmevent"
        XTRCommandsList(eCmdNumber.CMD_EVENT_STARTJOIN).Settings.Syntax = "/gmeventjoin"
        XTRCommandsList(eCmdNumber.CMD_EVENT_RUN_AND_CATCH).Settings.Syntax = "/startrunandcatch"
        XTRCommandsList(eCmdNumber.CMD_EVENT_QUIZ_RESP).Settings.Syntax = "/resp"
        XTRCommandsList(eCmdNumber.CMD_EVENTGETJOIN).Settings.Syntax = "/join"
        XTRCommandsList(eCmdNumber.CMD_EVENT_HIDE_SEEK_ESCAPE).Settings.Syntax = "/starthide"
        XTRCommandsList(eCmdNumber.CMD_JOIN_KING_OF_MU).Settings.Syntax = "/kingofmu"
        XTRCommandsList(eCmdNumber.CMD_DOMINATION_START).Settings.Syntax = "/startdomination"
        XTRCommandsList(eCmdNumber.CMD_ARKA_WAR).Settings.Syntax = "/startarkawar"
        XTRCommandsList(eCmdNumber.CMD_ACHERON_PROTECTOR).Settings.Syntax = "/startacheron"
        XTRCommandsList(eCmdNumber.CMD_MARRY).Settings.Syntax = "/marry"
        XTRCommandsList(eCmdNumber.CMD_MARRY_ANSWER).Settings.Syntax = "/accept"
        XTRCommandsList(eCmdNumber.CMD_MARRY_DIVORCE).Settings.Syntax = "/divorce"
        XTRCommandsList(eCmdNumber.CMD_MARRY_DIVORCE_FORCE).Settings.Syntax = "/forcedivorce"
        XTRCommandsList(eCmdNumber.CMD_MARRY_TRACE).Settings.Syntax = "/tracemarry"
        XTRCommandsList(eCmdNumber.CMD_SET_PARTY).Settings.Syntax = "/setparty"
        XTRCommandsList(eCmdNumber.CMD_JOIN_PARTY).Settings.Syntax = "/joinparty"
        'Default Config
        For i = 0 To MaxCommands
            ' Only enabled slots get defaults. SetValueFull type 0 sets ValueLimit to -1 as well,
            ' which is why CMD_WARE and CMD_RENAME get their ValueLimit numbers again just below.
            If XTRCommandsList(i).Enable Then
                XTRCommandsList(i).Settings.GameMaster = 0
                XTRCommandsList(i).Settings.OnlyGuildMaster = False
                XTRCommandsList(i).Settings.OnlySafeZone = False
                SetValueFull(i, 0, -1)
                SetValueFull(i, 1, -1)
                If i = eCmdNumber.CMD_POST Then
                    ' CMD_POST gets the background 47,117,81 at alpha 255 with white text, and
                    ' both server flags on.
                    XTRCommandsList(i).Settings.BG_RGBAColor.Red = 47
                    XTRCommandsList(i).Settings.BG_RGBAColor.Green = 117
                    XTRCommandsList(i).Settings.BG_RGBAColor.Blue = 81
                    XTRCommandsList(i).Settings.BG_RGBAColor.Alpha = 255
                    XTRCommandsList(i).Settings.Font_RGBAColor.Red = 255
                    XTRCommandsList(i).Settings.Font_RGBAColor.Green = 255
                    XTRCommandsList(i).Settings.Font_RGBAColor.Blue = 255
                    XTRCommandsList(i).Settings.Font_RGBAColor.Alpha = 255
                    XTRCommandsList(i).Settings.SendAllServers = True
                    XTRCommandsList(i).Settings.ShowServerName = True
                End If
                If i = eCmdNumber.CMD_WARE Then
                    XTRCommandsList(i).Settings.ValueLimit.Free = 5
                    XTRCommandsList(i).Settings.ValueLimit.VIP1 = 10
                    XTRCommandsList(i).Settings.ValueLimit.VIP2 = 15
                    XTRCommandsList(i).Settings.ValueLimit.VIP3 = 20
                ElseIf i = eCmdNumber.CMD_RENAME Then
                    XTRCommandsList(i).Settings.ValueLimit.Free = 3600
                    XTRCommandsList(i).Settings.ValueLimit.VIP1 = 3600
                    XTRCommandsList(i).Settings.ValueLimit.VIP2 = 3600
                    XTRCommandsList(i).Settings.ValueLimit.VIP3 = 3600
                End If
                ' CMD_OPENWAREHOUSE is the only command whose default requires the safe zone.
                If i = eCmdNumber.CMD_OPENWAREHOUSE Then
                    XTRCommandsList(i).Settings.OnlySafeZone = True
                End If
                If i = eCmdNumber.CMD_HELPER Then
                    ' These values, 151 and 3, replace the 15 and 1 set by InitCommands.
                    XTRCommandsList(i).Settings.HelperMonsterID = 151
                    XTRCommandsList(i).Settings.HelperMonsterCount = 3
                End If
                If i = eCmdNumber.CMD_RENAME Then
                    ' The rename, reset and gift fields are set explicitly because the slot may
                    ' still hold values loaded from a file.
                    XTRCommandsList(i).Settings.RenameUseTicket = False
                End If
                If i = eCmdNumber.CMD_RESET Then
                    XTRCommandsList(i).Settings.ResetAutoEnable = False
                End If
                If i = eCmdNumber.CMD_GIFT Then
                    XTRCommandsList(i).Settings.GiftCountPerAcc = 1
                End If

                'Por Rango de Commands
                If i >= eCmdNumber.CMD_RELOAD And i <= eCmdNumber.CMD_REWARDALL Then
                    ' CMD_RELOAD through CMD_REWARDALL, slots 38 to 70, default to GameMaster 1.
                    ' Example: CMD_INFO at 39 gets 1, while CMD_EVO at 36 stays 0.
                    XTRCommandsList(i).Settings.GameMaster = 1
                End If
                ' The second range runs from CMD_BOTSTORE_START at 71 up to, but not including,
                ' CMD_START_END at 103. It skips CMD_EVENT_STARTJOIN at 95 and
                ' CMD_EVENT_HIDE_SEEK_ESCAPE at 98. The marriage and party commands after
                ' CMD_START_END keep GameMaster 0.
                If i >= eCmdNumber.CMD_BOTSTORE_START And i < eCmdNumber.CMD_START_END AndAlso i <> eCmdNumber.CMD_EVENT_STARTJOIN AndAlso i <> eCmdNumber.CMD_EVENTGETJOIN AndAlso i <> eCmdNumber.CMD_EVENT_HIDE_SEEK_ESCAPE Then
                    XTRCommandsList(i).Settings.GameMaster = 1
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' CommandType 0 turns every tier on and sets every per-tier limit to Valor. CommandType 1 sets
    ''' every class to Valor, except for CMD_ADD_POINT5. Any other type changes nothing.
    ''' </summary>
    Private Function SetValueFull(ByVal CommandIndex As Integer, ByVal CommandType As Integer, ByVal Valor As Integer)
        ' ForceFillCommand calls both handled types with -1 and ignores the result. The function
        ' is declared without a return type, so it returns an Object holding 1 for a handled type
        ' and 0 otherwise.
        Select Case CommandType
            Case 0 '(Status Command)
                XTRCommandsList(CommandIndex).Settings.Enable.Free = 1
                XTRCommandsList(CommandIndex).Settings.Enable.VIP1 = 1
                XTRCommandsList(CommandIndex).Settings.Enable.VIP2 = 1
                XTRCommandsList(CommandIndex).Settings.Enable.VIP3 = 1

                ' The limits get Valor, while Enable above is always set to 1, whatever Valor is.
                XTRCommandsList(CommandIndex).Settings.Money.Free = Valor
                XTRCommandsList(CommandIndex).Settings.Money.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.Money.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.Money.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.MinLevel.Free = Valor
                XTRCommandsList(CommandIndex).Settings.MinLevel.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.MinLevel.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.MinLevel.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.MaxLevel.Free = Valor
                XTRCommandsList(CommandIndex).Settings.MaxLevel.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.MaxLevel.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.MaxLevel.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.MinReset.Free = Valor
                XTRCommandsList(CommandIndex).Settings.MinReset.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.MinReset.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.MinReset.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.MaxReset.Free = Valor
                XTRCommandsList(CommandIndex).Settings.MaxReset.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.MaxReset.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.MaxReset.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.MinMasterReset.Free = Valor
                XTRCommandsList(CommandIndex).Settings.MinMasterReset.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.MinMasterReset.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.MinMasterReset.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.MaxMasterReset.Free = Valor
                XTRCommandsList(CommandIndex).Settings.MaxMasterReset.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.MaxMasterReset.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.MaxMasterReset.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.AllowPK.Free = Valor
                XTRCommandsList(CommandIndex).Settings.AllowPK.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.AllowPK.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.AllowPK.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.MsgDelay.Free = Valor
                XTRCommandsList(CommandIndex).Settings.MsgDelay.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.MsgDelay.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.MsgDelay.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.WC.Free = Valor
                XTRCommandsList(CommandIndex).Settings.WC.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.WC.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.WC.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.WP.Free = Valor
                XTRCommandsList(CommandIndex).Settings.WP.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.WP.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.WP.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.GP.Free = Valor
                XTRCommandsList(CommandIndex).Settings.GP.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.GP.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.GP.VIP3 = Valor

                XTRCommandsList(CommandIndex).Settings.Ruud.Free = Valor
                XTRCommandsList(CommandIndex).Settings.Ruud.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.Ruud.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.Ruud.VIP3 = Valor

                ' ValueLimit is included, which clears the CMD_WARE and CMD_RENAME defaults until
                ' the caller sets them again.
                XTRCommandsList(CommandIndex).Settings.ValueLimit.Free = Valor
                XTRCommandsList(CommandIndex).Settings.ValueLimit.VIP1 = Valor
                XTRCommandsList(CommandIndex).Settings.ValueLimit.VIP2 = Valor
                XTRCommandsList(CommandIndex).Settings.ValueLimit.VIP3 = Valor
                Return 1
            Case 1 '(Class Allow)
                ' CMD_ADD_POINT5 ignores Valor and allows only DL. In file order its AllowClass is
                ' 0,0,0,0,1,0,0, so SaveFile always writes the line for it.
                If CommandIndex = eCmdNumber.CMD_ADD_POINT5 Then
                    XTRCommandsList(CommandIndex).Settings.AllowClass.DK = 0
                    XTRCommandsList(CommandIndex).Settings.AllowClass.DW = 0
                    XTRCommandsList(CommandIndex).Settings.AllowClass.FE = 0
                    XTRCommandsList(CommandIndex).Settings.AllowClass.MG = 0
                    XTRCommandsList(CommandIndex).Settings.AllowClass.DL = 1
                    XTRCommandsList(CommandIndex).Settings.AllowClass.SU = 0
                    XTRCommandsList(CommandIndex).Settings.AllowClass.RF = 0
                Else
                    XTRCommandsList(CommandIndex).Settings.AllowClass.DK = Valor
                    XTRCommandsList(CommandIndex).Settings.AllowClass.DW = Valor
                    XTRCommandsList(CommandIndex).Settings.AllowClass.FE = Valor
                    XTRCommandsList(CommandIndex).Settings.AllowClass.MG = Valor
                    XTRCommandsList(CommandIndex).Settings.AllowClass.DL = Valor
                    XTRCommandsList(CommandIndex).Settings.AllowClass.SU = Valor
                    XTRCommandsList(CommandIndex).Settings.AllowClass.RF = Valor
                End If
                Return 1
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Slot numbers for the command table, counted from 0 in declaration order. The numeric values
    ''' matter: they index XTRCommandsList and bound ForceFillCommand's GameMaster ranges, so
    ''' reordering members moves commands between slots and ranges.
    ''' </summary>
    Public Enum eCmdNumber As Integer
        CMD_MOVE
        CMD_POST
        CMD_ADD_POINT1
        CMD_ADD_POINT2
        CMD_ADD_POINT3
        CMD_ADD_POINT4
        CMD_ADD_POINT5
        CMD_MONEY
        CMD_PK_CLEAR
        CMD_READD
        CMD_REMASTER
        CMD_WARE
        CMD_HELPER
        CMD_GUILD_WAR
        CMD_BATTLE_SOCCER
        CMD_HIDE
        CMD_FIREWORKS
        CMD_RESET
        CMD_MASTER_RESET
        CMD_CLEAR_INVENTORY
        CMD_TRACK_GUILD
        CMD_SERVERINFO
        CMD_DISABLEPVP
        CMD_JEWEL_PACK
        CMD_JEWEL_UNPACK
        CMD_PICK_ITEM
        CMD_CUSTOM_ATTACK
        CMD_CUSTOM_OFFATTACK
        CMD_REQUEST
        CMD_QUEST
        CMD_CUSTOM_STORE
        CMD_CUSTOM_OFFSTORE
        CMD_OFFHELPER
        CMD_OPENWAREHOUSE
        CMD_LOCK
        CMD_UNLOCK
        CMD_EVO
        CMD_EVENTGETJOIN
        ''' <summary>
        ''' CMD_RELOAD, value 38, starts the first range that ForceFillCommand marks as GameMaster
        ''' 1.
        ''' </summary>
        CMD_RELOAD
        CMD_INFO
        CMD_MAKE
        CMD_MAKESET
        CMD_DROP
        CMD_SKIN
        CMD_TRACK
        CMD_TRACE
        CMD_DISCONNECT
        CMD_GM_MOVE
        CMD_GM_POST
        CMD_NOTICE
        CMD_BLOCACC
        CMD_BLOCCHAR
        CMD_GIFT
        CMD_MOVEALL
        CMD_MOVEGUILD
        CMD_SPOT
        CMD_CHANGECLASS
        CMD_SET_MONEY
        CMD_SETVIP
        CMD_SETCOIN
        CMD_SET_RUUD
        CMD_SET_LEVEL
        CMD_MOVEGATE
        CMD_BAG
        CMD_RENAME
        CMD_REWARD
        CMD_DROP_MONEY
        CMD_MODITEM
        CMD_SETSTATS
        CMD_MOVEALLWITHPARAMS
        CMD_REWARDALL
        ''' <summary>
        ''' CMD_BOTSTORE_START, value 71, starts the second GameMaster range, which ends just before
        ''' CMD_START_END.
        ''' </summary>
        CMD_BOTSTORE_START
        CMD_STARTBC
        CMD_STARTDS
        CMD_STARTCC
        CMD_STARTIT
        CMD_STARTQUIZ
        CMD_STARTDROP
        CMD_STARTKING
        CMD_STARTTVT
        CMD_STARTINVASION
        CMD_STARTARENA
        CMD_START_SIEGE
        CMD_START_RAKLION
        CMD_START_NPCINVASION
        CMD_START_FEREA
        CMD_START_NIXIE
        CMD_START_CORE_MAGRIFFY
        CMD_START_PVP
        CMD_START_KILLALL
        CMD_START_HIDE_AND_SEEK
        CMD_START_SKY
        CMD_START_EVENTROULETTE
        CMD_START_EVENTQUICKLY
        CMD_EVENT_START
        CMD_EVENT_STARTJOIN
        CMD_EVENT_RUN_AND_CATCH
        CMD_EVENT_QUIZ_RESP
        CMD_EVENT_HIDE_SEEK_ESCAPE
        CMD_DOMINATION_START
        CMD_ARKA_WAR
        CMD_ACHERON_PROTECTOR
        CMD_JOIN_KING_OF_MU
        ''' <summary>
        ''' CMD_START_END, value 103, only bounds that range. It has no Section and no default
        ''' Syntax, so it is never listed or written.
        ''' </summary>
        CMD_START_END
        ''' <summary>
        ''' CMD_MARRY through CMD_JOIN_PARTY, values 104 to 110, lie past CMD_START_END and keep
        ''' GameMaster 0 under ForceFillCommand. CMD_JOIN_PARTY is the last slot the array holds.
        ''' </summary>
        CMD_MARRY
        CMD_MARRY_ANSWER
        CMD_MARRY_DIVORCE
        CMD_MARRY_DIVORCE_FORCE
        CMD_MARRY_TRACE
        CMD_SET_PARTY
        CMD_JOIN_PARTY
        ''' <summary>
        ''' CMD_TEST, CMD_TOP and CMD_POST_ITEM have values 111 to 113, above MaxCommands, so they
        ''' have no slot in XTRCommandsList.
        ''' </summary>
        CMD_TEST
        CMD_TOP
        CMD_POST_ITEM
    End Enum
End Module
