Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ScummVM_ConfigsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_ScummVM_Configs As tbl_ScummVM_ConfigsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_ScummVM_Configs() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.id_ScummVM_ConfigsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_ScummVM_Configs in Tabelle tbl_ScummVM_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.id_ScummVM_ConfigsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Rombase_ScummVM_Configs() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.id_Rombase_ScummVM_ConfigsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Rombase_ScummVM_Configs in Tabelle tbl_ScummVM_Config"& _ 
                            "s ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.id_Rombase_ScummVM_ConfigsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isTemplate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.isTemplateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte isTemplate in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.isTemplateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Displayname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.DisplaynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Displayname in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.DisplaynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_defined_config() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.user_defined_configColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte user_defined_config in Tabelle tbl_ScummVM_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.user_defined_configColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_defined_commandline() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.user_defined_commandlineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte user_defined_commandline in Tabelle tbl_ScummVM_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.user_defined_commandlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property console() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.consoleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte console in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.consoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property confirm_exit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.confirm_exitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte confirm_exit in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.confirm_exitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property savepath() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.savepathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte savepath in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.savepathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property extrapath() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.extrapathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte extrapath in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.extrapathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property language() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.languageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte language in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.languageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property joystick_num() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.joystick_numColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte joystick_num in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.joystick_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property copy_protection() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.copy_protectionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte copy_protection in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.copy_protectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property boot_param() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.boot_paramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte boot_param in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.boot_paramColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fullscreen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.fullscreenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte fullscreen in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.fullscreenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspect_ratio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.aspect_ratioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte aspect_ratio in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.aspect_ratioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gfx_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.gfx_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gfx_mode in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.gfx_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property subtitles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.subtitlesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte subtitles in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.subtitlesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property music_driver() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.music_driverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte music_driver in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.music_driverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property multi_midi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.multi_midiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte multi_midi in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.multi_midiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property soundfont() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.soundfontColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte soundfont in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.soundfontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property native_mt32() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.native_mt32Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte native_mt32 in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.native_mt32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property enable_gs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.enable_gsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte enable_gs in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.enable_gsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property output_rate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.output_rateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte output_rate in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.output_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property music_volume() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.music_volumeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte music_volume in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.music_volumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property speech_volume() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.speech_volumeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte speech_volume in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.speech_volumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sfx_volume() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.sfx_volumeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sfx_volume in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.sfx_volumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property speech_mute() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.speech_muteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte speech_mute in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.speech_muteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property talkspeed() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.talkspeedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte talkspeed in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.talkspeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cdrom() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.cdromColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte cdrom in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.cdromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tempo() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.tempoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tempo in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.tempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property midi_gain() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.midi_gainColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte midi_gain in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.midi_gainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property autosave_period() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.autosave_periodColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte autosave_period in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.autosave_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property save_slot() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.save_slotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte save_slot in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.save_slotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property demo_mode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.demo_modeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte demo_mode in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.demo_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alt_intro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_ScummVM_Configs.alt_introColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte alt_intro in Tabelle tbl_ScummVM_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_ScummVM_Configs.alt_introColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
