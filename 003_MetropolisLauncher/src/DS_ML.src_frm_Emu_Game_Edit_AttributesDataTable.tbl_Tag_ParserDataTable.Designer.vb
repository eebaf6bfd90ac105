Option Strict Off
Option Explicit On

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class src_frm_Emu_Game_Edit_AttributesDataTable
        Inherits Global.System.Data.TypedTableBase(Of src_frm_Emu_Game_Edit_AttributesRow)
        
        Private columnid_Moby_Attributes As Global.System.Data.DataColumn
        
        Private columnCategoryGroup As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnAttribute As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnRating_Age_From As Global.System.Data.DataColumn
        
        Private columnRatingSystem As Global.System.Data.DataColumn
        
        Private columnRatingDescriptor As Global.System.Data.DataColumn
        
        Private columnUsed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As src_frm_Emu_Game_Edit_AttributesRow
            Get
                Return CType(Me.Rows(index),src_frm_Emu_Game_Edit_AttributesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_frm_Emu_Game_Edit_AttributesRowChanging As src_frm_Emu_Game_Edit_AttributesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_frm_Emu_Game_Edit_AttributesRowChanged As src_frm_Emu_Game_Edit_AttributesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_frm_Emu_Game_Edit_AttributesRowDeleting As src_frm_Emu_Game_Edit_AttributesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event src_frm_Emu_Game_Edit_AttributesRowDeleted As src_frm_Emu_Game_Edit_AttributesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addsrc_frm_Emu_Game_Edit_AttributesRow(ByVal row As src_frm_Emu_Game_Edit_AttributesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsrc_frm_Emu_Game_Edit_AttributesRow(ByVal id_Moby_Attributes As Integer, ByVal CategoryGroup As String, ByVal Category As String, ByVal Attribute As String, ByVal Description As String, ByVal Rating_Age_From As String, ByVal RatingSystem As String, ByVal RatingDescriptor As String, ByVal Used As Boolean) As src_frm_Emu_Game_Edit_AttributesRow
            Dim rowsrc_frm_Emu_Game_Edit_AttributesRow As src_frm_Emu_Game_Edit_AttributesRow = CType(Me.NewRow,src_frm_Emu_Game_Edit_AttributesRow)
            Dim columnValuesArray() As Object = New Object() {id_Moby_Attributes, CategoryGroup, Category, Attribute, Description, Rating_Age_From, RatingSystem, RatingDescriptor, Used}
            rowsrc_frm_Emu_Game_Edit_AttributesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsrc_frm_Emu_Game_Edit_AttributesRow)
            Return rowsrc_frm_Emu_Game_Edit_AttributesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As src_frm_Emu_Game_Edit_AttributesDataTable = CType(MyBase.Clone,src_frm_Emu_Game_Edit_AttributesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New src_frm_Emu_Game_Edit_AttributesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_Moby_Attributes = MyBase.Columns("id_Moby_Attributes")
            Me.columnCategoryGroup = MyBase.Columns("CategoryGroup")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnAttribute = MyBase.Columns("Attribute")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnRating_Age_From = MyBase.Columns("Rating_Age_From")
            Me.columnRatingSystem = MyBase.Columns("RatingSystem")
            Me.columnRatingDescriptor = MyBase.Columns("RatingDescriptor")
            Me.columnUsed = MyBase.Columns("Used")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_Moby_Attributes = New Global.System.Data.DataColumn("id_Moby_Attributes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Moby_Attributes)
            Me.columnCategoryGroup = New Global.System.Data.DataColumn("CategoryGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryGroup)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnAttribute = New Global.System.Data.DataColumn("Attribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttribute)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnRating_Age_From = New Global.System.Data.DataColumn("Rating_Age_From", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRating_Age_From)
            Me.columnRatingSystem = New Global.System.Data.DataColumn("RatingSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingSystem)
            Me.columnRatingDescriptor = New Global.System.Data.DataColumn("RatingDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingDescriptor)
            Me.columnUsed = New Global.System.Data.DataColumn("Used", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsed)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newsrc_frm_Emu_Game_Edit_AttributesRow() As src_frm_Emu_Game_Edit_AttributesRow
            Return CType(Me.NewRow,src_frm_Emu_Game_Edit_AttributesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New src_frm_Emu_Game_Edit_AttributesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(src_frm_Emu_Game_Edit_AttributesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.src_frm_Emu_Game_Edit_AttributesRowChangedEvent) Is Nothing) Then
                RaiseEvent src_frm_Emu_Game_Edit_AttributesRowChanged(Me, New src_frm_Emu_Game_Edit_AttributesRowChangeEvent(CType(e.Row,src_frm_Emu_Game_Edit_AttributesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.src_frm_Emu_Game_Edit_AttributesRowChangingEvent) Is Nothing) Then
                RaiseEvent src_frm_Emu_Game_Edit_AttributesRowChanging(Me, New src_frm_Emu_Game_Edit_AttributesRowChangeEvent(CType(e.Row,src_frm_Emu_Game_Edit_AttributesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.src_frm_Emu_Game_Edit_AttributesRowDeletedEvent) Is Nothing) Then
                RaiseEvent src_frm_Emu_Game_Edit_AttributesRowDeleted(Me, New src_frm_Emu_Game_Edit_AttributesRowChangeEvent(CType(e.Row,src_frm_Emu_Game_Edit_AttributesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.src_frm_Emu_Game_Edit_AttributesRowDeletingEvent) Is Nothing) Then
                RaiseEvent src_frm_Emu_Game_Edit_AttributesRowDeleting(Me, New src_frm_Emu_Game_Edit_AttributesRowChangeEvent(CType(e.Row,src_frm_Emu_Game_Edit_AttributesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removesrc_frm_Emu_Game_Edit_AttributesRow(ByVal row As src_frm_Emu_Game_Edit_AttributesRow)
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
            attribute2.FixedValue = "src_frm_Emu_Game_Edit_AttributesDataTable"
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
    Partial Public Class tbl_Tag_ParserDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_Tag_ParserRow)
        
        Private columnid_Tag_Parser As Global.System.Data.DataColumn
        
        Private columnid_Rombase_Tag_Parser As Global.System.Data.DataColumn
        
        Private columnApply As Global.System.Data.DataColumn
        
        Private columnContent As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnBios As Global.System.Data.DataColumn
        
        Private columnHack As Global.System.Data.DataColumn
        
        Private columnTrainer As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnPrototype As Global.System.Data.DataColumn
        
        Private columnBeta As Global.System.Data.DataColumn
        
        Private columnTranslation As Global.System.Data.DataColumn
        
        Private columnAlt As Global.System.Data.DataColumn
        
        Private columnUnlicensed As Global.System.Data.DataColumn
        
        Private columnGood As Global.System.Data.DataColumn
        
        Private columnBad As Global.System.Data.DataColumn
        
        Private columnFixed As Global.System.Data.DataColumn
        
        Private columnOverdump As Global.System.Data.DataColumn
        
        Private columnPirated As Global.System.Data.DataColumn
        
        Private columnAlpha As Global.System.Data.DataColumn
        
        Private columnKiosk As Global.System.Data.DataColumn
        
        Private columnSample As Global.System.Data.DataColumn
        
        Private columnEn As Global.System.Data.DataColumn
        
        Private columnJa As Global.System.Data.DataColumn
        
        Private columnFr As Global.System.Data.DataColumn
        
        Private columnDe As Global.System.Data.DataColumn
        
        Private columnEs As Global.System.Data.DataColumn
        
        Private columnIt As Global.System.Data.DataColumn
        
        Private columnNl As Global.System.Data.DataColumn
        
        Private columnPt As Global.System.Data.DataColumn
        
        Private columnSv As Global.System.Data.DataColumn
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnDa As Global.System.Data.DataColumn
        
        Private columnFi As Global.System.Data.DataColumn
        
        Private columnZh As Global.System.Data.DataColumn
        
        Private columnKo As Global.System.Data.DataColumn
        
        Private columnPl As Global.System.Data.DataColumn
        
        Private columnWorld As Global.System.Data.DataColumn
        
        Private columnEurope As Global.System.Data.DataColumn
        
        Private columnUSA As Global.System.Data.DataColumn
        
        Private columnAustralia As Global.System.Data.DataColumn
        
        Private columnJapan As Global.System.Data.DataColumn
        
        Private columnKorea As Global.System.Data.DataColumn
        
        Private columnChina As Global.System.Data.DataColumn
        
        Private columnAsia As Global.System.Data.DataColumn
        
        Private columnBrazil As Global.System.Data.DataColumn
        
        Private columnCanada As Global.System.Data.DataColumn
        
        Private columnFrance As Global.System.Data.DataColumn
        
        Private columnGermany As Global.System.Data.DataColumn
        
        Private columnHongKong As Global.System.Data.DataColumn
        
        Private columnItaly As Global.System.Data.DataColumn
        
        Private columnNetherlands As Global.System.Data.DataColumn
        
        Private columnSpain As Global.System.Data.DataColumn
        
        Private columnSweden As Global.System.Data.DataColumn
        
        Private columnRussia As Global.System.Data.DataColumn
        
        Private columnTaiwan As Global.System.Data.DataColumn
        
        Private columnNTSC As Global.System.Data.DataColumn
        
        Private columnPAL As Global.System.Data.DataColumn
        
        Private columnNote_HighPriority As Global.System.Data.DataColumn
        
        Private columnMV_Group_Criteria As Global.System.Data.DataColumn
        
        Private columnMV_Volume_Number As Global.System.Data.DataColumn
        
        Private columnPublisher As Global.System.Data.DataColumn
        
        Private columnGr As Global.System.Data.DataColumn
        
        Private columnHu As Global.System.Data.DataColumn
        
        Private columnFound_In As Global.System.Data.DataColumn
        
        Private columnAr As Global.System.Data.DataColumn
        
        Private columnBe As Global.System.Data.DataColumn
        
        Private columnCz As Global.System.Data.DataColumn
        
        Private columnSl As Global.System.Data.DataColumn
        
        Private columnSr As Global.System.Data.DataColumn
        
        Private columnRu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Tag_Parser"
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
        Public ReadOnly Property id_Tag_ParserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_Tag_Parser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_Rombase_Tag_ParserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_Rombase_Tag_Parser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BiosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBios
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrainerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrainer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrototypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrototype
            End Get
        End Property
        
    End Class
    
End Class
