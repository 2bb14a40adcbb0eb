''' <summary>
''' Two-member enum; SYSTEM is 0, so uninitialized values read as SYSTEM.
''' </summary>
Public Enum MsgUdalostOrigin
    SYSTEM
    USER
End Enum
