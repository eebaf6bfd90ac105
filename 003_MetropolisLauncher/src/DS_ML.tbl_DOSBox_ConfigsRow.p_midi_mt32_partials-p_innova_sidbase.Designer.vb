Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_DOSBox_ConfigsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_partials() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_partialsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_partials in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_partialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_romdir() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_romdirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_romdir in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_romdirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_chunk() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_chunkColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_chunk in Tabelle tbl_DOSBox_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_chunkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_prebuffer() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_prebufferColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_prebuffer in Tabelle tbl_DOSBox_Configs ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_prebufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_analog() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_analogColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_analog in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_analogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_rate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_rateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_rate in Tabelle tbl_DOSBox_Configs ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_src_quality() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_src_qualityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_src_quality in Tabelle tbl_DOSBox_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_src_qualityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_mt32_niceampramp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_niceamprampColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_mt32_niceampramp in Tabelle tbl_DOSBox_Configs ist"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_mt32_niceamprampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_soundfont() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_soundfontColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_soundfont in Tabelle tbl_DOSBox_Configs ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_soundfontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_samplerate() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_samplerateColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_samplerate in Tabelle tbl_DOSBox_Configs ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_samplerateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_gain() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_gainColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_gain in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_gainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_polyphony() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_polyphonyColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_polyphony in Tabelle tbl_DOSBox_Configs ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_polyphonyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_cores() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_coresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_cores in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_coresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_periods() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_periodsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_periods in Tabelle tbl_DOSBox_Configs ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_periodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_periodsize() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_periodsizeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_periodsize in Tabelle tbl_DOSBox_Configs ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_periodsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_reverb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverbColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_reverb in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_chorus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_chorus in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_reverb_roomsize() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverb_roomsizeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_reverb_roomsize in Tabelle tbl_DOSBox_Config"& _ 
                            "s ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverb_roomsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_reverb_damping() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverb_dampingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_reverb_damping in Tabelle tbl_DOSBox_Configs"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverb_dampingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_reverb_width() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverb_widthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_reverb_width in Tabelle tbl_DOSBox_Configs i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverb_widthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_reverb_level() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverb_levelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_reverb_level in Tabelle tbl_DOSBox_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_reverb_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_chorus_number() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_numberColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_chorus_number in Tabelle tbl_DOSBox_Configs i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_chorus_level() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_levelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_chorus_level in Tabelle tbl_DOSBox_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_chorus_speed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_speedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_chorus_speed in Tabelle tbl_DOSBox_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_speedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_chorus_depth() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_depthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_chorus_depth in Tabelle tbl_DOSBox_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_depthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_midi_fluid_chorus_type() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_typeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_midi_fluid_chorus_type in Tabelle tbl_DOSBox_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_midi_fluid_chorus_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_sblaster_oplmode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_sblaster_oplmodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sblaster_oplmode in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_sblaster_oplmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_sblaster_hardwarebase() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_sblaster_hardwarebaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sblaster_hardwarebase in Tabelle tbl_DOSBox_Configs ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_sblaster_hardwarebaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_sblaster_oplemu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_sblaster_oplemuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sblaster_oplemu in Tabelle tbl_DOSBox_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_sblaster_oplemuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_sblaster_goldplay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_sblaster_goldplayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_sblaster_goldplay in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_sblaster_goldplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_innova_innova() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_innova_innovaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_innova_innova in Tabelle tbl_DOSBox_Configs ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_innova_innovaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_innova_samplerate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_innova_samplerateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_innova_samplerate in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_innova_samplerateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_innova_sidbase() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_innova_sidbaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_innova_sidbase in Tabelle tbl_DOSBox_Configs ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_innova_sidbaseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
