Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AstrologiaDataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AstrologiaDataSet
    Inherits Global.System.Data.DataSet
    
    Private _persons As PersonsDataTable

    Private _places As PlacesDataTable

    Private _sex As SexDataTable

    Private _signs As SignsDataTable

    Private _interpretations As InterpretationsDataTable

    Private _objectInSign As ObjectInSignDataTable

    Private _houseInSign As HouseInSignDataTable

    Private _objectInHouse As ObjectInHouseDataTable

    Private _signSexuality As SignSexualityDataTable

    Private _signToSign As SignToSignDataTable

    Private _interpretazioniGrid As InterpretazioniGridDataTable

    Private _oggettiGrid As OggettiGridDataTable

    Private _placePersonsRelation As Global.System.Data.DataRelation

    Private _sexPersonsRelation As Global.System.Data.DataRelation

    Private _signObjectInSignRelation As Global.System.Data.DataRelation

    Private _signHouseInSignRelation As Global.System.Data.DataRelation

    Private _sexSignSexualityRelation As Global.System.Data.DataRelation

    Private _signSignSexualityRelation As Global.System.Data.DataRelation

    Private _signSignToSignIDSign2Relation As Global.System.Data.DataRelation

    Private _signSignToSignIDSign1Relation As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitializeDataSet()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitTableFields(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UABlAHIAcwBvAG4AcwA=")) Is Nothing)) Then
                MyBase.Tables.Add(New PersonsDataTable(ds.Tables(TextCodec.DecodeBase64String("UABlAHIAcwBvAG4AcwA="))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UABsAGEAYwBlAHMA")) Is Nothing)) Then
                MyBase.Tables.Add(New PlacesDataTable(ds.Tables(TextCodec.DecodeBase64String("UABsAGEAYwBlAHMA"))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UwBlAHgA")) Is Nothing)) Then
                MyBase.Tables.Add(New SexDataTable(ds.Tables(TextCodec.DecodeBase64String("UwBlAHgA"))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBzAA==")) Is Nothing)) Then
                MyBase.Tables.Add(New SignsDataTable(ds.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBzAA=="))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA")) Is Nothing)) Then
                MyBase.Tables.Add(New InterpretationsDataTable(ds.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA"))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A")) Is Nothing)) Then
                MyBase.Tables.Add(New ObjectInSignDataTable(ds.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A"))))
            End If
            If (Not (ds.Tables(Global.Microsoft.VisualBasic.ChrW(72) & Global.Microsoft.VisualBasic.ChrW(111) & Global.Microsoft.VisualBasic.ChrW(117) & Global.Microsoft.VisualBasic.ChrW(115) & Global.Microsoft.VisualBasic.ChrW(101) & Global.Microsoft.VisualBasic.ChrW(73) & Global.Microsoft.VisualBasic.ChrW(110) & Global.Microsoft.VisualBasic.ChrW(83) & Global.Microsoft.VisualBasic.ChrW(105) & Global.Microsoft.VisualBasic.ChrW(103) & Global.Microsoft.VisualBasic.ChrW(110) & "") Is Nothing)) Then
                MyBase.Tables.Add(New HouseInSignDataTable(ds.Tables(Global.Microsoft.VisualBasic.ChrW(72) & Global.Microsoft.VisualBasic.ChrW(111) & Global.Microsoft.VisualBasic.ChrW(117) & Global.Microsoft.VisualBasic.ChrW(115) & Global.Microsoft.VisualBasic.ChrW(101) & Global.Microsoft.VisualBasic.ChrW(73) & Global.Microsoft.VisualBasic.ChrW(110) & Global.Microsoft.VisualBasic.ChrW(83) & Global.Microsoft.VisualBasic.ChrW(105) & Global.Microsoft.VisualBasic.ChrW(103) & Global.Microsoft.VisualBasic.ChrW(110) & "")))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA=")) Is Nothing)) Then
                MyBase.Tables.Add(New ObjectInHouseDataTable(ds.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA="))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBTAGUAeAB1AGEAbABpAHQAeQA=")) Is Nothing)) Then
                MyBase.Tables.Add(New SignSexualityDataTable(ds.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBTAGUAeAB1AGEAbABpAHQAeQA="))))
            End If
            If (Not (ds.Tables("SignToSign") Is Nothing)) Then
                MyBase.Tables.Add(New SignToSignDataTable(ds.Tables("SignToSign")))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAA=")) Is Nothing)) Then
                MyBase.Tables.Add(New InterpretazioniGridDataTable(ds.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAA="))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("TwBnAGcAZQB0AHQAaQBHAHIAaQBkAA==")) Is Nothing)) Then
                MyBase.Tables.Add(New OggettiGridDataTable(ds.Tables(TextCodec.DecodeBase64String("TwBnAGcAZQB0AHQAaQBHAHIAaQBkAA=="))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitTables()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Persons() As PersonsDataTable
        Get
            Return Me._persons
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Places() As PlacesDataTable
        Get
            Return Me._places
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Sex() As SexDataTable
        Get
            Return Me._sex
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Signs() As SignsDataTable
        Get
            Return Me._signs
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Interpretations() As InterpretationsDataTable
        Get
            Return Me._interpretations
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property ObjectInSign() As ObjectInSignDataTable
        Get
            Return Me._objectInSign
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property HouseInSign() As HouseInSignDataTable
        Get
            Return Me._houseInSign
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property ObjectInHouse() As ObjectInHouseDataTable
        Get
            Return Me._objectInHouse
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property SignSexuality() As SignSexualityDataTable
        Get
            Return Me._signSexuality
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property SignToSign() As SignToSignDataTable
        Get
            Return Me._signToSign
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property InterpretazioniGrid() As InterpretazioniGridDataTable
        Get
            Return Me._interpretazioniGrid
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)> _
     <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property OggettiGrid() As OggettiGridDataTable
        Get
            Return Me._oggettiGrid
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitializeDataSet()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AstrologiaDataSet = CType(MyBase.Clone, AstrologiaDataSet)
        cln.InitTables()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UABlAHIAcwBvAG4AcwA=")) Is Nothing)) Then
                MyBase.Tables.Add(New PersonsDataTable(ds.Tables(TextCodec.DecodeBase64String("UABlAHIAcwBvAG4AcwA="))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UABsAGEAYwBlAHMA")) Is Nothing)) Then
                MyBase.Tables.Add(New PlacesDataTable(ds.Tables(TextCodec.DecodeBase64String("UABsAGEAYwBlAHMA"))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UwBlAHgA")) Is Nothing)) Then
                MyBase.Tables.Add(New SexDataTable(ds.Tables(TextCodec.DecodeBase64String("UwBlAHgA"))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBzAA==")) Is Nothing)) Then
                MyBase.Tables.Add(New SignsDataTable(ds.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBzAA=="))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA")) Is Nothing)) Then
                MyBase.Tables.Add(New InterpretationsDataTable(ds.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA"))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A")) Is Nothing)) Then
                MyBase.Tables.Add(New ObjectInSignDataTable(ds.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A"))))
            End If
            If (Not (ds.Tables(Global.Microsoft.VisualBasic.ChrW(72) & Global.Microsoft.VisualBasic.ChrW(111) & Global.Microsoft.VisualBasic.ChrW(117) & Global.Microsoft.VisualBasic.ChrW(115) & Global.Microsoft.VisualBasic.ChrW(101) & Global.Microsoft.VisualBasic.ChrW(73) & Global.Microsoft.VisualBasic.ChrW(110) & Global.Microsoft.VisualBasic.ChrW(83) & Global.Microsoft.VisualBasic.ChrW(105) & Global.Microsoft.VisualBasic.ChrW(103) & Global.Microsoft.VisualBasic.ChrW(110) & "") Is Nothing)) Then
                MyBase.Tables.Add(New HouseInSignDataTable(ds.Tables(Global.Microsoft.VisualBasic.ChrW(72) & Global.Microsoft.VisualBasic.ChrW(111) & Global.Microsoft.VisualBasic.ChrW(117) & Global.Microsoft.VisualBasic.ChrW(115) & Global.Microsoft.VisualBasic.ChrW(101) & Global.Microsoft.VisualBasic.ChrW(73) & Global.Microsoft.VisualBasic.ChrW(110) & Global.Microsoft.VisualBasic.ChrW(83) & Global.Microsoft.VisualBasic.ChrW(105) & Global.Microsoft.VisualBasic.ChrW(103) & Global.Microsoft.VisualBasic.ChrW(110) & "")))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA=")) Is Nothing)) Then
                MyBase.Tables.Add(New ObjectInHouseDataTable(ds.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA="))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBTAGUAeAB1AGEAbABpAHQAeQA=")) Is Nothing)) Then
                MyBase.Tables.Add(New SignSexualityDataTable(ds.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBTAGUAeAB1AGEAbABpAHQAeQA="))))
            End If
            If (Not (ds.Tables("SignToSign") Is Nothing)) Then
                MyBase.Tables.Add(New SignToSignDataTable(ds.Tables("SignToSign")))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAA=")) Is Nothing)) Then
                MyBase.Tables.Add(New InterpretazioniGridDataTable(ds.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAA="))))
            End If
            If (Not (ds.Tables(TextCodec.DecodeBase64String("TwBnAGcAZQB0AHQAaQBHAHIAaQBkAA==")) Is Nothing)) Then
                MyBase.Tables.Add(New OggettiGridDataTable(ds.Tables(TextCodec.DecodeBase64String("TwBnAGcAZQB0AHQAaQBHAHIAaQBkAA=="))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitTables()
        Else
            Me.ReadXml(reader)
            Me.InitTables()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Sub InitTables()
        Me.InitTableFields(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Sub InitTableFields(ByVal initTable As Boolean)
        Me._persons = CType(MyBase.Tables(TextCodec.DecodeBase64String("UABlAHIAcwBvAG4AcwA=")), PersonsDataTable)
        If (initTable = True) Then
            If (Not (Me._persons) Is Nothing) Then
                Me._persons.BindColumns()
            End If
        End If
        Me._places = CType(MyBase.Tables(TextCodec.DecodeBase64String("UABsAGEAYwBlAHMA")), PlacesDataTable)
        If (initTable = True) Then
            If (Not (Me._places) Is Nothing) Then
                Me._places.InitVars()
            End If
        End If
        Me._sex = CType(MyBase.Tables(TextCodec.DecodeBase64String("UwBlAHgA")), SexDataTable)
        If (initTable = True) Then
            If (Not (Me._sex) Is Nothing) Then
                Me._sex.BindSexColumns()
            End If
        End If
        Me._signs = CType(MyBase.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBzAA==")), SignsDataTable)
        If (initTable = True) Then
            If (Not (Me._signs) Is Nothing) Then
                Me._signs.InitColumns()
            End If
        End If
        Me._interpretations = CType(MyBase.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA")), InterpretationsDataTable)
        If (initTable = True) Then
            If (Not (Me._interpretations) Is Nothing) Then
                Me._interpretations.BindColumns()
            End If
        End If
        Me._objectInSign = CType(MyBase.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A")), ObjectInSignDataTable)
        If (initTable = True) Then
            If (Not (Me._objectInSign) Is Nothing) Then
                Me._objectInSign.LoadColumns()
            End If
        End If
        Me._houseInSign = CType(MyBase.Tables(Global.Microsoft.VisualBasic.ChrW(72) & Global.Microsoft.VisualBasic.ChrW(111) & Global.Microsoft.VisualBasic.ChrW(117) & Global.Microsoft.VisualBasic.ChrW(115) & Global.Microsoft.VisualBasic.ChrW(101) & Global.Microsoft.VisualBasic.ChrW(73) & Global.Microsoft.VisualBasic.ChrW(110) & Global.Microsoft.VisualBasic.ChrW(83) & Global.Microsoft.VisualBasic.ChrW(105) & Global.Microsoft.VisualBasic.ChrW(103) & Global.Microsoft.VisualBasic.ChrW(110) & ""), HouseInSignDataTable)
        If (initTable = True) Then
            If (Not (Me._houseInSign) Is Nothing) Then
                Me._houseInSign.InitVars()
            End If
        End If
        Me._objectInHouse = CType(MyBase.Tables(TextCodec.DecodeBase64String("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA=")), ObjectInHouseDataTable)
        If (initTable = True) Then
            If (Not (Me._objectInHouse) Is Nothing) Then
                Me._objectInHouse.LoadColumns()
            End If
        End If
        Me._signSexuality = CType(MyBase.Tables(TextCodec.DecodeBase64String("UwBpAGcAbgBTAGUAeAB1AGEAbABpAHQAeQA=")), SignSexualityDataTable)
        If (initTable = True) Then
            If (Not (Me._signSexuality) Is Nothing) Then
                Me._signSexuality.InitializeVars()
            End If
        End If
        Me._signToSign = CType(MyBase.Tables("SignToSign"), SignToSignDataTable)
        If (initTable = True) Then
            If (Not (Me._signToSign) Is Nothing) Then
                Me._signToSign.InitVars()
            End If
        End If
        Me._interpretazioniGrid = CType(MyBase.Tables(TextCodec.DecodeBase64String("SQBuAHQAZQByAHAAcgBlAHQAYQB6AGkAbwBuAGkARwByAGkAZAA=")), InterpretazioniGridDataTable)
        If (initTable = True) Then
            If (Not (Me._interpretazioniGrid) Is Nothing) Then
                Me._interpretazioniGrid.InitVars()
            End If
        End If
        Me._oggettiGrid = CType(MyBase.Tables(TextCodec.DecodeBase64String("TwBnAGcAZQB0AHQAaQBHAHIAaQBkAA==")), OggettiGridDataTable)
        If (initTable = True) Then
            If (Not (Me._oggettiGrid) Is Nothing) Then
                Me._oggettiGrid.InitVars()
            End If
        End If
        Me._placePersonsRelation = Me.Relations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADYALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._sexPersonsRelation = Me.Relations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADcALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._signObjectInSignRelation = Me.Relations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADkALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._signHouseInSignRelation = Me.Relations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEADgALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._sexSignSexualityRelation = Me.Relations("FK_SignSexuality_Sex")
        Me._signSignSexualityRelation = Me.Relations("FKSignsignSexualityZODSign")
        Me._signSignToSignIDSign2Relation = Me.Relations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEAEEALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
        Me._signSignToSignIDSign1Relation = Me.Relations(TextCodec.DecodeBase64String("ewBCADEARgA2AEMAMABEAEIALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))
    End Sub

End Class
