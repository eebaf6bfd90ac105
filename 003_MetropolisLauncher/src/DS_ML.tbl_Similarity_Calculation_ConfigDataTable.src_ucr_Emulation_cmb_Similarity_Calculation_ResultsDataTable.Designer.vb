Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Similarity_Calculation_ConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_Similarity_Calculation_ConfigRow)
        
        Private columnid_Similarity_Calculation_Config As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnWeight_001_Platform As Global.System.Data.DataColumn
        
        Private columnWeight_002_MobyRank As Global.System.Data.DataColumn
        
        Private columnWeight_003_MobyScore As Global.System.Data.DataColumn
        
        Private columnWeight_004_Publisher As Global.System.Data.DataColumn
        
        Private columnWeight_005_Developer As Global.System.Data.DataColumn
        
        Private columnWeight_006_Year As Global.System.Data.DataColumn
        
        Private columnWeight_101_Basic_Genres As Global.System.Data.DataColumn
        
        Private columnWeight_102_Perspectives As Global.System.Data.DataColumn
        
        Private columnWeight_103_Sports_Themes As Global.System.Data.DataColumn
        
        Private columnWeight_104_Non_Sports_Themes As Global.System.Data.DataColumn
        
        Private columnWeight_105_Educational_Categories As Global.System.Data.DataColumn
        
        Private columnWeight_106_Other_Attributes As Global.System.Data.DataColumn
        
        Private columnWeight_107_Visual_Presentation As Global.System.Data.DataColumn
        
        Private columnWeight_108_Gameplay As Global.System.Data.DataColumn
        
        Private columnWeight_109_Pacing As Global.System.Data.DataColumn
        
        Private columnWeight_110_Narrative_Theme_Topic As Global.System.Data.DataColumn
        
        Private columnWeight_111_Setting As Global.System.Data.DataColumn
        
        Private columnWeight_112_Vehicular_Themes As Global.System.Data.DataColumn
        
        Private columnWeight_113_Interface_Control As Global.System.Data.DataColumn
        
        Private columnWeight_114_DLC_Addon As Global.System.Data.DataColumn
        
        Private columnWeight_115_Special_Edition As Global.System.Data.DataColumn
        
        Private columnWeight_201_MinPlayers As Global.System.Data.DataColumn
        
        Private columnWeight_202_MaxPlayers As Global.System.Data.DataColumn
        
        Private columnWeight_203_AgeO As Global.System.Data.DataColumn
        
        Private columnWeight_204_AgeP As Global.System.Data.DataColumn
        
        Private columnWeight_205_Rating_Descriptors As Global.System.Data.DataColumn
        
        Private columnWeight_206_Other_Attributes As Global.System.Data.DataColumn
        
        Private columnWeight_207_Multiplayer_Attributes As Global.System.Data.DataColumn
        
        Private columnWeight_301_Group_Membership As Global.System.Data.DataColumn
        
        Private columnWeight_401_Staff As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Similarity_Calculation_ConfigRowChanging As tbl_Similarity_Calculation_ConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Similarity_Calculation_ConfigRowChanged As tbl_Similarity_Calculation_ConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Similarity_Calculation_ConfigRowDeleting As tbl_Similarity_Calculation_ConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_Similarity_Calculation_ConfigRowDeleted As tbl_Similarity_Calculation_ConfigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_Similarity_Calculation_ConfigRow(ByVal Name As String, ByVal Weight_001_Platform As Integer, ByVal Weight_002_MobyRank As Integer, ByVal Weight_003_MobyScore As Integer, ByVal Weight_004_Publisher As Integer, ByVal Weight_005_Developer As Integer, ByVal Weight_006_Year As Integer, ByVal Weight_101_Basic_Genres As Integer, ByVal Weight_102_Perspectives As Integer, ByVal Weight_103_Sports_Themes As Integer, ByVal Weight_104_Non_Sports_Themes As Integer, ByVal Weight_105_Educational_Categories As Integer, ByVal Weight_106_Other_Attributes As Integer, ByVal Weight_107_Visual_Presentation As Integer, ByVal Weight_108_Gameplay As Integer, ByVal Weight_109_Pacing As Integer, ByVal Weight_110_Narrative_Theme_Topic As Integer, ByVal Weight_111_Setting As Integer, ByVal Weight_112_Vehicular_Themes As Integer, ByVal Weight_113_Interface_Control As Integer, ByVal Weight_114_DLC_Addon As Integer, ByVal Weight_115_Special_Edition As Integer, ByVal Weight_201_MinPlayers As Integer, ByVal Weight_202_MaxPlayers As Integer, ByVal Weight_203_AgeO As Integer, ByVal Weight_204_AgeP As Integer, ByVal Weight_205_Rating_Descriptors As Integer, ByVal Weight_206_Other_Attributes As Integer, ByVal Weight_207_Multiplayer_Attributes As Integer, ByVal Weight_301_Group_Membership As Integer, ByVal Weight_401_Staff As Integer) As tbl_Similarity_Calculation_ConfigRow
            Dim rowtbl_Similarity_Calculation_ConfigRow As tbl_Similarity_Calculation_ConfigRow = CType(Me.NewRow,tbl_Similarity_Calculation_ConfigRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Weight_001_Platform, Weight_002_MobyRank, Weight_003_MobyScore, Weight_004_Publisher, Weight_005_Developer, Weight_006_Year, Weight_101_Basic_Genres, Weight_102_Perspectives, Weight_103_Sports_Themes, Weight_104_Non_Sports_Themes, Weight_105_Educational_Categories, Weight_106_Other_Attributes, Weight_107_Visual_Presentation, Weight_108_Gameplay, Weight_109_Pacing, Weight_110_Narrative_Theme_Topic, Weight_111_Setting, Weight_112_Vehicular_Themes, Weight_113_Interface_Control, Weight_114_DLC_Addon, Weight_115_Special_Edition, Weight_201_MinPlayers, Weight_202_MaxPlayers, Weight_203_AgeO, Weight_204_AgeP, Weight_205_Rating_Descriptors, Weight_206_Other_Attributes, Weight_207_Multiplayer_Attributes, Weight_301_Group_Membership, Weight_401_Staff}
            rowtbl_Similarity_Calculation_ConfigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_Similarity_Calculation_ConfigRow)
            Return rowtbl_Similarity_Calculation_ConfigRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_Similarity_Calculation_ConfigDataTable = CType(MyBase.Clone,tbl_Similarity_Calculation_ConfigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_Similarity_Calculation_ConfigDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_Similarity_Calculation_Config = MyBase.Columns("id_Similarity_Calculation_Config")
            Me.columnName = MyBase.Columns("Name")
            Me.columnWeight_001_Platform = MyBase.Columns("Weight_001_Platform")
            Me.columnWeight_002_MobyRank = MyBase.Columns("Weight_002_MobyRank")
            Me.columnWeight_003_MobyScore = MyBase.Columns("Weight_003_MobyScore")
            Me.columnWeight_004_Publisher = MyBase.Columns("Weight_004_Publisher")
            Me.columnWeight_005_Developer = MyBase.Columns("Weight_005_Developer")
            Me.columnWeight_006_Year = MyBase.Columns("Weight_006_Year")
            Me.columnWeight_101_Basic_Genres = MyBase.Columns("Weight_101_Basic_Genres")
            Me.columnWeight_102_Perspectives = MyBase.Columns("Weight_102_Perspectives")
            Me.columnWeight_103_Sports_Themes = MyBase.Columns("Weight_103_Sports_Themes")
            Me.columnWeight_104_Non_Sports_Themes = MyBase.Columns("Weight_104_Non_Sports_Themes")
            Me.columnWeight_105_Educational_Categories = MyBase.Columns("Weight_105_Educational_Categories")
            Me.columnWeight_106_Other_Attributes = MyBase.Columns("Weight_106_Other_Attributes")
            Me.columnWeight_107_Visual_Presentation = MyBase.Columns("Weight_107_Visual_Presentation")
            Me.columnWeight_108_Gameplay = MyBase.Columns("Weight_108_Gameplay")
            Me.columnWeight_109_Pacing = MyBase.Columns("Weight_109_Pacing")
            Me.columnWeight_110_Narrative_Theme_Topic = MyBase.Columns("Weight_110_Narrative_Theme_Topic")
            Me.columnWeight_111_Setting = MyBase.Columns("Weight_111_Setting")
            Me.columnWeight_112_Vehicular_Themes = MyBase.Columns("Weight_112_Vehicular_Themes")
            Me.columnWeight_113_Interface_Control = MyBase.Columns("Weight_113_Interface_Control")
            Me.columnWeight_114_DLC_Addon = MyBase.Columns("Weight_114_DLC_Addon")
            Me.columnWeight_115_Special_Edition = MyBase.Columns("Weight_115_Special_Edition")
            Me.columnWeight_201_MinPlayers = MyBase.Columns("Weight_201_MinPlayers")
            Me.columnWeight_202_MaxPlayers = MyBase.Columns("Weight_202_MaxPlayers")
            Me.columnWeight_203_AgeO = MyBase.Columns("Weight_203_AgeO")
            Me.columnWeight_204_AgeP = MyBase.Columns("Weight_204_AgeP")
            Me.columnWeight_205_Rating_Descriptors = MyBase.Columns("Weight_205_Rating_Descriptors")
            Me.columnWeight_206_Other_Attributes = MyBase.Columns("Weight_206_Other_Attributes")
            Me.columnWeight_207_Multiplayer_Attributes = MyBase.Columns("Weight_207_Multiplayer_Attributes")
            Me.columnWeight_301_Group_Membership = MyBase.Columns("Weight_301_Group_Membership")
            Me.columnWeight_401_Staff = MyBase.Columns("Weight_401_Staff")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_Similarity_Calculation_Config = New Global.System.Data.DataColumn("id_Similarity_Calculation_Config", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Similarity_Calculation_Config)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnWeight_001_Platform = New Global.System.Data.DataColumn("Weight_001_Platform", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_001_Platform)
            Me.columnWeight_002_MobyRank = New Global.System.Data.DataColumn("Weight_002_MobyRank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_002_MobyRank)
            Me.columnWeight_003_MobyScore = New Global.System.Data.DataColumn("Weight_003_MobyScore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_003_MobyScore)
            Me.columnWeight_004_Publisher = New Global.System.Data.DataColumn("Weight_004_Publisher", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_004_Publisher)
            Me.columnWeight_005_Developer = New Global.System.Data.DataColumn("Weight_005_Developer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_005_Developer)
            Me.columnWeight_006_Year = New Global.System.Data.DataColumn("Weight_006_Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_006_Year)
            Me.columnWeight_101_Basic_Genres = New Global.System.Data.DataColumn("Weight_101_Basic_Genres", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_101_Basic_Genres)
            Me.columnWeight_102_Perspectives = New Global.System.Data.DataColumn("Weight_102_Perspectives", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_102_Perspectives)
            Me.columnWeight_103_Sports_Themes = New Global.System.Data.DataColumn("Weight_103_Sports_Themes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_103_Sports_Themes)
            Me.columnWeight_104_Non_Sports_Themes = New Global.System.Data.DataColumn("Weight_104_Non_Sports_Themes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_104_Non_Sports_Themes)
            Me.columnWeight_105_Educational_Categories = New Global.System.Data.DataColumn("Weight_105_Educational_Categories", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_105_Educational_Categories)
            Me.columnWeight_106_Other_Attributes = New Global.System.Data.DataColumn("Weight_106_Other_Attributes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_106_Other_Attributes)
            Me.columnWeight_107_Visual_Presentation = New Global.System.Data.DataColumn("Weight_107_Visual_Presentation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_107_Visual_Presentation)
            Me.columnWeight_108_Gameplay = New Global.System.Data.DataColumn("Weight_108_Gameplay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_108_Gameplay)
            Me.columnWeight_109_Pacing = New Global.System.Data.DataColumn("Weight_109_Pacing", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_109_Pacing)
            Me.columnWeight_110_Narrative_Theme_Topic = New Global.System.Data.DataColumn("Weight_110_Narrative_Theme_Topic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_110_Narrative_Theme_Topic)
            Me.columnWeight_111_Setting = New Global.System.Data.DataColumn("Weight_111_Setting", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_111_Setting)
            Me.columnWeight_112_Vehicular_Themes = New Global.System.Data.DataColumn("Weight_112_Vehicular_Themes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_112_Vehicular_Themes)
            Me.columnWeight_113_Interface_Control = New Global.System.Data.DataColumn("Weight_113_Interface_Control", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_113_Interface_Control)
            Me.columnWeight_114_DLC_Addon = New Global.System.Data.DataColumn("Weight_114_DLC_Addon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_114_DLC_Addon)
            Me.columnWeight_115_Special_Edition = New Global.System.Data.DataColumn("Weight_115_Special_Edition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_115_Special_Edition)
            Me.columnWeight_201_MinPlayers = New Global.System.Data.DataColumn("Weight_201_MinPlayers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_201_MinPlayers)
            Me.columnWeight_202_MaxPlayers = New Global.System.Data.DataColumn("Weight_202_MaxPlayers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_202_MaxPlayers)
            Me.columnWeight_203_AgeO = New Global.System.Data.DataColumn("Weight_203_AgeO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_203_AgeO)
            Me.columnWeight_204_AgeP = New Global.System.Data.DataColumn("Weight_204_AgeP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_204_AgeP)
            Me.columnWeight_205_Rating_Descriptors = New Global.System.Data.DataColumn("Weight_205_Rating_Descriptors", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_205_Rating_Descriptors)
            Me.columnWeight_206_Other_Attributes = New Global.System.Data.DataColumn("Weight_206_Other_Attributes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_206_Other_Attributes)
            Me.columnWeight_207_Multiplayer_Attributes = New Global.System.Data.DataColumn("Weight_207_Multiplayer_Attributes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_207_Multiplayer_Attributes)
            Me.columnWeight_301_Group_Membership = New Global.System.Data.DataColumn("Weight_301_Group_Membership", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_301_Group_Membership)
            Me.columnWeight_401_Staff = New Global.System.Data.DataColumn("Weight_401_Staff", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_401_Staff)
            Me.columnid_Similarity_Calculation_Config.AutoIncrement = true
            Me.columnid_Similarity_Calculation_Config.AutoIncrementSeed = -1
            Me.columnid_Similarity_Calculation_Config.AutoIncrementStep = -1
            Me.columnName.DefaultValue = CType("<New Config>",String)
            Me.columnWeight_001_Platform.DefaultValue = CType(1,Integer)
            Me.columnWeight_002_MobyRank.DefaultValue = CType(1,Integer)
            Me.columnWeight_003_MobyScore.DefaultValue = CType(1,Integer)
            Me.columnWeight_004_Publisher.DefaultValue = CType(1,Integer)
            Me.columnWeight_005_Developer.DefaultValue = CType(1,Integer)
            Me.columnWeight_006_Year.DefaultValue = CType(1,Integer)
            Me.columnWeight_101_Basic_Genres.DefaultValue = CType(1,Integer)
            Me.columnWeight_102_Perspectives.DefaultValue = CType(1,Integer)
            Me.columnWeight_103_Sports_Themes.DefaultValue = CType(1,Integer)
            Me.columnWeight_104_Non_Sports_Themes.DefaultValue = CType(1,Integer)
            Me.columnWeight_105_Educational_Categories.DefaultValue = CType(1,Integer)
            Me.columnWeight_106_Other_Attributes.DefaultValue = CType(1,Integer)
            Me.columnWeight_107_Visual_Presentation.DefaultValue = CType(1,Integer)
            Me.columnWeight_108_Gameplay.DefaultValue = CType(1,Integer)
            Me.columnWeight_109_Pacing.DefaultValue = CType(1,Integer)
            Me.columnWeight_110_Narrative_Theme_Topic.DefaultValue = CType(1,Integer)
            Me.columnWeight_111_Setting.DefaultValue = CType(1,Integer)
            Me.columnWeight_112_Vehicular_Themes.DefaultValue = CType(1,Integer)
            Me.columnWeight_113_Interface_Control.DefaultValue = CType(1,Integer)
            Me.columnWeight_114_DLC_Addon.DefaultValue = CType(1,Integer)
            Me.columnWeight_115_Special_Edition.DefaultValue = CType(1,Integer)
            Me.columnWeight_201_MinPlayers.DefaultValue = CType(1,Integer)
            Me.columnWeight_202_MaxPlayers.DefaultValue = CType(1,Integer)
            Me.columnWeight_203_AgeO.DefaultValue = CType(1,Integer)
            Me.columnWeight_204_AgeP.DefaultValue = CType(1,Integer)
            Me.columnWeight_205_Rating_Descriptors.DefaultValue = CType(1,Integer)
            Me.columnWeight_206_Other_Attributes.DefaultValue = CType(1,Integer)
            Me.columnWeight_207_Multiplayer_Attributes.DefaultValue = CType(1,Integer)
            Me.columnWeight_301_Group_Membership.DefaultValue = CType(1,Integer)
            Me.columnWeight_401_Staff.DefaultValue = CType(1,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl_Similarity_Calculation_ConfigRow() As tbl_Similarity_Calculation_ConfigRow
            Return CType(Me.NewRow,tbl_Similarity_Calculation_ConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_Similarity_Calculation_ConfigRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_Similarity_Calculation_ConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_Similarity_Calculation_ConfigRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_Similarity_Calculation_ConfigRowChanged(Me, New tbl_Similarity_Calculation_ConfigRowChangeEvent(CType(e.Row,tbl_Similarity_Calculation_ConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_Similarity_Calculation_ConfigRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_Similarity_Calculation_ConfigRowChanging(Me, New tbl_Similarity_Calculation_ConfigRowChangeEvent(CType(e.Row,tbl_Similarity_Calculation_ConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_Similarity_Calculation_ConfigRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_Similarity_Calculation_ConfigRowDeleted(Me, New tbl_Similarity_Calculation_ConfigRowChangeEvent(CType(e.Row,tbl_Similarity_Calculation_ConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_Similarity_Calculation_ConfigRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_Similarity_Calculation_ConfigRowDeleting(Me, New tbl_Similarity_Calculation_ConfigRowChangeEvent(CType(e.Row,tbl_Similarity_Calculation_ConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl_Similarity_Calculation_ConfigRow(ByVal row As tbl_Similarity_Calculation_ConfigRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_ML = New DS_ML()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_Similarity_Calculation_ConfigDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class src_ucr_Emulation_cmb_Similarity_Calculation_ResultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRow)
        
        Private columnid_Similarity_Calculation_Results As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "src_ucr_Emulation_cmb_Similarity_Calculation_Results"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_Similarity_Calculation_ResultsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_Similarity_Calculation_Results
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRow
            Get
                Return CType(Me.Rows(index),src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRowChanging As src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRowChanged As src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRowDeleting As src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRowDeleted As src_ucr_Emulation_cmb_Similarity_Calculation_ResultsRowChangeEventHandler
        
    End Class
    
End Class
