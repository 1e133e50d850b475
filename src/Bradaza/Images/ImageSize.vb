' Enumerates five image sizes, implicitly numbered from Size192x192jpg = 0 to Size16x16 = 4.
Namespace Bradaza.Images
Public Enum ImageSize
  Size192x192jpg
  Size48x48
  Size32x32
  Size24x24
  Size16x16
End Enum
End Namespace
