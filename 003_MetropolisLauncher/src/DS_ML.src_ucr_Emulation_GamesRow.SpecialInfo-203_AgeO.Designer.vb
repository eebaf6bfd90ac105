Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class src_ucr_Emulation_GamesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.SpecialInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SpecialInfo in Tabelle src_ucr_Emulation_Games ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.SpecialInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Games() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.id_Moby_GamesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Games in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.id_Moby_GamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Last_Played() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Last_PlayedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Last_Played in Tabelle src_ucr_Emulation_Games ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Last_PlayedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property created() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.createdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte created in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.createdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MultiVolume() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.MultiVolumeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MultiVolume in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.MultiVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Volume_Number() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Volume_NumberColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Volume_Number in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Volume_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Platform_Exclusive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Platform_ExclusiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Platform_Exclusive in Tabelle src_ucr_Emulation_Games is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Platform_ExclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property J2KPreset() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.J2KPresetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte J2KPreset in Tabelle src_ucr_Emulation_Games ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.J2KPresetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Releases() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.id_Moby_ReleasesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Releases in Tabelle src_ucr_Emulation_Games ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.id_Moby_ReleasesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Similarity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.SimilarityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Similarity in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.SimilarityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _001_Platform() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._001_PlatformColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 001_Platform in Tabelle src_ucr_Emulation_Games ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._001_PlatformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _002_MobyRank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._002_MobyRankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 002_MobyRank in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._002_MobyRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _003_MobyScore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._003_MobyScoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 003_MobyScore in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._003_MobyScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _004_Publisher() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._004_PublisherColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 004_Publisher in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._004_PublisherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _005_Developer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._005_DeveloperColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 005_Developer in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._005_DeveloperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _006_Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._006_YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 006_Year in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._006_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _101_Basic_Genres() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._101_Basic_GenresColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 101_Basic_Genres in Tabelle src_ucr_Emulation_Games ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._101_Basic_GenresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _102_Perspectives() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._102_PerspectivesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 102_Perspectives in Tabelle src_ucr_Emulation_Games ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._102_PerspectivesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _103_Sports_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._103_Sports_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 103_Sports_Themes in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._103_Sports_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _104_Non_Sports_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._104_Non_Sports_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 104_Non_Sports_Themes in Tabelle src_ucr_Emulation_Games "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._104_Non_Sports_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _105_Educational_Categories() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._105_Educational_CategoriesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 105_Educational_Categories in Tabelle src_ucr_Emulation_"& _ 
                            "Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._105_Educational_CategoriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _106_Other_Attributes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._106_Other_AttributesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 106_Other_Attributes in Tabelle src_ucr_Emulation_Games is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._106_Other_AttributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _107_Visual_Presentation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._107_Visual_PresentationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 107_Visual_Presentation in Tabelle src_ucr_Emulation_Games"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._107_Visual_PresentationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _108_Gameplay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._108_GameplayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 108_Gameplay in Tabelle src_ucr_Emulation_Games ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._108_GameplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _109_Pacing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._109_PacingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 109_Pacing in Tabelle src_ucr_Emulation_Games ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._109_PacingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _110_Narrative_Theme_Topic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._110_Narrative_Theme_TopicColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 110_Narrative_Theme_Topic in Tabelle src_ucr_Emulation_Ga"& _ 
                            "mes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._110_Narrative_Theme_TopicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _111_Setting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._111_SettingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 111_Setting in Tabelle src_ucr_Emulation_Games ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._111_SettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _112_Vehicular_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._112_Vehicular_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 112_Vehicular_Themes in Tabelle src_ucr_Emulation_Games i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._112_Vehicular_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _113_Interface_Control() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._113_Interface_ControlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 113_Interface_Control in Tabelle src_ucr_Emulation_Games "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._113_Interface_ControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _114_DLC_Addon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._114_DLC_AddonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 114_DLC_Addon in Tabelle src_ucr_Emulation_Games ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._114_DLC_AddonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _115_Special_Edition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._115_Special_EditionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 115_Special_Edition in Tabelle src_ucr_Emulation_Games is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._115_Special_EditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _201_MinPlayers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._201_MinPlayersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 201_MinPlayers in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._201_MinPlayersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _202_MaxPlayers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._202_MaxPlayersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 202_MaxPlayers in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._202_MaxPlayersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _203_AgeO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games._203_AgeOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 203_AgeO in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games._203_AgeOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
