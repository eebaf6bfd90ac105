Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_Emulators")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_EmulatorsDataTable(ds.Tables("tbl_Emulators")))
            End If
            If (Not (ds.Tables("tbl_Emulators_Moby_Platforms")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emulators_Moby_PlatformsDataTable(ds.Tables("tbl_Emulators_Moby_Platforms")))
            End If
            If (Not (ds.Tables("src_frm_Emulators_Moby_Platforms")) Is Nothing) Then
                MyBase.Tables.Add(New src_frm_Emulators_Moby_PlatformsDataTable(ds.Tables("src_frm_Emulators_Moby_Platforms")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_Platforms")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_PlatformsDataTable(ds.Tables("src_ucr_Emulation_Platforms")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_Games")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_GamesDataTable(ds.Tables("src_ucr_Emulation_Games")))
            End If
            If (Not (ds.Tables("tbl_Technical_Specs")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Technical_SpecsDataTable(ds.Tables("tbl_Technical_Specs")))
            End If
            If (Not (ds.Tables("tbl_ControlSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ControlSettingsDataTable(ds.Tables("tbl_ControlSettings")))
            End If
            If (Not (ds.Tables("tbl_FilterSets")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_FilterSetsDataTable(ds.Tables("tbl_FilterSets")))
            End If
            If (Not (ds.Tables("tbl_Movies")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_MoviesDataTable(ds.Tables("tbl_Movies")))
            End If
            If (Not (ds.Tables("tbl_Emu_Extras")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_ExtrasDataTable(ds.Tables("tbl_Emu_Extras")))
            End If
            If (Not (ds.Tables("tbl_Emu_Games_Rating_Weights")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_Games_Rating_WeightsDataTable(ds.Tables("tbl_Emu_Games_Rating_Weights")))
            End If
            If (Not (ds.Tables("src_frm_Emu_Game_Edit_Genres")) Is Nothing) Then
                MyBase.Tables.Add(New src_frm_Emu_Game_Edit_GenresDataTable(ds.Tables("src_frm_Emu_Game_Edit_Genres")))
            End If
            If (Not (ds.Tables("src_frm_Emu_Game_Edit_Attributes")) Is Nothing) Then
                MyBase.Tables.Add(New src_frm_Emu_Game_Edit_AttributesDataTable(ds.Tables("src_frm_Emu_Game_Edit_Attributes")))
            End If
            If (Not (ds.Tables("tbl_Tag_Parser")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Tag_ParserDataTable(ds.Tables("tbl_Tag_Parser")))
            End If
            If (Not (ds.Tables("tbl_Emu_Games")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_GamesDataTable(ds.Tables("tbl_Emu_Games")))
            End If
            If (Not (ds.Tables("tbl_Emu_Games_Languages")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_Games_LanguagesDataTable(ds.Tables("tbl_Emu_Games_Languages")))
            End If
            If (Not (ds.Tables("tbl_Emu_Games_Regions")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_Games_RegionsDataTable(ds.Tables("tbl_Emu_Games_Regions")))
            End If
            If (Not (ds.Tables("tbl_Emu_Games_Edit_Languages")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_Games_Edit_LanguagesDataTable(ds.Tables("tbl_Emu_Games_Edit_Languages")))
            End If
            If (Not (ds.Tables("tbl_Emu_Games_Edit_Regions")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_Games_Edit_RegionsDataTable(ds.Tables("tbl_Emu_Games_Edit_Regions")))
            End If
            If (Not (ds.Tables("tbl_Emu_Games_Edit_Default_Emulator")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_Games_Edit_Default_EmulatorDataTable(ds.Tables("tbl_Emu_Games_Edit_Default_Emulator")))
            End If
            If (Not (ds.Tables("tbl_History")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_HistoryDataTable(ds.Tables("tbl_History")))
            End If
            If (Not (ds.Tables("tbl_ImageEditorTemplates")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ImageEditorTemplatesDataTable(ds.Tables("tbl_ImageEditorTemplates")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_GameGroups")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_GameGroupsDataTable(ds.Tables("src_ucr_Emulation_GameGroups")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_cmb_Groups")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_cmb_GroupsDataTable(ds.Tables("src_ucr_Emulation_cmb_Groups")))
            End If
            If (Not (ds.Tables("tbl_Mame_Roms")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Mame_RomsDataTable(ds.Tables("tbl_Mame_Roms")))
            End If
            If (Not (ds.Tables("ttb_Tag_Parser_Volumes")) Is Nothing) Then
                MyBase.Tables.Add(New ttb_Tag_Parser_VolumesDataTable(ds.Tables("ttb_Tag_Parser_Volumes")))
            End If
            If (Not (ds.Tables("tbl_Emulators_Multivolume_Parameters")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emulators_Multivolume_ParametersDataTable(ds.Tables("tbl_Emulators_Multivolume_Parameters")))
            End If
            If (Not (ds.Tables("tbl_DOSBox_Configs")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_DOSBox_ConfigsDataTable(ds.Tables("tbl_DOSBox_Configs")))
            End If
            If (Not (ds.Tables("tbl_Moby_Platforms_Settings")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Moby_Platforms_SettingsDataTable(ds.Tables("tbl_Moby_Platforms_Settings")))
            End If
            If (Not (ds.Tables("src_frm_Emulators_DOSBox_Patches")) Is Nothing) Then
                MyBase.Tables.Add(New src_frm_Emulators_DOSBox_PatchesDataTable(ds.Tables("src_frm_Emulators_DOSBox_Patches")))
            End If
            If (Not (ds.Tables("src_frm_Emulators_DOSBox_Patches_Categories")) Is Nothing) Then
                MyBase.Tables.Add(New src_frm_Emulators_DOSBox_Patches_CategoriesDataTable(ds.Tables("src_frm_Emulators_DOSBox_Patches_Categories")))
            End If
            If (Not (ds.Tables("tbl_Users")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UsersDataTable(ds.Tables("tbl_Users")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_Moby_Releases_Staff")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_Moby_Releases_StaffDataTable(ds.Tables("src_ucr_Emulation_Moby_Releases_Staff")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_cmb_Staff")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_cmb_StaffDataTable(ds.Tables("src_ucr_Emulation_cmb_Staff")))
            End If
            If (Not (ds.Tables("tbl_Similarity_Calculation")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Similarity_CalculationDataTable(ds.Tables("tbl_Similarity_Calculation")))
            End If
            If (Not (ds.Tables("tbl_Similarity_Calculation_Config")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Similarity_Calculation_ConfigDataTable(ds.Tables("tbl_Similarity_Calculation_Config")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_cmb_Similarity_Calculation_Results")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_cmb_Similarity_Calculation_ResultsDataTable(ds.Tables("src_ucr_Emulation_cmb_Similarity_Calculation_Results")))
            End If
            If (Not (ds.Tables("tbl_Emu_Games_Have_Want_List_Items")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Emu_Games_Have_Want_List_ItemsDataTable(ds.Tables("tbl_Emu_Games_Have_Want_List_Items")))
            End If
            If (Not (ds.Tables("tbl_Moby_Auto_Link")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Moby_Auto_LinkDataTable(ds.Tables("tbl_Moby_Auto_Link")))
            End If
            If (Not (ds.Tables("tbl_List_Generators")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_List_GeneratorsDataTable(ds.Tables("tbl_List_Generators")))
            End If
            If (Not (ds.Tables("static_List_Generator_Sort")) Is Nothing) Then
                MyBase.Tables.Add(New static_List_Generator_SortDataTable(ds.Tables("static_List_Generator_Sort")))
            End If
            If (Not (ds.Tables("tbl_ScummVM_Configs")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ScummVM_ConfigsDataTable(ds.Tables("tbl_ScummVM_Configs")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_Moby_Releases_Screenshots")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_Moby_Releases_ScreenshotsDataTable(ds.Tables("src_ucr_Emulation_Moby_Releases_Screenshots")))
            End If
            If (Not (ds.Tables("src_ucr_Emulation_Moby_Releases_Cover_Art")) Is Nothing) Then
                MyBase.Tables.Add(New src_ucr_Emulation_Moby_Releases_Cover_ArtDataTable(ds.Tables("src_ucr_Emulation_Moby_Releases_Cover_Art")))
            End If
            If (Not (ds.Tables("src_frm_MOBY_Extras_Manager")) Is Nothing) Then
                MyBase.Tables.Add(New src_frm_MOBY_Extras_ManagerDataTable(ds.Tables("src_frm_MOBY_Extras_Manager")))
            End If
            If (Not (ds.Tables("tbl_Moby_Regions")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Moby_RegionsDataTable(ds.Tables("tbl_Moby_Regions")))
            End If
            If (Not (ds.Tables("tbl_Total_DOS_Launcher_Configs")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Total_DOS_Launcher_ConfigsDataTable(ds.Tables("tbl_Total_DOS_Launcher_Configs")))
            End If
            If (Not (ds.Tables("tbl_Cheevo_Challenges")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Cheevo_ChallengesDataTable(ds.Tables("tbl_Cheevo_Challenges")))
            End If
            If (Not (ds.Tables("tbl_Cheevo_Challenges_Cheevos")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Cheevo_Challenges_CheevosDataTable(ds.Tables("tbl_Cheevo_Challenges_Cheevos")))
            End If
            If (Not (ds.Tables("tbl_Users_Cheevo_Challenges_Cheevos")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_Users_Cheevo_Challenges_CheevosDataTable(ds.Tables("tbl_Users_Cheevo_Challenges_Cheevos")))
            End If
            If (Not (ds.Tables("ttb_Cheevo_Challenges_Tiers")) Is Nothing) Then
                MyBase.Tables.Add(New ttb_Cheevo_Challenges_TiersDataTable(ds.Tables("ttb_Cheevo_Challenges_Tiers")))
            End If
            If (Not (ds.Tables("ttb_Open_Challenges_Cheevos")) Is Nothing) Then
                MyBase.Tables.Add(New ttb_Open_Challenges_CheevosDataTable(ds.Tables("ttb_Open_Challenges_Cheevos")))
            End If
            If (Not (ds.Tables("ttb_Open_Challenges")) Is Nothing) Then
                MyBase.Tables.Add(New ttb_Open_ChallengesDataTable(ds.Tables("ttb_Open_Challenges")))
            End If
            If (Not (ds.Tables("ttb_Emulators_PreLaunch_Commands")) Is Nothing) Then
                MyBase.Tables.Add(New ttb_Emulators_PreLaunch_CommandsDataTable(ds.Tables("ttb_Emulators_PreLaunch_Commands")))
            End If
            If (Not (ds.Tables("ttb_Emulators_PostLaunch_Commands")) Is Nothing) Then
                MyBase.Tables.Add(New ttb_Emulators_PostLaunch_CommandsDataTable(ds.Tables("ttb_Emulators_PostLaunch_Commands")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
