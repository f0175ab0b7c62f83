''' <summary>
''' Lists eight languages; English comes first, so it is the enum's default value of zero.
''' </summary>
Public Enum Language
    English
    Dutch
    French
    German
    Italian
    Polish
    Portuguese
    Spanish
End Enum
