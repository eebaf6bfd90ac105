Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_Total_DOS_Launcher_ConfigsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Total_DOS_Launcher_Configs As tbl_Total_DOS_Launcher_ConfigsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cachelocation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Total_DOS_Launcher_Configs.cachelocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte cachelocation in Tabelle tbl_Total_DOS_Launcher_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Total_DOS_Launcher_Configs.cachelocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property userlevel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Total_DOS_Launcher_Configs.userlevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte userlevel in Tabelle tbl_Total_DOS_Launcher_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Total_DOS_Launcher_Configs.userlevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property forcelogging() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Total_DOS_Launcher_Configs.forceloggingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte forcelogging in Tabelle tbl_Total_DOS_Launcher_Configs ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Total_DOS_Launcher_Configs.forceloggingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property swapping() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Total_DOS_Launcher_Configs.swappingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte swapping in Tabelle tbl_Total_DOS_Launcher_Configs ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Total_DOS_Launcher_Configs.swappingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preloading() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Total_DOS_Launcher_Configs.preloadingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte preloading in Tabelle tbl_Total_DOS_Launcher_Configs ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Total_DOS_Launcher_Configs.preloadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pauseafterrun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Total_DOS_Launcher_Configs.pauseafterrunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pauseafterrun in Tabelle tbl_Total_DOS_Launcher_Configs ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Total_DOS_Launcher_Configs.pauseafterrunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VESA() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Total_DOS_Launcher_Configs.VESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VESA in Tabelle tbl_Total_DOS_Launcher_Configs ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Total_DOS_Launcher_Configs.VESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Total_DOS_Launcher_ConfigsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.id_Total_DOS_Launcher_ConfigsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Total_DOS_Launcher_ConfigsNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.id_Total_DOS_Launcher_ConfigsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.DisplayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayNameNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.DisplayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsproglocationsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.proglocationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetproglocationsNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.proglocationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscachelocationNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.cachelocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcachelocationNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.cachelocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsuserlevelNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.userlevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetuserlevelNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.userlevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsforceloggingNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.forceloggingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetforceloggingNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.forceloggingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsswappingNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.swappingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetswappingNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.swappingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspreloadingNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.preloadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpreloadingNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.preloadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspauseafterrunNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.pauseafterrunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpauseafterrunNull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.pauseafterrunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVESANull() As Boolean
            Return Me.IsNull(Me.tabletbl_Total_DOS_Launcher_Configs.VESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVESANull()
            Me(Me.tabletbl_Total_DOS_Launcher_Configs.VESAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tbl_Cheevo_ChallengesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Cheevo_Challenges As tbl_Cheevo_ChallengesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Cheevo_Challenges = CType(Me.Table,tbl_Cheevo_ChallengesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Cheevo_Challenges() As Long
            Get
                Return CType(Me(Me.tabletbl_Cheevo_Challenges.id_Cheevo_ChallengesColumn),Long)
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges.id_Cheevo_ChallengesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle tbl_Cheevo_Challenges ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property created() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges.createdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte created in Tabelle tbl_Cheevo_Challenges ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges.createdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property updated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges.updatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte updated in Tabelle tbl_Cheevo_Challenges ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges.updatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Cheevo_Challenges.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tabletbl_Cheevo_Challenges.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscreatedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Cheevo_Challenges.createdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcreatedNull()
            Me(Me.tabletbl_Cheevo_Challenges.createdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsupdatedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Cheevo_Challenges.updatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetupdatedNull()
            Me(Me.tabletbl_Cheevo_Challenges.updatedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_Cheevo_Challenges_CheevosRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Cheevo_Challenges_Cheevos As tbl_Cheevo_Challenges_CheevosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Cheevo_Challenges_Cheevos = CType(Me.Table,tbl_Cheevo_Challenges_CheevosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Cheevo_Challenges_Cheevos() As Long
            Get
                Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.id_Cheevo_Challenges_CheevosColumn),Long)
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.id_Cheevo_Challenges_CheevosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Cheevo_Challenges() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.id_Cheevo_ChallengesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Cheevo_Challenges in Tabelle tbl_Cheevo_Challenges_Cheevos "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.id_Cheevo_ChallengesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheevoType() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.CheevoTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CheevoType in Tabelle tbl_Cheevo_Challenges_Cheevos ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.CheevoTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tier() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.TierColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Tier in Tabelle tbl_Cheevo_Challenges_Cheevos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.TierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emu_Games() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.id_Emu_GamesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emu_Games in Tabelle tbl_Cheevo_Challenges_Cheevos ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.id_Emu_GamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cheevo_GameName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.Cheevo_GameNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Cheevo_GameName in Tabelle tbl_Cheevo_Challenges_Cheevos ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.Cheevo_GameNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cheevo_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.Cheevo_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Cheevo_ID in Tabelle tbl_Cheevo_Challenges_Cheevos ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.Cheevo_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cheevo_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.Cheevo_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Cheevo_Title in Tabelle tbl_Cheevo_Challenges_Cheevos ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.Cheevo_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_Cheevo_Title_with_Points() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.tmp_Cheevo_Title_with_PointsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tmp_Cheevo_Title_with_Points in Tabelle tbl_Cheevo_Challenges"& _ 
                            "_Cheevos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.tmp_Cheevo_Title_with_PointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_Cheevo_Title_with_Points_and_Mode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.tmp_Cheevo_Title_with_Points_and_ModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tmp_Cheevo_Title_with_Points_and_Mode in Tabelle tbl_Cheevo_C"& _ 
                            "hallenges_Cheevos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.tmp_Cheevo_Title_with_Points_and_ModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cheevo_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Cheevo_Challenges_Cheevos.Cheevo_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Cheevo_Description in Tabelle tbl_Cheevo_Challenges_Cheevos i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Cheevo_Challenges_Cheevos.Cheevo_DescriptionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
