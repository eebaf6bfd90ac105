Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class src_ucr_Emulation_GamesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MD5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.MD5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MD5 in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.MD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Want() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.WantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Want in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.WantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Have() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.HaveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Have in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.HaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trade() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.TradeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Trade in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.TradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.RankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rank in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Score() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.ScoreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Score in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Year() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Year in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Played() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Num_PlayedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Num_Played in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Num_PlayedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Runtime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Num_RuntimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Num_Runtime in Tabelle src_ucr_Emulation_Games ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Num_RuntimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Gameplay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Rating_GameplayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Gameplay in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Rating_GameplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Graphics() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Rating_GraphicsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Graphics in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Rating_GraphicsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Personal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Rating_PersonalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Personal in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Rating_PersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Sound() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Rating_SoundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Sound in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Rating_SoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Story() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Rating_StoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Story in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Rating_StoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Favourite() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.FavouriteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Favourite in Tabelle src_ucr_Emulation_Games ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.FavouriteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Platform() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.PlatformColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Platform in Tabelle src_ucr_Emulation_Games ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.PlatformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Game_NoPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Game_NoPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Game_NoPrefix in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Game_NoPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Age_Pessimistic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Age_PessimisticColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Age_Pessimistic in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Age_PessimisticColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Age_Optimistic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Age_OptimisticColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Age_Optimistic in Tabelle src_ucr_Emulation_Games ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Age_OptimisticColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Publisher() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.PublisherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Publisher in Tabelle src_ucr_Emulation_Games ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.PublisherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Developer() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.DeveloperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Developer in Tabelle src_ucr_Emulation_Games ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.DeveloperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Description in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Technical_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Technical_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Technical_Notes in Tabelle src_ucr_Emulation_Games ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Technical_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alternate_Titles() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Alternate_TitlesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alternate_Titles in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Alternate_TitlesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Basic_Genres() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Basic_GenresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Basic_Genres in Tabelle src_ucr_Emulation_Games ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Basic_GenresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Perspectives() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.PerspectivesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Perspectives in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.PerspectivesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sports_Themes() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Sports_ThemesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sports_Themes in Tabelle src_ucr_Emulation_Games ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Sports_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Educational_Categories() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Educational_CategoriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Educational_Categories in Tabelle src_ucr_Emulation_Game"& _ 
                            "s ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Educational_CategoriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Other_Attributes() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Other_AttributesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Other_Attributes in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Other_AttributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Visual_Presentation() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Visual_PresentationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Visual_Presentation in Tabelle src_ucr_Emulation_Games i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Visual_PresentationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pacing() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.PacingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pacing in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.PacingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gameplay() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.GameplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gameplay in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.GameplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Interface_Control() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Interface_ControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Interface_Control in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Interface_ControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vehicular_Themes() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Vehicular_ThemesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vehicular_Themes in Tabelle src_ucr_Emulation_Games ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Vehicular_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Setting() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.SettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Setting in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.SettingColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
