''' <summary>
''' Edition codes as plain integers; numbering from DEMONSTRATION onward differs from iEdition's.
''' </summary>
Public Enum Edition
    INVALID = 0
    EXPRESS = 1
    STANDARD = 2
    UNLIMITED = 3
    ENTERPRISE = 4
    DEMONSTRATION = 8
    BETA = 9
    INVALIDCODE = 98
    INVALIDDATEORSN = 99
End Enum
