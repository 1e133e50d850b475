Partial Public Class AstrologiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SignToSignDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idSign1Column As Global.System.Data.DataColumn
        
        Private _idSign2Column As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SignToSignRow
            Get
                Return CType(Me.Rows(index),SignToSignRow)
            End Get
        End Property
        
        Public Event SignToSignRowChanging As SignToSignRowChangeEventHandler
        
        Public Event SignToSignRowChanged As SignToSignRowChangeEventHandler
        
        Public Event SignToSignRowDeleting As SignToSignRowChangeEventHandler
        
        Public Event SignToSignRowDeleted As SignToSignRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSignToSignRow(ByVal row As SignToSignRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSignToSignRow(ByVal _parentSignsRowBy_B1F6C0DB_D288_11D3_A293_00105A1F9B8A_ As SignsRow, ByVal _parentSignsRowBy_B1F6C0DA_D288_11D3_A293_00105A1F9B8A_ As SignsRow, ByVal Description As String) As SignToSignRow
            Dim rowSignToSignRow As SignToSignRow = CType(Me.NewRow,SignToSignRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Description}
            If (Not (_parentSignsRowBy_B1F6C0DB_D288_11D3_A293_00105A1F9B8A_) Is Nothing) Then
                columnValuesArray(0) = _parentSignsRowBy_B1F6C0DB_D288_11D3_A293_00105A1F9B8A_(0)
            End If
            If (Not (_parentSignsRowBy_B1F6C0DA_D288_11D3_A293_00105A1F9B8A_) Is Nothing) Then
                columnValuesArray(1) = _parentSignsRowBy_B1F6C0DA_D288_11D3_A293_00105A1F9B8A_(0)
            End If
            rowSignToSignRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSignToSignRow)
            Return rowSignToSignRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDSign1IDSign2(ByVal IDSign1 As Integer, ByVal IDSign2 As Integer) As SignToSignRow
            Return CType(Me.Rows.Find(New Object() {IDSign1, IDSign2}),SignToSignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SignToSignDataTable = CType(MyBase.Clone,SignToSignDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SignToSignDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._idSign1Column = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4AMQA="))
            Me._idSign2Column = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4AMgA="))
            Me._descriptionColumn = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._idSign1Column = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4AMQA="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idSign1Column)
            Me._idSign2Column = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4AMgA="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idSign2Column)
            Me._descriptionColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(TextCodec.DecodeBase64String("QwBvAG4AcwB0AHIAYQBpAG4AdAAxAA=="), New Global.System.Data.DataColumn() {Me._idSign1Column, Me._idSign2Column}, true))
            Me._idSign1Column.AllowDBNull = false
            Me._idSign2Column.AllowDBNull = false
            Me._descriptionColumn.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSignToSignRow() As SignToSignRow
            Return CType(Me.NewRow,SignToSignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SignToSignRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SignToSignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SignToSignRowChangedEvent) Is Nothing) Then
                RaiseEvent SignToSignRowChanged(Me, New SignToSignRowChangeEvent(CType(e.Row,SignToSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SignToSignRowChangingEvent) Is Nothing) Then
                RaiseEvent SignToSignRowChanging(Me, New SignToSignRowChangeEvent(CType(e.Row,SignToSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SignToSignRowDeletedEvent) Is Nothing) Then
                RaiseEvent SignToSignRowDeleted(Me, New SignToSignRowChangeEvent(CType(e.Row,SignToSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SignToSignRowDeletingEvent) Is Nothing) Then
                RaiseEvent SignToSignRowDeleting(Me, New SignToSignRowChangeEvent(CType(e.Row,SignToSignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSignToSignRow(ByVal row As SignToSignRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AstrologiaDataSet = New AstrologiaDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = TextCodec.DecodeBase64String("aAB0AHQAcAA6AC8ALwB3AHcAdwAuAHcAMwAuAG8AcgBnAC8AMgAwADAAMQAvAFgATQBMAFMAYwBoAGUAbQBhAA==")
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = TextCodec.DecodeBase64String("dQByAG4AOgBzAGMAaABlAG0AYQBzAC0AbQBpAGMAcgBvAHMAbwBmAHQALQBjAG8AbQA6AHgAbQBsAC0AZABpAGYAZgBnAHIAYQBtAC0AdgAxAA==")
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = TextCodec.DecodeBase64String("bgBhAG0AZQBzAHAAYQBjAGUA")
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = TextCodec.DecodeBase64String("dABhAGIAbABlAFQAeQBwAGUATgBhAG0AZQA=")
            attribute2.FixedValue = TextCodec.DecodeBase64String("UwBpAGcAbgBUAG8AUwBpAGcAbgBEAGEAdABhAFQAYQBiAGwAZQA=")
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class SignToSignRow
        Inherits Global.System.Data.DataRow
        
        Private _table As SignToSignDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,SignToSignDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSign1() As Integer
            Get
                Return CType(Me(Me._table.IDSign1Column),Integer)
            End Get
            Set
                Me(Me._table.IDSign1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSign2() As Integer
            Get
                Return CType(Me(Me._table.IDSign2Column),Integer)
            End Get
            Set
                Me(Me._table.IDSign2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._table.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAHIAaQBwAHQAaQBvAG4AJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBUAG8AUwBpAGcAbgAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._table.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SignsRowBy_B1F6C0DA_D288_11D3_A293_00105A1F9B8A_() As SignsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEAEEALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),SignsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEAEEALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SignsRowBy_B1F6C0DB_D288_11D3_A293_00105A1F9B8A_() As SignsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEAEIALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),SignsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEAEIALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me._table.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me._table.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SignToSignRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As SignToSignRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SignToSignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SignToSignRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
End Class
