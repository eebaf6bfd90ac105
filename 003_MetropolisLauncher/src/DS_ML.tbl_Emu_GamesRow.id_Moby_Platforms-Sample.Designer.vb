Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Emu_GamesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Emu_Games As tbl_Emu_GamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Platforms() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.id_Moby_PlatformsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Platforms in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.id_Moby_PlatformsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Platforms_Alternative() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.id_Moby_Platforms_AlternativeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Platforms_Alternative in Tabelle tbl_Emu_Games ist DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.id_Moby_Platforms_AlternativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Folder in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.FolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.FileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte File in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.FileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InnerFile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.InnerFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InnerFile in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.InnerFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Size() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.SizeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Size in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.CustomIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomIdentifier in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.CustomIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRC32() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.CRC32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CRC32 in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.CRC32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHA1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.SHA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SHA1 in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.SHA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MD5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.MD5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MD5 in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.MD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name_Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Name_PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name_Prefix in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Name_PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Note in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Publisher() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.PublisherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Publisher in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.PublisherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Publisher_id_Moby_Companies() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Publisher_id_Moby_CompaniesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Publisher_id_Moby_Companies in Tabelle tbl_Emu_Games ist DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Publisher_id_Moby_CompaniesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Developer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.DeveloperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Developer in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.DeveloperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Developer_id_Moby_Companies() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Developer_id_Moby_CompaniesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Developer_id_Moby_Companies in Tabelle tbl_Emu_Games ist DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Developer_id_Moby_CompaniesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Description in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Favourite() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.FavouriteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Favourite in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.FavouriteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Gameplay() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Rating_GameplayColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Gameplay in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Rating_GameplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Graphics() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Rating_GraphicsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Graphics in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Rating_GraphicsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Sound() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Rating_SoundColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Sound in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Rating_SoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Story() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Rating_StoryColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Story in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Rating_StoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating_Personal() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Rating_PersonalColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating_Personal in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Rating_PersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Played() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Num_PlayedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Num_Played in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Num_PlayedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Runtime() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Num_RuntimeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Num_Runtime in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Num_RuntimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Year in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Version() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Version in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.AltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alt in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.AltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trainer() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.TrainerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Trainer in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.TrainerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Translation() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.TranslationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Translation in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.TranslationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hack() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.HackColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Hack in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.HackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bios() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.BiosColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bios in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.BiosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prototype() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.PrototypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Prototype in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.PrototypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alpha() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.AlphaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alpha in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.AlphaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beta() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.BetaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beta in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.BetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sample() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.SampleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sample in Tabelle tbl_Emu_Games ist DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.SampleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
