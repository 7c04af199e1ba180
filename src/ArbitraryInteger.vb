''' <summary>
''' Stores a signed integer as a separate sign field plus an array of 32-bit words, with four shared
''' constants of the same type.
''' </summary>
<Serializable>
Friend Structure ArbitraryInteger
    ''' <summary>
    ''' Only the top bit of a 32-bit word (2^31) is set.
    ''' </summary>
    Private Const SignMask As UInteger = 2147483648UI
    Private Const BitsPerWord As Integer = 32
    Private ReadOnly sign As Integer
    Private ReadOnly bits As UInteger()
    Private Shared ReadOnly firstConstant As ArbitraryInteger
    Private Shared ReadOnly secondConstant As ArbitraryInteger
    Private Shared ReadOnly thirdConstant As ArbitraryInteger
    Private Shared ReadOnly fourthConstant As ArbitraryInteger
End Structure
