' Returns miscellaneous PNG images from designer-built ImageList components for four sizes, looked
' up by the VarieImages member's lowercase name. GetImage fills the size-to-list dictionary on its
' first call. ImageFilePath builds a temp-folder path from the size name and image name without
' creating a file.
Imports Bradaza.Common

Namespace Bradaza.Images
Public Class Varie

    Private _imageCollectionList As New Dictionary(Of ImageSize, ImageList)

    Private Shared Function GetImageName(ByVal tipo As VarieImages) As String
        Dim est As String
        ' There is no JPEG list here, so the extension does not depend on size.
        est = ".png"
        Return (tipo.ToString & est).ToLower
    End Function

    Private Shared Function GetKeyName(ByVal tipo As VarieImages, ByVal size As ImageSize) As String
        Return size.ToString & GetImageName(tipo)
    End Function

    Public Shared Function ImageFilePath(ByVal o As VarieImages, ByVal size As ImageSize) As String
        Dim str As String = IO.Path.GetTempPath
        Return IO.Path.Combine(str, GetKeyName(o, size))
    End Function

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Function GetImage(ByVal tipo As VarieImages, ByVal size As ImageSize) As Image
        ' The lists are registered once, on the first call, because a second run of Dictionary.Add
        ' would throw on existing keys.
        If _imageCollectionList.Count = 0 Then
            FillImageListColInList()
        End If


        ' Size192x192jpg is never registered, so it throws KeyNotFoundException, even though
        ' ImageFilePath still builds a path for it.
        Return _imageCollectionList.Item(size).Images.Item(GetImageName(tipo))

    End Function
    Private Sub FillImageListColInList()
        _imageCollectionList.Add(ImageSize.Size16x16, Icons16x16)
        _imageCollectionList.Add(ImageSize.Size24x24, Icons24x24)
        _imageCollectionList.Add(ImageSize.Size32x32, Icons32x32)
        _imageCollectionList.Add(ImageSize.Size48x48, Icons48x48)
    End Sub
End Class
End Namespace
