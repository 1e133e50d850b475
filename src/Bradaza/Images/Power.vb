Namespace Bradaza.Images
''' <summary>
''' Declares the Power class in the images namespace; this declaration adds no members.
''' </summary>
Public Class Power
End Class
End Namespace
