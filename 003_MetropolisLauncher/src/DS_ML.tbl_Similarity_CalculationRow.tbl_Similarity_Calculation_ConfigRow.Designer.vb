Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Similarity_CalculationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_113_Interface_ControlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._113_Interface_ControlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_113_Interface_ControlNull()
            Me(Me.tabletbl_Similarity_Calculation._113_Interface_ControlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_114_DLC_AddonNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._114_DLC_AddonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_114_DLC_AddonNull()
            Me(Me.tabletbl_Similarity_Calculation._114_DLC_AddonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_115_Special_EditionNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._115_Special_EditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_115_Special_EditionNull()
            Me(Me.tabletbl_Similarity_Calculation._115_Special_EditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_201_MinPlayersNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._201_MinPlayersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_201_MinPlayersNull()
            Me(Me.tabletbl_Similarity_Calculation._201_MinPlayersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_202_MaxPlayersNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._202_MaxPlayersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_202_MaxPlayersNull()
            Me(Me.tabletbl_Similarity_Calculation._202_MaxPlayersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_203_AgeONull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._203_AgeOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_203_AgeONull()
            Me(Me.tabletbl_Similarity_Calculation._203_AgeOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_204_AgePNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._204_AgePColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_204_AgePNull()
            Me(Me.tabletbl_Similarity_Calculation._204_AgePColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_205_Rating_DescriptorsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._205_Rating_DescriptorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_205_Rating_DescriptorsNull()
            Me(Me.tabletbl_Similarity_Calculation._205_Rating_DescriptorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_206_Other_AttributesNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._206_Other_AttributesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_206_Other_AttributesNull()
            Me(Me.tabletbl_Similarity_Calculation._206_Other_AttributesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_207_Multiplayer_AttributesNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._207_Multiplayer_AttributesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_207_Multiplayer_AttributesNull()
            Me(Me.tabletbl_Similarity_Calculation._207_Multiplayer_AttributesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_301_Group_MembershipNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._301_Group_MembershipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_301_Group_MembershipNull()
            Me(Me.tabletbl_Similarity_Calculation._301_Group_MembershipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_401_StaffNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation._401_StaffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_401_StaffNull()
            Me(Me.tabletbl_Similarity_Calculation._401_StaffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSimilarityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Similarity_Calculation.SimilarityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSimilarityNull()
            Me(Me.tabletbl_Similarity_Calculation.SimilarityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_Similarity_Calculation_ConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Similarity_Calculation_Config As tbl_Similarity_Calculation_ConfigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Similarity_Calculation_Config = CType(Me.Table,tbl_Similarity_Calculation_ConfigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Similarity_Calculation_Config() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.id_Similarity_Calculation_ConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Similarity_Calculation_Config in Tabelle tbl_Similarity_Cal"& _ 
                            "culation_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.id_Similarity_Calculation_ConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle tbl_Similarity_Calculation_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_001_Platform() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_001_PlatformColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_001_Platform in Tabelle tbl_Similarity_Calculation_Confi"& _ 
                            "g ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_001_PlatformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_002_MobyRank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_002_MobyRankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_002_MobyRank in Tabelle tbl_Similarity_Calculation_Co"& _ 
                            "nfig ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_002_MobyRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_003_MobyScore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_003_MobyScoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_003_MobyScore in Tabelle tbl_Similarity_Calculation_Co"& _ 
                            "nfig ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_003_MobyScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_004_Publisher() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_004_PublisherColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_004_Publisher in Tabelle tbl_Similarity_Calculation_Con"& _ 
                            "fig ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_004_PublisherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_005_Developer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_005_DeveloperColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_005_Developer in Tabelle tbl_Similarity_Calculation_Con"& _ 
                            "fig ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_005_DeveloperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_006_Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_006_YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_006_Year in Tabelle tbl_Similarity_Calculation_Config "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_006_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_101_Basic_Genres() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_101_Basic_GenresColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_101_Basic_Genres in Tabelle tbl_Similarity_Calculation_"& _ 
                            "Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_101_Basic_GenresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_102_Perspectives() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_102_PerspectivesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_102_Perspectives in Tabelle tbl_Similarity_Calculation_"& _ 
                            "Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_102_PerspectivesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_103_Sports_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_103_Sports_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_103_Sports_Themes in Tabelle tbl_Similarity_Calculation_"& _ 
                            "Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_103_Sports_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_104_Non_Sports_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_104_Non_Sports_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_104_Non_Sports_Themes in Tabelle tbl_Similarity_Calcul"& _ 
                            "ation_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_104_Non_Sports_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_105_Educational_Categories() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_105_Educational_CategoriesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_105_Educational_Categories in Tabelle tbl_Similarity_Ca"& _ 
                            "lculation_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_105_Educational_CategoriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_106_Other_Attributes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_106_Other_AttributesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_106_Other_Attributes in Tabelle tbl_Similarity_Calculati"& _ 
                            "on_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_106_Other_AttributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_107_Visual_Presentation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_107_Visual_PresentationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_107_Visual_Presentation in Tabelle tbl_Similarity_Calcu"& _ 
                            "lation_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_107_Visual_PresentationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_108_Gameplay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_108_GameplayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_108_Gameplay in Tabelle tbl_Similarity_Calculation_Conf"& _ 
                            "ig ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_108_GameplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_109_Pacing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_109_PacingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_109_Pacing in Tabelle tbl_Similarity_Calculation_Confi"& _ 
                            "g ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_109_PacingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_110_Narrative_Theme_Topic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_110_Narrative_Theme_TopicColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_110_Narrative_Theme_Topic in Tabelle tbl_Similarity_Cal"& _ 
                            "culation_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_110_Narrative_Theme_TopicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_111_Setting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_111_SettingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_111_Setting in Tabelle tbl_Similarity_Calculation_Confi"& _ 
                            "g ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_111_SettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_112_Vehicular_Themes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_112_Vehicular_ThemesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_112_Vehicular_Themes in Tabelle tbl_Similarity_Calculat"& _ 
                            "ion_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_112_Vehicular_ThemesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight_113_Interface_Control() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Similarity_Calculation_Config.Weight_113_Interface_ControlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weight_113_Interface_Control in Tabelle tbl_Similarity_Calcula"& _ 
                            "tion_Config ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Similarity_Calculation_Config.Weight_113_Interface_ControlColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
