' Enumerates five images, implicitly numbered from funnel_preferences = 0 to Toggle = 4.
Namespace Bradaza.Images
Public Enum VarieImages
  funnel_preferences
  lips
  heart
  heart_broken
  Toggle
End Enum
End Namespace
