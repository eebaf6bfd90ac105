Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_EmulatorsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJ2KPresetNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.J2KPresetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJ2KPresetNull()
            Me(Me.tabletbl_Emulators.J2KPresetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScreenshotDirectoryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.ScreenshotDirectoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScreenshotDirectoryNull()
            Me(Me.tabletbl_Emulators.ScreenshotDirectoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLibretro_CoreNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.Libretro_CoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLibretro_CoreNull()
            Me(Me.tabletbl_Emulators.Libretro_CoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_List_GeneratorsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.id_List_GeneratorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_List_GeneratorsNull()
            Me(Me.tabletbl_Emulators.id_List_GeneratorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScriptTypeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.ScriptTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScriptTypeNull()
            Me(Me.tabletbl_Emulators.ScriptTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScriptPathNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.ScriptPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScriptPathNull()
            Me(Me.tabletbl_Emulators.ScriptPathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tbl_Emulators_Moby_PlatformsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Emulators_Moby_Platforms As tbl_Emulators_Moby_PlatformsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Emulators_Moby_Platforms = CType(Me.Table,tbl_Emulators_Moby_PlatformsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emulators_Moby_Platforms() As Long
            Get
                Return CType(Me(Me.tabletbl_Emulators_Moby_Platforms.id_Emulators_Moby_PlatformsColumn),Long)
            End Get
            Set
                Me(Me.tabletbl_Emulators_Moby_Platforms.id_Emulators_Moby_PlatformsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emulators() As Long
            Get
                Return CType(Me(Me.tabletbl_Emulators_Moby_Platforms.id_EmulatorsColumn),Long)
            End Get
            Set
                Me(Me.tabletbl_Emulators_Moby_Platforms.id_EmulatorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Platforms() As Long
            Get
                Return CType(Me(Me.tabletbl_Emulators_Moby_Platforms.id_Moby_PlatformsColumn),Long)
            End Get
            Set
                Me(Me.tabletbl_Emulators_Moby_Platforms.id_Moby_PlatformsColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class src_frm_Emulators_Moby_PlatformsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesrc_frm_Emulators_Moby_Platforms As src_frm_Emulators_Moby_PlatformsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesrc_frm_Emulators_Moby_Platforms = CType(Me.Table,src_frm_Emulators_Moby_PlatformsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Platforms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_frm_Emulators_Moby_Platforms.id_Moby_PlatformsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Platforms in Tabelle src_frm_Emulators_Moby_Platforms "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_frm_Emulators_Moby_Platforms.id_Moby_PlatformsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Supported() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_frm_Emulators_Moby_Platforms.SupportedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Supported in Tabelle src_frm_Emulators_Moby_Platforms ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_frm_Emulators_Moby_Platforms.SupportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultEmulator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_frm_Emulators_Moby_Platforms.DefaultEmulatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DefaultEmulator in Tabelle src_frm_Emulators_Moby_Platforms "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_frm_Emulators_Moby_Platforms.DefaultEmulatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Display_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_frm_Emulators_Moby_Platforms.Display_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Display_Name in Tabelle src_frm_Emulators_Moby_Platforms ist"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_frm_Emulators_Moby_Platforms.Display_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Moby_PlatformsNull() As Boolean
            Return Me.IsNull(Me.tablesrc_frm_Emulators_Moby_Platforms.id_Moby_PlatformsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Moby_PlatformsNull()
            Me(Me.tablesrc_frm_Emulators_Moby_Platforms.id_Moby_PlatformsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSupportedNull() As Boolean
            Return Me.IsNull(Me.tablesrc_frm_Emulators_Moby_Platforms.SupportedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSupportedNull()
            Me(Me.tablesrc_frm_Emulators_Moby_Platforms.SupportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultEmulatorNull() As Boolean
            Return Me.IsNull(Me.tablesrc_frm_Emulators_Moby_Platforms.DefaultEmulatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultEmulatorNull()
            Me(Me.tablesrc_frm_Emulators_Moby_Platforms.DefaultEmulatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplay_NameNull() As Boolean
            Return Me.IsNull(Me.tablesrc_frm_Emulators_Moby_Platforms.Display_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplay_NameNull()
            Me(Me.tablesrc_frm_Emulators_Moby_Platforms.Display_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class src_ucr_Emulation_PlatformsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesrc_ucr_Emulation_Platforms As src_ucr_Emulation_PlatformsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesrc_ucr_Emulation_Platforms = CType(Me.Table,src_ucr_Emulation_PlatformsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Platforms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Platforms.id_Moby_PlatformsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Platforms in Tabelle src_ucr_Emulation_Platforms is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Platforms.id_Moby_PlatformsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Platforms.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle src_ucr_Emulation_Platforms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Platforms.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShortName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Platforms.ShortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ShortName in Tabelle src_ucr_Emulation_Platforms ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Platforms.ShortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Moby_PlatformsNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_Platforms.id_Moby_PlatformsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Moby_PlatformsNull()
            Me(Me.tablesrc_ucr_Emulation_Platforms.id_Moby_PlatformsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_Platforms.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tablesrc_ucr_Emulation_Platforms.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShortNameNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_Platforms.ShortNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShortNameNull()
            Me(Me.tablesrc_ucr_Emulation_Platforms.ShortNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class src_ucr_Emulation_GamesRow
        Inherits Global.System.Data.DataRow
        
        Private tablesrc_ucr_Emulation_Games As src_ucr_Emulation_GamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesrc_ucr_Emulation_Games = CType(Me.Table,src_ucr_Emulation_GamesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emu_Games() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.id_Emu_GamesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emu_Games in Tabelle src_ucr_Emulation_Games ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.id_Emu_GamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_Highlighted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.tmp_HighlightedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tmp_Highlighted in Tabelle src_ucr_Emulation_Games ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.tmp_HighlightedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_DOSBox_Configs_Template() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.id_DOSBox_Configs_TemplateColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_DOSBox_Configs_Template in Tabelle src_ucr_Emulation_G"& _ 
                            "ames ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.id_DOSBox_Configs_TemplateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_DOSBox_Configs() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.id_DOSBox_ConfigsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_DOSBox_Configs in Tabelle src_ucr_Emulation_Games ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.id_DOSBox_ConfigsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.CustomIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomIdentifier in Tabelle src_ucr_Emulation_Games ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.CustomIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unavailable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.UnavailableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unavailable in Tabelle src_ucr_Emulation_Games ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.UnavailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Game() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.GameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Game in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.GameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Folder in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.FolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.FileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte File in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.FileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InnerFile() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.InnerFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InnerFile in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.InnerFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRC32() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.CRC32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CRC32 in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.CRC32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHA1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.SHA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SHA1 in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.SHA1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
