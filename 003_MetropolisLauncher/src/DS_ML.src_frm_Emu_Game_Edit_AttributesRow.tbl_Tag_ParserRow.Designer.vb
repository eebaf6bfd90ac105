Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class src_frm_Emu_Game_Edit_AttributesRow
        Inherits Global.System.Data.DataRow
        
        Private tablesrc_frm_Emu_Game_Edit_Attributes As src_frm_Emu_Game_Edit_AttributesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablesrc_frm_Emu_Game_Edit_Attributes.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRating_Age_FromNull() As Boolean
            Return Me.IsNull(Me.tablesrc_frm_Emu_Game_Edit_Attributes.Rating_Age_FromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRating_Age_FromNull()
            Me(Me.tablesrc_frm_Emu_Game_Edit_Attributes.Rating_Age_FromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRatingSystemNull() As Boolean
            Return Me.IsNull(Me.tablesrc_frm_Emu_Game_Edit_Attributes.RatingSystemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRatingSystemNull()
            Me(Me.tablesrc_frm_Emu_Game_Edit_Attributes.RatingSystemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRatingDescriptorNull() As Boolean
            Return Me.IsNull(Me.tablesrc_frm_Emu_Game_Edit_Attributes.RatingDescriptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRatingDescriptorNull()
            Me(Me.tablesrc_frm_Emu_Game_Edit_Attributes.RatingDescriptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUsedNull() As Boolean
            Return Me.IsNull(Me.tablesrc_frm_Emu_Game_Edit_Attributes.UsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUsedNull()
            Me(Me.tablesrc_frm_Emu_Game_Edit_Attributes.UsedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_Tag_ParserRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Tag_Parser As tbl_Tag_ParserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Tag_Parser = CType(Me.Table,tbl_Tag_ParserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Tag_Parser() As Long
            Get
                Return CType(Me(Me.tabletbl_Tag_Parser.id_Tag_ParserColumn),Long)
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.id_Tag_ParserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Rombase_Tag_Parser() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.id_Rombase_Tag_ParserColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Rombase_Tag_Parser in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.id_Rombase_Tag_ParserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Apply() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.ApplyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Apply in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.ApplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Content() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.ContentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Content in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Note in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Year() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.YearColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Year in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.BiosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bios in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.BiosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.HackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Hack in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.HackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trainer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.TrainerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Trainer in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.TrainerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Version() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.VersionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Version in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prototype() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.PrototypeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Prototype in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.PrototypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.BetaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beta in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.BetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Translation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.TranslationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Translation in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.TranslationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.AltColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alt in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.AltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unlicensed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.UnlicensedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unlicensed in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.UnlicensedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Good() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.GoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Good in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.GoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.BadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bad in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.BadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.FixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fixed in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.FixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Overdump() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.OverdumpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Overdump in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.OverdumpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pirated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.PiratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pirated in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.PiratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alpha() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.AlphaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alpha in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.AlphaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kiosk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.KioskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kiosk in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.KioskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sample() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.SampleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sample in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.SampleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property En() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.EnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte En in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.EnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.JaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ja in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.JaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.FrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fr in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.FrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property De() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.DeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte De in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.DeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Es() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.EsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Es in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.EsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property It() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.ItColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte It in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.ItColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.NlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nl in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.NlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.PtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pt in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.PtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.SvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sv in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.SvColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
