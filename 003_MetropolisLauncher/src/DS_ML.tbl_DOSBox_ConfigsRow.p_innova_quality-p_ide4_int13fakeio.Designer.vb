Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_DOSBox_ConfigsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_innova_quality() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_innova_qualityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_innova_quality in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_innova_qualityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_speaker_ps1audio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_speaker_ps1audioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_speaker_ps1audio in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_speaker_ps1audioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_speaker_ps1audiorate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_speaker_ps1audiorateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_speaker_ps1audiorate in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_speaker_ps1audiorateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_printer_printer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_printer_printerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_printer_printer in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_printer_printerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_printer_dpi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_printer_dpiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_printer_dpi in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_printer_dpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_printer_width() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_printer_widthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_printer_width in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_printer_widthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_printer_height() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_printer_heightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_printer_height in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_printer_heightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_printer_printoutput() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_printer_printoutputColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_printer_printoutput in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_printer_printoutputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_printer_multipage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_printer_multipageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_printer_multipage in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_printer_multipageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_printer_docpath() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_printer_docpathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_printer_docpath in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_printer_docpathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_printer_timeout() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_printer_timeoutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_printer_timeout in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_printer_timeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_parallel_parallel1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_parallel_parallel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_parallel_parallel1 in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_parallel_parallel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_parallel_parallel2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_parallel_parallel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_parallel_parallel2 in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_parallel_parallel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_parallel_parallel3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_parallel_parallel3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_parallel_parallel3 in Tabelle tbl_DOSBox_Configs ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_parallel_parallel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_parallel_dongle() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_parallel_dongleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_parallel_dongle in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_parallel_dongleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_glide_glide() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_glide_glideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_glide_glide in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_glide_glideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_glide_lfb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_glide_lfbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_glide_lfb in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_glide_lfbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_glide_splash() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_glide_splashColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_glide_splash in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_glide_splashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ne2000_ne2000() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ne2000_ne2000Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ne2000_ne2000 in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ne2000_ne2000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ne2000_nicbase() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ne2000_nicbaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ne2000_nicbase in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ne2000_nicbaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ne2000_nicirq() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ne2000_nicirqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ne2000_nicirq in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ne2000_nicirqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ne2000_macaddr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ne2000_macaddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ne2000_macaddr in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ne2000_macaddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ne2000_realnic() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ne2000_realnicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ne2000_realnic in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ne2000_realnicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide1_enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide1_enableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide1_enable in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide1_enableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide1_int13fakeio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide1_int13fakeioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide1_int13fakeio in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide1_int13fakeioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide1_int13fakev86io() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide1_int13fakev86ioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide1_int13fakev86io in Tabelle tbl_DOSBox_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide1_int13fakev86ioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide2_enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide2_enableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide2_enable in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide2_enableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide2_int13fakeio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide2_int13fakeioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide2_int13fakeio in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide2_int13fakeioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide2_int13fakev86io() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide2_int13fakev86ioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide2_int13fakev86io in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide2_int13fakev86ioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide3_enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide3_enableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide3_enable in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide3_enableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide3_int13fakeio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide3_int13fakeioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide3_int13fakeio in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide3_int13fakeioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide3_int13fakev86io() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide3_int13fakev86ioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide3_int13fakev86io in Tabelle tbl_DOSBox_Configs ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide3_int13fakev86ioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide4_enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide4_enableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide4_enable in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide4_enableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_ide4_int13fakeio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_DOSBox_Configs.p_ide4_int13fakeioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p_ide4_int13fakeio in Tabelle tbl_DOSBox_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_DOSBox_Configs.p_ide4_int13fakeioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
