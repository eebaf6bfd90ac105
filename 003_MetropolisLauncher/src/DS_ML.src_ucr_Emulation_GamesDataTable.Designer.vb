Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class src_ucr_Emulation_GamesDataTable
        Inherits Global.System.Data.TypedTableBase(Of src_ucr_Emulation_GamesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _110_Narrative_Theme_TopicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column110_Narrative_Theme_Topic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _111_SettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column111_Setting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _112_Vehicular_ThemesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column112_Vehicular_Themes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _113_Interface_ControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column113_Interface_Control
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _114_DLC_AddonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column114_DLC_Addon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _115_Special_EditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column115_Special_Edition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _201_MinPlayersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column201_MinPlayers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _202_MaxPlayersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column202_MaxPlayers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _203_AgeOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column203_AgeO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _204_AgePColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column204_AgeP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _205_Rating_DescriptorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column205_Rating_Descriptors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _206_Other_AttributesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column206_Other_Attributes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _207_Multiplayer_AttributesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column207_Multiplayer_Attributes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _301_Group_MembershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column301_Group_Membership
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _401_StaffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column401_Staff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TDL_SubtitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDL_Subtitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As src_ucr_Emulation_GamesRow
            Get
                Return CType(Me.Rows(index),src_ucr_Emulation_GamesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_ucr_Emulation_GamesRowChanging As src_ucr_Emulation_GamesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_ucr_Emulation_GamesRowChanged As src_ucr_Emulation_GamesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_ucr_Emulation_GamesRowDeleting As src_ucr_Emulation_GamesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_ucr_Emulation_GamesRowDeleted As src_ucr_Emulation_GamesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addsrc_ucr_Emulation_GamesRow(ByVal row As src_ucr_Emulation_GamesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsrc_ucr_Emulation_GamesRow( _
                    ByVal id_Emu_Games As Integer,  _
                    ByVal tmp_Highlighted As Boolean,  _
                    ByVal id_DOSBox_Configs_Template As Long,  _
                    ByVal id_DOSBox_Configs As Long,  _
                    ByVal CustomIdentifier As String,  _
                    ByVal Unavailable As Boolean,  _
                    ByVal Game As String,  _
                    ByVal Folder As String,  _
                    ByVal File As String,  _
                    ByVal InnerFile As String,  _
                    ByVal CRC32 As String,  _
                    ByVal SHA1 As String,  _
                    ByVal MD5 As String,  _
                    ByVal Want As Boolean,  _
                    ByVal Have As Boolean,  _
                    ByVal Trade As Boolean,  _
                    ByVal Rank As Integer,  _
                    ByVal Score As Decimal,  _
                    ByVal Year As String,  _
                    ByVal Num_Played As Integer,  _
                    ByVal Num_Runtime As Integer,  _
                    ByVal Rating_Gameplay As Integer,  _
                    ByVal Rating_Graphics As Integer,  _
                    ByVal Rating_Personal As Integer,  _
                    ByVal Rating_Sound As Integer,  _
                    ByVal Rating_Story As Integer,  _
                    ByVal Favourite As Boolean,  _
                    ByVal Platform As String,  _
                    ByVal Game_NoPrefix As String,  _
                    ByVal Age_Pessimistic As Integer,  _
                    ByVal Age_Optimistic As Integer,  _
                    ByVal Publisher As String,  _
                    ByVal Developer As String,  _
                    ByVal Description As String,  _
                    ByVal Technical_Notes As String,  _
                    ByVal Alternate_Titles As String,  _
                    ByVal Basic_Genres As String,  _
                    ByVal Perspectives As String,  _
                    ByVal Sports_Themes As String,  _
                    ByVal Educational_Categories As String,  _
                    ByVal Other_Attributes As String,  _
                    ByVal Visual_Presentation As String,  _
                    ByVal Pacing As String,  _
                    ByVal Gameplay As String,  _
                    ByVal Interface_Control As String,  _
                    ByVal Vehicular_Themes As String,  _
                    ByVal Setting As String,  _
                    ByVal Narrative_Theme_Topic As String,  _
                    ByVal DLC_Addon As String,  _
                    ByVal Special_Edition As String,  _
                    ByVal Platform_Short As String,  _
                    ByVal Platform_RetroAchievements As Boolean,  _
                    ByVal Moby_URL As String,  _
                    ByVal Moby_Platforms_URLPart As String,  _
                    ByVal Moby_Games_URLPart As String,  _
                    ByVal MinPlayers As Integer,  _
                    ByVal MaxPlayers As Integer,  _
                    ByVal id_Moby_Platforms As Integer,  _
                    ByVal id_Moby_Platforms_Alternative As Long,  _
                    ByVal Rating As Integer,  _
                    ByVal Version As String,  _
                    ByVal Alt As String,  _
                    ByVal Trainer As Boolean,  _
                    ByVal Translation As Boolean,  _
                    ByVal Hack As Boolean,  _
                    ByVal Bios As Boolean,  _
                    ByVal Prototype As Boolean,  _
                    ByVal Alpha As Boolean,  _
                    ByVal Beta As Boolean,  _
                    ByVal Sample As Boolean,  _
                    ByVal Kiosk As Boolean,  _
                    ByVal Unlicensed As Boolean,  _
                    ByVal Fixed As Boolean,  _
                    ByVal Pirated As Boolean,  _
                    ByVal Good As Boolean,  _
                    ByVal Bad As Boolean,  _
                    ByVal Overdump As Boolean,  _
                    ByVal PublicDomain As Boolean,  _
                    ByVal Regions As String,  _
                    ByVal Languages As String,  _
                    ByVal MP_GameModes As String,  _
                    ByVal MP_Options As String,  _
                    ByVal SpecialInfo As String,  _
                    ByVal id_Moby_Games As Long,  _
                    ByVal Last_Played As Date,  _
                    ByVal created As Date,  _
                    ByVal MultiVolume As Boolean,  _
                    ByVal Volume_Number As Long,  _
                    ByVal Platform_Exclusive As Boolean,  _
                    ByVal J2KPreset As String,  _
                    ByVal id_Moby_Releases As Integer,  _
                    ByVal Similarity As Integer,  _
                    ByVal _001_Platform As Integer,  _
                    ByVal _002_MobyRank As Integer,  _
                    ByVal _003_MobyScore As Integer,  _
                    ByVal _004_Publisher As Integer,  _
                    ByVal _005_Developer As Integer,  _
                    ByVal _006_Year As Integer,  _
                    ByVal _101_Basic_Genres As Integer,  _
                    ByVal _102_Perspectives As Integer,  _
                    ByVal _103_Sports_Themes As Integer,  _
                    ByVal _104_Non_Sports_Themes As Integer,  _
                    ByVal _105_Educational_Categories As Integer,  _
                    ByVal _106_Other_Attributes As Integer,  _
                    ByVal _107_Visual_Presentation As Integer,  _
                    ByVal _108_Gameplay As Integer,  _
                    ByVal _109_Pacing As Integer,  _
                    ByVal _110_Narrative_Theme_Topic As Integer,  _
                    ByVal _111_Setting As Integer,  _
                    ByVal _112_Vehicular_Themes As Integer,  _
                    ByVal _113_Interface_Control As Integer,  _
                    ByVal _114_DLC_Addon As Integer,  _
                    ByVal _115_Special_Edition As Integer,  _
                    ByVal _201_MinPlayers As Integer,  _
                    ByVal _202_MaxPlayers As Integer,  _
                    ByVal _203_AgeO As Integer,  _
                    ByVal _204_AgeP As Integer,  _
                    ByVal _205_Rating_Descriptors As Integer,  _
                    ByVal _206_Other_Attributes As Integer,  _
                    ByVal _207_Multiplayer_Attributes As Integer,  _
                    ByVal _301_Group_Membership As Integer,  _
                    ByVal _401_Staff As Integer,  _
                    ByVal TDL_Subtitle As String) As src_ucr_Emulation_GamesRow
            Dim src_ucr_Emulation_GamesRowSrc_ucr_Emulation_GamesRow As src_ucr_Emulation_GamesRow = CType(Me.NewRow,src_ucr_Emulation_GamesRow)
            Dim columnValuesArray() As Object = New Object() {id_Emu_Games, tmp_Highlighted, id_DOSBox_Configs_Template, id_DOSBox_Configs, CustomIdentifier, Unavailable, Game, Folder, File, InnerFile, CRC32, SHA1, MD5, Want, Have, Trade, Rank, Score, Year, Num_Played, Num_Runtime, Rating_Gameplay, Rating_Graphics, Rating_Personal, Rating_Sound, Rating_Story, Favourite, Platform, Game_NoPrefix, Age_Pessimistic, Age_Optimistic, Publisher, Developer, Description, Technical_Notes, Alternate_Titles, Basic_Genres, Perspectives, Sports_Themes, Educational_Categories, Other_Attributes, Visual_Presentation, Pacing, Gameplay, Interface_Control, Vehicular_Themes, Setting, Narrative_Theme_Topic, DLC_Addon, Special_Edition, Platform_Short, Platform_RetroAchievements, Moby_URL, Moby_Platforms_URLPart, Moby_Games_URLPart, MinPlayers, MaxPlayers, id_Moby_Platforms, id_Moby_Platforms_Alternative, Rating, Version, Alt, Trainer, Translation, Hack, Bios, Prototype, Alpha, Beta, Sample, Kiosk, Unlicensed, Fixed, Pirated, Good, Bad, Overdump, PublicDomain, Regions, Languages, MP_GameModes, MP_Options, SpecialInfo, id_Moby_Games, Last_Played, created, MultiVolume, Volume_Number, Platform_Exclusive, J2KPreset, id_Moby_Releases, Similarity, _001_Platform, _002_MobyRank, _003_MobyScore, _004_Publisher, _005_Developer, _006_Year, _101_Basic_Genres, _102_Perspectives, _103_Sports_Themes, _104_Non_Sports_Themes, _105_Educational_Categories, _106_Other_Attributes, _107_Visual_Presentation, _108_Gameplay, _109_Pacing, _110_Narrative_Theme_Topic, _111_Setting, _112_Vehicular_Themes, _113_Interface_Control, _114_DLC_Addon, _115_Special_Edition, _201_MinPlayers, _202_MaxPlayers, _203_AgeO, _204_AgeP, _205_Rating_Descriptors, _206_Other_Attributes, _207_Multiplayer_Attributes, _301_Group_Membership, _401_Staff, TDL_Subtitle}
            src_ucr_Emulation_GamesRowSrc_ucr_Emulation_GamesRow.ItemArray = columnValuesArray
            Me.Rows.Add(src_ucr_Emulation_GamesRowSrc_ucr_Emulation_GamesRow)
            Return src_ucr_Emulation_GamesRowSrc_ucr_Emulation_GamesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As src_ucr_Emulation_GamesDataTable = CType(MyBase.Clone,src_ucr_Emulation_GamesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New src_ucr_Emulation_GamesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_Emu_Games = MyBase.Columns("id_Emu_Games")
            Me.columntmp_Highlighted = MyBase.Columns("tmp_Highlighted")
            Me.columnid_DOSBox_Configs_Template = MyBase.Columns("id_DOSBox_Configs_Template")
            Me.columnid_DOSBox_Configs = MyBase.Columns("id_DOSBox_Configs")
            Me.columnCustomIdentifier = MyBase.Columns("CustomIdentifier")
            Me.columnUnavailable = MyBase.Columns("Unavailable")
            Me.columnGame = MyBase.Columns("Game")
            Me.columnFolder = MyBase.Columns("Folder")
            Me.columnFile = MyBase.Columns("File")
            Me.columnInnerFile = MyBase.Columns("InnerFile")
            Me.columnCRC32 = MyBase.Columns("CRC32")
            Me.columnSHA1 = MyBase.Columns("SHA1")
            Me.columnMD5 = MyBase.Columns("MD5")
            Me.columnWant = MyBase.Columns("Want")
            Me.columnHave = MyBase.Columns("Have")
            Me.columnTrade = MyBase.Columns("Trade")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnNum_Played = MyBase.Columns("Num_Played")
            Me.columnNum_Runtime = MyBase.Columns("Num_Runtime")
            Me.columnRating_Gameplay = MyBase.Columns("Rating_Gameplay")
            Me.columnRating_Graphics = MyBase.Columns("Rating_Graphics")
            Me.columnRating_Personal = MyBase.Columns("Rating_Personal")
            Me.columnRating_Sound = MyBase.Columns("Rating_Sound")
            Me.columnRating_Story = MyBase.Columns("Rating_Story")
            Me.columnFavourite = MyBase.Columns("Favourite")
            Me.columnPlatform = MyBase.Columns("Platform")
            Me.columnGame_NoPrefix = MyBase.Columns("Game_NoPrefix")
            Me.columnAge_Pessimistic = MyBase.Columns("Age_Pessimistic")
            Me.columnAge_Optimistic = MyBase.Columns("Age_Optimistic")
            Me.columnPublisher = MyBase.Columns("Publisher")
            Me.columnDeveloper = MyBase.Columns("Developer")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnTechnical_Notes = MyBase.Columns("Technical_Notes")
            Me.columnAlternate_Titles = MyBase.Columns("Alternate_Titles")
            Me.columnBasic_Genres = MyBase.Columns("Basic_Genres")
            Me.columnPerspectives = MyBase.Columns("Perspectives")
            Me.columnSports_Themes = MyBase.Columns("Sports_Themes")
            Me.columnEducational_Categories = MyBase.Columns("Educational_Categories")
            Me.columnOther_Attributes = MyBase.Columns("Other_Attributes")
            Me.columnVisual_Presentation = MyBase.Columns("Visual_Presentation")
            Me.columnPacing = MyBase.Columns("Pacing")
            Me.columnGameplay = MyBase.Columns("Gameplay")
            Me.columnInterface_Control = MyBase.Columns("Interface_Control")
            Me.columnVehicular_Themes = MyBase.Columns("Vehicular_Themes")
            Me.columnSetting = MyBase.Columns("Setting")
            Me.columnNarrative_Theme_Topic = MyBase.Columns("Narrative_Theme_Topic")
            Me.columnDLC_Addon = MyBase.Columns("DLC_Addon")
            Me.columnSpecial_Edition = MyBase.Columns("Special_Edition")
            Me.columnPlatform_Short = MyBase.Columns("Platform_Short")
            Me.columnPlatform_RetroAchievements = MyBase.Columns("Platform_RetroAchievements")
            Me.columnMoby_URL = MyBase.Columns("Moby_URL")
            Me.columnMoby_Platforms_URLPart = MyBase.Columns("Moby_Platforms_URLPart")
            Me.columnMoby_Games_URLPart = MyBase.Columns("Moby_Games_URLPart")
            Me.columnMinPlayers = MyBase.Columns("MinPlayers")
            Me.columnMaxPlayers = MyBase.Columns("MaxPlayers")
            Me.columnid_Moby_Platforms = MyBase.Columns("id_Moby_Platforms")
            Me.columnid_Moby_Platforms_Alternative = MyBase.Columns("id_Moby_Platforms_Alternative")
            Me.columnRating = MyBase.Columns("Rating")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnAlt = MyBase.Columns("Alt")
            Me.columnTrainer = MyBase.Columns("Trainer")
            Me.columnTranslation = MyBase.Columns("Translation")
            Me.columnHack = MyBase.Columns("Hack")
            Me.columnBios = MyBase.Columns("Bios")
            Me.columnPrototype = MyBase.Columns("Prototype")
            Me.columnAlpha = MyBase.Columns("Alpha")
            Me.columnBeta = MyBase.Columns("Beta")
            Me.columnSample = MyBase.Columns("Sample")
            Me.columnKiosk = MyBase.Columns("Kiosk")
            Me.columnUnlicensed = MyBase.Columns("Unlicensed")
            Me.columnFixed = MyBase.Columns("Fixed")
            Me.columnPirated = MyBase.Columns("Pirated")
            Me.columnGood = MyBase.Columns("Good")
            Me.columnBad = MyBase.Columns("Bad")
            Me.columnOverdump = MyBase.Columns("Overdump")
            Me.columnPublicDomain = MyBase.Columns("PublicDomain")
            Me.columnRegions = MyBase.Columns("Regions")
            Me.columnLanguages = MyBase.Columns("Languages")
            Me.columnMP_GameModes = MyBase.Columns("MP_GameModes")
            Me.columnMP_Options = MyBase.Columns("MP_Options")
            Me.columnSpecialInfo = MyBase.Columns("SpecialInfo")
            Me.columnid_Moby_Games = MyBase.Columns("id_Moby_Games")
            Me.columnLast_Played = MyBase.Columns("Last_Played")
            Me.columncreated = MyBase.Columns("created")
            Me.columnMultiVolume = MyBase.Columns("MultiVolume")
            Me.columnVolume_Number = MyBase.Columns("Volume_Number")
            Me.columnPlatform_Exclusive = MyBase.Columns("Platform_Exclusive")
            Me.columnJ2KPreset = MyBase.Columns("J2KPreset")
            Me.columnid_Moby_Releases = MyBase.Columns("id_Moby_Releases")
            Me.columnSimilarity = MyBase.Columns("Similarity")
            Me.column001_Platform = MyBase.Columns("001_Platform")
            Me.column002_MobyRank = MyBase.Columns("002_MobyRank")
            Me.column003_MobyScore = MyBase.Columns("003_MobyScore")
            Me.column004_Publisher = MyBase.Columns("004_Publisher")
            Me.column005_Developer = MyBase.Columns("005_Developer")
            Me.column006_Year = MyBase.Columns("006_Year")
            Me.column101_Basic_Genres = MyBase.Columns("101_Basic_Genres")
            Me.column102_Perspectives = MyBase.Columns("102_Perspectives")
            Me.column103_Sports_Themes = MyBase.Columns("103_Sports_Themes")
            Me.column104_Non_Sports_Themes = MyBase.Columns("104_Non_Sports_Themes")
            Me.column105_Educational_Categories = MyBase.Columns("105_Educational_Categories")
            Me.column106_Other_Attributes = MyBase.Columns("106_Other_Attributes")
            Me.column107_Visual_Presentation = MyBase.Columns("107_Visual_Presentation")
            Me.column108_Gameplay = MyBase.Columns("108_Gameplay")
            Me.column109_Pacing = MyBase.Columns("109_Pacing")
            Me.column110_Narrative_Theme_Topic = MyBase.Columns("110_Narrative_Theme_Topic")
            Me.column111_Setting = MyBase.Columns("111_Setting")
            Me.column112_Vehicular_Themes = MyBase.Columns("112_Vehicular_Themes")
            Me.column113_Interface_Control = MyBase.Columns("113_Interface_Control")
            Me.column114_DLC_Addon = MyBase.Columns("114_DLC_Addon")
            Me.column115_Special_Edition = MyBase.Columns("115_Special_Edition")
            Me.column201_MinPlayers = MyBase.Columns("201_MinPlayers")
            Me.column202_MaxPlayers = MyBase.Columns("202_MaxPlayers")
            Me.column203_AgeO = MyBase.Columns("203_AgeO")
            Me.column204_AgeP = MyBase.Columns("204_AgeP")
            Me.column205_Rating_Descriptors = MyBase.Columns("205_Rating_Descriptors")
            Me.column206_Other_Attributes = MyBase.Columns("206_Other_Attributes")
            Me.column207_Multiplayer_Attributes = MyBase.Columns("207_Multiplayer_Attributes")
            Me.column301_Group_Membership = MyBase.Columns("301_Group_Membership")
            Me.column401_Staff = MyBase.Columns("401_Staff")
            Me.columnTDL_Subtitle = MyBase.Columns("TDL_Subtitle")
        End Sub
        
    End Class
    
End Class
