Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Emu_Games_Have_Want_List_ItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_Emu_Games_Have_Want_List_ItemsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Media_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedia_id_Moby_Have_Want_List_Item_Detail_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Media_CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedia_Comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Manual_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManual_id_Moby_Have_Want_List_Item_Detail_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Manual_CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManual_Comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Catalog_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalog_id_Moby_Have_Want_List_Item_Detail_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Catalog_CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalog_Comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reference_Card_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reference_Card_CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_Card_Comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Additional_Items_id_Moby_Have_Want_List_Item_Detail_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditional_Items_id_Moby_Have_Want_List_Item_Detail_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Additional_Items_CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditional_Items_Comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tmp_GameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmp_Game
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tmp_PlatformColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmp_Platform
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tbl_Emu_Games_Have_Want_List_ItemsRow
            Get
                Return CType(Me.Rows(index),tbl_Emu_Games_Have_Want_List_ItemsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Emu_Games_Have_Want_List_ItemsRowChanging As tbl_Emu_Games_Have_Want_List_ItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Emu_Games_Have_Want_List_ItemsRowChanged As tbl_Emu_Games_Have_Want_List_ItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Emu_Games_Have_Want_List_ItemsRowDeleting As tbl_Emu_Games_Have_Want_List_ItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Emu_Games_Have_Want_List_ItemsRowDeleted As tbl_Emu_Games_Have_Want_List_ItemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl_Emu_Games_Have_Want_List_ItemsRow(ByVal row As tbl_Emu_Games_Have_Want_List_ItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_Emu_Games_Have_Want_List_ItemsRow( _
                    ByVal id_Emu_Games_Have_Want_List_Items As Long,  _
                    ByVal id_Emu_Games As Long,  _
                    ByVal id_Emu_Games_Have_Want_Lists As Long,  _
                    ByVal Description As String,  _
                    ByVal Comments As String,  _
                    ByVal Purchase_Date As Date,  _
                    ByVal Purchase_Price As Decimal,  _
                    ByVal Currency As String,  _
                    ByVal Purchase_Location As String,  _
                    ByVal Willing_to_Trade As Boolean,  _
                    ByVal Location As String,  _
                    ByVal Box_id_Moby_Have_Want_List_Item_Detail_Conditions As String,  _
                    ByVal Box_Comments As String,  _
                    ByVal Media_id_Moby_Have_Want_List_Item_Detail_Conditions As Long,  _
                    ByVal Media_Comments As String,  _
                    ByVal Manual_id_Moby_Have_Want_List_Item_Detail_Conditions As Long,  _
                    ByVal Manual_Comments As String,  _
                    ByVal Catalog_id_Moby_Have_Want_List_Item_Detail_Conditions As Long,  _
                    ByVal Catalog_Comments As String,  _
                    ByVal Reference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions As Long,  _
                    ByVal Reference_Card_Comments As String,  _
                    ByVal Additional_Items_id_Moby_Have_Want_List_Item_Detail_Conditions As Long,  _
                    ByVal Additional_Items_Comments As String,  _
                    ByVal tmp_Game As String,  _
                    ByVal tmp_Platform As String) As tbl_Emu_Games_Have_Want_List_ItemsRow
            Dim rowtbl_Emu_Games_Have_Want_List_ItemsRow As tbl_Emu_Games_Have_Want_List_ItemsRow = CType(Me.NewRow,tbl_Emu_Games_Have_Want_List_ItemsRow)
            Dim columnValuesArray() As Object = New Object() {id_Emu_Games_Have_Want_List_Items, id_Emu_Games, id_Emu_Games_Have_Want_Lists, Description, Comments, Purchase_Date, Purchase_Price, Currency, Purchase_Location, Willing_to_Trade, Location, Box_id_Moby_Have_Want_List_Item_Detail_Conditions, Box_Comments, Media_id_Moby_Have_Want_List_Item_Detail_Conditions, Media_Comments, Manual_id_Moby_Have_Want_List_Item_Detail_Conditions, Manual_Comments, Catalog_id_Moby_Have_Want_List_Item_Detail_Conditions, Catalog_Comments, Reference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions, Reference_Card_Comments, Additional_Items_id_Moby_Have_Want_List_Item_Detail_Conditions, Additional_Items_Comments, tmp_Game, tmp_Platform}
            rowtbl_Emu_Games_Have_Want_List_ItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_Emu_Games_Have_Want_List_ItemsRow)
            Return rowtbl_Emu_Games_Have_Want_List_ItemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_Emu_Games_Have_Want_List_ItemsDataTable = CType(MyBase.Clone,tbl_Emu_Games_Have_Want_List_ItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_Emu_Games_Have_Want_List_ItemsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_Emu_Games_Have_Want_List_Items = MyBase.Columns("id_Emu_Games_Have_Want_List_Items")
            Me.columnid_Emu_Games = MyBase.Columns("id_Emu_Games")
            Me.columnid_Emu_Games_Have_Want_Lists = MyBase.Columns("id_Emu_Games_Have_Want_Lists")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnPurchase_Date = MyBase.Columns("Purchase_Date")
            Me.columnPurchase_Price = MyBase.Columns("Purchase_Price")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnPurchase_Location = MyBase.Columns("Purchase_Location")
            Me.columnWilling_to_Trade = MyBase.Columns("Willing_to_Trade")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnBox_id_Moby_Have_Want_List_Item_Detail_Conditions = MyBase.Columns("Box_id_Moby_Have_Want_List_Item_Detail_Conditions")
            Me.columnBox_Comments = MyBase.Columns("Box_Comments")
            Me.columnMedia_id_Moby_Have_Want_List_Item_Detail_Conditions = MyBase.Columns("Media_id_Moby_Have_Want_List_Item_Detail_Conditions")
            Me.columnMedia_Comments = MyBase.Columns("Media_Comments")
            Me.columnManual_id_Moby_Have_Want_List_Item_Detail_Conditions = MyBase.Columns("Manual_id_Moby_Have_Want_List_Item_Detail_Conditions")
            Me.columnManual_Comments = MyBase.Columns("Manual_Comments")
            Me.columnCatalog_id_Moby_Have_Want_List_Item_Detail_Conditions = MyBase.Columns("Catalog_id_Moby_Have_Want_List_Item_Detail_Conditions")
            Me.columnCatalog_Comments = MyBase.Columns("Catalog_Comments")
            Me.columnReference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions = MyBase.Columns("Reference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions")
            Me.columnReference_Card_Comments = MyBase.Columns("Reference_Card_Comments")
            Me.columnAdditional_Items_id_Moby_Have_Want_List_Item_Detail_Conditions = MyBase.Columns("Additional_Items_id_Moby_Have_Want_List_Item_Detail_Conditions")
            Me.columnAdditional_Items_Comments = MyBase.Columns("Additional_Items_Comments")
            Me.columntmp_Game = MyBase.Columns("tmp_Game")
            Me.columntmp_Platform = MyBase.Columns("tmp_Platform")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_Emu_Games_Have_Want_List_Items = New Global.System.Data.DataColumn("id_Emu_Games_Have_Want_List_Items", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Emu_Games_Have_Want_List_Items)
            Me.columnid_Emu_Games = New Global.System.Data.DataColumn("id_Emu_Games", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Emu_Games)
            Me.columnid_Emu_Games_Have_Want_Lists = New Global.System.Data.DataColumn("id_Emu_Games_Have_Want_Lists", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Emu_Games_Have_Want_Lists)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnPurchase_Date = New Global.System.Data.DataColumn("Purchase_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchase_Date)
            Me.columnPurchase_Price = New Global.System.Data.DataColumn("Purchase_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchase_Price)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnPurchase_Location = New Global.System.Data.DataColumn("Purchase_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchase_Location)
            Me.columnWilling_to_Trade = New Global.System.Data.DataColumn("Willing_to_Trade", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWilling_to_Trade)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnBox_id_Moby_Have_Want_List_Item_Detail_Conditions = New Global.System.Data.DataColumn("Box_id_Moby_Have_Want_List_Item_Detail_Conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBox_id_Moby_Have_Want_List_Item_Detail_Conditions)
            Me.columnBox_Comments = New Global.System.Data.DataColumn("Box_Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBox_Comments)
            Me.columnMedia_id_Moby_Have_Want_List_Item_Detail_Conditions = New Global.System.Data.DataColumn("Media_id_Moby_Have_Want_List_Item_Detail_Conditions", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedia_id_Moby_Have_Want_List_Item_Detail_Conditions)
            Me.columnMedia_Comments = New Global.System.Data.DataColumn("Media_Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedia_Comments)
            Me.columnManual_id_Moby_Have_Want_List_Item_Detail_Conditions = New Global.System.Data.DataColumn("Manual_id_Moby_Have_Want_List_Item_Detail_Conditions", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManual_id_Moby_Have_Want_List_Item_Detail_Conditions)
            Me.columnManual_Comments = New Global.System.Data.DataColumn("Manual_Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManual_Comments)
            Me.columnCatalog_id_Moby_Have_Want_List_Item_Detail_Conditions = New Global.System.Data.DataColumn("Catalog_id_Moby_Have_Want_List_Item_Detail_Conditions", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalog_id_Moby_Have_Want_List_Item_Detail_Conditions)
            Me.columnCatalog_Comments = New Global.System.Data.DataColumn("Catalog_Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalog_Comments)
            Me.columnReference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions = New Global.System.Data.DataColumn("Reference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_Card_id_Moby_Have_Want_List_Item_Detail_Conditions)
            Me.columnReference_Card_Comments = New Global.System.Data.DataColumn("Reference_Card_Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_Card_Comments)
            Me.columnAdditional_Items_id_Moby_Have_Want_List_Item_Detail_Conditions = New Global.System.Data.DataColumn("Additional_Items_id_Moby_Have_Want_List_Item_Detail_Conditions", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditional_Items_id_Moby_Have_Want_List_Item_Detail_Conditions)
            Me.columnAdditional_Items_Comments = New Global.System.Data.DataColumn("Additional_Items_Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditional_Items_Comments)
            Me.columntmp_Game = New Global.System.Data.DataColumn("tmp_Game", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmp_Game)
            Me.columntmp_Platform = New Global.System.Data.DataColumn("tmp_Platform", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmp_Platform)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl_Emu_Games_Have_Want_List_ItemsRow() As tbl_Emu_Games_Have_Want_List_ItemsRow
            Return CType(Me.NewRow,tbl_Emu_Games_Have_Want_List_ItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_Emu_Games_Have_Want_List_ItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_Emu_Games_Have_Want_List_ItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_Emu_Games_Have_Want_List_ItemsRowChanged(Me, New tbl_Emu_Games_Have_Want_List_ItemsRowChangeEvent(CType(e.Row,tbl_Emu_Games_Have_Want_List_ItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_Emu_Games_Have_Want_List_ItemsRowChanging(Me, New tbl_Emu_Games_Have_Want_List_ItemsRowChangeEvent(CType(e.Row,tbl_Emu_Games_Have_Want_List_ItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_Emu_Games_Have_Want_List_ItemsRowDeleted(Me, New tbl_Emu_Games_Have_Want_List_ItemsRowChangeEvent(CType(e.Row,tbl_Emu_Games_Have_Want_List_ItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_Emu_Games_Have_Want_List_ItemsRowDeleting(Me, New tbl_Emu_Games_Have_Want_List_ItemsRowChangeEvent(CType(e.Row,tbl_Emu_Games_Have_Want_List_ItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl_Emu_Games_Have_Want_List_ItemsRow(ByVal row As tbl_Emu_Games_Have_Want_List_ItemsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
