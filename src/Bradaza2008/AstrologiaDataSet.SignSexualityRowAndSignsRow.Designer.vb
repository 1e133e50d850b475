Option Strict Off
Option Explicit On

Imports System

Partial Public Class AstrologiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SignSexualityRow
        Inherits Global.System.Data.DataRow
        
        Private _signSexualityTable As SignSexualityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComeConquistare() As String
            Get
                Try 
                    Return CType(Me(Me._signSexualityTable.ComeConquistareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAG8AbQBlAEMAbwBuAHEAdQBpAHMAdABhAHIAZQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAFMAZQB4AHUAYQBsAGkAdAB5ACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signSexualityTable.ComeConquistareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComeLasciare() As String
            Get
                Try 
                    Return CType(Me(Me._signSexualityTable.ComeLasciareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAG8AbQBlAEwAYQBzAGMAaQBhAHIAZQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAFMAZQB4AHUAYQBsAGkAdAB5ACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signSexualityTable.ComeLasciareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SexRow() As SexRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SignSexuality_Sex")),SexRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SignSexuality_Sex"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SignsRow() As SignsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FKSignsignSexualityZODSign")),SignsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FKSignsignSexualityZODSign"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDSignNull() As Boolean
            Return Me.IsNull(Me._signSexualityTable.IDSignColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDSignNull()
            Me(Me._signSexualityTable.IDSignColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDSexNull() As Boolean
            Return Me.IsNull(Me._signSexualityTable.IDSexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDSexNull()
            Me(Me._signSexualityTable.IDSexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneSegnoNull() As Boolean
            Return Me.IsNull(Me._signSexualityTable.DescrizioneSegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneSegnoNull()
            Me(Me._signSexualityTable.DescrizioneSegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSessualitaNull() As Boolean
            Return Me.IsNull(Me._signSexualityTable.SessualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSessualitaNull()
            Me(Me._signSexualityTable.SessualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZoneErogeneNull() As Boolean
            Return Me.IsNull(Me._signSexualityTable.ZoneErogeneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZoneErogeneNull()
            Me(Me._signSexualityTable.ZoneErogeneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComeConquistareNull() As Boolean
            Return Me.IsNull(Me._signSexualityTable.ComeConquistareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComeConquistareNull()
            Me(Me._signSexualityTable.ComeConquistareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComeLasciareNull() As Boolean
            Return Me.IsNull(Me._signSexualityTable.ComeLasciareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComeLasciareNull()
            Me(Me._signSexualityTable.ComeLasciareColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SignSexualityRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _changedRow As SignSexualityRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SignSexualityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._rowAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SignSexualityRow
            Get
                Return Me._changedRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SignsRow
        Inherits Global.System.Data.DataRow
        
        Private _signsTable As SignsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._signsTable = CType(Me.Table,SignsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSign() As Integer
            Get
                Return CType(Me(Me._signsTable.IDSignColumn),Integer)
            End Get
            Set
                Me(Me._signsTable.IDSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBOAGEAbQBlACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAHIAaQBwAHQAaQBvAG4AJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Img() As Byte()
            Get
                Try 
                    Return CType(Me(Me._signsTable.ImgColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAG0AZwAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.ImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As Integer
            Get
                Try 
                    Return CType(Me(Me._signsTable.ColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAG8AbABvAHIAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDObject() As Integer
            Get
                Try 
                    Return CType(Me(Me._signsTable.IDObjectColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAEQATwBiAGoAZQBjAHQAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.IDObjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Symbol() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.SymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBTAHkAbQBiAG8AbAAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.SymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Element() As Byte
            Get
                Try 
                    Return CType(Me(Me._signsTable.ElementColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBFAGwAZQBtAGUAbgB0ACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Sex]() As Byte
            Get
                Try 
                    Return CType(Me(Me._signsTable.SexColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBTAGUAeAAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As Byte
            Get
                Try 
                    Return CType(Me(Me._signsTable.TypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBUAHkAcABlACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Try 
                    Return CType(Me(Me._signsTable.VisibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBWAGkAcwBpAGIAbABlACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.VisibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attinenze() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.AttinenzeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBBAHQAdABpAG4AZQBuAHoAZQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.AttinenzeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaratteristichePositive() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.CaratteristichePositiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAGEAcgBhAHQAdABlAHIAaQBzAHQAaQBjAGgAZQBQAG8AcwBpAHQAaQB2AGUAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.CaratteristichePositiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaratteristicheNegative() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.CaratteristicheNegativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAGEAcgBhAHQAdABlAHIAaQBzAHQAaQBjAGgAZQBOAGUAZwBhAHQAaQB2AGUAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.CaratteristicheNegativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Personaggifamosi() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.PersonaggifamosiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBQAGUAcgBzAG8AbgBhAGcAZwBpAGYAYQBtAG8AcwBpACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.PersonaggifamosiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PianetaAssociato() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.PianetaAssociatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBQAGkAYQBuAGUAdABhAEEAcwBzAG8AYwBpAGEAdABvACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.PianetaAssociatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GiornoDellaSettimana() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.GiornoDellaSettimanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBHAGkAbwByAG4AbwBEAGUAbABsAGEAUwBlAHQAdABpAG0AYQBuAGEAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.GiornoDellaSettimanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroFortunato() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.NumeroFortunatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBOAHUAbQBlAHIAbwBGAG8AcgB0AHUAbgBhAHQAbwAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.NumeroFortunatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colori() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.ColoriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAG8AbABvAHIAaQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.ColoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pietre() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.PietreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBQAGkAZQB0AHIAZQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.PietreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PietreImg() As Byte()
            Get
                Try 
                    Return CType(Me(Me._signsTable.PietreImgColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBQAGkAZQB0AHIAZQBJAG0AZwAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.PietreImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiori() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.FioriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBGAGkAbwByAGkAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.FioriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FioriImg() As Byte()
            Get
                Try 
                    Return CType(Me(Me._signsTable.FioriImgColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBGAGkAbwByAGkASQBtAGcAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.FioriImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Metalli() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.MetalliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBNAGUAdABhAGwAbABpACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.MetalliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetalliImg() As Byte()
            Get
                Try 
                    Return CType(Me(Me._signsTable.MetalliImgColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(TextCodec.DecodeBase64String("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBNAGUAdABhAGwAbABpAEkAbQBnACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.MetalliImgColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
