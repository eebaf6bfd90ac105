Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Emu_GamesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_Emu_GamesRow)
        
        Private columnid_Emu_Games As Global.System.Data.DataColumn
        
        Private columnid_DOSBox_Configs_Template As Global.System.Data.DataColumn
        
        Private columnid_DOSBox_Configs As Global.System.Data.DataColumn
        
        Private columnid_ScummVM_Configs_Template As Global.System.Data.DataColumn
        
        Private columnid_ScummVM_Configs As Global.System.Data.DataColumn
        
        Private columnid_Rombase_DOSBox_Filetypes As Global.System.Data.DataColumn
        
        Private columnid_Rombase_DOSBox_Exe_Types As Global.System.Data.DataColumn
        
        Private columnUnavailable As Global.System.Data.DataColumn
        
        Private columnDOSBox_Mount_Destination As Global.System.Data.DataColumn
        
        Private columnHidden As Global.System.Data.DataColumn
        
        Private columnMoby_Games_URLPart As Global.System.Data.DataColumn
        
        Private columnid_Moby_Platforms As Global.System.Data.DataColumn
        
        Private columnid_Moby_Platforms_Alternative As Global.System.Data.DataColumn
        
        Private columnFolder As Global.System.Data.DataColumn
        
        Private columnFile As Global.System.Data.DataColumn
        
        Private columnInnerFile As Global.System.Data.DataColumn
        
        Private columnSize As Global.System.Data.DataColumn
        
        Private columnCustomIdentifier As Global.System.Data.DataColumn
        
        Private columnCRC32 As Global.System.Data.DataColumn
        
        Private columnSHA1 As Global.System.Data.DataColumn
        
        Private columnMD5 As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnName_Prefix As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnPublisher As Global.System.Data.DataColumn
        
        Private columnPublisher_id_Moby_Companies As Global.System.Data.DataColumn
        
        Private columnDeveloper As Global.System.Data.DataColumn
        
        Private columnDeveloper_id_Moby_Companies As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnFavourite As Global.System.Data.DataColumn
        
        Private columnRating_Gameplay As Global.System.Data.DataColumn
        
        Private columnRating_Graphics As Global.System.Data.DataColumn
        
        Private columnRating_Sound As Global.System.Data.DataColumn
        
        Private columnRating_Story As Global.System.Data.DataColumn
        
        Private columnRating_Personal As Global.System.Data.DataColumn
        
        Private columnNum_Played As Global.System.Data.DataColumn
        
        Private columnNum_Runtime As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnAlt As Global.System.Data.DataColumn
        
        Private columnTrainer As Global.System.Data.DataColumn
        
        Private columnTranslation As Global.System.Data.DataColumn
        
        Private columnHack As Global.System.Data.DataColumn
        
        Private columnBios As Global.System.Data.DataColumn
        
        Private columnPrototype As Global.System.Data.DataColumn
        
        Private columnAlpha As Global.System.Data.DataColumn
        
        Private columnBeta As Global.System.Data.DataColumn
        
        Private columnSample As Global.System.Data.DataColumn
        
        Private columnKiosk As Global.System.Data.DataColumn
        
        Private columnUnlicensed As Global.System.Data.DataColumn
        
        Private columnFixed As Global.System.Data.DataColumn
        
        Private columnPirated As Global.System.Data.DataColumn
        
        Private columnGood As Global.System.Data.DataColumn
        
        Private columnBad As Global.System.Data.DataColumn
        
        Private columnOverdump As Global.System.Data.DataColumn
        
        Private columnPublicDomain As Global.System.Data.DataColumn
        
        Private columnROMBASE_id_Moby_Platforms As Global.System.Data.DataColumn
        
        Private columnid_Rombase As Global.System.Data.DataColumn
        
        Private columnid_Emulators As Global.System.Data.DataColumn
        
        Private columnPublisher_USR As Global.System.Data.DataColumn
        
        Private columnPublisher_id_Moby_Companies_USR As Global.System.Data.DataColumn
        
        Private columnDeveloper_USR As Global.System.Data.DataColumn
        
        Private columnDeveloper_id_Moby_Companies_USR As Global.System.Data.DataColumn
        
        Private columnDescription_USR As Global.System.Data.DataColumn
        
        Private columnYear_USR As Global.System.Data.DataColumn
        
        Private columnVersion_USR As Global.System.Data.DataColumn
        
        Private columnAlt_USR As Global.System.Data.DataColumn
        
        Private columnTrainer_USR As Global.System.Data.DataColumn
        
        Private columnTranslation_USR As Global.System.Data.DataColumn
        
        Private columnHack_USR As Global.System.Data.DataColumn
        
        Private columnBios_USR As Global.System.Data.DataColumn
        
        Private columnPrototype_USR As Global.System.Data.DataColumn
        
        Private columnAlpha_USR As Global.System.Data.DataColumn
        
        Private columnBeta_USR As Global.System.Data.DataColumn
        
        Private columnSample_USR As Global.System.Data.DataColumn
        
        Private columnKiosk_USR As Global.System.Data.DataColumn
        
        Private columnUnlicensed_USR As Global.System.Data.DataColumn
        
        Private columnFixed_USR As Global.System.Data.DataColumn
        
        Private columnPirated_USR As Global.System.Data.DataColumn
        
        Private columnGood_USR As Global.System.Data.DataColumn
        
        Private columnBad_USR As Global.System.Data.DataColumn
        
        Private columnOverdump_USR As Global.System.Data.DataColumn
        
        Private columnPublicDomain_USR As Global.System.Data.DataColumn
        
        Private columnName_USR As Global.System.Data.DataColumn
        
        Private columnName_Prefix_USR As Global.System.Data.DataColumn
        
        Private columnNote_USR As Global.System.Data.DataColumn
        
        Private columncreated As Global.System.Data.DataColumn
        
        Private columnVolume_Number As Global.System.Data.DataColumn
        
        Private columnid_Emu_Games_Owner As Global.System.Data.DataColumn
        
        Private columnFiltered_Name As Global.System.Data.DataColumn
        
        Private columndeprecated As Global.System.Data.DataColumn
        
        Private columntmp_Highlighted As Global.System.Data.DataColumn
        
        Private columnTDL_Subtitle As Global.System.Data.DataColumn
        
        Private columnTDL_Show_in_Menu As Global.System.Data.DataColumn
        
        Private columnTDL_DisplayText As Global.System.Data.DataColumn
        
        Private columnTDL_Sort As Global.System.Data.DataColumn
        
        Private columntmp_DOSBox_DisplayText As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Emu_GamesRowChanging As tbl_Emu_GamesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Emu_GamesRowChanged As tbl_Emu_GamesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Emu_GamesRowDeleting As tbl_Emu_GamesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Emu_GamesRowDeleted As tbl_Emu_GamesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl_Emu_GamesRow(ByVal row As tbl_Emu_GamesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_Emu_GamesRow( _
                    ByVal id_DOSBox_Configs_Template As Long,  _
                    ByVal id_DOSBox_Configs As Long,  _
                    ByVal id_ScummVM_Configs_Template As Long,  _
                    ByVal id_ScummVM_Configs As Long,  _
                    ByVal id_Rombase_DOSBox_Filetypes As Long,  _
                    ByVal id_Rombase_DOSBox_Exe_Types As Long,  _
                    ByVal Unavailable As Boolean,  _
                    ByVal DOSBox_Mount_Destination As String,  _
                    ByVal Hidden As Boolean,  _
                    ByVal Moby_Games_URLPart As String,  _
                    ByVal id_Moby_Platforms As Long,  _
                    ByVal id_Moby_Platforms_Alternative As Long,  _
                    ByVal Folder As String,  _
                    ByVal File As String,  _
                    ByVal InnerFile As String,  _
                    ByVal Size As Long,  _
                    ByVal CustomIdentifier As String,  _
                    ByVal CRC32 As String,  _
                    ByVal SHA1 As String,  _
                    ByVal MD5 As String,  _
                    ByVal Name As String,  _
                    ByVal Name_Prefix As String,  _
                    ByVal Note As String,  _
                    ByVal Publisher As String,  _
                    ByVal Publisher_id_Moby_Companies As Long,  _
                    ByVal Developer As String,  _
                    ByVal Developer_id_Moby_Companies As Long,  _
                    ByVal Description As String,  _
                    ByVal Favourite As Long,  _
                    ByVal Rating_Gameplay As Long,  _
                    ByVal Rating_Graphics As Long,  _
                    ByVal Rating_Sound As Long,  _
                    ByVal Rating_Story As Long,  _
                    ByVal Rating_Personal As Long,  _
                    ByVal Num_Played As Long,  _
                    ByVal Num_Runtime As Long,  _
                    ByVal Year As String,  _
                    ByVal Version As String,  _
                    ByVal Alt As String,  _
                    ByVal Trainer As Long,  _
                    ByVal Translation As Long,  _
                    ByVal Hack As Long,  _
                    ByVal Bios As Long,  _
                    ByVal Prototype As Long,  _
                    ByVal Alpha As Long,  _
                    ByVal Beta As Long,  _
                    ByVal Sample As Long,  _
                    ByVal Kiosk As Long,  _
                    ByVal Unlicensed As Long,  _
                    ByVal Fixed As Long,  _
                    ByVal Pirated As Long,  _
                    ByVal Good As Long,  _
                    ByVal Bad As Long,  _
                    ByVal Overdump As Long,  _
                    ByVal PublicDomain As Long,  _
                    ByVal ROMBASE_id_Moby_Platforms As Long,  _
                    ByVal id_Rombase As Long,  _
                    ByVal id_Emulators As Long,  _
                    ByVal Publisher_USR As String,  _
                    ByVal Publisher_id_Moby_Companies_USR As Long,  _
                    ByVal Developer_USR As String,  _
                    ByVal Developer_id_Moby_Companies_USR As Long,  _
                    ByVal Description_USR As String,  _
                    ByVal Year_USR As Long,  _
                    ByVal Version_USR As String,  _
                    ByVal Alt_USR As String,  _
                    ByVal Trainer_USR As Boolean,  _
                    ByVal Translation_USR As Boolean,  _
                    ByVal Hack_USR As Boolean,  _
                    ByVal Bios_USR As Boolean,  _
                    ByVal Prototype_USR As Boolean,  _
                    ByVal Alpha_USR As Boolean,  _
                    ByVal Beta_USR As Boolean,  _
                    ByVal Sample_USR As Boolean,  _
                    ByVal Kiosk_USR As Boolean,  _
                    ByVal Unlicensed_USR As Boolean,  _
                    ByVal Fixed_USR As Boolean,  _
                    ByVal Pirated_USR As Boolean,  _
                    ByVal Good_USR As Boolean,  _
                    ByVal Bad_USR As Boolean,  _
                    ByVal Overdump_USR As Boolean,  _
                    ByVal PublicDomain_USR As Boolean,  _
                    ByVal Name_USR As String,  _
                    ByVal Name_Prefix_USR As String,  _
                    ByVal Note_USR As String,  _
                    ByVal created As Date,  _
                    ByVal Volume_Number As Long,  _
                    ByVal id_Emu_Games_Owner As Long,  _
                    ByVal Filtered_Name As String,  _
                    ByVal deprecated As Boolean,  _
                    ByVal tmp_Highlighted As Boolean,  _
                    ByVal TDL_Subtitle As String,  _
                    ByVal TDL_Show_in_Menu As Boolean,  _
                    ByVal TDL_DisplayText As String,  _
                    ByVal TDL_Sort As Integer,  _
                    ByVal tmp_DOSBox_DisplayText As String) As tbl_Emu_GamesRow
            Dim rowtbl_Emu_GamesRow As tbl_Emu_GamesRow = CType(Me.NewRow,tbl_Emu_GamesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_DOSBox_Configs_Template, id_DOSBox_Configs, id_ScummVM_Configs_Template, id_ScummVM_Configs, id_Rombase_DOSBox_Filetypes, id_Rombase_DOSBox_Exe_Types, Unavailable, DOSBox_Mount_Destination, Hidden, Moby_Games_URLPart, id_Moby_Platforms, id_Moby_Platforms_Alternative, Folder, File, InnerFile, Size, CustomIdentifier, CRC32, SHA1, MD5, Name, Name_Prefix, Note, Publisher, Publisher_id_Moby_Companies, Developer, Developer_id_Moby_Companies, Description, Favourite, Rating_Gameplay, Rating_Graphics, Rating_Sound, Rating_Story, Rating_Personal, Num_Played, Num_Runtime, Year, Version, Alt, Trainer, Translation, Hack, Bios, Prototype, Alpha, Beta, Sample, Kiosk, Unlicensed, Fixed, Pirated, Good, Bad, Overdump, PublicDomain, ROMBASE_id_Moby_Platforms, id_Rombase, id_Emulators, Publisher_USR, Publisher_id_Moby_Companies_USR, Developer_USR, Developer_id_Moby_Companies_USR, Description_USR, Year_USR, Version_USR, Alt_USR, Trainer_USR, Translation_USR, Hack_USR, Bios_USR, Prototype_USR, Alpha_USR, Beta_USR, Sample_USR, Kiosk_USR, Unlicensed_USR, Fixed_USR, Pirated_USR, Good_USR, Bad_USR, Overdump_USR, PublicDomain_USR, Name_USR, Name_Prefix_USR, Note_USR, created, Volume_Number, id_Emu_Games_Owner, Filtered_Name, deprecated, tmp_Highlighted, TDL_Subtitle, TDL_Show_in_Menu, TDL_DisplayText, TDL_Sort, tmp_DOSBox_DisplayText}
            rowtbl_Emu_GamesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_Emu_GamesRow)
            Return rowtbl_Emu_GamesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid_Emu_Games(ByVal id_Emu_Games As Long) As tbl_Emu_GamesRow
            Return CType(Me.Rows.Find(New Object() {id_Emu_Games}),tbl_Emu_GamesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_Emu_GamesDataTable = CType(MyBase.Clone,tbl_Emu_GamesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_Emu_GamesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_Emu_Games = MyBase.Columns("id_Emu_Games")
            Me.columnid_DOSBox_Configs_Template = MyBase.Columns("id_DOSBox_Configs_Template")
            Me.columnid_DOSBox_Configs = MyBase.Columns("id_DOSBox_Configs")
            Me.columnid_ScummVM_Configs_Template = MyBase.Columns("id_ScummVM_Configs_Template")
            Me.columnid_ScummVM_Configs = MyBase.Columns("id_ScummVM_Configs")
            Me.columnid_Rombase_DOSBox_Filetypes = MyBase.Columns("id_Rombase_DOSBox_Filetypes")
            Me.columnid_Rombase_DOSBox_Exe_Types = MyBase.Columns("id_Rombase_DOSBox_Exe_Types")
            Me.columnUnavailable = MyBase.Columns("Unavailable")
            Me.columnDOSBox_Mount_Destination = MyBase.Columns("DOSBox_Mount_Destination")
            Me.columnHidden = MyBase.Columns("Hidden")
            Me.columnMoby_Games_URLPart = MyBase.Columns("Moby_Games_URLPart")
            Me.columnid_Moby_Platforms = MyBase.Columns("id_Moby_Platforms")
            Me.columnid_Moby_Platforms_Alternative = MyBase.Columns("id_Moby_Platforms_Alternative")
            Me.columnFolder = MyBase.Columns("Folder")
            Me.columnFile = MyBase.Columns("File")
            Me.columnInnerFile = MyBase.Columns("InnerFile")
            Me.columnSize = MyBase.Columns("Size")
            Me.columnCustomIdentifier = MyBase.Columns("CustomIdentifier")
            Me.columnCRC32 = MyBase.Columns("CRC32")
            Me.columnSHA1 = MyBase.Columns("SHA1")
            Me.columnMD5 = MyBase.Columns("MD5")
            Me.columnName = MyBase.Columns("Name")
            Me.columnName_Prefix = MyBase.Columns("Name_Prefix")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnPublisher = MyBase.Columns("Publisher")
            Me.columnPublisher_id_Moby_Companies = MyBase.Columns("Publisher_id_Moby_Companies")
            Me.columnDeveloper = MyBase.Columns("Developer")
            Me.columnDeveloper_id_Moby_Companies = MyBase.Columns("Developer_id_Moby_Companies")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnFavourite = MyBase.Columns("Favourite")
            Me.columnRating_Gameplay = MyBase.Columns("Rating_Gameplay")
            Me.columnRating_Graphics = MyBase.Columns("Rating_Graphics")
            Me.columnRating_Sound = MyBase.Columns("Rating_Sound")
            Me.columnRating_Story = MyBase.Columns("Rating_Story")
            Me.columnRating_Personal = MyBase.Columns("Rating_Personal")
            Me.columnNum_Played = MyBase.Columns("Num_Played")
            Me.columnNum_Runtime = MyBase.Columns("Num_Runtime")
            Me.columnYear = MyBase.Columns("Year")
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
            Me.columnROMBASE_id_Moby_Platforms = MyBase.Columns("ROMBASE_id_Moby_Platforms")
            Me.columnid_Rombase = MyBase.Columns("id_Rombase")
            Me.columnid_Emulators = MyBase.Columns("id_Emulators")
            Me.columnPublisher_USR = MyBase.Columns("Publisher_USR")
            Me.columnPublisher_id_Moby_Companies_USR = MyBase.Columns("Publisher_id_Moby_Companies_USR")
            Me.columnDeveloper_USR = MyBase.Columns("Developer_USR")
            Me.columnDeveloper_id_Moby_Companies_USR = MyBase.Columns("Developer_id_Moby_Companies_USR")
            Me.columnDescription_USR = MyBase.Columns("Description_USR")
            Me.columnYear_USR = MyBase.Columns("Year_USR")
            Me.columnVersion_USR = MyBase.Columns("Version_USR")
            Me.columnAlt_USR = MyBase.Columns("Alt_USR")
            Me.columnTrainer_USR = MyBase.Columns("Trainer_USR")
            Me.columnTranslation_USR = MyBase.Columns("Translation_USR")
            Me.columnHack_USR = MyBase.Columns("Hack_USR")
            Me.columnBios_USR = MyBase.Columns("Bios_USR")
            Me.columnPrototype_USR = MyBase.Columns("Prototype_USR")
            Me.columnAlpha_USR = MyBase.Columns("Alpha_USR")
            Me.columnBeta_USR = MyBase.Columns("Beta_USR")
            Me.columnSample_USR = MyBase.Columns("Sample_USR")
            Me.columnKiosk_USR = MyBase.Columns("Kiosk_USR")
            Me.columnUnlicensed_USR = MyBase.Columns("Unlicensed_USR")
            Me.columnFixed_USR = MyBase.Columns("Fixed_USR")
            Me.columnPirated_USR = MyBase.Columns("Pirated_USR")
            Me.columnGood_USR = MyBase.Columns("Good_USR")
            Me.columnBad_USR = MyBase.Columns("Bad_USR")
            Me.columnOverdump_USR = MyBase.Columns("Overdump_USR")
            Me.columnPublicDomain_USR = MyBase.Columns("PublicDomain_USR")
            Me.columnName_USR = MyBase.Columns("Name_USR")
            Me.columnName_Prefix_USR = MyBase.Columns("Name_Prefix_USR")
            Me.columnNote_USR = MyBase.Columns("Note_USR")
            Me.columncreated = MyBase.Columns("created")
            Me.columnVolume_Number = MyBase.Columns("Volume_Number")
            Me.columnid_Emu_Games_Owner = MyBase.Columns("id_Emu_Games_Owner")
            Me.columnFiltered_Name = MyBase.Columns("Filtered_Name")
            Me.columndeprecated = MyBase.Columns("deprecated")
            Me.columntmp_Highlighted = MyBase.Columns("tmp_Highlighted")
            Me.columnTDL_Subtitle = MyBase.Columns("TDL_Subtitle")
            Me.columnTDL_Show_in_Menu = MyBase.Columns("TDL_Show_in_Menu")
            Me.columnTDL_DisplayText = MyBase.Columns("TDL_DisplayText")
            Me.columnTDL_Sort = MyBase.Columns("TDL_Sort")
            Me.columntmp_DOSBox_DisplayText = MyBase.Columns("tmp_DOSBox_DisplayText")
        End Sub
        
    End Class
    
End Class
