Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class src_ucr_Emulation_Moby_Releases_StaffRow
        Inherits Global.System.Data.DataRow
        
        Private tablesrc_ucr_Emulation_Moby_Releases_Staff As src_ucr_Emulation_Moby_Releases_StaffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Moby_Releases_StaffNull()
            Me(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.id_Moby_Releases_StaffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Moby_StaffNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.id_Moby_StaffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Moby_StaffNull()
            Me(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.id_Moby_StaffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPositionNull()
            Me(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.SortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortNull()
            Me(Me.tablesrc_ucr_Emulation_Moby_Releases_Staff.SortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class src_ucr_Emulation_cmb_StaffRow
        Inherits Global.System.Data.DataRow
        
        Private tablesrc_ucr_Emulation_cmb_Staff As src_ucr_Emulation_cmb_StaffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesrc_ucr_Emulation_cmb_Staff = CType(Me.Table,src_ucr_Emulation_cmb_StaffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Staff() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_cmb_Staff.id_Moby_StaffColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Staff in Tabelle src_ucr_Emulation_cmb_Staff ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_cmb_Staff.id_Moby_StaffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_cmb_Staff.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle src_ucr_Emulation_cmb_Staff ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_cmb_Staff.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Moby_StaffNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_cmb_Staff.id_Moby_StaffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Moby_StaffNull()
            Me(Me.tablesrc_ucr_Emulation_cmb_Staff.id_Moby_StaffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_cmb_Staff.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tablesrc_ucr_Emulation_cmb_Staff.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_Similarity_CalculationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Similarity_Calculation As tbl_Similarity_CalculationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Similarity_Calculation = CType(Me.Table,tbl_Similarity_CalculationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emu_Games() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation.id_Emu_GamesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emu_Games in Tabelle tbl_Similarity_Calculation ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation.id_Emu_GamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Releases() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation.id_Moby_ReleasesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Releases in Tabelle tbl_Similarity_Calculation ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation.id_Moby_ReleasesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Game() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation.GameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Game in Tabelle tbl_Similarity_Calculation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation.GameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Platform() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation.PlatformColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Platform in Tabelle tbl_Similarity_Calculation ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation.PlatformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation.FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Folder in Tabelle tbl_Similarity_Calculation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation.FolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation.FileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte File in Tabelle tbl_Similarity_Calculation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation.FileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InnerFile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation.InnerFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InnerFile in Tabelle tbl_Similarity_Calculation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation.InnerFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Have() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation.HaveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Have in Tabelle tbl_Similarity_Calculation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation.HaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _001_Platform() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._001_PlatformColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 001_Platform in Tabelle tbl_Similarity_Calculation ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._001_PlatformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _002_MobyRank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._002_MobyRankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 002_MobyRank in Tabelle tbl_Similarity_Calculation ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._002_MobyRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _003_MobyScore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._003_MobyScoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 003_MobyScore in Tabelle tbl_Similarity_Calculation ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._003_MobyScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _004_Publisher() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._004_PublisherColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 004_Publisher in Tabelle tbl_Similarity_Calculation ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._004_PublisherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _005_Developer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._005_DeveloperColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 005_Developer in Tabelle tbl_Similarity_Calculation ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._005_DeveloperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _006_Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._006_YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 006_Year in Tabelle tbl_Similarity_Calculation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._006_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _101_Basic_Genres() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._101_Basic_GenresColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 101_Basic_Genres in Tabelle tbl_Similarity_Calculation ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._101_Basic_GenresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _102_Perspectives() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._102_PerspectivesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 102_Perspectives in Tabelle tbl_Similarity_Calculation ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._102_PerspectivesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _103_Sports_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._103_Sports_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 103_Sports_Themes in Tabelle tbl_Similarity_Calculation ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._103_Sports_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _104_Non_Sports_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._104_Non_Sports_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 104_Non_Sports_Themes in Tabelle tbl_Similarity_Calculation "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._104_Non_Sports_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _105_Educational_Categories() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._105_Educational_CategoriesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 105_Educational_Categories in Tabelle tbl_Similarity_Calcul"& _ 
                            "ation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._105_Educational_CategoriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _106_Other_Attributes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._106_Other_AttributesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 106_Other_Attributes in Tabelle tbl_Similarity_Calculation i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._106_Other_AttributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _107_Visual_Presentation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._107_Visual_PresentationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 107_Visual_Presentation in Tabelle tbl_Similarity_Calculatio"& _ 
                            "n ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._107_Visual_PresentationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _108_Gameplay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._108_GameplayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 108_Gameplay in Tabelle tbl_Similarity_Calculation ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._108_GameplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _109_Pacing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._109_PacingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 109_Pacing in Tabelle tbl_Similarity_Calculation ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._109_PacingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _110_Narrative_Theme_Topic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._110_Narrative_Theme_TopicColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 110_Narrative_Theme_Topic in Tabelle tbl_Similarity_Calcula"& _ 
                            "tion ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._110_Narrative_Theme_TopicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _111_Setting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._111_SettingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 111_Setting in Tabelle tbl_Similarity_Calculation ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._111_SettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _112_Vehicular_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation._112_Vehicular_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 112_Vehicular_Themes in Tabelle tbl_Similarity_Calculation "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation._112_Vehicular_ThemesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
