Option Strict Off
Option Explicit On

Partial Public Class AstrologiaDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeDataSet()
        Me.DataSetName = Global.Microsoft.VisualBasic.ChrW(64) & ""
        Me.Prefix = ""
        Me.Namespace = TextCodec.DecodeBase64String("aAB0AHQAcAA6AC8ALwB0AGUAbQBwAHUAcgBpAC4AbwByAGcALwBBAHMAdAByAG8AbABvAGcAaQBhAEQAYQB0AGEAUwBlAHQALgB4AHMAZAA=")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._persons = New PersonsDataTable()
        MyBase.Tables.Add(Me._persons)
        Me._places = New PlacesDataTable()
        MyBase.Tables.Add(Me._places)
        Me._sex = New SexDataTable()
        MyBase.Tables.Add(Me._sex)
        Me._signs = New SignsDataTable()
        MyBase.Tables.Add(Me._signs)
        Me._interpretations = New InterpretationsDataTable()
        MyBase.Tables.Add(Me._interpretations)
        Me._objectInSign = New ObjectInSignDataTable()
        MyBase.Tables.Add(Me._objectInSign)
        Me._houseInSign = New HouseInSignDataTable()
        MyBase.Tables.Add(Me._houseInSign)
        Me._objectInHouse = New ObjectInHouseDataTable()
        MyBase.Tables.Add(Me._objectInHouse)
        Me._signSexuality = New SignSexualityDataTable()
        MyBase.Tables.Add(Me._signSexuality)
        Me._signToSign = New SignToSignDataTable()
        MyBase.Tables.Add(Me._signToSign)
        Me._interpretazioniGrid = New InterpretazioniGridDataTable()
        MyBase.Tables.Add(Me._interpretazioniGrid)
        Me._oggettiGrid = New OggettiGridDataTable()
        MyBase.Tables.Add(Me._oggettiGrid)
        Me._placePersonsRelation = New Global.System.Data.DataRelation(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADYALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._places.IDColumn}, New Global.System.Data.DataColumn() {Me._persons.IDPlaceColumn}, false)
        Me.Relations.Add(Me._placePersonsRelation)
        Me._sexPersonsRelation = New Global.System.Data.DataRelation(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADcALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._sex.IDSexColumn}, New Global.System.Data.DataColumn() {Me._persons.IDSexColumn}, false)
        Me.Relations.Add(Me._sexPersonsRelation)
        Me._signObjectInSignRelation = New Global.System.Data.DataRelation(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADkALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._signs.IDSignColumn}, New Global.System.Data.DataColumn() {Me._objectInSign.IDSignColumn}, false)
        Me.Relations.Add(Me._signObjectInSignRelation)
        Me._signHouseInSignRelation = New Global.System.Data.DataRelation(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADgALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._signs.IDSignColumn}, New Global.System.Data.DataColumn() {Me._houseInSign.IDSignColumn}, false)
        Me.Relations.Add(Me._signHouseInSignRelation)
        Me._sexSignSexualityRelation = New Global.System.Data.DataRelation("FK_SignSexuality_Sex", New Global.System.Data.DataColumn() {Me._sex.IDSexColumn}, New Global.System.Data.DataColumn() {Me._signSexuality.IDSexColumn}, false)
        Me.Relations.Add(Me._sexSignSexualityRelation)
        Me._signSignSexualityRelation = New Global.System.Data.DataRelation("FKSignsignSexualityZODSign", New Global.System.Data.DataColumn() {Me._signs.IDSignColumn}, New Global.System.Data.DataColumn() {Me._signSexuality.IDSignColumn}, false)
        Me.Relations.Add(Me._signSignSexualityRelation)
        Me._signSignToSignIDSign2Relation = New Global.System.Data.DataRelation(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEAEEALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._signs.IDSignColumn}, New Global.System.Data.DataColumn() {Me._signToSign.IDSign2Column}, false)
        Me.Relations.Add(Me._signSignToSignIDSign2Relation)
        Me._signSignToSignIDSign1Relation = New Global.System.Data.DataRelation(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEAEIALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="), New Global.System.Data.DataColumn() {Me._signs.IDSignColumn}, New Global.System.Data.DataColumn() {Me._signToSign.IDSign1Column}, false)
        Me.Relations.Add(Me._signSignToSignIDSign1Relation)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePersons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePlaces() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSigns() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeInterpretations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeObjectInSign() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeHouseInSign() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeObjectInHouse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSignSexuality() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSignToSign() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeInterpretazioniGrid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeOggettiGrid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitTables()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AstrologiaDataSet = New AstrologiaDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class HouseInSignDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idHouseColumn As Global.System.Data.DataColumn
        
        Private _idSignColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.Microsoft.VisualBasic.ChrW(72) & Global.Microsoft.VisualBasic.ChrW(111) & Global.Microsoft.VisualBasic.ChrW(117) & Global.Microsoft.VisualBasic.ChrW(115) & Global.Microsoft.VisualBasic.ChrW(101) & Global.Microsoft.VisualBasic.ChrW(73) & Global.Microsoft.VisualBasic.ChrW(110) & Global.Microsoft.VisualBasic.ChrW(83) & Global.Microsoft.VisualBasic.ChrW(105) & Global.Microsoft.VisualBasic.ChrW(103) & Global.Microsoft.VisualBasic.ChrW(110) & ""
            Me.BeginInit
            Me.InitializeColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDHouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idHouseColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idSignColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descriptionColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As HouseInSignRow
            Get
                Return CType(Me.Rows(index),HouseInSignRow)
            End Get
        End Property
        
        Public Event HouseInSignRowChanging As HouseInSignRowChangeEventHandler
        
        Public Event HouseInSignRowChanged As HouseInSignRowChangeEventHandler
        
        Public Event HouseInSignRowDeleting As HouseInSignRowChangeEventHandler
        
        Public Event HouseInSignRowDeleted As HouseInSignRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddHouseInSignRow(ByVal row As HouseInSignRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddHouseInSignRow(ByVal IDHouse As Integer, ByVal _parentSignsRowBy_B1F6C0D8_D288_11D3_A293_00105A1F9B8A_ As SignsRow, ByVal Description As String) As HouseInSignRow
            Dim rowHouseInSignRow As HouseInSignRow = CType(Me.NewRow,HouseInSignRow)
            Dim columnValuesArray() As Object = New Object() {IDHouse, Nothing, Description}
            If (Not (_parentSignsRowBy_B1F6C0D8_D288_11D3_A293_00105A1F9B8A_) Is Nothing) Then
                columnValuesArray(1) = _parentSignsRowBy_B1F6C0D8_D288_11D3_A293_00105A1F9B8A_(0)
            End If
            rowHouseInSignRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHouseInSignRow)
            Return rowHouseInSignRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDHouseIDSign(ByVal IDHouse As Integer, ByVal IDSign As Integer) As HouseInSignRow
            Return CType(Me.Rows.Find(New Object() {IDHouse, IDSign}),HouseInSignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HouseInSignDataTable = CType(MyBase.Clone,HouseInSignDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HouseInSignDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me._idHouseColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAEgAbwB1AHMAZQA="))
            Me._idSignColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4A"))
            Me._descriptionColumn = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitializeColumns()
            Me._idHouseColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAEgAbwB1AHMAZQA="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idHouseColumn)
            Me._idSignColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4A"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idSignColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(TextCodec.DecodeBase64String("QwBvAG4AcwB0AHIAYQBpAG4AdAAxAA=="), New Global.System.Data.DataColumn() {Me._idHouseColumn, Me._idSignColumn}, true))
            Me._idHouseColumn.AllowDBNull = false
            Me._idSignColumn.AllowDBNull = false
            Me._descriptionColumn.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewHouseInSignRow() As HouseInSignRow
            Return CType(Me.NewRow,HouseInSignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HouseInSignRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HouseInSignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HouseInSignRowChangedEvent) Is Nothing) Then
                RaiseEvent HouseInSignRowChanged(Me, New HouseInSignRowChangeEvent(CType(e.Row,HouseInSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HouseInSignRowChangingEvent) Is Nothing) Then
                RaiseEvent HouseInSignRowChanging(Me, New HouseInSignRowChangeEvent(CType(e.Row,HouseInSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HouseInSignRowDeletedEvent) Is Nothing) Then
                RaiseEvent HouseInSignRowDeleted(Me, New HouseInSignRowChangeEvent(CType(e.Row,HouseInSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HouseInSignRowDeletingEvent) Is Nothing) Then
                RaiseEvent HouseInSignRowDeleting(Me, New HouseInSignRowChangeEvent(CType(e.Row,HouseInSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveHouseInSignRow(ByVal row As HouseInSignRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AstrologiaDataSet = New AstrologiaDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = TextCodec.DecodeBase64String("aAB0AHQAcAA6AC8ALwB3AHcAdwAuAHcAMwAuAG8AcgBnAC8AMgAwADAAMQAvAFgATQBMAFMAYwBoAGUAbQBhAA==")
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = TextCodec.DecodeBase64String("dQByAG4AOgBzAGMAaABlAG0AYQBzAC0AbQBpAGMAcgBvAHMAbwBmAHQALQBjAG8AbQA6AHgAbQBsAC0AZABpAGYAZgBnAHIAYQBtAC0AdgAxAA==")
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.Microsoft.VisualBasic.ChrW(110) & Global.Microsoft.VisualBasic.ChrW(97) & Global.Microsoft.VisualBasic.ChrW(109) & Global.Microsoft.VisualBasic.ChrW(101) & ""
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.Microsoft.VisualBasic.ChrW(116) & Global.Microsoft.VisualBasic.ChrW(97) & Global.Microsoft.VisualBasic.ChrW(98) & Global.Microsoft.VisualBasic.ChrW(108) & Global.Microsoft.VisualBasic.ChrW(101) & Global.Microsoft.VisualBasic.ChrW(84) & Global.Microsoft.VisualBasic.ChrW(121) & Global.Microsoft.VisualBasic.ChrW(112) & Global.Microsoft.VisualBasic.ChrW(101) & ""
            attribute2.FixedValue = TextCodec.DecodeBase64String("SABvAHUAcwBlAEkAbgBTAGkAZwBuAEQAYQB0AGEAVABhAGIAbABlAA==")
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HouseInSignRow
        Inherits Global.System.Data.DataRow
        
        Private _houseInSignTable As HouseInSignDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._houseInSignTable = CType(Me.Table,HouseInSignDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDHouse() As Integer
            Get
                Return CType(Me(Me._houseInSignTable.IDHouseColumn),Integer)
            End Get
            Set
                Me(Me._houseInSignTable.IDHouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDSign() As Integer
            Get
                Return CType(Me(Me._houseInSignTable.IDSignColumn),Integer)
            End Get
            Set
                Me(Me._houseInSignTable.IDSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._houseInSignTable.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAHIAaQBwAHQAaQBvAG4AJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcASABvAHUAcwBlAEkAbgBTAGkAZwBuACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="),e)
                End Try
            End Get
            Set
                Me(Me._houseInSignTable.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SignsRow() As SignsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADgALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),SignsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADgALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me._houseInSignTable.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me._houseInSignTable.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class HouseInSignRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _houseInSignRow As HouseInSignRow
        
        Private _action As Global.System.Data.DataRowAction
        
    End Class
    
End Class
