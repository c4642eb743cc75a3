''' <summary>
''' Two edit modes, numbered from one, so neither member has the value zero.
''' </summary>
Public Enum SystemEditType
    [Nuovo] = 1
    [Modifica] = 2
End Enum
