Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_DOSBox_ConfigsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _speaker_pcspeaker() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._speaker_pcspeakerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte speaker-pcspeaker in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._speaker_pcspeakerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _speaker_pcrate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._speaker_pcrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte speaker-pcrate in Tabelle tbl_DOSBox_Configs ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._speaker_pcrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _speaker_tandy() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._speaker_tandyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte speaker-tandy in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._speaker_tandyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _speaker_tandyrate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._speaker_tandyrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte speaker-tandyrate in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._speaker_tandyrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _speaker_disney() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._speaker_disneyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte speaker-disney in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._speaker_disneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _joystick_joysticktype() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._joystick_joysticktypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte joystick-joysticktype in Tabelle tbl_DOSBox_Configs ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._joystick_joysticktypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _joystick_timed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._joystick_timedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte joystick-timed in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._joystick_timedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _joystick_autofire() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._joystick_autofireColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte joystick-autofire in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._joystick_autofireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _joystick_swap34() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._joystick_swap34Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte joystick-swap34 in Tabelle tbl_DOSBox_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._joystick_swap34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _joystick_buttonwrap() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._joystick_buttonwrapColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte joystick-buttonwrap in Tabelle tbl_DOSBox_Configs ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._joystick_buttonwrapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _serial_serial1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._serial_serial1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte serial-serial1 in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._serial_serial1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _serial_serial2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._serial_serial2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte serial-serial2 in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._serial_serial2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _serial_serial3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._serial_serial3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte serial-serial3 in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._serial_serial3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _serial_serial4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._serial_serial4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte serial-serial4 in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._serial_serial4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _dos_xms() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._dos_xmsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte dos-xms in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._dos_xmsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _dos_ems() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._dos_emsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte dos-ems in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._dos_emsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _dos_umb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._dos_umbColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte dos-umb in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._dos_umbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _dos_keyboardlayout() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._dos_keyboardlayoutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte dos-keyboardlayout in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._dos_keyboardlayoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ipx_ipx() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ipx_ipxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ipx-ipx in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ipx_ipxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _autoexec_before() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._autoexec_beforeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte autoexec-before in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._autoexec_beforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _autoexec_after() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._autoexec_afterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte autoexec-after in Tabelle tbl_DOSBox_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._autoexec_afterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_autoclose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_autocloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-autoclose in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_autocloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_showconsole() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_showconsoleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-showconsole in Tabelle tbl_DOSBox_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_showconsoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_customsettings() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_customsettingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-customsettings in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_customsettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_useloadfix() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_useloadfixColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-useloadfix in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_useloadfixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_loadfix() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_loadfixColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-loadfix in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_loadfixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_master_left() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_master_leftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_master_left in Tabelle tbl_DOSBox_Configs ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_master_leftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_master_right() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_master_rightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_master_right in Tabelle tbl_DOSBox_Configs is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_master_rightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_spkr_left() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_spkr_leftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_spkr_left in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_spkr_leftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_spkr_right() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_spkr_rightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_spkr_right in Tabelle tbl_DOSBox_Configs ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_spkr_rightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_sb_left() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_sb_leftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_sb_left in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_sb_leftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_sb_right() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_sb_rightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_sb_right in Tabelle tbl_DOSBox_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_sb_rightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_disney_left() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_disney_leftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_disney_left in Tabelle tbl_DOSBox_Configs ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_disney_leftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ml_volume_disney_right() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs._ml_volume_disney_rightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ml-volume_disney_right in Tabelle tbl_DOSBox_Configs ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs._ml_volume_disney_rightColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
