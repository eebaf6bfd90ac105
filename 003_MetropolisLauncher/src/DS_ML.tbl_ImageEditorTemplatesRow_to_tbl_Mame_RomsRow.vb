' Typed row classes of the DS_ML DataSet give named, typed access to the columns of several tables
' by going through the DataRow indexer with the owning table's DataColumn objects. Each row class
' keeps its owning typed DataTable in a private field, which a constructor fills from the base
' DataRow's Table, and every accessor depends on that field being set. Getters convert the stored
' Object with CType. A DBNull cell makes that conversion throw InvalidCastException, which every
' getter except id_Mame_Roms rewraps as a StrongTypingException that keeps the original exception
' as its inner exception. For each nullable column, an IsXNull function tests for DBNull and a
' SetXNull sub stores it, so reading code should test IsXNull before touching the property.
Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ImageEditorTemplatesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table cast to its typed class. The Left, Right and Title helpers below
        ''' all reach their DataColumn objects through this field, so it has to point at the row's
        ''' tbl_ImageEditorTemplatesDataTable before any of them runs, or each call fails with
        ''' NullReferenceException.
        ''' </summary>
        Private tabletbl_ImageEditorTemplates As tbl_ImageEditorTemplatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeftNull()
            ' Convert.DBNull is the same DBNull.Value instance that DataRow.IsNull tests for, so
            ' after this call IsNull on LeftColumn reports True. The write goes through the
            ' DataRow indexer, so the table's column-change events fire and the column may reject
            ' DBNull if it disallows nulls.
            Me(Me.tabletbl_ImageEditorTemplates.LeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRightNull() As Boolean
            ' DataRow.IsNull(DataColumn) returns True only when the cell holds DBNull. Any stored
            ' value, including 0 or False, gives False.
            Return Me.IsNull(Me.tabletbl_ImageEditorTemplates.RightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRightNull()
            ' Stores DBNull in Right, after which IsRightNull returns True until a value is
            ' written again.
            Me(Me.tabletbl_ImageEditorTemplates.RightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTitleNull() As Boolean
            ' Pairs with SetTitleNull, so a Title cleared there reads back as True here.
            Return Me.IsNull(Me.tabletbl_ImageEditorTemplates.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTitleNull()
            ' Stores DBNull in Title. A later assignment of a real value makes IsTitleNull False
            ' again.
            Me(Me.tabletbl_ImageEditorTemplates.TitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class src_ucr_Emulation_GameGroupsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, cached by the constructor so each accessor reaches its column, for
        ''' example GameCountColumn, without casting Me.Table again on every call.
        ''' </summary>
        Private tablesrc_ucr_Emulation_GameGroups As src_ucr_Emulation_GameGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Base DataRow construction must run first, because Me.Table is filled from the
            ' builder by DataRow's constructor and the next line reads it.
            MyBase.New(rb)
            ' CType on Me.Table throws InvalidCastException if the builder belongs to a table that
            ' is not a src_ucr_Emulation_GameGroupsDataTable, so a row of this class cannot be
            ' built for any other table type.
            Me.tablesrc_ucr_Emulation_GameGroups = CType(Me.Table,src_ucr_Emulation_GameGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Game_Groups() As Long
            Get
                ' The indexer returns the current version as Object. For a stored Long 42, the
                ' CType returns 42, while a DBNull cell makes the conversion throw
                ' InvalidCastException, which is caught just below.
                Try 
                    Return CType(Me(Me.tablesrc_ucr_Emulation_GameGroups.id_Moby_Game_GroupsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure as StrongTypingException, with a message naming the
                    ' column and table and the original exception as inner, so a null cell
                    ' surfaces as one exception type instead of a bare cast error.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Game_Groups in Tabelle src_ucr_Emulation_GameGroups ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' The setter hands the Long to the indexer, and the column decides whether the
                ' value is accepted. A successful write replaces any DBNull, so
                ' Isid_Moby_Game_GroupsNull turns False.
                Me(Me.tablesrc_ucr_Emulation_GameGroups.id_Moby_Game_GroupsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    ' Same read pattern as id_Moby_Game_Groups: a DBNull Name throws, so a missing
                    ' name has to be detected with IsNameNull first.
                    Return CType(Me(Me.tablesrc_ucr_Emulation_GameGroups.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle src_ucr_Emulation_GameGroups ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_GameGroups.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GameCount() As Integer
            Get
                Try 
                    ' GameCount is read as Integer. A cell holding 12 returns 12, while a DBNull
                    ' cell ends in the StrongTypingException below instead of returning 0.
                    Return CType(Me(Me.tablesrc_ucr_Emulation_GameGroups.GameCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GameCount in Tabelle src_ucr_Emulation_GameGroups ist DBNull.", e)
                End Try
            End Get
            Set
                ' Writing any Integer, including 0, stores a real value. Use SetGameCountNull to
                ' return the cell to DBNull.
                Me(Me.tablesrc_ucr_Emulation_GameGroups.GameCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Moby_Game_GroupsNull() As Boolean
            ' Guards the id_Moby_Game_Groups getter: it returns True when the cell holds DBNull,
            ' which is the case where that getter would throw StrongTypingException.
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_GameGroups.id_Moby_Game_GroupsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Moby_Game_GroupsNull()
            ' Clears the id to DBNull. Afterwards the getter throws until a Long is written back.
            Me(Me.tablesrc_ucr_Emulation_GameGroups.id_Moby_Game_GroupsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            ' Name null test, to be checked before reading the Name property.
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_GameGroups.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            ' Clears Name to DBNull, so IsNameNull reports True afterwards.
            Me(Me.tablesrc_ucr_Emulation_GameGroups.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGameCountNull() As Boolean
            ' True when GameCount holds DBNull, a state the getter does not map to 0.
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_GameGroups.GameCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGameCountNull()
            ' Stores DBNull in GameCount, so the row carries no count rather than a count of zero.
            Me(Me.tablesrc_ucr_Emulation_GameGroups.GameCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class src_ucr_Emulation_cmb_GroupsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table for this row class. The constructor sets it once, and both properties
        ''' and their null helpers read it.
        ''' </summary>
        Private tablesrc_ucr_Emulation_cmb_Groups As src_ucr_Emulation_cmb_GroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Base construction comes first so that Me.Table is available to the cast on the next
            ' line.
            MyBase.New(rb)
            ' Fails with InvalidCastException unless the row is being built for a
            ' src_ucr_Emulation_cmb_GroupsDataTable.
            Me.tablesrc_ucr_Emulation_cmb_Groups = CType(Me.Table,src_ucr_Emulation_cmb_GroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Moby_Game_Groups() As Long
            Get
                Try 
                    ' The column has the same name as in src_ucr_Emulation_GameGroups but belongs
                    ' to this table's own column set, so values in the two tables are independent
                    ' of each other.
                    Return CType(Me(Me.tablesrc_ucr_Emulation_cmb_Groups.id_Moby_Game_GroupsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    ' The message names this table, which tells the two id_Moby_Game_Groups
                    ' getters apart when the exception is reported.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_Moby_Game_Groups in Tabelle src_ucr_Emulation_cmb_Groups is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                ' Passes the Long straight to the indexer. Clearing the cell needs
                ' Setid_Moby_Game_GroupsNull instead.
                Me(Me.tablesrc_ucr_Emulation_cmb_Groups.id_Moby_Game_GroupsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    ' A DBNull Name fails the String conversion and lands in the handler below.
                    Return CType(Me(Me.tablesrc_ucr_Emulation_cmb_Groups.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle src_ucr_Emulation_cmb_Groups ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesrc_ucr_Emulation_cmb_Groups.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_Moby_Game_GroupsNull() As Boolean
            ' Returns True when the id cell holds DBNull, in which case the getter above would
            ' throw.
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_cmb_Groups.id_Moby_Game_GroupsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_Moby_Game_GroupsNull()
            ' Writes DBNull into the id column of this table only; the same-named column in
            ' src_ucr_Emulation_GameGroups is untouched.
            Me(Me.tablesrc_ucr_Emulation_cmb_Groups.id_Moby_Game_GroupsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            ' Name null test for this table's rows, checked before reading Name.
            Return Me.IsNull(Me.tablesrc_ucr_Emulation_cmb_Groups.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            ' Clears Name to DBNull, after which the Name getter throws StrongTypingException.
            Me(Me.tablesrc_ucr_Emulation_cmb_Groups.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_Mame_RomsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds the row from the DataRowBuilder that a DataTable supplies when it creates rows.
        ''' The typed table field assigned here is used by every property and null helper in this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only when the row belongs to a tbl_Mame_RomsDataTable; otherwise
            ' construction throws InvalidCastException.
            Me.tabletbl_Mame_Roms = CType(Me.Table,tbl_Mame_RomsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Mame_Roms() As Long
            Get
                ' Unlike the other getters in this file, this one has no Try. A DBNull id
                ' therefore surfaces as the raw InvalidCastException from CType instead of
                ' StrongTypingException.
                Return CType(Me(Me.tabletbl_Mame_Roms.id_Mame_RomsColumn),Long)
            End Get
            Set
                ' Writes the id into the row. Whether a duplicate or DBNull is rejected depends on
                ' the column's and table's constraints, not on this setter.
                Me(Me.tabletbl_Mame_Roms.id_Mame_RomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name() As String
            Get
                Try 
                    ' This property is lower-case name, unlike Name in the group rows. A DBNull
                    ' name fails the cast and is rewrapped below.
                    Return CType(Me(Me.tabletbl_Mame_Roms.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte name in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    ' description converts to String, and a DBNull cell goes to the handler, so
                    ' test IsdescriptionNull before reading.
                    Return CType(Me(Me.tabletbl_Mame_Roms.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte description in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year() As String
            Get
                Try 
                    ' year is typed String, so a value such as "1981" comes back as text, and any
                    ' numeric comparison needs its own parse.
                    Return CType(Me(Me.tabletbl_Mame_Roms.yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte year in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property manufacturer() As String
            Get
                Try 
                    ' manufacturer follows the same String read, and a DBNull cell throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tabletbl_Mame_Roms.manufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte manufacturer in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.manufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sourcefile() As String
            Get
                Try 
                    ' sourcefile is read as String like the other text columns of this table.
                    Return CType(Me(Me.tabletbl_Mame_Roms.sourcefileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sourcefile in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.sourcefileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property is_allowed_by_filter_ini() As Boolean
            Get
                Try 
                    ' CType to Boolean uses the VB runtime conversion. A stored True returns True,
                    ' but a DBNull flag does not fall back to False; it throws and is rewrapped
                    ' below, so the column has three states: True, False and DBNull.
                    Return CType(Me(Me.tabletbl_Mame_Roms.is_allowed_by_filter_iniColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte is_allowed_by_filter_ini in Tabelle tbl_Mame_Roms ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.is_allowed_by_filter_iniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isbios() As Boolean
            Get
                Try 
                    ' isbios follows the same three-state rule, so test IsisbiosNull before
                    ' reading.
                    Return CType(Me(Me.tabletbl_Mame_Roms.isbiosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte isbios in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.isbiosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isdevice() As Boolean
            Get
                Try 
                    ' isdevice is read like the other flags: DBNull raises StrongTypingException
                    ' rather than reading as False.
                    Return CType(Me(Me.tabletbl_Mame_Roms.isdeviceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte isdevice in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.isdeviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ismechanical() As Boolean
            Get
                Try 
                    ' ismechanical uses the same Boolean conversion and DBNull handling as the
                    ' flags above.
                    Return CType(Me(Me.tabletbl_Mame_Roms.ismechanicalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ismechanical in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.ismechanicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property issoftwarelist() As Boolean
            Get
                Try 
                    ' issoftwarelist: a stored False returns False, and only DBNull reaches the
                    ' handler.
                    Return CType(Me(Me.tabletbl_Mame_Roms.issoftwarelistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte issoftwarelist in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.issoftwarelistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hasdisplay() As Boolean
            Get
                Try 
                    ' hasdisplay is converted with CType to Boolean, and a null cell is rewrapped
                    ' below.
                    Return CType(Me(Me.tabletbl_Mame_Roms.hasdisplayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte hasdisplay in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.hasdisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property runnable() As Boolean
            Get
                Try 
                    ' runnable is read like the other flags, so a missing value raises
                    ' StrongTypingException rather than counting as not runnable.
                    Return CType(Me(Me.tabletbl_Mame_Roms.runnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte runnable in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.runnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cloneof() As String
            Get
                Try 
                    ' cloneof, romof and sampleof are Strings read the same way, and a DBNull cell
                    ' in any of them throws here.
                    Return CType(Me(Me.tabletbl_Mame_Roms.cloneofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte cloneof in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.cloneofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property romof() As String
            Get
                Try 
                    ' romof: the conversion fails only for values CType cannot turn into String,
                    ' such as DBNull.
                    Return CType(Me(Me.tabletbl_Mame_Roms.romofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte romof in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.romofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sampleof() As String
            Get
                Try 
                    ' sampleof is read as String, and a null cell is rewrapped with this column's
                    ' name in the message.
                    Return CType(Me(Me.tabletbl_Mame_Roms.sampleofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sampleof in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.sampleofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mameinfo() As String
            Get
                Try 
                    ' mameinfo is a String column, and its DBNull case is reported like the
                    ' others.
                    Return CType(Me(Me.tabletbl_Mame_Roms.mameinfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mameinfo in Tabelle tbl_Mame_Roms ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Mame_Roms.mameinfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnameNull() As Boolean
            ' The null helpers for tbl_Mame_Roms start here. Each Is...Null calls DataRow.IsNull
            ' on one column, and each Set...Null writes Convert.DBNull into that same column.
            Return Me.IsNull(Me.tabletbl_Mame_Roms.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnameNull()
            ' After this call, reading name throws StrongTypingException until a String is
            ' assigned.
            Me(Me.tabletbl_Mame_Roms.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescriptionNull() As Boolean
            ' True when description holds DBNull.
            Return Me.IsNull(Me.tabletbl_Mame_Roms.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescriptionNull()
            ' Clears description, so IsdescriptionNull returns True afterwards.
            Me(Me.tabletbl_Mame_Roms.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsyearNull() As Boolean
            ' Checks year for DBNull. A stored year of any text gives False.
            Return Me.IsNull(Me.tabletbl_Mame_Roms.yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetyearNull()
            ' Stores DBNull in year, which the year getter then refuses with
            ' StrongTypingException.
            Me(Me.tabletbl_Mame_Roms.yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmanufacturerNull() As Boolean
            ' manufacturer null test, to be used before the manufacturer getter.
            Return Me.IsNull(Me.tabletbl_Mame_Roms.manufacturerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmanufacturerNull()
            ' Clears manufacturer to DBNull.
            Me(Me.tabletbl_Mame_Roms.manufacturerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssourcefileNull() As Boolean
            ' True when sourcefile holds DBNull.
            Return Me.IsNull(Me.tabletbl_Mame_Roms.sourcefileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsourcefileNull()
            ' Stores DBNull in sourcefile.
            Me(Me.tabletbl_Mame_Roms.sourcefileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isis_allowed_by_filter_iniNull() As Boolean
            ' Distinguishes the third state of this flag: True here means neither True nor False
            ' is stored.
            Return Me.IsNull(Me.tabletbl_Mame_Roms.is_allowed_by_filter_iniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setis_allowed_by_filter_iniNull()
            ' Resets the flag to DBNull, after which its getter throws instead of returning False.
            Me(Me.tabletbl_Mame_Roms.is_allowed_by_filter_iniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsisbiosNull() As Boolean
            ' True when isbios holds DBNull, the case in which the isbios getter throws.
            Return Me.IsNull(Me.tabletbl_Mame_Roms.isbiosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetisbiosNull()
            ' Stores DBNull in isbios. Assigning True or False through the property brings the
            ' flag back to a readable value.
            Me(Me.tabletbl_Mame_Roms.isbiosColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
