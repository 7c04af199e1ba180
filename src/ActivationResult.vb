''' <summary>
''' Integer outcome codes for an activation attempt, with Ok as zero.
''' </summary>
Public Enum ActivationResult As Integer
    Ok = 0
    NoConnection = 1
    BadReply = 2
    Banned = 3
    Corrupted = 4
    BadCode = 5
    AlreadyUsed = 6
    SerialUnknown = 7
    Expired = 8
    NotAvailable = 9
End Enum
