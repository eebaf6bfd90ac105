Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ttb_Open_Challenges_CheevosRow
        Inherits Global.System.Data.DataRow
        
        Private tablettb_Open_Challenges_Cheevos As ttb_Open_Challenges_CheevosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUnlocked_CasualNull()
            Me(Me.tablettb_Open_Challenges_Cheevos.Unlocked_CasualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUnlocked_HardcoreNull() As Boolean
            Return Me.IsNull(Me.tablettb_Open_Challenges_Cheevos.Unlocked_HardcoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUnlocked_HardcoreNull()
            Me(Me.tablettb_Open_Challenges_Cheevos.Unlocked_HardcoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ttb_Open_ChallengesRow
        Inherits Global.System.Data.DataRow
        
        Private tablettb_Open_Challenges As ttb_Open_ChallengesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablettb_Open_Challenges = CType(Me.Table,ttb_Open_ChallengesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Cheevo_Challenges() As Long
            Get
                Try 
                    Return CType(Me (Me.tablettb_Open_Challenges.id_Cheevo_ChallengesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Cheevo_Challenges in Tabelle ttb_Open_Challenges ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Open_Challenges.id_Cheevo_ChallengesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me (Me.tablettb_Open_Challenges.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle ttb_Open_Challenges ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Open_Challenges.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tier() As Long
            Get
                Try 
                    Return CType(Me (Me.tablettb_Open_Challenges.TierColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Tier in Tabelle ttb_Open_Challenges ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Open_Challenges.TierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxTier() As Long
            Get
                Try 
                    Return CType(Me (Me.tablettb_Open_Challenges.MaxTierColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MaxTier in Tabelle ttb_Open_Challenges ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Open_Challenges.MaxTierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayText() As String
            Get
                Try 
                    Return CType(Me (Me.tablettb_Open_Challenges.DisplayTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DisplayText in Tabelle ttb_Open_Challenges ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Open_Challenges.DisplayTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Cheevo_ChallengesNull() As Boolean
            Return Me.IsNull(Me.tablettb_Open_Challenges.id_Cheevo_ChallengesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Cheevo_ChallengesNull()
            Me(Me.tablettb_Open_Challenges.id_Cheevo_ChallengesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablettb_Open_Challenges.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tablettb_Open_Challenges.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTierNull() As Boolean
            Return Me.IsNull(Me.tablettb_Open_Challenges.TierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTierNull()
            Me(Me.tablettb_Open_Challenges.TierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxTierNull() As Boolean
            Return Me.IsNull(Me.tablettb_Open_Challenges.MaxTierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxTierNull()
            Me(Me.tablettb_Open_Challenges.MaxTierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayTextNull() As Boolean
            Return Me.IsNull(Me.tablettb_Open_Challenges.DisplayTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayTextNull()
            Me(Me.tablettb_Open_Challenges.DisplayTextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ttb_Emulators_PreLaunch_CommandsRow
        Inherits Global.System.Data.DataRow
        
        Private tablettb_Emulators_PreLaunch_Commands As ttb_Emulators_PreLaunch_CommandsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablettb_Emulators_PreLaunch_Commands = CType(Me.Table,ttb_Emulators_PreLaunch_CommandsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emulators_Pre_Post_Launch_Commands() As Long
            Get
                Return CType(Me(Me.tablettb_Emulators_PreLaunch_Commands.id_Emulators_Pre_Post_Launch_CommandsColumn),Long)
            End Get
            Set
                Me(Me.tablettb_Emulators_PreLaunch_Commands.id_Emulators_Pre_Post_Launch_CommandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emulators() As Long
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PreLaunch_Commands.id_EmulatorsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emulators in Tabelle ttb_Emulators_PreLaunch_Comman"& _ 
                            "ds ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PreLaunch_Commands.id_EmulatorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sort() As Long
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PreLaunch_Commands.SortColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sort in Tabelle ttb_Emulators_PreLaunch_Commands ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PreLaunch_Commands.SortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Directory() As String
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PreLaunch_Commands.DirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Directory in Tabelle ttb_Emulators_PreLaunch_Commands "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PreLaunch_Commands.DirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Executable() As String
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PreLaunch_Commands.ExecutableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Executable in Tabelle ttb_Emulators_PreLaunch_Commands "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PreLaunch_Commands.ExecutableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parameter() As String
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PreLaunch_Commands.ParameterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Parameter in Tabelle ttb_Emulators_PreLaunch_Commands "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PreLaunch_Commands.ParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Minimized() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PreLaunch_Commands.MinimizedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Minimized in Tabelle ttb_Emulators_PreLaunch_Commands i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PreLaunch_Commands.MinimizedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaitForExit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PreLaunch_Commands.WaitForExitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WaitForExit in Tabelle ttb_Emulators_PreLaunch_Commands "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PreLaunch_Commands.WaitForExitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_EmulatorsNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PreLaunch_Commands.id_EmulatorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_EmulatorsNull()
            Me(Me.tablettb_Emulators_PreLaunch_Commands.id_EmulatorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PreLaunch_Commands.SortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortNull()
            Me(Me.tablettb_Emulators_PreLaunch_Commands.SortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDirectoryNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PreLaunch_Commands.DirectoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDirectoryNull()
            Me(Me.tablettb_Emulators_PreLaunch_Commands.DirectoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExecutableNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PreLaunch_Commands.ExecutableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExecutableNull()
            Me(Me.tablettb_Emulators_PreLaunch_Commands.ExecutableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParameterNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PreLaunch_Commands.ParameterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParameterNull()
            Me(Me.tablettb_Emulators_PreLaunch_Commands.ParameterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMinimizedNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PreLaunch_Commands.MinimizedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMinimizedNull()
            Me(Me.tablettb_Emulators_PreLaunch_Commands.MinimizedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaitForExitNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PreLaunch_Commands.WaitForExitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaitForExitNull()
            Me(Me.tablettb_Emulators_PreLaunch_Commands.WaitForExitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ttb_Emulators_PostLaunch_CommandsRow
        Inherits Global.System.Data.DataRow
        
        Private tablettb_Emulators_PostLaunch_Commands As ttb_Emulators_PostLaunch_CommandsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablettb_Emulators_PostLaunch_Commands = CType(Me.Table,ttb_Emulators_PostLaunch_CommandsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emulators_Pre_Post_Launch_Commands() As Long
            Get
                Return CType(Me(Me.tablettb_Emulators_PostLaunch_Commands.id_Emulators_Pre_Post_Launch_CommandsColumn),Long)
            End Get
            Set
                Me(Me.tablettb_Emulators_PostLaunch_Commands.id_Emulators_Pre_Post_Launch_CommandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emulators() As Long
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PostLaunch_Commands.id_EmulatorsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Emulators in Tabelle ttb_Emulators_PostLaunch_Comman"& _ 
                            "ds ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PostLaunch_Commands.id_EmulatorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sort() As Long
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PostLaunch_Commands.SortColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sort in Tabelle ttb_Emulators_PostLaunch_Commands ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PostLaunch_Commands.SortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Directory() As String
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PostLaunch_Commands.DirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Directory in Tabelle ttb_Emulators_PostLaunch_Commands "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PostLaunch_Commands.DirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Executable() As String
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PostLaunch_Commands.ExecutableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Executable in Tabelle ttb_Emulators_PostLaunch_Commands "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PostLaunch_Commands.ExecutableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parameter() As String
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PostLaunch_Commands.ParameterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Parameter in Tabelle ttb_Emulators_PostLaunch_Commands "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PostLaunch_Commands.ParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Minimized() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PostLaunch_Commands.MinimizedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Minimized in Tabelle ttb_Emulators_PostLaunch_Commands i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PostLaunch_Commands.MinimizedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaitForExit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablettb_Emulators_PostLaunch_Commands.WaitForExitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WaitForExit in Tabelle ttb_Emulators_PostLaunch_Commands "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablettb_Emulators_PostLaunch_Commands.WaitForExitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_EmulatorsNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PostLaunch_Commands.id_EmulatorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_EmulatorsNull()
            Me(Me.tablettb_Emulators_PostLaunch_Commands.id_EmulatorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortNull() As Boolean
            Return Me.IsNull(Me.tablettb_Emulators_PostLaunch_Commands.SortColumn)
        End Function
        
    End Class
    
End Class
