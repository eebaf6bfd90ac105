Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Similarity_Calculation_ConfigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeight_203_AgeONull()
            Me(Me.tabletbl_Similarity_Calculation_Config.Weight_203_AgeOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeight_204_AgePNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation_Config.Weight_204_AgePColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeight_204_AgePNull()
            Me(Me.tabletbl_Similarity_Calculation_Config.Weight_204_AgePColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeight_205_Rating_DescriptorsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation_Config.Weight_205_Rating_DescriptorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeight_205_Rating_DescriptorsNull()
            Me(Me.tabletbl_Similarity_Calculation_Config.Weight_205_Rating_DescriptorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeight_206_Other_AttributesNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation_Config.Weight_206_Other_AttributesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeight_206_Other_AttributesNull()
            Me(Me.tabletbl_Similarity_Calculation_Config.Weight_206_Other_AttributesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeight_207_Multiplayer_AttributesNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation_Config.Weight_207_Multiplayer_AttributesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeight_207_Multiplayer_AttributesNull()
            Me(Me.tabletbl_Similarity_Calculation_Config.Weight_207_Multiplayer_AttributesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeight_301_Group_MembershipNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation_Config.Weight_301_Group_MembershipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeight_301_Group_MembershipNull()
            Me(Me.tabletbl_Similarity_Calculation_Config.Weight_301_Group_MembershipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeight_401_StaffNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation_Config.Weight_401_StaffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeight_401_StaffNull()
            Me(Me.tabletbl_Similarity_Calculation_Config.Weight_401_StaffColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results As src_ucr_Emulation_cmb_Similarity_Calculation_ResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results = CType(Me.Table,src_ucr_Emulation_cmb_Similarity_Calculation_ResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Similarity_Calculation_Results() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.id_Similarity_Calculation_ResultsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Similarity_Calculation_Results in Tabelle src_ucr_Emulation_c"& _ 
                            "mb_Similarity_Calculation_Results ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.id_Similarity_Calculation_ResultsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle src_ucr_Emulation_cmb_Similarity_Calculation_Re"& _ 
                            "sults ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Similarity_Calculation_ResultsNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.id_Similarity_Calculation_ResultsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Similarity_Calculation_ResultsNull()
            Me(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.id_Similarity_Calculation_ResultsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tablesrc_ucr_Emulation_cmb_Similarity_Calculation_Results.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_Emu_Games_Have_Want_List_ItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Emu_Games_Have_Want_List_Items As tbl_Emu_Games_Have_Want_List_ItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Emu_Games_Have_Want_List_Items = CType(Me.Table,tbl_Emu_Games_Have_Want_List_ItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emu_Games_Have_Want_List_Items() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.id_Emu_Games_Have_Want_List_ItemsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emu_Games_Have_Want_List_Items in Tabelle tbl_Emu_Games_Have_"& _ 
                            "Want_List_Items ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.id_Emu_Games_Have_Want_List_ItemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emu_Games() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.id_Emu_GamesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emu_Games in Tabelle tbl_Emu_Games_Have_Want_List_Items ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.id_Emu_GamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emu_Games_Have_Want_Lists() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.id_Emu_Games_Have_Want_ListsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emu_Games_Have_Want_Lists in Tabelle tbl_Emu_Games_Have_Want"& _ 
                            "_List_Items ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.id_Emu_Games_Have_Want_ListsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Description in Tabelle tbl_Emu_Games_Have_Want_List_Items ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Comments in Tabelle tbl_Emu_Games_Have_Want_List_Items ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Purchase_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Purchase_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Purchase_Date in Tabelle tbl_Emu_Games_Have_Want_List_Items ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Purchase_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Purchase_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Purchase_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Purchase_Price in Tabelle tbl_Emu_Games_Have_Want_List_Items ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Purchase_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Currency in Tabelle tbl_Emu_Games_Have_Want_List_Items ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Purchase_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Purchase_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Purchase_Location in Tabelle tbl_Emu_Games_Have_Want_List_Items "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Purchase_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Willing_to_Trade() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Willing_to_TradeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Willing_to_Trade in Tabelle tbl_Emu_Games_Have_Want_List_Items "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Willing_to_TradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Location in Tabelle tbl_Emu_Games_Have_Want_List_Items ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Box_id_Moby_Have_Want_List_Item_Detail_Conditions() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Box_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Box_id_Moby_Have_Want_List_Item_Detail_Conditions in Tabelle tbl"& _ 
                            "_Emu_Games_Have_Want_List_Items ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Box_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Box_Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Box_CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Box_Comments in Tabelle tbl_Emu_Games_Have_Want_List_Items ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Box_CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Media_id_Moby_Have_Want_List_Item_Detail_Conditions() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Media_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Media_id_Moby_Have_Want_List_Item_Detail_Conditions in Tabelle t"& _ 
                            "bl_Emu_Games_Have_Want_List_Items ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Media_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Media_Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Media_CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Media_Comments in Tabelle tbl_Emu_Games_Have_Want_List_Items ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Media_CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Manual_id_Moby_Have_Want_List_Item_Detail_Conditions() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Manual_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Manual_id_Moby_Have_Want_List_Item_Detail_Conditions in Tabelle t"& _ 
                            "bl_Emu_Games_Have_Want_List_Items ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Manual_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Manual_Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Manual_CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Manual_Comments in Tabelle tbl_Emu_Games_Have_Want_List_Items ist"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Manual_CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Catalog_id_Moby_Have_Want_List_Item_Detail_Conditions() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Catalog_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Catalog_id_Moby_Have_Want_List_Item_Detail_Conditions in Tabelle "& _ 
                            "tbl_Emu_Games_Have_Want_List_Items ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Catalog_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Catalog_Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Catalog_CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Catalog_Comments in Tabelle tbl_Emu_Games_Have_Want_List_Items i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Catalog_CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Reference_Card_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Reference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions in "& _ 
                            "Tabelle tbl_Emu_Games_Have_Want_List_Items ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emu_Games_Have_Want_List_Items.Reference_Card_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
