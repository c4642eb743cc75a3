''' <summary>
''' Three setting levels, numbered zero to two in the order declared.
''' </summary>
Public Enum LevelSettingType
    [Feel] = 0
    [Platform] = 1
    [Emulator] = 2
End Enum
