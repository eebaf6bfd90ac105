Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_DOSBox_ConfigsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sdl_usescancodes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sdl_usescancodesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sdl-usescancodes in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sdl_usescancodesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _dosbox_language() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._dosbox_languageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte dosbox-language in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._dosbox_languageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _dosbox_machine() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._dosbox_machineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte dosbox-machine in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._dosbox_machineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _dosbox_memsize() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._dosbox_memsizeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte dosbox-memsize in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._dosbox_memsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _render_frameskip() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._render_frameskipColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte render-frameskip in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._render_frameskipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _render_aspect() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._render_aspectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte render-aspect in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._render_aspectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _render_scaler() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._render_scalerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte render-scaler in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._render_scalerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _render_scaler_forced() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._render_scaler_forcedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte render-scaler_forced in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._render_scaler_forcedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _cpu_core() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._cpu_coreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte cpu-core in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._cpu_coreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _cpu_cputype() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._cpu_cputypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte cpu-cputype in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._cpu_cputypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _cpu_cycles() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._cpu_cyclesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte cpu-cycles in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._cpu_cyclesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _cpu_cycleup() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._cpu_cycleupColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte cpu-cycleup in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._cpu_cycleupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _cpu_cycledown() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._cpu_cycledownColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte cpu-cycledown in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._cpu_cycledownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _mixer_nosound() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._mixer_nosoundColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mixer-nosound in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._mixer_nosoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _mixer_rate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._mixer_rateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mixer-rate in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._mixer_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _mixer_blocksize() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._mixer_blocksizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mixer-blocksize in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._mixer_blocksizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _mixer_prebuffer() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._mixer_prebufferColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mixer-prebuffer in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._mixer_prebufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _midi_mpu401() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._midi_mpu401Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte midi-mpu401 in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._midi_mpu401Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _midi_mididevice() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._midi_midideviceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte midi-mididevice in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._midi_midideviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _midi_midiconfig() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._midi_midiconfigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte midi-midiconfig in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._midi_midiconfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_sbtype() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_sbtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-sbtype in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_sbtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_sbbase() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_sbbaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-sbbase in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_sbbaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_irq() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_irqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-irq in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_irqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_dma() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_dmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-dma in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_dmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_hdma() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_hdmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-hdma in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_hdmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_sbmixer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_sbmixerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-sbmixer in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_sbmixerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_oplmode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_oplmodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-oplmode in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_oplmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_oplemu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_oplemuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-oplemu in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_oplemuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sblaster_oplrate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._sblaster_oplrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sblaster-oplrate in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._sblaster_oplrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _gus_gus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._gus_gusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gus-gus in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._gus_gusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _gus_gusrate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._gus_gusrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gus-gusrate in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._gus_gusrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _gus_gusbase() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._gus_gusbaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gus-gusbase in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._gus_gusbaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _gus_gusirq() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._gus_gusirqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gus-gusirq in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._gus_gusirqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _gus_gusdma() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._gus_gusdmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gus-gusdma in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._gus_gusdmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _gus_ultradir() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._gus_ultradirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gus-ultradir in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._gus_ultradirColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
