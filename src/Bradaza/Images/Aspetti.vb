Imports Bradaza.Common

Namespace Bradaza.Images
''' <summary>
''' Supplies aspect icons at 16×16 or 32×32 from the designer's two image lists, finding each one by
''' the lower-cased enum name plus .png. GetImage fills the size-to-list dictionary on its first
''' call.
''' </summary>
Public Class Aspetti

    Private _imageCollectionList As New Dictionary(Of ImageSize, ImageList)

    Private Shared Function GetImageName(ByVal Aspetto As EnumDef.Aspects) As String
        Return (Aspetto.ToString & ".png").ToLower
    End Function

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Function GetImage(ByVal Aspetto As EnumDef.Aspects, ByVal size As ImageSize) As Image
        If _imageCollectionList.Count = 0 Then
            FillImageListColInList()
        End If


        ' Only the two sizes added in FillImageListColInList can be looked up.
        Return _imageCollectionList.Item(size).Images.Item(GetImageName(Aspetto))

    End Function
    Private Sub FillImageListColInList()
        _imageCollectionList.Add(ImageSize.Size16x16, Icons16x16)
        _imageCollectionList.Add(ImageSize.Size32x32, Icons32x32)
    End Sub
End Class
End Namespace
