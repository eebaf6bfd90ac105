'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_ML"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Emulators As tbl_EmulatorsDataTable
    
    Private tabletbl_Emulators_Moby_Platforms As tbl_Emulators_Moby_PlatformsDataTable
    
    Private tablesrc_frm_Emulators_Moby_Platforms As src_frm_Emulators_Moby_PlatformsDataTable
    
    Private tablesrc_ucr_Emulation_Platforms As src_ucr_Emulation_PlatformsDataTable
    
    Private tablesrc_ucr_Emulation_Games As src_ucr_Emulation_GamesDataTable
    
    Private tabletbl_Technical_Specs As tbl_Technical_SpecsDataTable
    
    Private tabletbl_ControlSettings As tbl_ControlSettingsDataTable
    
    Private tabletbl_FilterSets As tbl_FilterSetsDataTable
    
    Private tabletbl_Movies As tbl_MoviesDataTable
    
    Private tabletbl_Emu_Extras As tbl_Emu_ExtrasDataTable
    
    Private tabletbl_Emu_Games_Rating_Weights As tbl_Emu_Games_Rating_WeightsDataTable
    
    Private tablesrc_frm_Emu_Game_Edit_Genres As src_frm_Emu_Game_Edit_GenresDataTable
    
    Private tablesrc_frm_Emu_Game_Edit_Attributes As src_frm_Emu_Game_Edit_AttributesDataTable
    
    Private tabletbl_Tag_Parser As tbl_Tag_ParserDataTable
    
    Private tabletbl_Emu_Games As tbl_Emu_GamesDataTable
    
    Private tabletbl_Emu_Games_Languages As tbl_Emu_Games_LanguagesDataTable
    
    Private tabletbl_Emu_Games_Regions As tbl_Emu_Games_RegionsDataTable
    
    Private tabletbl_Emu_Games_Edit_Languages As tbl_Emu_Games_Edit_LanguagesDataTable
    
    Private tabletbl_Emu_Games_Edit_Regions As tbl_Emu_Games_Edit_RegionsDataTable
    
    Private tabletbl_Emu_Games_Edit_Default_Emulator As tbl_Emu_Games_Edit_Default_EmulatorDataTable
    
    Private tabletbl_History As tbl_HistoryDataTable
    
    Private tabletbl_ImageEditorTemplates As tbl_ImageEditorTemplatesDataTable
    
    Private tablesrc_ucr_Emulation_GameGroups As src_ucr_Emulation_GameGroupsDataTable
    
    Private tablesrc_ucr_Emulation_cmb_Groups As src_ucr_Emulation_cmb_GroupsDataTable
    
    Private tabletbl_Mame_Roms As tbl_Mame_RomsDataTable
    
    Private tablettb_Tag_Parser_Volumes As ttb_Tag_Parser_VolumesDataTable
    
    Private tabletbl_Emulators_Multivolume_Parameters As tbl_Emulators_Multivolume_ParametersDataTable
    
    Private tabletbl_DOSBox_Configs As tbl_DOSBox_ConfigsDataTable
    
    Private tabletbl_Moby_Platforms_Settings As tbl_Moby_Platforms_SettingsDataTable
    
    Private tablesrc_frm_Emulators_DOSBox_Patches As src_frm_Emulators_DOSBox_PatchesDataTable
    
    Private tablesrc_frm_Emulators_DOSBox_Patches_Categories As src_frm_Emulators_DOSBox_Patches_CategoriesDataTable
    
    Private tabletbl_Users As tbl_UsersDataTable
    
    Private tablesrc_ucr_Emulation_Moby_Releases_Staff As src_ucr_Emulation_Moby_Releases_StaffDataTable
    
    Private tablesrc_ucr_Emulation_cmb_Staff As src_ucr_Emulation_cmb_StaffDataTable
    
    Private tabletbl_Similarity_Calculation As tbl_Similarity_CalculationDataTable
    
    Private tabletbl_Similarity_Calculation_Config As tbl_Similarity_Calculation_ConfigDataTable
    
    Private tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results As src_ucr_Emulation_cmb_Similarity_Calculation_ResultsDataTable
    
    Private tabletbl_Emu_Games_Have_Want_List_Items As tbl_Emu_Games_Have_Want_List_ItemsDataTable
    
    Private tabletbl_Moby_Auto_Link As tbl_Moby_Auto_LinkDataTable
    
    Private tabletbl_List_Generators As tbl_List_GeneratorsDataTable
    
    Private tablestatic_List_Generator_Sort As static_List_Generator_SortDataTable
    
    Private tabletbl_ScummVM_Configs As tbl_ScummVM_ConfigsDataTable
    
    Private tablesrc_ucr_Emulation_Moby_Releases_Screenshots As src_ucr_Emulation_Moby_Releases_ScreenshotsDataTable
    
    Private tablesrc_ucr_Emulation_Moby_Releases_Cover_Art As src_ucr_Emulation_Moby_Releases_Cover_ArtDataTable
    
    Private tablesrc_frm_MOBY_Extras_Manager As src_frm_MOBY_Extras_ManagerDataTable
    
    Private tabletbl_Moby_Regions As tbl_Moby_RegionsDataTable
    
    Private tabletbl_Total_DOS_Launcher_Configs As tbl_Total_DOS_Launcher_ConfigsDataTable
    
    Private tabletbl_Cheevo_Challenges As tbl_Cheevo_ChallengesDataTable
    
    Private tabletbl_Cheevo_Challenges_Cheevos As tbl_Cheevo_Challenges_CheevosDataTable
    
    Private tabletbl_Users_Cheevo_Challenges_Cheevos As tbl_Users_Cheevo_Challenges_CheevosDataTable
    
    Private tablettb_Cheevo_Challenges_Tiers As ttb_Cheevo_Challenges_TiersDataTable
    
    Private tablettb_Open_Challenges_Cheevos As ttb_Open_Challenges_CheevosDataTable
    
    Private tablettb_Open_Challenges As ttb_Open_ChallengesDataTable
    
    Private tablettb_Emulators_PreLaunch_Commands As ttb_Emulators_PreLaunch_CommandsDataTable
    
    Private tablettb_Emulators_PostLaunch_Commands As ttb_Emulators_PostLaunch_CommandsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Emulators() As tbl_EmulatorsDataTable
        Get
            Return Me.tabletbl_Emulators
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Emulators_Moby_Platforms() As tbl_Emulators_Moby_PlatformsDataTable
        Get
            Return Me.tabletbl_Emulators_Moby_Platforms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property src_frm_Emulators_Moby_Platforms() As src_frm_Emulators_Moby_PlatformsDataTable
        Get
            Return Me.tablesrc_frm_Emulators_Moby_Platforms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property src_ucr_Emulation_Platforms() As src_ucr_Emulation_PlatformsDataTable
        Get
            Return Me.tablesrc_ucr_Emulation_Platforms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property src_ucr_Emulation_Games() As src_ucr_Emulation_GamesDataTable
        Get
            Return Me.tablesrc_ucr_Emulation_Games
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Technical_Specs() As tbl_Technical_SpecsDataTable
        Get
            Return Me.tabletbl_Technical_Specs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ControlSettings() As tbl_ControlSettingsDataTable
        Get
            Return Me.tabletbl_ControlSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_FilterSets() As tbl_FilterSetsDataTable
        Get
            Return Me.tabletbl_FilterSets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Movies() As tbl_MoviesDataTable
        Get
            Return Me.tabletbl_Movies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Emu_Extras() As tbl_Emu_ExtrasDataTable
        Get
            Return Me.tabletbl_Emu_Extras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Emu_Games_Rating_Weights() As tbl_Emu_Games_Rating_WeightsDataTable
        Get
            Return Me.tabletbl_Emu_Games_Rating_Weights
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property src_frm_Emu_Game_Edit_Genres() As src_frm_Emu_Game_Edit_GenresDataTable
        Get
            Return Me.tablesrc_frm_Emu_Game_Edit_Genres
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property src_frm_Emu_Game_Edit_Attributes() As src_frm_Emu_Game_Edit_AttributesDataTable
        Get
            Return Me.tablesrc_frm_Emu_Game_Edit_Attributes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Tag_Parser() As tbl_Tag_ParserDataTable
        Get
            Return Me.tabletbl_Tag_Parser
        End Get
    End Property
End Class
