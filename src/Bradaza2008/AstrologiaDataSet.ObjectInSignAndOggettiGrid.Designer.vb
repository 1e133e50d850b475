Option Strict Off
Option Explicit On

Partial Public Class AstrologiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ObjectInSignDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idObjectColumn As Global.System.Data.DataColumn
        
        Private _idSignColumn As Global.System.Data.DataColumn
        
        Private _typeColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Private _argumentColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeColumns()
            Me._idObjectColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAE8AYgBqAGUAYwB0AA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idObjectColumn)
            Me._idSignColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4A"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idSignColumn)
            Me._typeColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("VAB5AHAAZQA="), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me._argumentColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QQByAGcAdQBtAGUAbgB0AA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._argumentColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(TextCodec.DecodeBase64String("QwBvAG4AcwB0AHIAYQBpAG4AdAAxAA=="), New Global.System.Data.DataColumn() {Me._idObjectColumn, Me._idSignColumn, Me._typeColumn}, true))
            Me._idObjectColumn.AllowDBNull = false
            Me._idSignColumn.AllowDBNull = false
            Me._typeColumn.AllowDBNull = false
            Me._descriptionColumn.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewObjectInSignRow() As ObjectInSignRow
            Return CType(Me.NewRow,ObjectInSignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ObjectInSignRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ObjectInSignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ObjectInSignRowChangedEvent) Is Nothing) Then
                RaiseEvent ObjectInSignRowChanged(Me, New ObjectInSignRowChangeEvent(CType(e.Row,ObjectInSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ObjectInSignRowChangingEvent) Is Nothing) Then
                RaiseEvent ObjectInSignRowChanging(Me, New ObjectInSignRowChangeEvent(CType(e.Row,ObjectInSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ObjectInSignRowDeletedEvent) Is Nothing) Then
                RaiseEvent ObjectInSignRowDeleted(Me, New ObjectInSignRowChangeEvent(CType(e.Row,ObjectInSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ObjectInSignRowDeletingEvent) Is Nothing) Then
                RaiseEvent ObjectInSignRowDeleting(Me, New ObjectInSignRowChangeEvent(CType(e.Row,ObjectInSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveObjectInSignRow(ByVal row As ObjectInSignRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute1.Name = TextCodec.DecodeBase64String("bgBhAG0AZQBzAHAAYQBjAGUA")
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = TextCodec.DecodeBase64String("dABhAGIAbABlAFQAeQBwAGUATgBhAG0AZQA=")
            attribute2.FixedValue = TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4ARABhAHQAYQBUAGEAYgBsAGUA")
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
    Public Class ObjectInSignRow
        Inherits Global.System.Data.DataRow
        
        Private _dataTable As ObjectInSignDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._dataTable = CType(Me.Table,ObjectInSignDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDObject() As Integer
            Get
                Return CType(Me(Me._dataTable.IDObjectColumn),Integer)
            End Get
            Set
                Me(Me._dataTable.IDObjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSign() As Integer
            Get
                Return CType(Me(Me._dataTable.IDSignColumn),Integer)
            End Get
            Set
                Me(Me._dataTable.IDSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As Byte
            Get
                Return CType(Me(Me._dataTable.TypeColumn),Byte)
            End Get
            Set
                Me(Me._dataTable.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._dataTable.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAHIAaQBwAHQAaQBvAG4AJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcATwBiAGoAZQBjAHQASQBuAFMAaQBnAG4AJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Argument() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.ArgumentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBBAHIAZwB1AG0AZQBuAHQAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcATwBiAGoAZQBjAHQASQBuAFMAaQBnAG4AJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.ArgumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SignsRow() As SignsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADkALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),SignsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADkALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me._dataTable.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me._dataTable.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArgumentNull() As Boolean
            Return Me.IsNull(Me._dataTable.ArgumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArgumentNull()
            Me(Me._dataTable.ArgumentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ObjectInSignRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowValue As ObjectInSignRow
        
        Private _actionValue As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ObjectInSignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._rowValue = row
            Me._actionValue = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ObjectInSignRow
            Get
                Return Me._rowValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._actionValue
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OggettiGridDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idOggettoColumn As Global.System.Data.DataColumn
        
        Private _tipoOggettoColumn As Global.System.Data.DataColumn
        
        Private _imgOggettoColumn As Global.System.Data.DataColumn
        
        Private _descOggettoColumn As Global.System.Data.DataColumn
        
        Private _noteOggettoColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = TextCodec.DecodeBase64String("TwBnAGcAZQB0AHQAaQBHAHIAaQBkAA==")
            Me.BeginInit
            Me.InitializeColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDOggettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idOggettoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoOggettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tipoOggettoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImgOggettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._imgOggettoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescOggettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descOggettoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteOggettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._noteOggettoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OggettiGridRow
            Get
                Return CType(Me.Rows(index),OggettiGridRow)
            End Get
        End Property
        
        Public Event OggettiGridRowChanging As OggettiGridRowChangeEventHandler
        
        Public Event OggettiGridRowChanged As OggettiGridRowChangeEventHandler
        
        Public Event OggettiGridRowDeleting As OggettiGridRowChangeEventHandler
        
        Public Event OggettiGridRowDeleted As OggettiGridRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOggettiGridRow(ByVal row As OggettiGridRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOggettiGridRow(ByVal IDOggetto As Integer, ByVal TipoOggetto As String, ByVal ImgOggetto() As Byte, ByVal DescOggetto As String, ByVal NoteOggetto As String) As OggettiGridRow
            Dim rowOggettiGridRow As OggettiGridRow = CType(Me.NewRow,OggettiGridRow)
            Dim columnValuesArray() As Object = New Object() {IDOggetto, TipoOggetto, ImgOggetto, DescOggetto, NoteOggetto}
            rowOggettiGridRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOggettiGridRow)
            Return rowOggettiGridRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDOggettoTipoOggetto(ByVal IDOggetto As Integer, ByVal TipoOggetto As String) As OggettiGridRow
            Return CType(Me.Rows.Find(New Object() {IDOggetto, TipoOggetto}),OggettiGridRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OggettiGridDataTable = CType(MyBase.Clone,OggettiGridDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OggettiGridDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._idOggettoColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAE8AZwBnAGUAdAB0AG8A"))
            Me._tipoOggettoColumn = MyBase.Columns(TextCodec.DecodeBase64String("VABpAHAAbwBPAGcAZwBlAHQAdABvAA=="))
            Me._imgOggettoColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBtAGcATwBnAGcAZQB0AHQAbwA="))
            Me._descOggettoColumn = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwBPAGcAZwBlAHQAdABvAA=="))
            Me._noteOggettoColumn = MyBase.Columns(TextCodec.DecodeBase64String("TgBvAHQAZQBPAGcAZwBlAHQAdABvAA=="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeColumns()
            Me._idOggettoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAE8AZwBnAGUAdAB0AG8A"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idOggettoColumn)
            Me._tipoOggettoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("VABpAHAAbwBPAGcAZwBlAHQAdABvAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tipoOggettoColumn)
            Me._imgOggettoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBtAGcATwBnAGcAZQB0AHQAbwA="), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._imgOggettoColumn)
            Me._descOggettoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwBPAGcAZwBlAHQAdABvAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descOggettoColumn)
            Me._noteOggettoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TgBvAHQAZQBPAGcAZwBlAHQAdABvAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteOggettoColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(TextCodec.DecodeBase64String("QwBvAG4AcwB0AHIAYQBpAG4AdAAxAA=="), New Global.System.Data.DataColumn() {Me._idOggettoColumn, Me._tipoOggettoColumn}, true))
            Me._idOggettoColumn.AllowDBNull = false
            Me._tipoOggettoColumn.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOggettiGridRow() As OggettiGridRow
            Return CType(Me.NewRow,OggettiGridRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OggettiGridRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OggettiGridRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OggettiGridRowChangedEvent) Is Nothing) Then
                RaiseEvent OggettiGridRowChanged(Me, New OggettiGridRowChangeEvent(CType(e.Row,OggettiGridRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OggettiGridRowChangingEvent) Is Nothing) Then
                RaiseEvent OggettiGridRowChanging(Me, New OggettiGridRowChangeEvent(CType(e.Row,OggettiGridRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OggettiGridRowDeletedEvent) Is Nothing) Then
                RaiseEvent OggettiGridRowDeleted(Me, New OggettiGridRowChangeEvent(CType(e.Row,OggettiGridRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OggettiGridRowDeletingEvent) Is Nothing) Then
                RaiseEvent OggettiGridRowDeleting(Me, New OggettiGridRowChangeEvent(CType(e.Row,OggettiGridRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOggettiGridRow(ByVal row As OggettiGridRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
