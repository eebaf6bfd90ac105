Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_DOSBox_ConfigsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_gus_left() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_gus_leftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_gus_left in Tabelle tbl_DOSBox_Configs ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_gus_leftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_gus_right() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_gus_rightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_gus_right in Tabelle tbl_DOSBox_Configs ist"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_gus_rightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_fm_left() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_fm_leftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_fm_left in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_fm_leftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_fm_right() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_fm_rightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_fm_right in Tabelle tbl_DOSBox_Configs ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_fm_rightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_cdaudio_left() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_cdaudio_leftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_cdaudio_left in Tabelle tbl_DOSBox_Configs i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_cdaudio_leftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_cdaudio_right() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_cdaudio_rightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_cdaudio_right in Tabelle tbl_DOSBox_Configs"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_cdaudio_rightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_sdl_pixelshader() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_sdl_pixelshaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sdl_pixelshader in Tabelle tbl_DOSBox_Configs ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_sdl_pixelshaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_sdl_pixelshader_forced() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_sdl_pixelshader_forcedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sdl_pixelshader_forced in Tabelle tbl_DOSBox_Configs"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_sdl_pixelshader_forcedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_sdl_output() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_sdl_outputColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sdl_output in Tabelle tbl_DOSBox_Configs ist DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_sdl_outputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _p_sdl_surfacenp_sharpness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._p_sdl_surfacenp_sharpnessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sdl_surfacenp-sharpness in Tabelle tbl_DOSBox_Configs "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._p_sdl_surfacenp_sharpnessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _p_sdl_surface_collapse_dbl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._p_sdl_surface_collapse_dblColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sdl_surface-collapse-dbl in Tabelle tbl_DOSBox_Config"& _ 
                            "s ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._p_sdl_surface_collapse_dblColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_dosbox_vmemsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_dosbox_vmemsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_dosbox_vmemsize in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_dosbox_vmemsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_dosbox_memsizekb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_dosbox_memsizekbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_dosbox_memsizekb in Tabelle tbl_DOSBox_Configs ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_dosbox_memsizekbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_dosbox_forcerate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_dosbox_forcerateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_dosbox_forcerate in Tabelle tbl_DOSBox_Configs ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_dosbox_forcerateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_dosbox_pit_hack() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_dosbox_pit_hackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_dosbox_pit_hack in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_dosbox_pit_hackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_render_scaler() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_render_scalerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_render_scaler in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_render_scalerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_render_autofit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_render_autofitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_render_autofit in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_render_autofitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_vsync_vsyncmode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_vsync_vsyncmodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_vsync_vsyncmode in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_vsync_vsyncmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_vsync_vsyncrate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_vsync_vsyncrateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_vsync_vsyncrate in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_vsync_vsyncrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_cpu_cputype() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_cpu_cputypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_cpu_cputype in Tabelle tbl_DOSBox_Configs ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_cpu_cputypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_keyboard_aux() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_keyboard_auxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_keyboard_aux in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_keyboard_auxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_keyboard_auxdevice() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_keyboard_auxdeviceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_keyboard_auxdevice in Tabelle tbl_DOSBox_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_keyboard_auxdeviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_voodoo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_voodooColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_voodoo in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_voodooColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_voodoo_voodoomem() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_voodoo_voodoomemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_voodoo_voodoomem in Tabelle tbl_DOSBox_Configs ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_voodoo_voodoomemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_mixer_swapstereo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_mixer_swapstereoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_mixer_swapstereo in Tabelle tbl_DOSBox_Configs ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_mixer_swapstereoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mididevice() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_midideviceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mididevice in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_midideviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_reverse_stereo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_reverse_stereoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_reverse_stereo in Tabelle tbl_DOSBox_Config"& _ 
                            "s ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_reverse_stereoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_verbose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_verboseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_verbose in Tabelle tbl_DOSBox_Configs ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_verboseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_thread() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_threadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_thread in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_threadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_dac() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_dacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_dac in Tabelle tbl_DOSBox_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_dacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_reverb_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_reverb_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_reverb_mode in Tabelle tbl_DOSBox_Configs i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_reverb_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_reverb_time() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_reverb_timeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_reverb_time in Tabelle tbl_DOSBox_Configs i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_reverb_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_reverb_level() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_reverb_levelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_reverb_level in Tabelle tbl_DOSBox_Configs"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_reverb_levelColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
