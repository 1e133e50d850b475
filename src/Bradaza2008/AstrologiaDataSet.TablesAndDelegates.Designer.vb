Option Strict Off
Option Explicit On

Partial Public Class AstrologiaDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonsDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idPlaceColumn As Global.System.Data.DataColumn
        
        Private _idSexColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = TextCodec.DecodeBase64String("UABlAHIAcwBvAG4AcwA=")
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property IDPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idPlaceColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDSexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idSexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idPlaceColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFAAbABhAGMAZQA="))
            Me._idSexColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFMAZQB4AA=="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._idPlaceColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFAAbABhAGMAZQA="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idPlaceColumn)
            Me._idSexColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFMAZQB4AA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idSexColumn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PersonsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PersonsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PlacesDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _longitudeColumn As Global.System.Data.DataColumn
        
        Private _latitudeColumn As Global.System.Data.DataColumn
        
        Private _greenwichDifferenceColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = TextCodec.DecodeBase64String("UABsAGEAYwBlAHMA")
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._nameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._longitudeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._latitudeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GreenwichDifferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._greenwichDifferenceColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAA=="))
            Me._nameColumn = MyBase.Columns(TextCodec.DecodeBase64String("TgBhAG0AZQA="))
            Me._longitudeColumn = MyBase.Columns(TextCodec.DecodeBase64String("TABvAG4AZwBpAHQAdQBkAGUA"))
            Me._latitudeColumn = MyBase.Columns(TextCodec.DecodeBase64String("TABhAHQAaQB0AHUAZABlAA=="))
            Me._greenwichDifferenceColumn = MyBase.Columns(TextCodec.DecodeBase64String("RwByAGUAZQBuAHcAaQBjAGgARABpAGYAZgBlAHIAZQBuAGMAZQA="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TgBhAG0AZQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._longitudeColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TABvAG4AZwBpAHQAdQBkAGUA"), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._longitudeColumn)
            Me._latitudeColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TABhAHQAaQB0AHUAZABlAA=="), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._latitudeColumn)
            Me._greenwichDifferenceColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RwByAGUAZQBuAHcAaQBjAGgARABpAGYAZgBlAHIAZQBuAGMAZQA="), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._greenwichDifferenceColumn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlacesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlacesRow)
        End Function
    End Class
    
    Partial Public Class PlacesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._placesTable = CType(Me.Table,PlacesDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InterpretationsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA")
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
        Friend Sub BindColumns()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ObjectInHouseDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA=")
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
        Friend Sub LoadColumns()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SignSexualityDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idSignColumn As Global.System.Data.DataColumn
        
        Private _idSexColumn As Global.System.Data.DataColumn
        
        Private _descrizioneSegnoColumn As Global.System.Data.DataColumn
        
        Private _sessualitaColumn As Global.System.Data.DataColumn
        
        Private _zoneErogeneColumn As Global.System.Data.DataColumn
        
        Private _comeConquistareColumn As Global.System.Data.DataColumn
        
        Private _comeLasciareColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = TextCodec.DecodeBase64String("UwBpAGcAbgBTAGUAeAB1AGEAbABpAHQAeQA=")
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property IDSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idSignColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDSexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idSexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneSegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descrizioneSegnoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SessualitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sessualitaColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZoneErogeneColumn() As Global.System.Data.DataColumn
            Get
                Return Me._zoneErogeneColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComeConquistareColumn() As Global.System.Data.DataColumn
            Get
                Return Me._comeConquistareColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComeLasciareColumn() As Global.System.Data.DataColumn
            Get
                Return Me._comeLasciareColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitializeVars()
            Me._idSignColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4A"))
            Me._idSexColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFMAZQB4AA=="))
            Me._descrizioneSegnoColumn = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAegBpAG8AbgBlAFMAZQBnAG4AbwA="))
            Me._sessualitaColumn = MyBase.Columns(TextCodec.DecodeBase64String("UwBlAHMAcwB1AGEAbABpAHQAYQA="))
            Me._zoneErogeneColumn = MyBase.Columns(TextCodec.DecodeBase64String("WgBvAG4AZQBFAHIAbwBnAGUAbgBlAA=="))
            Me._comeConquistareColumn = MyBase.Columns(TextCodec.DecodeBase64String("QwBvAG0AZQBDAG8AbgBxAHUAaQBzAHQAYQByAGUA"))
            Me._comeLasciareColumn = MyBase.Columns(TextCodec.DecodeBase64String("QwBvAG0AZQBMAGEAcwBjAGkAYQByAGUA"))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._idSignColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4A"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idSignColumn)
            Me._idSexColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFMAZQB4AA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idSexColumn)
            Me._descrizioneSegnoColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAegBpAG8AbgBlAFMAZQBnAG4AbwA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descrizioneSegnoColumn)
            Me._sessualitaColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("UwBlAHMAcwB1AGEAbABpAHQAYQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sessualitaColumn)
            Me._zoneErogeneColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("WgBvAG4AZQBFAHIAbwBnAGUAbgBlAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._zoneErogeneColumn)
            Me._comeConquistareColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QwBvAG0AZQBDAG8AbgBxAHUAaQBzAHQAYQByAGUA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._comeConquistareColumn)
            Me._comeLasciareColumn = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QwBvAG0AZQBMAGEAcwBjAGkAYQByAGUA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._comeLasciareColumn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SignSexualityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SignSexualityRow)
        End Function
    End Class
    
    Partial Public Class SignSexualityRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._signSexualityTable = CType(Me.Table,SignSexualityDataTable)
        End Sub
    End Class
    
    Partial Public Class ObjectInSignDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A")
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
        Public ReadOnly Property IDObjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idObjectColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idSignColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descriptionColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArgumentColumn() As Global.System.Data.DataColumn
            Get
                Return Me._argumentColumn
            End Get
        End Property
        
        Public Event ObjectInSignRowChanging As ObjectInSignRowChangeEventHandler
        
        Public Event ObjectInSignRowChanged As ObjectInSignRowChangeEventHandler
        
        Public Event ObjectInSignRowDeleting As ObjectInSignRowChangeEventHandler
        
        Public Event ObjectInSignRowDeleted As ObjectInSignRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub LoadColumns()
            Me._idObjectColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAE8AYgBqAGUAYwB0AA=="))
            Me._idSignColumn = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4A"))
            Me._typeColumn = MyBase.Columns(TextCodec.DecodeBase64String("VAB5AHAAZQA="))
            Me._descriptionColumn = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="))
            Me._argumentColumn = MyBase.Columns(TextCodec.DecodeBase64String("QQByAGcAdQBtAGUAbgB0AA=="))
        End Sub
    End Class
    
    Partial Public Class InterpretazioniGridDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAA=")
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property IDPianeta1Column() As Global.System.Data.DataColumn
            Get
                Return Me._idPianeta1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImgPianeta1Column() As Global.System.Data.DataColumn
            Get
                Return Me._imgPianeta1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescPianeta1Column() As Global.System.Data.DataColumn
            Get
                Return Me._descPianeta1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDAspettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idAspettoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImgAspettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._imgAspettoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescAspettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descAspettoColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDPianeta2Column() As Global.System.Data.DataColumn
            Get
                Return Me._idPianeta2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImgPianeta2Column() As Global.System.Data.DataColumn
            Get
                Return Me._imgPianeta2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescPianeta2Column() As Global.System.Data.DataColumn
            Get
                Return Me._descPianeta2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descrizioneIntColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me._noteIntColumn
            End Get
        End Property
        
        Public Event InterpretazioniGridRowChanging As InterpretazioniGridRowChangeEventHandler
        
        Public Event InterpretazioniGridRowChanged As InterpretazioniGridRowChangeEventHandler
        
        Public Event InterpretazioniGridRowDeleting As InterpretazioniGridRowChangeEventHandler
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OggettiGridRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OggettiGridRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _oggettiGridRow As OggettiGridRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OggettiGridRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._oggettiGridRow = row
            Me._action = action
        End Sub
    End Class
    
    Partial Public Class HouseInSignRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HouseInSignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._houseInSignRow = row
            Me._action = action
        End Sub
    End Class
    
    Partial Public Class InterpretazioniGridRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InterpretazioniGridRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
    End Class
    
    Public Delegate Sub SexRowChangeEventHandler(ByVal sender As Object, ByVal e As SexRowChangeEvent)
    
    Public Delegate Sub SignsRowChangeEventHandler(ByVal sender As Object, ByVal e As SignsRowChangeEvent)
    
    Public Delegate Sub ObjectInSignRowChangeEventHandler(ByVal sender As Object, ByVal e As ObjectInSignRowChangeEvent)
    
    Public Delegate Sub HouseInSignRowChangeEventHandler(ByVal sender As Object, ByVal e As HouseInSignRowChangeEvent)
    
    Public Delegate Sub SignToSignRowChangeEventHandler(ByVal sender As Object, ByVal e As SignToSignRowChangeEvent)
    
    Public Delegate Sub InterpretazioniGridRowChangeEventHandler(ByVal sender As Object, ByVal e As InterpretazioniGridRowChangeEvent)
    
    Public Delegate Sub OggettiGridRowChangeEventHandler(ByVal sender As Object, ByVal e As OggettiGridRowChangeEvent)
End Class
