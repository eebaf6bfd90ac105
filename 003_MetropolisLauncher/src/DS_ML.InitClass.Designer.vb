Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_Emulators = CType(MyBase.Tables("tbl_Emulators"),tbl_EmulatorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emulators) Is Nothing) Then
                Me.tabletbl_Emulators.InitVars
            End If
        End If
        Me.tabletbl_Emulators_Moby_Platforms = CType(MyBase.Tables("tbl_Emulators_Moby_Platforms"),tbl_Emulators_Moby_PlatformsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emulators_Moby_Platforms) Is Nothing) Then
                Me.tabletbl_Emulators_Moby_Platforms.InitVars
            End If
        End If
        Me.tablesrc_frm_Emulators_Moby_Platforms = CType(MyBase.Tables("src_frm_Emulators_Moby_Platforms"),src_frm_Emulators_Moby_PlatformsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_frm_Emulators_Moby_Platforms) Is Nothing) Then
                Me.tablesrc_frm_Emulators_Moby_Platforms.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_Platforms = CType(MyBase.Tables("src_ucr_Emulation_Platforms"),src_ucr_Emulation_PlatformsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_Platforms) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_Platforms.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_Games = CType(MyBase.Tables("src_ucr_Emulation_Games"),src_ucr_Emulation_GamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_Games) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_Games.InitVars
            End If
        End If
        Me.tabletbl_Technical_Specs = CType(MyBase.Tables("tbl_Technical_Specs"),tbl_Technical_SpecsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Technical_Specs) Is Nothing) Then
                Me.tabletbl_Technical_Specs.InitVars
            End If
        End If
        Me.tabletbl_ControlSettings = CType(MyBase.Tables("tbl_ControlSettings"),tbl_ControlSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ControlSettings) Is Nothing) Then
                Me.tabletbl_ControlSettings.InitVars
            End If
        End If
        Me.tabletbl_FilterSets = CType(MyBase.Tables("tbl_FilterSets"),tbl_FilterSetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_FilterSets) Is Nothing) Then
                Me.tabletbl_FilterSets.InitVars
            End If
        End If
        Me.tabletbl_Movies = CType(MyBase.Tables("tbl_Movies"),tbl_MoviesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Movies) Is Nothing) Then
                Me.tabletbl_Movies.InitVars
            End If
        End If
        Me.tabletbl_Emu_Extras = CType(MyBase.Tables("tbl_Emu_Extras"),tbl_Emu_ExtrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Extras) Is Nothing) Then
                Me.tabletbl_Emu_Extras.InitVars
            End If
        End If
        Me.tabletbl_Emu_Games_Rating_Weights = CType(MyBase.Tables("tbl_Emu_Games_Rating_Weights"),tbl_Emu_Games_Rating_WeightsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Games_Rating_Weights) Is Nothing) Then
                Me.tabletbl_Emu_Games_Rating_Weights.InitVars
            End If
        End If
        Me.tablesrc_frm_Emu_Game_Edit_Genres = CType(MyBase.Tables("src_frm_Emu_Game_Edit_Genres"),src_frm_Emu_Game_Edit_GenresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_frm_Emu_Game_Edit_Genres) Is Nothing) Then
                Me.tablesrc_frm_Emu_Game_Edit_Genres.InitVars
            End If
        End If
        Me.tablesrc_frm_Emu_Game_Edit_Attributes = CType(MyBase.Tables("src_frm_Emu_Game_Edit_Attributes"),src_frm_Emu_Game_Edit_AttributesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_frm_Emu_Game_Edit_Attributes) Is Nothing) Then
                Me.tablesrc_frm_Emu_Game_Edit_Attributes.InitVars
            End If
        End If
        Me.tabletbl_Tag_Parser = CType(MyBase.Tables("tbl_Tag_Parser"),tbl_Tag_ParserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Tag_Parser) Is Nothing) Then
                Me.tabletbl_Tag_Parser.InitVars
            End If
        End If
        Me.tabletbl_Emu_Games = CType(MyBase.Tables("tbl_Emu_Games"),tbl_Emu_GamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Games) Is Nothing) Then
                Me.tabletbl_Emu_Games.InitVars
            End If
        End If
        Me.tabletbl_Emu_Games_Languages = CType(MyBase.Tables("tbl_Emu_Games_Languages"),tbl_Emu_Games_LanguagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Games_Languages) Is Nothing) Then
                Me.tabletbl_Emu_Games_Languages.InitVars
            End If
        End If
        Me.tabletbl_Emu_Games_Regions = CType(MyBase.Tables("tbl_Emu_Games_Regions"),tbl_Emu_Games_RegionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Games_Regions) Is Nothing) Then
                Me.tabletbl_Emu_Games_Regions.InitVars
            End If
        End If
        Me.tabletbl_Emu_Games_Edit_Languages = CType(MyBase.Tables("tbl_Emu_Games_Edit_Languages"),tbl_Emu_Games_Edit_LanguagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Games_Edit_Languages) Is Nothing) Then
                Me.tabletbl_Emu_Games_Edit_Languages.InitVars
            End If
        End If
        Me.tabletbl_Emu_Games_Edit_Regions = CType(MyBase.Tables("tbl_Emu_Games_Edit_Regions"),tbl_Emu_Games_Edit_RegionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Games_Edit_Regions) Is Nothing) Then
                Me.tabletbl_Emu_Games_Edit_Regions.InitVars
            End If
        End If
        Me.tabletbl_Emu_Games_Edit_Default_Emulator = CType(MyBase.Tables("tbl_Emu_Games_Edit_Default_Emulator"),tbl_Emu_Games_Edit_Default_EmulatorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Games_Edit_Default_Emulator) Is Nothing) Then
                Me.tabletbl_Emu_Games_Edit_Default_Emulator.InitVars
            End If
        End If
        Me.tabletbl_History = CType(MyBase.Tables("tbl_History"),tbl_HistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_History) Is Nothing) Then
                Me.tabletbl_History.InitVars
            End If
        End If
        Me.tabletbl_ImageEditorTemplates = CType(MyBase.Tables("tbl_ImageEditorTemplates"),tbl_ImageEditorTemplatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ImageEditorTemplates) Is Nothing) Then
                Me.tabletbl_ImageEditorTemplates.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_GameGroups = CType(MyBase.Tables("src_ucr_Emulation_GameGroups"),src_ucr_Emulation_GameGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_GameGroups) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_GameGroups.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_cmb_Groups = CType(MyBase.Tables("src_ucr_Emulation_cmb_Groups"),src_ucr_Emulation_cmb_GroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_cmb_Groups) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_cmb_Groups.InitVars
            End If
        End If
        Me.tabletbl_Mame_Roms = CType(MyBase.Tables("tbl_Mame_Roms"),tbl_Mame_RomsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Mame_Roms) Is Nothing) Then
                Me.tabletbl_Mame_Roms.InitVars
            End If
        End If
        Me.tablettb_Tag_Parser_Volumes = CType(MyBase.Tables("ttb_Tag_Parser_Volumes"),ttb_Tag_Parser_VolumesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablettb_Tag_Parser_Volumes) Is Nothing) Then
                Me.tablettb_Tag_Parser_Volumes.InitVars
            End If
        End If
        Me.tabletbl_Emulators_Multivolume_Parameters = CType(MyBase.Tables("tbl_Emulators_Multivolume_Parameters"),tbl_Emulators_Multivolume_ParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emulators_Multivolume_Parameters) Is Nothing) Then
                Me.tabletbl_Emulators_Multivolume_Parameters.InitVars
            End If
        End If
        Me.tabletbl_DOSBox_Configs = CType(MyBase.Tables("tbl_DOSBox_Configs"),tbl_DOSBox_ConfigsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_DOSBox_Configs) Is Nothing) Then
                Me.tabletbl_DOSBox_Configs.InitVars
            End If
        End If
        Me.tabletbl_Moby_Platforms_Settings = CType(MyBase.Tables("tbl_Moby_Platforms_Settings"),tbl_Moby_Platforms_SettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Moby_Platforms_Settings) Is Nothing) Then
                Me.tabletbl_Moby_Platforms_Settings.InitVars
            End If
        End If
        Me.tablesrc_frm_Emulators_DOSBox_Patches = CType(MyBase.Tables("src_frm_Emulators_DOSBox_Patches"),src_frm_Emulators_DOSBox_PatchesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_frm_Emulators_DOSBox_Patches) Is Nothing) Then
                Me.tablesrc_frm_Emulators_DOSBox_Patches.InitVars
            End If
        End If
        Me.tablesrc_frm_Emulators_DOSBox_Patches_Categories = CType(MyBase.Tables("src_frm_Emulators_DOSBox_Patches_Categories"),src_frm_Emulators_DOSBox_Patches_CategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_frm_Emulators_DOSBox_Patches_Categories) Is Nothing) Then
                Me.tablesrc_frm_Emulators_DOSBox_Patches_Categories.InitVars
            End If
        End If
        Me.tabletbl_Users = CType(MyBase.Tables("tbl_Users"),tbl_UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Users) Is Nothing) Then
                Me.tabletbl_Users.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_Moby_Releases_Staff = CType(MyBase.Tables("src_ucr_Emulation_Moby_Releases_Staff"),src_ucr_Emulation_Moby_Releases_StaffDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_Moby_Releases_Staff) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_cmb_Staff = CType(MyBase.Tables("src_ucr_Emulation_cmb_Staff"),src_ucr_Emulation_cmb_StaffDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_cmb_Staff) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_cmb_Staff.InitVars
            End If
        End If
        Me.tabletbl_Similarity_Calculation = CType(MyBase.Tables("tbl_Similarity_Calculation"),tbl_Similarity_CalculationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Similarity_Calculation) Is Nothing) Then
                Me.tabletbl_Similarity_Calculation.InitVars
            End If
        End If
        Me.tabletbl_Similarity_Calculation_Config = CType(MyBase.Tables("tbl_Similarity_Calculation_Config"),tbl_Similarity_Calculation_ConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Similarity_Calculation_Config) Is Nothing) Then
                Me.tabletbl_Similarity_Calculation_Config.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results = CType(MyBase.Tables("src_ucr_Emulation_cmb_Similarity_Calculation_Results"),src_ucr_Emulation_cmb_Similarity_Calculation_ResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.InitVars
            End If
        End If
        Me.tabletbl_Emu_Games_Have_Want_List_Items = CType(MyBase.Tables("tbl_Emu_Games_Have_Want_List_Items"),tbl_Emu_Games_Have_Want_List_ItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Emu_Games_Have_Want_List_Items) Is Nothing) Then
                Me.tabletbl_Emu_Games_Have_Want_List_Items.InitVars
            End If
        End If
        Me.tabletbl_Moby_Auto_Link = CType(MyBase.Tables("tbl_Moby_Auto_Link"),tbl_Moby_Auto_LinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Moby_Auto_Link) Is Nothing) Then
                Me.tabletbl_Moby_Auto_Link.InitVars
            End If
        End If
        Me.tabletbl_List_Generators = CType(MyBase.Tables("tbl_List_Generators"),tbl_List_GeneratorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_List_Generators) Is Nothing) Then
                Me.tabletbl_List_Generators.InitVars
            End If
        End If
        Me.tablestatic_List_Generator_Sort = CType(MyBase.Tables("static_List_Generator_Sort"),static_List_Generator_SortDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestatic_List_Generator_Sort) Is Nothing) Then
                Me.tablestatic_List_Generator_Sort.InitVars
            End If
        End If
        Me.tabletbl_ScummVM_Configs = CType(MyBase.Tables("tbl_ScummVM_Configs"),tbl_ScummVM_ConfigsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ScummVM_Configs) Is Nothing) Then
                Me.tabletbl_ScummVM_Configs.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_Moby_Releases_Screenshots = CType(MyBase.Tables("src_ucr_Emulation_Moby_Releases_Screenshots"),src_ucr_Emulation_Moby_Releases_ScreenshotsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_Moby_Releases_Screenshots) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_Moby_Releases_Screenshots.InitVars
            End If
        End If
        Me.tablesrc_ucr_Emulation_Moby_Releases_Cover_Art = CType(MyBase.Tables("src_ucr_Emulation_Moby_Releases_Cover_Art"),src_ucr_Emulation_Moby_Releases_Cover_ArtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_ucr_Emulation_Moby_Releases_Cover_Art) Is Nothing) Then
                Me.tablesrc_ucr_Emulation_Moby_Releases_Cover_Art.InitVars
            End If
        End If
        Me.tablesrc_frm_MOBY_Extras_Manager = CType(MyBase.Tables("src_frm_MOBY_Extras_Manager"),src_frm_MOBY_Extras_ManagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesrc_frm_MOBY_Extras_Manager) Is Nothing) Then
                Me.tablesrc_frm_MOBY_Extras_Manager.InitVars
            End If
        End If
        Me.tabletbl_Moby_Regions = CType(MyBase.Tables("tbl_Moby_Regions"),tbl_Moby_RegionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Moby_Regions) Is Nothing) Then
                Me.tabletbl_Moby_Regions.InitVars
            End If
        End If
        Me.tabletbl_Total_DOS_Launcher_Configs = CType(MyBase.Tables("tbl_Total_DOS_Launcher_Configs"),tbl_Total_DOS_Launcher_ConfigsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Total_DOS_Launcher_Configs) Is Nothing) Then
                Me.tabletbl_Total_DOS_Launcher_Configs.InitVars
            End If
        End If
        Me.tabletbl_Cheevo_Challenges = CType(MyBase.Tables("tbl_Cheevo_Challenges"),tbl_Cheevo_ChallengesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Cheevo_Challenges) Is Nothing) Then
                Me.tabletbl_Cheevo_Challenges.InitVars
            End If
        End If
        Me.tabletbl_Cheevo_Challenges_Cheevos = CType(MyBase.Tables("tbl_Cheevo_Challenges_Cheevos"),tbl_Cheevo_Challenges_CheevosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Cheevo_Challenges_Cheevos) Is Nothing) Then
                Me.tabletbl_Cheevo_Challenges_Cheevos.InitVars
            End If
        End If
        Me.tabletbl_Users_Cheevo_Challenges_Cheevos = CType(MyBase.Tables("tbl_Users_Cheevo_Challenges_Cheevos"),tbl_Users_Cheevo_Challenges_CheevosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Users_Cheevo_Challenges_Cheevos) Is Nothing) Then
                Me.tabletbl_Users_Cheevo_Challenges_Cheevos.InitVars
            End If
        End If
        Me.tablettb_Cheevo_Challenges_Tiers = CType(MyBase.Tables("ttb_Cheevo_Challenges_Tiers"),ttb_Cheevo_Challenges_TiersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablettb_Cheevo_Challenges_Tiers) Is Nothing) Then
                Me.tablettb_Cheevo_Challenges_Tiers.InitVars
            End If
        End If
        Me.tablettb_Open_Challenges_Cheevos = CType(MyBase.Tables("ttb_Open_Challenges_Cheevos"),ttb_Open_Challenges_CheevosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablettb_Open_Challenges_Cheevos) Is Nothing) Then
                Me.tablettb_Open_Challenges_Cheevos.InitVars
            End If
        End If
        Me.tablettb_Open_Challenges = CType(MyBase.Tables("ttb_Open_Challenges"),ttb_Open_ChallengesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablettb_Open_Challenges) Is Nothing) Then
                Me.tablettb_Open_Challenges.InitVars
            End If
        End If
        Me.tablettb_Emulators_PreLaunch_Commands = CType(MyBase.Tables("ttb_Emulators_PreLaunch_Commands"),ttb_Emulators_PreLaunch_CommandsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablettb_Emulators_PreLaunch_Commands) Is Nothing) Then
                Me.tablettb_Emulators_PreLaunch_Commands.InitVars
            End If
        End If
        Me.tablettb_Emulators_PostLaunch_Commands = CType(MyBase.Tables("ttb_Emulators_PostLaunch_Commands"),ttb_Emulators_PostLaunch_CommandsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablettb_Emulators_PostLaunch_Commands) Is Nothing) Then
                Me.tablettb_Emulators_PostLaunch_Commands.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_ML"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_ML.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_Emulators = New tbl_EmulatorsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emulators)
        Me.tabletbl_Emulators_Moby_Platforms = New tbl_Emulators_Moby_PlatformsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emulators_Moby_Platforms)
        Me.tablesrc_frm_Emulators_Moby_Platforms = New src_frm_Emulators_Moby_PlatformsDataTable()
        MyBase.Tables.Add(Me.tablesrc_frm_Emulators_Moby_Platforms)
        Me.tablesrc_ucr_Emulation_Platforms = New src_ucr_Emulation_PlatformsDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_Platforms)
        Me.tablesrc_ucr_Emulation_Games = New src_ucr_Emulation_GamesDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_Games)
        Me.tabletbl_Technical_Specs = New tbl_Technical_SpecsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Technical_Specs)
        Me.tabletbl_ControlSettings = New tbl_ControlSettingsDataTable()
        MyBase.Tables.Add(Me.tabletbl_ControlSettings)
        Me.tabletbl_FilterSets = New tbl_FilterSetsDataTable()
        MyBase.Tables.Add(Me.tabletbl_FilterSets)
        Me.tabletbl_Movies = New tbl_MoviesDataTable()
        MyBase.Tables.Add(Me.tabletbl_Movies)
        Me.tabletbl_Emu_Extras = New tbl_Emu_ExtrasDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Extras)
        Me.tabletbl_Emu_Games_Rating_Weights = New tbl_Emu_Games_Rating_WeightsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Games_Rating_Weights)
        Me.tablesrc_frm_Emu_Game_Edit_Genres = New src_frm_Emu_Game_Edit_GenresDataTable()
        MyBase.Tables.Add(Me.tablesrc_frm_Emu_Game_Edit_Genres)
        Me.tablesrc_frm_Emu_Game_Edit_Attributes = New src_frm_Emu_Game_Edit_AttributesDataTable()
        MyBase.Tables.Add(Me.tablesrc_frm_Emu_Game_Edit_Attributes)
        Me.tabletbl_Tag_Parser = New tbl_Tag_ParserDataTable()
        MyBase.Tables.Add(Me.tabletbl_Tag_Parser)
        Me.tabletbl_Emu_Games = New tbl_Emu_GamesDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Games)
        Me.tabletbl_Emu_Games_Languages = New tbl_Emu_Games_LanguagesDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Games_Languages)
        Me.tabletbl_Emu_Games_Regions = New tbl_Emu_Games_RegionsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Games_Regions)
        Me.tabletbl_Emu_Games_Edit_Languages = New tbl_Emu_Games_Edit_LanguagesDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Games_Edit_Languages)
        Me.tabletbl_Emu_Games_Edit_Regions = New tbl_Emu_Games_Edit_RegionsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Games_Edit_Regions)
        Me.tabletbl_Emu_Games_Edit_Default_Emulator = New tbl_Emu_Games_Edit_Default_EmulatorDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Games_Edit_Default_Emulator)
        Me.tabletbl_History = New tbl_HistoryDataTable()
        MyBase.Tables.Add(Me.tabletbl_History)
        Me.tabletbl_ImageEditorTemplates = New tbl_ImageEditorTemplatesDataTable()
        MyBase.Tables.Add(Me.tabletbl_ImageEditorTemplates)
        Me.tablesrc_ucr_Emulation_GameGroups = New src_ucr_Emulation_GameGroupsDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_GameGroups)
        Me.tablesrc_ucr_Emulation_cmb_Groups = New src_ucr_Emulation_cmb_GroupsDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_cmb_Groups)
        Me.tabletbl_Mame_Roms = New tbl_Mame_RomsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Mame_Roms)
        Me.tablettb_Tag_Parser_Volumes = New ttb_Tag_Parser_VolumesDataTable()
        MyBase.Tables.Add(Me.tablettb_Tag_Parser_Volumes)
        Me.tabletbl_Emulators_Multivolume_Parameters = New tbl_Emulators_Multivolume_ParametersDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emulators_Multivolume_Parameters)
        Me.tabletbl_DOSBox_Configs = New tbl_DOSBox_ConfigsDataTable()
        MyBase.Tables.Add(Me.tabletbl_DOSBox_Configs)
        Me.tabletbl_Moby_Platforms_Settings = New tbl_Moby_Platforms_SettingsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Moby_Platforms_Settings)
        Me.tablesrc_frm_Emulators_DOSBox_Patches = New src_frm_Emulators_DOSBox_PatchesDataTable()
        MyBase.Tables.Add(Me.tablesrc_frm_Emulators_DOSBox_Patches)
        Me.tablesrc_frm_Emulators_DOSBox_Patches_Categories = New src_frm_Emulators_DOSBox_Patches_CategoriesDataTable()
        MyBase.Tables.Add(Me.tablesrc_frm_Emulators_DOSBox_Patches_Categories)
        Me.tabletbl_Users = New tbl_UsersDataTable()
        MyBase.Tables.Add(Me.tabletbl_Users)
        Me.tablesrc_ucr_Emulation_Moby_Releases_Staff = New src_ucr_Emulation_Moby_Releases_StaffDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff)
        Me.tablesrc_ucr_Emulation_cmb_Staff = New src_ucr_Emulation_cmb_StaffDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_cmb_Staff)
        Me.tabletbl_Similarity_Calculation = New tbl_Similarity_CalculationDataTable()
        MyBase.Tables.Add(Me.tabletbl_Similarity_Calculation)
        Me.tabletbl_Similarity_Calculation_Config = New tbl_Similarity_Calculation_ConfigDataTable()
        MyBase.Tables.Add(Me.tabletbl_Similarity_Calculation_Config)
        Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results = New src_ucr_Emulation_cmb_Similarity_Calculation_ResultsDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results)
        Me.tabletbl_Emu_Games_Have_Want_List_Items = New tbl_Emu_Games_Have_Want_List_ItemsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Emu_Games_Have_Want_List_Items)
        Me.tabletbl_Moby_Auto_Link = New tbl_Moby_Auto_LinkDataTable()
        MyBase.Tables.Add(Me.tabletbl_Moby_Auto_Link)
        Me.tabletbl_List_Generators = New tbl_List_GeneratorsDataTable()
        MyBase.Tables.Add(Me.tabletbl_List_Generators)
        Me.tablestatic_List_Generator_Sort = New static_List_Generator_SortDataTable()
        MyBase.Tables.Add(Me.tablestatic_List_Generator_Sort)
        Me.tabletbl_ScummVM_Configs = New tbl_ScummVM_ConfigsDataTable()
        MyBase.Tables.Add(Me.tabletbl_ScummVM_Configs)
        Me.tablesrc_ucr_Emulation_Moby_Releases_Screenshots = New src_ucr_Emulation_Moby_Releases_ScreenshotsDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_Moby_Releases_Screenshots)
        Me.tablesrc_ucr_Emulation_Moby_Releases_Cover_Art = New src_ucr_Emulation_Moby_Releases_Cover_ArtDataTable()
        MyBase.Tables.Add(Me.tablesrc_ucr_Emulation_Moby_Releases_Cover_Art)
        Me.tablesrc_frm_MOBY_Extras_Manager = New src_frm_MOBY_Extras_ManagerDataTable()
        MyBase.Tables.Add(Me.tablesrc_frm_MOBY_Extras_Manager)
        Me.tabletbl_Moby_Regions = New tbl_Moby_RegionsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Moby_Regions)
        Me.tabletbl_Total_DOS_Launcher_Configs = New tbl_Total_DOS_Launcher_ConfigsDataTable()
        MyBase.Tables.Add(Me.tabletbl_Total_DOS_Launcher_Configs)
        Me.tabletbl_Cheevo_Challenges = New tbl_Cheevo_ChallengesDataTable()
        MyBase.Tables.Add(Me.tabletbl_Cheevo_Challenges)
        Me.tabletbl_Cheevo_Challenges_Cheevos = New tbl_Cheevo_Challenges_CheevosDataTable()
        MyBase.Tables.Add(Me.tabletbl_Cheevo_Challenges_Cheevos)
        Me.tabletbl_Users_Cheevo_Challenges_Cheevos = New tbl_Users_Cheevo_Challenges_CheevosDataTable()
        MyBase.Tables.Add(Me.tabletbl_Users_Cheevo_Challenges_Cheevos)
        Me.tablettb_Cheevo_Challenges_Tiers = New ttb_Cheevo_Challenges_TiersDataTable()
        MyBase.Tables.Add(Me.tablettb_Cheevo_Challenges_Tiers)
        Me.tablettb_Open_Challenges_Cheevos = New ttb_Open_Challenges_CheevosDataTable()
        MyBase.Tables.Add(Me.tablettb_Open_Challenges_Cheevos)
        Me.tablettb_Open_Challenges = New ttb_Open_ChallengesDataTable()
        MyBase.Tables.Add(Me.tablettb_Open_Challenges)
        Me.tablettb_Emulators_PreLaunch_Commands = New ttb_Emulators_PreLaunch_CommandsDataTable()
        MyBase.Tables.Add(Me.tablettb_Emulators_PreLaunch_Commands)
        Me.tablettb_Emulators_PostLaunch_Commands = New ttb_Emulators_PostLaunch_CommandsDataTable()
        MyBase.Tables.Add(Me.tablettb_Emulators_PostLaunch_Commands)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_Emulators() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_Emulators_Moby_Platforms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesrc_frm_Emulators_Moby_Platforms() As Boolean
        Return false
    End Function
    
End Class
