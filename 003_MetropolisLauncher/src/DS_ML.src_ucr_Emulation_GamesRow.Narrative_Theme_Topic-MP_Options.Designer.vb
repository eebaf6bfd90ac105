Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class src_ucr_Emulation_GamesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Narrative_Theme_Topic() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Narrative_Theme_TopicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Narrative_Theme_Topic in Tabelle src_ucr_Emulation_Games ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Narrative_Theme_TopicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLC_Addon() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.DLC_AddonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DLC_Addon in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.DLC_AddonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Special_Edition() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Special_EditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Special_Edition in Tabelle src_ucr_Emulation_Games ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Special_EditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Platform_Short() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Platform_ShortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Platform_Short in Tabelle src_ucr_Emulation_Games ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Platform_ShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Platform_RetroAchievements() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Platform_RetroAchievementsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Platform_RetroAchievements in Tabelle src_ucr_Emulation_Games"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Platform_RetroAchievementsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Moby_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Moby_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Moby_URL in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Moby_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Moby_Platforms_URLPart() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Moby_Platforms_URLPartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Moby_Platforms_URLPart in Tabelle src_ucr_Emulation_Games is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Moby_Platforms_URLPartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Moby_Games_URLPart() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.Moby_Games_URLPartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Moby_Games_URLPart in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.Moby_Games_URLPartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinPlayers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.MinPlayersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MinPlayers in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.MinPlayersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxPlayers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.MaxPlayersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MaxPlayers in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.MaxPlayersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Platforms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.id_Moby_PlatformsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Platforms in Tabelle src_ucr_Emulation_Games ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.id_Moby_PlatformsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Platforms_Alternative() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.id_Moby_Platforms_AlternativeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Platforms_Alternative in Tabelle src_ucr_Emulation_Ga"& _ 
                            "mes ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.id_Moby_Platforms_AlternativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.RatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Version() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Version in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.AltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alt in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.AltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trainer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.TrainerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Trainer in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.TrainerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Translation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.TranslationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Translation in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.TranslationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.HackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Hack in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.HackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.BiosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bios in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.BiosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prototype() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.PrototypeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Prototype in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.PrototypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alpha() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.AlphaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alpha in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.AlphaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.BetaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beta in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.BetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sample() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.SampleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sample in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.SampleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kiosk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.KioskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kiosk in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.KioskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unlicensed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.UnlicensedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unlicensed in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.UnlicensedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.FixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fixed in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.FixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pirated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.PiratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pirated in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.PiratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Good() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.GoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Good in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.GoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.BadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bad in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.BadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Overdump() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.OverdumpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Overdump in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.OverdumpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PublicDomain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.PublicDomainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PublicDomain in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.PublicDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Regions() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.RegionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Regions in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.RegionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Languages() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.LanguagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Languages in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.LanguagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MP_GameModes() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.MP_GameModesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MP_GameModes in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.MP_GameModesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MP_Options() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_Games.MP_OptionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MP_Options in Tabelle src_ucr_Emulation_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_Games.MP_OptionsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
