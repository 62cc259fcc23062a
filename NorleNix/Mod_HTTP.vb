''' <summary>
''' The cloud link's state. Only the flag that Common resets is kept here.
''' </summary>
Public Module Mod_HTTP
    Public ReadConfig_OK_Flag As Boolean
End Module
