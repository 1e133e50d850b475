''' <summary>
''' Defines two named choices, backed by the integer values 0 and 1.
''' </summary>
Public Enum PersonNumberEnum
    Person = 0
    Person2 = 1
End Enum
