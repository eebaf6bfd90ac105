Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ttb_Open_Challenges_CheevosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ttb_Open_Challenges_CheevosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_Users_Cheevo_Challenges_CheevosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_Users_Cheevo_Challenges_Cheevos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_Cheevo_Challenges_CheevosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_Cheevo_Challenges_Cheevos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_Cheevo_ChallengesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_Cheevo_Challenges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CheevoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheevoType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Challenge_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChallenge_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_Emu_GamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_Emu_Games
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cheevo_GameNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheevo_GameName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cheevo_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheevo_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cheevo_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheevo_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cheevo_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheevo_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuntimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuntime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HardcoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHardcore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Unlocked_CasualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnlocked_Casual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Unlocked_HardcoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnlocked_Hardcore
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ttb_Open_Challenges_CheevosRow
            Get
                Return CType(Me.Rows(index),ttb_Open_Challenges_CheevosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addttb_Open_Challenges_CheevosRow(ByVal row As ttb_Open_Challenges_CheevosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addttb_Open_Challenges_CheevosRow( _
                    ByVal id_Users_Cheevo_Challenges_Cheevos As Long,  _
                    ByVal id_Cheevo_Challenges_Cheevos As Long,  _
                    ByVal id_Cheevo_Challenges As Long,  _
                    ByVal CheevoType As Long,  _
                    ByVal Challenge_Name As String,  _
                    ByVal Tier As Long,  _
                    ByVal id_Emu_Games As Long,  _
                    ByVal Cheevo_GameName As String,  _
                    ByVal Cheevo_ID As String,  _
                    ByVal Cheevo_Title As String,  _
                    ByVal Cheevo_Description As String,  _
                    ByVal Runtime As Long,  _
                    ByVal Hardcore As Boolean,  _
                    ByVal Unlocked_Casual As Boolean,  _
                    ByVal Unlocked_Hardcore As Boolean) As ttb_Open_Challenges_CheevosRow
            Dim rowttb_Open_Challenges_CheevosRow As ttb_Open_Challenges_CheevosRow = CType(Me.NewRow,ttb_Open_Challenges_CheevosRow)
            Dim columnValuesArray() As Object = New Object() {id_Users_Cheevo_Challenges_Cheevos, id_Cheevo_Challenges_Cheevos, id_Cheevo_Challenges, CheevoType, Challenge_Name, Tier, id_Emu_Games, Cheevo_GameName, Cheevo_ID, Cheevo_Title, Cheevo_Description, Runtime, Hardcore, Unlocked_Casual, Unlocked_Hardcore}
            rowttb_Open_Challenges_CheevosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowttb_Open_Challenges_CheevosRow)
            Return rowttb_Open_Challenges_CheevosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ttb_Open_Challenges_CheevosDataTable = CType(MyBase.Clone,ttb_Open_Challenges_CheevosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ttb_Open_Challenges_CheevosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_Users_Cheevo_Challenges_Cheevos = MyBase.Columns("id_Users_Cheevo_Challenges_Cheevos")
            Me.columnid_Cheevo_Challenges_Cheevos = MyBase.Columns("id_Cheevo_Challenges_Cheevos")
            Me.columnid_Cheevo_Challenges = MyBase.Columns("id_Cheevo_Challenges")
            Me.columnCheevoType = MyBase.Columns("CheevoType")
            Me.columnChallenge_Name = MyBase.Columns("Challenge_Name")
            Me.columnTier = MyBase.Columns("Tier")
            Me.columnid_Emu_Games = MyBase.Columns("id_Emu_Games")
            Me.columnCheevo_GameName = MyBase.Columns("Cheevo_GameName")
            Me.columnCheevo_ID = MyBase.Columns("Cheevo_ID")
            Me.columnCheevo_Title = MyBase.Columns("Cheevo_Title")
            Me.columnCheevo_Description = MyBase.Columns("Cheevo_Description")
            Me.columnRuntime = MyBase.Columns("Runtime")
            Me.columnHardcore = MyBase.Columns("Hardcore")
            Me.columnUnlocked_Casual = MyBase.Columns("Unlocked_Casual")
            Me.columnUnlocked_Hardcore = MyBase.Columns("Unlocked_Hardcore")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_Users_Cheevo_Challenges_Cheevos = New Global.System.Data.DataColumn("id_Users_Cheevo_Challenges_Cheevos", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Users_Cheevo_Challenges_Cheevos)
            Me.columnid_Cheevo_Challenges_Cheevos = New Global.System.Data.DataColumn("id_Cheevo_Challenges_Cheevos", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Cheevo_Challenges_Cheevos)
            Me.columnid_Cheevo_Challenges = New Global.System.Data.DataColumn("id_Cheevo_Challenges", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Cheevo_Challenges)
            Me.columnCheevoType = New Global.System.Data.DataColumn("CheevoType", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheevoType)
            Me.columnChallenge_Name = New Global.System.Data.DataColumn("Challenge_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallenge_Name)
            Me.columnTier = New Global.System.Data.DataColumn("Tier", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTier)
            Me.columnid_Emu_Games = New Global.System.Data.DataColumn("id_Emu_Games", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Emu_Games)
            Me.columnCheevo_GameName = New Global.System.Data.DataColumn("Cheevo_GameName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheevo_GameName)
            Me.columnCheevo_ID = New Global.System.Data.DataColumn("Cheevo_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheevo_ID)
            Me.columnCheevo_Title = New Global.System.Data.DataColumn("Cheevo_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheevo_Title)
            Me.columnCheevo_Description = New Global.System.Data.DataColumn("Cheevo_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheevo_Description)
            Me.columnRuntime = New Global.System.Data.DataColumn("Runtime", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuntime)
            Me.columnHardcore = New Global.System.Data.DataColumn("Hardcore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHardcore)
            Me.columnUnlocked_Casual = New Global.System.Data.DataColumn("Unlocked_Casual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnlocked_Casual)
            Me.columnUnlocked_Hardcore = New Global.System.Data.DataColumn("Unlocked_Hardcore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnlocked_Hardcore)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newttb_Open_Challenges_CheevosRow() As ttb_Open_Challenges_CheevosRow
            Return CType(Me.NewRow,ttb_Open_Challenges_CheevosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ttb_Open_Challenges_CheevosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ttb_Open_Challenges_CheevosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ttb_Open_Challenges_CheevosRowChangedEvent) Is Nothing) Then
                RaiseEvent ttb_Open_Challenges_CheevosRowChanged(Me, New ttb_Open_Challenges_CheevosRowChangeEvent(CType(e.Row,ttb_Open_Challenges_CheevosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ttb_Open_Challenges_CheevosRowChangingEvent) Is Nothing) Then
                RaiseEvent ttb_Open_Challenges_CheevosRowChanging(Me, New ttb_Open_Challenges_CheevosRowChangeEvent(CType(e.Row,ttb_Open_Challenges_CheevosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ttb_Open_Challenges_CheevosRowDeletedEvent) Is Nothing) Then
                RaiseEvent ttb_Open_Challenges_CheevosRowDeleted(Me, New ttb_Open_Challenges_CheevosRowChangeEvent(CType(e.Row,ttb_Open_Challenges_CheevosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ttb_Open_Challenges_CheevosRowDeletingEvent) Is Nothing) Then
                RaiseEvent ttb_Open_Challenges_CheevosRowDeleting(Me, New ttb_Open_Challenges_CheevosRowChangeEvent(CType(e.Row,ttb_Open_Challenges_CheevosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removettb_Open_Challenges_CheevosRow(ByVal row As ttb_Open_Challenges_CheevosRow)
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
            attribute2.FixedValue = "ttb_Open_Challenges_CheevosDataTable"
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
    Partial Public Class ttb_Open_ChallengesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ttb_Open_ChallengesRow)
        
        Private columnid_Cheevo_Challenges As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnTier As Global.System.Data.DataColumn
        
        Private columnMaxTier As Global.System.Data.DataColumn
        
        Private columnDisplayText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ttb_Open_Challenges"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
