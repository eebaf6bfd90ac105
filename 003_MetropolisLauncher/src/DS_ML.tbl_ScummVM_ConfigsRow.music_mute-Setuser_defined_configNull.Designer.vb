Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ScummVM_ConfigsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property music_mute() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.music_muteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte music_mute in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.music_muteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sfx_mute() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.sfx_muteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sfx_mute in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.sfx_muteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gfx_details() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.gfx_detailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gfx_details in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.gfx_detailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property object_labels() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.object_labelsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte object_labels in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.object_labelsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reverse_stereo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.reverse_stereoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte reverse_stereo in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.reverse_stereoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property walkspeed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.walkspeedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte walkspeed in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.walkspeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property filtering() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.filteringColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte filtering in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.filteringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property opl_driver() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.opl_driverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte opl_driver in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.opl_driverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property originalsaveload() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.originalsaveloadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte originalsaveload in Tabelle tbl_ScummVM_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.originalsaveloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property altamigapalette() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.altamigapaletteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte altamigapalette in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.altamigapaletteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mousesupport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.mousesupportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mousesupport in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.mousesupportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disable_dithering() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.disable_ditheringColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte disable_dithering in Tabelle tbl_ScummVM_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.disable_ditheringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prefer_digitalsfx() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.prefer_digitalsfxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte prefer_digitalsfx in Tabelle tbl_ScummVM_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.prefer_digitalsfxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property native_fb01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.native_fb01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte native_fb01 in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.native_fb01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property use_cdaudio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.use_cdaudioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte use_cdaudio in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.use_cdaudioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property windows_cursors() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.windows_cursorsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte windows_cursors in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.windows_cursorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property silver_cursors() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.silver_cursorsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte silver_cursors in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.silver_cursorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property enable_gore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.enable_goreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte enable_gore in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.enable_goreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property smooth_scrolling() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.smooth_scrollingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte smooth_scrolling in Tabelle tbl_ScummVM_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.smooth_scrollingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property floating_cursors() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.floating_cursorsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte floating_cursors in Tabelle tbl_ScummVM_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.floating_cursorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property enable_color_blind() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.enable_color_blindColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte enable_color_blind in Tabelle tbl_ScummVM_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.enable_color_blindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property studio_audience() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.studio_audienceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte studio_audience in Tabelle tbl_ScummVM_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.studio_audienceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property skip_support() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.skip_supportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte skip_support in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.skip_supportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property helium_mode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.helium_modeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte helium_mode in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.helium_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property skiphallofrecordsscenes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.skiphallofrecordsscenesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte skiphallofrecordsscenes in Tabelle tbl_ScummVM_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.skiphallofrecordsscenesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property scalemakingofvideos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.scalemakingofvideosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte scalemakingofvideos in Tabelle tbl_ScummVM_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.scalemakingofvideosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fast_movie_speed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.fast_movie_speedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte fast_movie_speed in Tabelle tbl_ScummVM_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.fast_movie_speedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property doublefps() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.doublefpsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte doublefps in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.doublefpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property venusenabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.venusenabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte venusenabled in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.venusenabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property noanimwhileturning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.noanimwhileturningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte noanimwhileturning in Tabelle tbl_ScummVM_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.noanimwhileturningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mpegmovies() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.mpegmoviesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mpegmovies in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.mpegmoviesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_ScummVM_ConfigsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ScummVM_Configs.id_ScummVM_ConfigsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_ScummVM_ConfigsNull()
            Me(Me.tabletbl_ScummVM_Configs.id_ScummVM_ConfigsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Rombase_ScummVM_ConfigsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ScummVM_Configs.id_Rombase_ScummVM_ConfigsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Rombase_ScummVM_ConfigsNull()
            Me(Me.tabletbl_ScummVM_Configs.id_Rombase_ScummVM_ConfigsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsisTemplateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ScummVM_Configs.isTemplateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetisTemplateNull()
            Me(Me.tabletbl_ScummVM_Configs.isTemplateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplaynameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ScummVM_Configs.DisplaynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplaynameNull()
            Me(Me.tabletbl_ScummVM_Configs.DisplaynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_defined_configNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ScummVM_Configs.user_defined_configColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_defined_configNull()
            Me(Me.tabletbl_ScummVM_Configs.user_defined_configColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
