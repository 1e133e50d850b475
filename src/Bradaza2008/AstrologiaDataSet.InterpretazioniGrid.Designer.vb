Partial Public Class AstrologiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InterpretazioniGridDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idPianeta1Column As Global.System.Data.DataColumn
        
        Private _imgPianeta1Column As Global.System.Data.DataColumn
        
        Private _descPianeta1Column As Global.System.Data.DataColumn
        
        Private _idAspettoColumn As Global.System.Data.DataColumn
        
        Private _imgAspettoColumn As Global.System.Data.DataColumn
        
        Private _descAspettoColumn As Global.System.Data.DataColumn
        
        Private _idPianeta2Column As Global.System.Data.DataColumn
        
        Private _imgPianeta2Column As Global.System.Data.DataColumn
        
        Private _descPianeta2Column As Global.System.Data.DataColumn
        
        Private _descrizioneIntColumn As Global.System.Data.DataColumn
        
        Private _noteIntColumn As Global.System.Data.DataColumn
        
        Public Event InterpretazioniGridRowDeleted As InterpretazioniGridRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInterpretazioniGridRow(ByVal row As InterpretazioniGridRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInterpretazioniGridRow(ByVal IDPianeta1 As Integer, ByVal ImgPianeta1() As Byte, ByVal DescPianeta1 As String, ByVal IDAspetto As Integer, ByVal ImgAspetto() As Byte, ByVal DescAspetto As String, ByVal IDPianeta2 As Integer, ByVal ImgPianeta2() As Byte, ByVal DescPianeta2 As String, ByVal DescrizioneInt As String, ByVal NoteInt As String) As InterpretazioniGridRow
            Dim rowInterpretazioniGridRow As InterpretazioniGridRow = CType(Me.NewRow,InterpretazioniGridRow)
            Dim columnValuesArray() As Object = New Object() {IDPianeta1, ImgPianeta1, DescPianeta1, IDAspetto, ImgAspetto, DescAspetto, IDPianeta2, ImgPianeta2, DescPianeta2, DescrizioneInt, NoteInt}
            rowInterpretazioniGridRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInterpretazioniGridRow)
            Return rowInterpretazioniGridRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InterpretazioniGridDataTable = CType(MyBase.Clone,InterpretazioniGridDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InterpretazioniGridDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._idPianeta1Column = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFAAaQBhAG4AZQB0AGEAMQA="))
            Me._imgPianeta1Column = MyBase.Columns(TextCodec.DecodeBase64String("SQBtAGcAUABpAGEAbgBlAHQAYQAxAA=="))
            Me._descPianeta1Column = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwBQAGkAYQBuAGUAdABhADEA"))
            Me._idAspettoColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAEEAcwBwAGUAdAB0AG8A"))
            Me._imgAspettoColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBtAGcAQQBzAHAAZQB0AHQAbwA="))
            Me._descAspettoColumn = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwBBAHMAcABlAHQAdABvAA=="))
            Me._idPianeta2Column = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFAAaQBhAG4AZQB0AGEAMgA="))
            Me._imgPianeta2Column = MyBase.Columns(TextCodec.DecodeBase64String("SQBtAGcAUABpAGEAbgBlAHQAYQAyAA=="))
            Me._descPianeta2Column = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwBQAGkAYQBuAGUAdABhADIA"))
            Me._descrizioneIntColumn = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAegBpAG8AbgBlAEkAbgB0AA=="))
            Me._noteIntColumn = MyBase.Columns(TextCodec.DecodeBase64String("TgBvAHQAZQBJAG4AdAA="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._idPianeta1Column = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFAAaQBhAG4AZQB0AGEAMQA="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idPianeta1Column)
            Me._imgPianeta1Column = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBtAGcAUABpAGEAbgBlAHQAYQAxAA=="), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._imgPianeta1Column)
            Me._descPianeta1Column = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwBQAGkAYQBuAGUAdABhADEA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descPianeta1Column)
            Me._idAspettoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAEEAcwBwAGUAdAB0AG8A"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idAspettoColumn)
            Me._imgAspettoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBtAGcAQQBzAHAAZQB0AHQAbwA="), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._imgAspettoColumn)
            Me._descAspettoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwBBAHMAcABlAHQAdABvAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descAspettoColumn)
            Me._idPianeta2Column = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFAAaQBhAG4AZQB0AGEAMgA="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idPianeta2Column)
            Me._imgPianeta2Column = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBtAGcAUABpAGEAbgBlAHQAYQAyAA=="), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._imgPianeta2Column)
            Me._descPianeta2Column = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwBQAGkAYQBuAGUAdABhADIA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descPianeta2Column)
            Me._descrizioneIntColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAegBpAG8AbgBlAEkAbgB0AA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descrizioneIntColumn)
            Me._noteIntColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TgBvAHQAZQBJAG4AdAA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteIntColumn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInterpretazioniGridRow() As InterpretazioniGridRow
            Return CType(Me.NewRow,InterpretazioniGridRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterpretazioniGridRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterpretazioniGridRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InterpretazioniGridRowChanged(Me, New InterpretazioniGridRowChangeEvent(CType(e.Row,InterpretazioniGridRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InterpretazioniGridRowChanging(Me, New InterpretazioniGridRowChangeEvent(CType(e.Row,InterpretazioniGridRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InterpretazioniGridRowDeleted(Me, New InterpretazioniGridRowChangeEvent(CType(e.Row,InterpretazioniGridRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InterpretazioniGridRowDeleting(Me, New InterpretazioniGridRowChangeEvent(CType(e.Row,InterpretazioniGridRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInterpretazioniGridRow(ByVal row As InterpretazioniGridRow)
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
            attribute2.FixedValue = TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZABEAGEAdABhAFQAYQBiAGwAZQA=")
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
    Public Class InterpretazioniGridRow
        Inherits Global.System.Data.DataRow
        
        Private _dataTable As InterpretazioniGridDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._dataTable = CType(Me.Table,InterpretazioniGridDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPianeta1() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.IDPianeta1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAEQAUABpAGEAbgBlAHQAYQAxACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAEkAbgB0AGUAcgBwAHIAZQB0AGEAegBpAG8AbgBpAEcAcgBpAGQAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.IDPianeta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImgPianeta1() As Byte()
            Get
                Try 
                    Return CType(Me(Me._dataTable.ImgPianeta1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAG0AZwBQAGkAYQBuAGUAdABhADEAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcASQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.ImgPianeta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescPianeta1() As String
            Get
                Try 
                    Return CType(Me(Me._dataTable.DescPianeta1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAFAAaQBhAG4AZQB0AGEAMQAnACAAaQBuACAAdABhAGIAbABlACAAJwBJAG4AdABlAHIAcAByAGUAdABhAHoAaQBvAG4AaQBHAHIAaQBkACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.DescPianeta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAspetto() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.IDAspettoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAEQAQQBzAHAAZQB0AHQAbwAnACAAaQBuACAAdABhAGIAbABlACAAJwBJAG4AdABlAHIAcAByAGUAdABhAHoAaQBvAG4AaQBHAHIAaQBkACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.IDAspettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImgAspetto() As Byte()
            Get
                Try 
                    Return CType(Me(Me._dataTable.ImgAspettoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAG0AZwBBAHMAcABlAHQAdABvACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAEkAbgB0AGUAcgBwAHIAZQB0AGEAegBpAG8AbgBpAEcAcgBpAGQAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.ImgAspettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescAspetto() As String
            Get
                Try 
                    Return CType(Me(Me._dataTable.DescAspettoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAEEAcwBwAGUAdAB0AG8AJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcASQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.DescAspettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPianeta2() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.IDPianeta2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAEQAUABpAGEAbgBlAHQAYQAyACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAEkAbgB0AGUAcgBwAHIAZQB0AGEAegBpAG8AbgBpAEcAcgBpAGQAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.IDPianeta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImgPianeta2() As Byte()
            Get
                Try 
                    Return CType(Me(Me._dataTable.ImgPianeta2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAG0AZwBQAGkAYQBuAGUAdABhADIAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcASQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.ImgPianeta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescPianeta2() As String
            Get
                Try 
                    Return CType(Me(Me._dataTable.DescPianeta2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAFAAaQBhAG4AZQB0AGEAMgAnACAAaQBuACAAdABhAGIAbABlACAAJwBJAG4AdABlAHIAcAByAGUAdABhAHoAaQBvAG4AaQBHAHIAaQBkACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.DescPianeta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInt() As String
            Get
                Try 
                    Return CType(Me(Me._dataTable.DescrizioneIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAHIAaQB6AGkAbwBuAGUASQBuAHQAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcASQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.DescrizioneIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteInt() As String
            Get
                Try 
                    Return CType(Me(Me._dataTable.NoteIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBOAG8AdABlAEkAbgB0ACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAEkAbgB0AGUAcgBwAHIAZQB0AGEAegBpAG8AbgBpAEcAcgBpAGQAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.NoteIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPianeta1Null() As Boolean
            Return Me.IsNull(Me._dataTable.IDPianeta1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPianeta1Null()
            Me(Me._dataTable.IDPianeta1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImgPianeta1Null() As Boolean
            Return Me.IsNull(Me._dataTable.ImgPianeta1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImgPianeta1Null()
            Me(Me._dataTable.ImgPianeta1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescPianeta1Null() As Boolean
            Return Me.IsNull(Me._dataTable.DescPianeta1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescPianeta1Null()
            Me(Me._dataTable.DescPianeta1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDAspettoNull() As Boolean
            Return Me.IsNull(Me._dataTable.IDAspettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDAspettoNull()
            Me(Me._dataTable.IDAspettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImgAspettoNull() As Boolean
            Return Me.IsNull(Me._dataTable.ImgAspettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImgAspettoNull()
            Me(Me._dataTable.ImgAspettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescAspettoNull() As Boolean
            Return Me.IsNull(Me._dataTable.DescAspettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescAspettoNull()
            Me(Me._dataTable.DescAspettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPianeta2Null() As Boolean
            Return Me.IsNull(Me._dataTable.IDPianeta2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPianeta2Null()
            Me(Me._dataTable.IDPianeta2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImgPianeta2Null() As Boolean
            Return Me.IsNull(Me._dataTable.ImgPianeta2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImgPianeta2Null()
            Me(Me._dataTable.ImgPianeta2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescPianeta2Null() As Boolean
            Return Me.IsNull(Me._dataTable.DescPianeta2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescPianeta2Null()
            Me(Me._dataTable.DescPianeta2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneIntNull() As Boolean
            Return Me.IsNull(Me._dataTable.DescrizioneIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneIntNull()
            Me(Me._dataTable.DescrizioneIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteIntNull() As Boolean
            Return Me.IsNull(Me._dataTable.NoteIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteIntNull()
            Me(Me._dataTable.NoteIntColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InterpretazioniGridRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As InterpretazioniGridRow
        
        Private _action As Global.System.Data.DataRowAction
        
    End Class
    
End Class
