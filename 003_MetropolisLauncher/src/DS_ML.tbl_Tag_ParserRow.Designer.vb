Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Tag_ParserRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property No() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.NoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte No in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Da() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.DaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Da in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.DaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.FiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fi in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.FiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zh() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.ZhColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zh in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.ZhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ko() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.KoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ko in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.KoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.PlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pl in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.PlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property World() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.WorldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte World in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.WorldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Europe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.EuropeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Europe in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.EuropeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.USAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte USA in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.USAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Australia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.AustraliaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Australia in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.AustraliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Japan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.JapanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Japan in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.JapanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Korea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.KoreaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Korea in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.KoreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property China() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.ChinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte China in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.ChinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Asia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.AsiaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Asia in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.AsiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Brazil() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.BrazilColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Brazil in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.BrazilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Canada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.CanadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Canada in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.CanadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property France() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.FranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte France in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.FranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Germany() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.GermanyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Germany in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.GermanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HongKong() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.HongKongColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HongKong in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.HongKongColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Italy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.ItalyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Italy in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.ItalyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Netherlands() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.NetherlandsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Netherlands in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.NetherlandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.SpainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Spain in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.SpainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sweden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.SwedenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sweden in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.SwedenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Russia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.RussiaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Russia in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.RussiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taiwan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.TaiwanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Taiwan in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.TaiwanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTSC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.NTSCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NTSC in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.NTSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.PALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PAL in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.PALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note_HighPriority() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.Note_HighPriorityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Note_HighPriority in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.Note_HighPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MV_Group_Criteria() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.MV_Group_CriteriaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MV_Group_Criteria in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.MV_Group_CriteriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MV_Volume_Number() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.MV_Volume_NumberColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MV_Volume_Number in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.MV_Volume_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Publisher() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.PublisherColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Publisher in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.PublisherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.GrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gr in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.GrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.HuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Hu in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.HuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Found_In() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.Found_InColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Found_In in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.Found_InColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.ArColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ar in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.ArColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Be() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.BeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Be in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.BeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Tag_Parser.CzColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Cz in Tabelle tbl_Tag_Parser ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Tag_Parser.CzColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
