Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Emu_GamesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kiosk() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.KioskColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kiosk in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.KioskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unlicensed() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.UnlicensedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unlicensed in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.UnlicensedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fixed() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.FixedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fixed in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.FixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pirated() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.PiratedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pirated in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.PiratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Good() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.GoodColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Good in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.GoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bad() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.BadColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bad in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.BadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Overdump() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.OverdumpColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Overdump in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.OverdumpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PublicDomain() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.PublicDomainColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PublicDomain in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.PublicDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROMBASE_id_Moby_Platforms() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.ROMBASE_id_Moby_PlatformsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ROMBASE_id_Moby_Platforms in Tabelle tbl_Emu_Games ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.ROMBASE_id_Moby_PlatformsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Rombase() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.id_RombaseColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Rombase in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.id_RombaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emulators() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.id_EmulatorsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emulators in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.id_EmulatorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Publisher_USR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Publisher_USRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Publisher_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Publisher_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Publisher_id_Moby_Companies_USR() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Publisher_id_Moby_Companies_USRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Publisher_id_Moby_Companies_USR in Tabelle tbl_Emu_Games ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Publisher_id_Moby_Companies_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Developer_USR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Developer_USRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Developer_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Developer_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Developer_id_Moby_Companies_USR() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Developer_id_Moby_Companies_USRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Developer_id_Moby_Companies_USR in Tabelle tbl_Emu_Games ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Developer_id_Moby_Companies_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description_USR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Description_USRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Description_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Description_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Year_USR() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Year_USRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Year_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Year_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Version_USR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Version_USRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Version_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Version_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alt_USR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Alt_USRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alt_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Alt_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trainer_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Trainer_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Trainer_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Trainer_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Translation_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Translation_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Translation_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Translation_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hack_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Hack_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Hack_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Hack_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bios_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Bios_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bios_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Bios_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prototype_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Prototype_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Prototype_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Prototype_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alpha_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Alpha_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alpha_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Alpha_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beta_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Beta_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beta_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Beta_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sample_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Sample_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sample_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Sample_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kiosk_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Kiosk_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kiosk_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Kiosk_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unlicensed_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Unlicensed_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unlicensed_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Unlicensed_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fixed_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Fixed_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fixed_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Fixed_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pirated_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Pirated_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pirated_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Pirated_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Good_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Good_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Good_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Good_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bad_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Bad_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bad_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Bad_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Overdump_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Overdump_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Overdump_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Overdump_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PublicDomain_USR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.PublicDomain_USRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PublicDomain_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.PublicDomain_USRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name_USR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games.Name_USRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name_USR in Tabelle tbl_Emu_Games ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games.Name_USRColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
