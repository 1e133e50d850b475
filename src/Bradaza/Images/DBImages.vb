' Enumerates four image groups, implicitly numbered from Pietre = 0 to Segno = 3.
Namespace Bradaza.Images
Public Enum DBImages
  Pietre
  Fiori
  Metalli
  Segno
End Enum
End Namespace
