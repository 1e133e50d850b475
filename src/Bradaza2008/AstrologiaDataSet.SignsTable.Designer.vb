Partial Public Class AstrologiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SignsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _fioriImgCol As Global.System.Data.DataColumn
        
        Private _metalliImgCol As Global.System.Data.DataColumn
        
        Private _animaliCol As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sexCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._visibleCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttinenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._attinenzeCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaratteristichePositiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me._caratteristichePositiveCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaratteristicheNegativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._caratteristicheNegativeCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonaggifamosiColumn() As Global.System.Data.DataColumn
            Get
                Return Me._personaggifamosiCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PianetaAssociatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._pianetaAssociatoCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GiornoDellaSettimanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._giornoDellaSettimanaCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroFortunatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._numeroFortunatoCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me._coloriCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PietreColumn() As Global.System.Data.DataColumn
            Get
                Return Me._pietreCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PietreImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me._pietreImgCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FioriColumn() As Global.System.Data.DataColumn
            Get
                Return Me._fioriCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FioriImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me._fioriImgCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetalliColumn() As Global.System.Data.DataColumn
            Get
                Return Me._metalliCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetalliImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me._metalliImgCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EssenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._essenzeCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnimaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me._animaliCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LuoghiConnessiAlSegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._luoghiConnessiAlSegnoCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlimentazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me._alimentazioneCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmiciziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._amiciziaCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lavoroCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmbizioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me._ambizioniCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatoOscuroColumn() As Global.System.Data.DataColumn
            Get
                Return Me._latoOscuroCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MitologiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mitologiaCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsigliAlimentariColumn() As Global.System.Data.DataColumn
            Get
                Return Me._consigliAlimentariCol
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SignsRow
            Get
                Return CType(Me.Rows(index),SignsRow)
            End Get
        End Property
        
        Public Event SignsRowChanging As SignsRowChangeEventHandler
        
        Public Event SignsRowChanged As SignsRowChangeEventHandler
        
        Public Event SignsRowDeleting As SignsRowChangeEventHandler
        
        Public Event SignsRowDeleted As SignsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSignsRow(ByVal row As SignsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSignsRow(ByVal Name As String, ByVal Description As String, ByVal Img() As Byte, ByVal Color As Integer, ByVal IDObject As Integer, ByVal Symbol As String, ByVal Element As Byte, ByVal Sex As Byte, ByVal Type As Byte, ByVal Visible As Boolean, ByVal Attinenze As String, ByVal CaratteristichePositive As String, ByVal CaratteristicheNegative As String, ByVal Personaggifamosi As String, ByVal PianetaAssociato As String, ByVal GiornoDellaSettimana As String, ByVal NumeroFortunato As String, ByVal Colori As String, ByVal Pietre As String, ByVal PietreImg() As Byte, ByVal Fiori As String, ByVal FioriImg() As Byte, ByVal Metalli As String, ByVal MetalliImg() As Byte, ByVal Essenze As String, ByVal Animali As String, ByVal LuoghiConnessiAlSegno As String, ByVal Alimentazione As String, ByVal Amicizia As String, ByVal Lavoro As String, ByVal Ambizioni As String, ByVal LatoOscuro As String, ByVal Mitologia As String, ByVal ConsigliAlimentari As String) As SignsRow
            Dim rowSignsRow As SignsRow = CType(Me.NewRow,SignsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Description, Img, Color, IDObject, Symbol, Element, Sex, Type, Visible, Attinenze, CaratteristichePositive, CaratteristicheNegative, Personaggifamosi, PianetaAssociato, GiornoDellaSettimana, NumeroFortunato, Colori, Pietre, PietreImg, Fiori, FioriImg, Metalli, MetalliImg, Essenze, Animali, LuoghiConnessiAlSegno, Alimentazione, Amicizia, Lavoro, Ambizioni, LatoOscuro, Mitologia, ConsigliAlimentari}
            rowSignsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSignsRow)
            Return rowSignsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDSign(ByVal IDSign As Integer) As SignsRow
            Return CType(Me.Rows.Find(New Object() {IDSign}),SignsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SignsDataTable = CType(MyBase.Clone,SignsDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SignsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitColumns()
            Me._idSignCol = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4A"))
            Me._nameCol = MyBase.Columns(TextCodec.DecodeBase64String("TgBhAG0AZQA="))
            Me._descriptionCol = MyBase.Columns(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="))
            Me._imgCol = MyBase.Columns(TextCodec.DecodeBase64String("SQBtAGcA"))
            Me._colorCol = MyBase.Columns(TextCodec.DecodeBase64String("QwBvAGwAbwByAA=="))
            Me._idObjectCol = MyBase.Columns(TextCodec.DecodeBase64String("SQBEAE8AYgBqAGUAYwB0AA=="))
            Me._symbolCol = MyBase.Columns(TextCodec.DecodeBase64String("UwB5AG0AYgBvAGwA"))
            Me._elementCol = MyBase.Columns(TextCodec.DecodeBase64String("RQBsAGUAbQBlAG4AdAA="))
            Me._sexCol = MyBase.Columns(TextCodec.DecodeBase64String("UwBlAHgA"))
            Me._typeCol = MyBase.Columns(TextCodec.DecodeBase64String("VAB5AHAAZQA="))
            Me._visibleCol = MyBase.Columns(TextCodec.DecodeBase64String("VgBpAHMAaQBiAGwAZQA="))
            Me._attinenzeCol = MyBase.Columns(TextCodec.DecodeBase64String("QQB0AHQAaQBuAGUAbgB6AGUA"))
            Me._caratteristichePositiveCol = MyBase.Columns(TextCodec.DecodeBase64String("QwBhAHIAYQB0AHQAZQByAGkAcwB0AGkAYwBoAGUAUABvAHMAaQB0AGkAdgBlAA=="))
            Me._caratteristicheNegativeCol = MyBase.Columns(TextCodec.DecodeBase64String("QwBhAHIAYQB0AHQAZQByAGkAcwB0AGkAYwBoAGUATgBlAGcAYQB0AGkAdgBlAA=="))
            Me._personaggifamosiCol = MyBase.Columns(TextCodec.DecodeBase64String("UABlAHIAcwBvAG4AYQBnAGcAaQBmAGEAbQBvAHMAaQA="))
            Me._pianetaAssociatoCol = MyBase.Columns(TextCodec.DecodeBase64String("UABpAGEAbgBlAHQAYQBBAHMAcwBvAGMAaQBhAHQAbwA="))
            Me._giornoDellaSettimanaCol = MyBase.Columns(TextCodec.DecodeBase64String("RwBpAG8AcgBuAG8ARABlAGwAbABhAFMAZQB0AHQAaQBtAGEAbgBhAA=="))
            Me._numeroFortunatoCol = MyBase.Columns(TextCodec.DecodeBase64String("TgB1AG0AZQByAG8ARgBvAHIAdAB1AG4AYQB0AG8A"))
            Me._coloriCol = MyBase.Columns(TextCodec.DecodeBase64String("QwBvAGwAbwByAGkA"))
            Me._pietreCol = MyBase.Columns(TextCodec.DecodeBase64String("UABpAGUAdAByAGUA"))
            Me._pietreImgCol = MyBase.Columns(TextCodec.DecodeBase64String("UABpAGUAdAByAGUASQBtAGcA"))
            Me._fioriCol = MyBase.Columns(TextCodec.DecodeBase64String("RgBpAG8AcgBpAA=="))
            Me._fioriImgCol = MyBase.Columns(TextCodec.DecodeBase64String("RgBpAG8AcgBpAEkAbQBnAA=="))
            Me._metalliCol = MyBase.Columns(TextCodec.DecodeBase64String("TQBlAHQAYQBsAGwAaQA="))
            Me._metalliImgCol = MyBase.Columns(TextCodec.DecodeBase64String("TQBlAHQAYQBsAGwAaQBJAG0AZwA="))
            Me._essenzeCol = MyBase.Columns(TextCodec.DecodeBase64String("RQBzAHMAZQBuAHoAZQA="))
            Me._animaliCol = MyBase.Columns(TextCodec.DecodeBase64String("QQBuAGkAbQBhAGwAaQA="))
            Me._luoghiConnessiAlSegnoCol = MyBase.Columns(TextCodec.DecodeBase64String("TAB1AG8AZwBoAGkAQwBvAG4AbgBlAHMAcwBpAEEAbABTAGUAZwBuAG8A"))
            Me._alimentazioneCol = MyBase.Columns(TextCodec.DecodeBase64String("QQBsAGkAbQBlAG4AdABhAHoAaQBvAG4AZQA="))
            Me._amiciziaCol = MyBase.Columns(TextCodec.DecodeBase64String("QQBtAGkAYwBpAHoAaQBhAA=="))
            Me._lavoroCol = MyBase.Columns(TextCodec.DecodeBase64String("TABhAHYAbwByAG8A"))
            Me._ambizioniCol = MyBase.Columns(TextCodec.DecodeBase64String("QQBtAGIAaQB6AGkAbwBuAGkA"))
            Me._latoOscuroCol = MyBase.Columns(TextCodec.DecodeBase64String("TABhAHQAbwBPAHMAYwB1AHIAbwA="))
            Me._mitologiaCol = MyBase.Columns(TextCodec.DecodeBase64String("TQBpAHQAbwBsAG8AZwBpAGEA"))
            Me._consigliAlimentariCol = MyBase.Columns(TextCodec.DecodeBase64String("QwBvAG4AcwBpAGcAbABpAEEAbABpAG0AZQBuAHQAYQByAGkA"))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub BuildColumns()
            Me._idSignCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAFMAaQBnAG4A"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idSignCol)
            Me._nameCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TgBhAG0AZQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameCol)
            Me._descriptionCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionCol)
            Me._imgCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBtAGcA"), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._imgCol)
            Me._colorCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QwBvAGwAbwByAA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._colorCol)
            Me._idObjectCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("SQBEAE8AYgBqAGUAYwB0AA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idObjectCol)
            Me._symbolCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("UwB5AG0AYgBvAGwA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._symbolCol)
            Me._elementCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RQBsAGUAbQBlAG4AdAA="), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._elementCol)
            Me._sexCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("UwBlAHgA"), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sexCol)
            Me._typeCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("VAB5AHAAZQA="), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeCol)
            Me._visibleCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("VgBpAHMAaQBiAGwAZQA="), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._visibleCol)
            Me._attinenzeCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QQB0AHQAaQBuAGUAbgB6AGUA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._attinenzeCol)
            Me._caratteristichePositiveCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QwBhAHIAYQB0AHQAZQByAGkAcwB0AGkAYwBoAGUAUABvAHMAaQB0AGkAdgBlAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._caratteristichePositiveCol)
            Me._caratteristicheNegativeCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QwBhAHIAYQB0AHQAZQByAGkAcwB0AGkAYwBoAGUATgBlAGcAYQB0AGkAdgBlAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._caratteristicheNegativeCol)
            Me._personaggifamosiCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("UABlAHIAcwBvAG4AYQBnAGcAaQBmAGEAbQBvAHMAaQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._personaggifamosiCol)
            Me._pianetaAssociatoCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("UABpAGEAbgBlAHQAYQBBAHMAcwBvAGMAaQBhAHQAbwA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._pianetaAssociatoCol)
            Me._giornoDellaSettimanaCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RwBpAG8AcgBuAG8ARABlAGwAbABhAFMAZQB0AHQAaQBtAGEAbgBhAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._giornoDellaSettimanaCol)
            Me._numeroFortunatoCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TgB1AG0AZQByAG8ARgBvAHIAdAB1AG4AYQB0AG8A"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._numeroFortunatoCol)
            Me._coloriCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QwBvAGwAbwByAGkA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._coloriCol)
            Me._pietreCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("UABpAGUAdAByAGUA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._pietreCol)
            Me._pietreImgCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("UABpAGUAdAByAGUASQBtAGcA"), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._pietreImgCol)
            Me._fioriCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RgBpAG8AcgBpAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._fioriCol)
            Me._fioriImgCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RgBpAG8AcgBpAEkAbQBnAA=="), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._fioriImgCol)
            Me._metalliCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TQBlAHQAYQBsAGwAaQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._metalliCol)
            Me._metalliImgCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TQBlAHQAYQBsAGwAaQBJAG0AZwA="), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._metalliImgCol)
            Me._essenzeCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("RQBzAHMAZQBuAHoAZQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._essenzeCol)
            Me._animaliCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QQBuAGkAbQBhAGwAaQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._animaliCol)
            Me._luoghiConnessiAlSegnoCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TAB1AG8AZwBoAGkAQwBvAG4AbgBlAHMAcwBpAEEAbABTAGUAZwBuAG8A"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._luoghiConnessiAlSegnoCol)
            Me._alimentazioneCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QQBsAGkAbQBlAG4AdABhAHoAaQBvAG4AZQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._alimentazioneCol)
            Me._amiciziaCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QQBtAGkAYwBpAHoAaQBhAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amiciziaCol)
            Me._lavoroCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TABhAHYAbwByAG8A"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lavoroCol)
            Me._ambizioniCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QQBtAGIAaQB6AGkAbwBuAGkA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ambizioniCol)
            Me._latoOscuroCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TABhAHQAbwBPAHMAYwB1AHIAbwA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._latoOscuroCol)
            Me._mitologiaCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("TQBpAHQAbwBsAG8AZwBpAGEA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mitologiaCol)
            Me._consigliAlimentariCol = New Global.System.Data.DataColumn(TextCodec.DecodeBase64String("QwBvAG4AcwBpAGcAbABpAEEAbABpAG0AZQBuAHQAYQByAGkA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._consigliAlimentariCol)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(TextCodec.DecodeBase64String("QwBvAG4AcwB0AHIAYQBpAG4AdAAxAA=="), New Global.System.Data.DataColumn() {Me._idSignCol}, true))
            Me._idSignCol.AutoIncrement = true
            Me._idSignCol.AllowDBNull = false
            Me._idSignCol.Unique = true
            Me._nameCol.MaxLength = 30
            Me._descriptionCol.MaxLength = 536870910
            Me._symbolCol.MaxLength = 1
            Me._attinenzeCol.MaxLength = 536870910
            Me._caratteristichePositiveCol.MaxLength = 536870910
            Me._caratteristicheNegativeCol.MaxLength = 536870910
            Me._personaggifamosiCol.MaxLength = 536870910
            Me._pianetaAssociatoCol.MaxLength = 10
            Me._giornoDellaSettimanaCol.MaxLength = 10
            Me._numeroFortunatoCol.MaxLength = 1
            Me._coloriCol.MaxLength = 50
            Me._pietreCol.MaxLength = 536870910
            Me._fioriCol.MaxLength = 536870910
            Me._metalliCol.MaxLength = 100
            Me._essenzeCol.MaxLength = 100
            Me._animaliCol.MaxLength = 100
            Me._luoghiConnessiAlSegnoCol.MaxLength = 536870910
            Me._alimentazioneCol.MaxLength = 536870910
            Me._amiciziaCol.MaxLength = 536870910
            Me._lavoroCol.MaxLength = 536870910
            Me._ambizioniCol.MaxLength = 536870910
            Me._latoOscuroCol.MaxLength = 536870910
            Me._mitologiaCol.MaxLength = 536870910
            Me._consigliAlimentariCol.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSignsRow() As SignsRow
            Return CType(Me.NewRow,SignsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SignsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SignsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SignsRowChanged(Me, New SignsRowChangeEvent(CType(e.Row,SignsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SignsRowChanging(Me, New SignsRowChangeEvent(CType(e.Row,SignsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SignsRowDeleted(Me, New SignsRowChangeEvent(CType(e.Row,SignsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SignsRowDeleting(Me, New SignsRowChangeEvent(CType(e.Row,SignsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSignsRow(ByVal row As SignsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
