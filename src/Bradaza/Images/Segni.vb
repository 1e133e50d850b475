' Returns sign images from designer-built ImageList components (Icons16x16 and the others), one
' per ImageSize, looked up by the sign's lowercase name plus extension. GetImage fills the
' size-to-list dictionary on its first call. ImageFilePath only builds a temp-folder path named
' after the size and image and does not write anything.
Imports Bradaza.Common

Namespace Bradaza.Images
Public Class Segni

    Private _imageCollectionList As New Dictionary(Of ImageSize, ImageList)

    Private Shared Function GetImageName(ByVal Segno As EnumDef.Signs, ByVal size As ImageSize) As String
        Dim est As String
        ' Only the 192x192 size uses .jpg; every other size gets .png.
        If size = ImageSize.Size192x192jpg Then
            est = ".jpg"
        Else
            est = ".png"
        End If
        Return (Segno.ToString & est).ToLower
    End Function

    Private Shared Function GetKeyName(ByVal Segno As EnumDef.Signs, ByVal size As ImageSize) As String
        ' The size name is not lowercased, so for Size48x48 the key is "Size48x48" followed by the
        ' lowercase sign name and ".png", giving each size its own file name.
        Return size.ToString & GetImageName(Segno, size)
    End Function

    Public Shared Function ImageFilePath(ByVal Segno As EnumDef.Signs, ByVal size As ImageSize) As String
        Dim str As String = IO.Path.GetTempPath
        Return IO.Path.Combine(str, Segni.GetKeyName(Segno, size))
    End Function

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Function GetImage(ByVal Segno As EnumDef.Signs, ByVal size As ImageSize) As Image
        ' The dictionary is filled on the first call only; filling it again would make
        ' Dictionary.Add throw on duplicate keys.
        If _imageCollectionList.Count = 0 Then
            FillImageListColInList()
        End If


        ' An ImageSize with no list throws KeyNotFoundException.
        Return _imageCollectionList.Item(size).Images.Item(GetImageName(Segno, size))

    End Function
    Private Sub FillImageListColInList()
        _imageCollectionList.Add(ImageSize.Size16x16, Icons16x16)
        _imageCollectionList.Add(ImageSize.Size24x24, Icons24x24)
        _imageCollectionList.Add(ImageSize.Size32x32, Icons32x32)
        _imageCollectionList.Add(ImageSize.Size48x48, Icons48x48)
        _imageCollectionList.Add(ImageSize.Size192x192jpg, Icons192x192Jpg)
    End Sub

End Class
End Namespace
