''' <summary>
''' Selects whether source given to the compiler is read as Visual Basic or C#.
''' </summary>
Public Enum SourceLanguage
    VB_NET
    CSHARP
End Enum
