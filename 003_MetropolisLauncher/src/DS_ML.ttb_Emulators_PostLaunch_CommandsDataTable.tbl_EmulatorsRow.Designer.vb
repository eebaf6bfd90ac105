Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ttb_Emulators_PostLaunch_CommandsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ttb_Emulators_PostLaunch_CommandsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ttb_Emulators_PostLaunch_CommandsRowDeleting As ttb_Emulators_PostLaunch_CommandsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ttb_Emulators_PostLaunch_CommandsRowDeleted As ttb_Emulators_PostLaunch_CommandsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addttb_Emulators_PostLaunch_CommandsRow(ByVal row As ttb_Emulators_PostLaunch_CommandsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addttb_Emulators_PostLaunch_CommandsRow(ByVal id_Emulators As Long, ByVal Sort As Long, ByVal Directory As String, ByVal Executable As String, ByVal Parameter As String, ByVal Minimized As Boolean, ByVal WaitForExit As Boolean) As ttb_Emulators_PostLaunch_CommandsRow
            Dim ttb_Emulators_PostLaunch_CommandsRowttb_Emulators_PostLaunch_CommandsRow As ttb_Emulators_PostLaunch_CommandsRow = CType(Me.NewRow,ttb_Emulators_PostLaunch_CommandsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_Emulators, Sort, Directory, Executable, Parameter, Minimized, WaitForExit}
            ttb_Emulators_PostLaunch_CommandsRowttb_Emulators_PostLaunch_CommandsRow.ItemArray = columnValuesArray
            Me.Rows.Add(ttb_Emulators_PostLaunch_CommandsRowttb_Emulators_PostLaunch_CommandsRow)
            Return ttb_Emulators_PostLaunch_CommandsRowttb_Emulators_PostLaunch_CommandsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ttb_Emulators_PostLaunch_CommandsDataTable = CType(MyBase.Clone,ttb_Emulators_PostLaunch_CommandsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ttb_Emulators_PostLaunch_CommandsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_Emulators_Pre_Post_Launch_Commands = MyBase.Columns("id_Emulators_Pre_Post_Launch_Commands")
            Me.columnid_Emulators = MyBase.Columns("id_Emulators")
            Me.columnSort = MyBase.Columns("Sort")
            Me.columnDirectory = MyBase.Columns("Directory")
            Me.columnExecutable = MyBase.Columns("Executable")
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnMinimized = MyBase.Columns("Minimized")
            Me.columnWaitForExit = MyBase.Columns("WaitForExit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_Emulators_Pre_Post_Launch_Commands = New Global.System.Data.DataColumn("id_Emulators_Pre_Post_Launch_Commands", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Emulators_Pre_Post_Launch_Commands)
            Me.columnid_Emulators = New Global.System.Data.DataColumn("id_Emulators", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Emulators)
            Me.columnSort = New Global.System.Data.DataColumn("Sort", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSort)
            Me.columnDirectory = New Global.System.Data.DataColumn("Directory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectory)
            Me.columnExecutable = New Global.System.Data.DataColumn("Executable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutable)
            Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter)
            Me.columnMinimized = New Global.System.Data.DataColumn("Minimized", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimized)
            Me.columnWaitForExit = New Global.System.Data.DataColumn("WaitForExit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaitForExit)
            Me.columnid_Emulators_Pre_Post_Launch_Commands.AutoIncrement = true
            Me.columnid_Emulators_Pre_Post_Launch_Commands.AutoIncrementSeed = -1
            Me.columnid_Emulators_Pre_Post_Launch_Commands.AutoIncrementStep = -1
            Me.columnid_Emulators_Pre_Post_Launch_Commands.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newttb_Emulators_PostLaunch_CommandsRow() As ttb_Emulators_PostLaunch_CommandsRow
            Return CType(Me.NewRow,ttb_Emulators_PostLaunch_CommandsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ttb_Emulators_PostLaunch_CommandsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ttb_Emulators_PostLaunch_CommandsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ttb_Emulators_PostLaunch_CommandsRowChangedEvent) Is Nothing) Then
                RaiseEvent ttb_Emulators_PostLaunch_CommandsRowChanged(Me, New ttb_Emulators_PostLaunch_CommandsRowChangeEvent(CType(e.Row,ttb_Emulators_PostLaunch_CommandsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ttb_Emulators_PostLaunch_CommandsRowChangingEvent) Is Nothing) Then
                RaiseEvent ttb_Emulators_PostLaunch_CommandsRowChanging(Me, New ttb_Emulators_PostLaunch_CommandsRowChangeEvent(CType(e.Row,ttb_Emulators_PostLaunch_CommandsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ttb_Emulators_PostLaunch_CommandsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ttb_Emulators_PostLaunch_CommandsRowDeleted(Me, New ttb_Emulators_PostLaunch_CommandsRowChangeEvent(CType(e.Row,ttb_Emulators_PostLaunch_CommandsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ttb_Emulators_PostLaunch_CommandsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ttb_Emulators_PostLaunch_CommandsRowDeleting(Me, New ttb_Emulators_PostLaunch_CommandsRowChangeEvent(CType(e.Row,ttb_Emulators_PostLaunch_CommandsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removettb_Emulators_PostLaunch_CommandsRow(ByVal row As ttb_Emulators_PostLaunch_CommandsRow)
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
            attribute2.FixedValue = "ttb_Emulators_PostLaunch_CommandsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_EmulatorsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Emulators As tbl_EmulatorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Emulators = CType(Me.Table,tbl_EmulatorsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Emulators() As Long
            Get
                Return CType(Me(Me.tabletbl_Emulators.id_EmulatorsColumn),Long)
            End Get
            Set
                Me(Me.tabletbl_Emulators.id_EmulatorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Displayname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.DisplaynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Displayname in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.DisplaynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InstallDirectory() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.InstallDirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InstallDirectory in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.InstallDirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Executable() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.ExecutableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Executable in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.ExecutableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartupParameter() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.StartupParameterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StartupParameter in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.StartupParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoItScript() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.AutoItScriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AutoItScript in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.AutoItScriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property J2KPreset() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.J2KPresetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte J2KPreset in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.J2KPresetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScreenshotDirectory() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.ScreenshotDirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ScreenshotDirectory in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.ScreenshotDirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libretro_Core() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.Libretro_CoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Libretro_Core in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.Libretro_CoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_List_Generators() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.id_List_GeneratorsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte id_List_Generators in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.id_List_GeneratorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScriptType() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.ScriptTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ScriptType in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.ScriptTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScriptPath() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Emulators.ScriptPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ScriptPath in Tabelle tbl_Emulators ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Emulators.ScriptPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplaynameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.DisplaynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplaynameNull()
            Me(Me.tabletbl_Emulators.DisplaynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInstallDirectoryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.InstallDirectoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInstallDirectoryNull()
            Me(Me.tabletbl_Emulators.InstallDirectoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExecutableNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.ExecutableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExecutableNull()
            Me(Me.tabletbl_Emulators.ExecutableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStartupParameterNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.StartupParameterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStartupParameterNull()
            Me(Me.tabletbl_Emulators.StartupParameterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutoItScriptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Emulators.AutoItScriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAutoItScriptNull()
            Me(Me.tabletbl_Emulators.AutoItScriptColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
