' Performs the subtraction, multiplication, division and remainder steps of binary arithmetic on
' Operand values, producing Int32Value, Int64Value, SingleValue, DoubleValue or PointerValue
' results. Subtraction, multiplication and division pick the result kind from GetBinaryResultType,
' while remainder dispatches on the left operand's own type code. Within each kind, isUnsigned
' decides whether both operands are read through the unsigned accessors or the signed ones, and
' the raw result is then stored back in the signed wrapper. Any result kind a method has no case
' for ends in InvalidOperationException, so callers must only pass operand pairs these switches
' cover.
Imports System.Reflection

Partial Public Class BinaryOperations

    Private Function SubtractOperands(ByVal left As Operand, ByVal right As Operand, ByVal checkOverflow As Boolean, ByVal isUnsigned As Boolean) As Operand
        ' The result kind is decided once from both operands, and every case below reads both
        ' sides at that width regardless of their own kinds.
        Dim resultType As TypeCode = GetBinaryResultType(left, right)
        Select Case resultType
            Case TypeCode.Int32
                Dim result As Integer
                ' With isUnsigned the bits are read as UInteger, subtracted, and converted back
                ' with CInt, whose range check in Visual Basic applies to the unsigned difference.
                If isUnsigned Then
                    Dim leftValue As UInteger = left.ToUInt32
                    Dim rightValue As UInteger = right.ToUInt32
                    result = CInt(If(checkOverflow, leftValue - rightValue, leftValue - rightValue))
                Else
                    Dim leftValue As Integer = left.ToInt322
                    Dim rightValue As Integer = right.ToInt322
                    result = If(checkOverflow, leftValue - rightValue, leftValue - rightValue)
                End If
                Return New Int32Value(result)
            ' A UInt32 result kind is handled as pointer arithmetic, so the computed address is
            ' rewrapped as a pointer rather than returned as an integer.
            Case TypeCode.UInt32
                Dim result As Integer
                If isUnsigned Then
                    Dim leftValue As UInteger = left.ToUInt32
                    Dim rightValue As UInteger = right.ToUInt32
                    result = CInt(If(checkOverflow, leftValue - rightValue, leftValue - rightValue))
                Else
                    Dim leftValue As Integer = left.ToInt322
                    Dim rightValue As Integer = right.ToInt322
                    result = If(checkOverflow, leftValue - rightValue, leftValue - rightValue)
                End If
                ' Whichever operand's type code differs from the result kind is taken to be the
                ' non-pointer side, so the other one must be a PointerValue or DirectCast throws
                ' InvalidCastException.
                Dim pointerOperand As PointerValue = If(left.GetTypeCode <> resultType, DirectCast(right, PointerValue), DirectCast(left, PointerValue))
                Dim address As New IntPtr(result)
                ' Reflection calls System.Reflection.Pointer.Box with the new address and the
                ' pointer operand's CLR type, and the boxed pointer is wrapped in a PointerValue
                ' of that same type.
                Return New PointerValue(GetType(Pointer).GetMethod("Box").Invoke(Nothing, New Object() {address, pointerOperand.GetClrType}), pointerOperand.GetClrType)
            Case TypeCode.Int64
                ' The unsigned branch returns early, so the signed lines below run only when
                ' isUnsigned is False.
                If isUnsigned Then
                    Dim leftValue As ULong = left.ToUInt64
                    Dim rightValue As ULong = right.ToUInt64
                    Return New Int64Value(CLng(If(checkOverflow, leftValue - rightValue, leftValue - rightValue)))
                End If
                Dim leftSigned As Long = left.ToInt642
                Dim rightSigned As Long = right.ToInt642
                Return New Int64Value(If(checkOverflow, leftSigned - rightSigned, leftSigned - rightSigned))
            ' UInt64 is the 64-bit counterpart of the UInt32 pointer case: the difference is
            ' computed as a Long and rebuilt as a pointer of the pointer operand's CLR type.
            Case TypeCode.UInt64
                Dim result As Long
                If isUnsigned Then
                    Dim leftValue As ULong = left.ToUInt64
                    Dim rightValue As ULong = right.ToUInt64
                    result = CLng(If(checkOverflow, leftValue - rightValue, leftValue - rightValue))
                Else
                    Dim leftValue As Long = left.ToInt642
                    Dim rightValue As Long = right.ToInt642
                    result = If(checkOverflow, leftValue - rightValue, leftValue - rightValue)
                End If
                Dim pointerOperand As PointerValue = If(left.GetTypeCode <> resultType, DirectCast(right, PointerValue), DirectCast(left, PointerValue))
                Dim address As New IntPtr(result)
                Return New PointerValue(GetType(Pointer).GetMethod("Box").Invoke(Nothing, New Object() {address, pointerOperand.GetClrType}), pointerOperand.GetClrType)
            Case TypeCode.Single
                ' For floating kinds isUnsigned only changes where the values are read from
                ' (through Self); the subtraction itself is ordinary floating-point arithmetic.
                If isUnsigned Then
                    Return New SingleValue(If(checkOverflow, left.Self.ToSingle - right.Self.ToSingle, left.Self.ToSingle - right.Self.ToSingle))
                End If
                Return New SingleValue(If(checkOverflow, left.ToSingle - right.ToSingle, left.ToSingle - right.ToSingle))
            Case TypeCode.Double
                If isUnsigned Then
                    Dim leftValue As Double = left.Self.ToDouble
                    Dim rightValue As Double = right.Self.ToDouble
                    Return New DoubleValue(If(checkOverflow, leftValue - rightValue, leftValue - rightValue))
                End If
                Return New DoubleValue(If(checkOverflow, left.ToDouble - right.ToDouble, left.ToDouble - right.ToDouble))
        End Select
        ' Reached for every result kind without a case above, including any kind
        ' GetBinaryResultType may report for unsupported pairs.
        Throw New InvalidOperationException
    End Function

    ''' <summary>
    ''' Mirrors SubtractOperands for the Int32, Int64, Single and Double kinds but has no pointer
    ''' cases, so a UInt32 or UInt64 result kind falls through to the exception.
    ''' </summary>
    Private Function MultiplyOperands(ByVal left As Operand, ByVal right As Operand, ByVal checkOverflow As Boolean, ByVal isUnsigned As Boolean) As Operand
        Dim resultType As TypeCode = GetBinaryResultType(left, right)
        Select Case resultType
            Case TypeCode.Int32
                Dim result As Integer
                If isUnsigned Then
                    Dim leftValue As UInteger = left.ToUInt32
                    Dim rightValue As UInteger = right.ToUInt32
                    ' Unsigned products are formed as UInteger and then narrowed with CInt.
                    result = CInt(If(checkOverflow, leftValue * rightValue, leftValue * rightValue))
                Else
                    Dim leftValue As Integer = left.ToInt322
                    Dim rightValue As Integer = right.ToInt322
                    result = If(checkOverflow, leftValue * rightValue, leftValue * rightValue)
                End If
                Return New Int32Value(result)
            Case TypeCode.Int64
                If isUnsigned Then
                    Dim leftValue As ULong = left.ToUInt64
                    Dim rightValue As ULong = right.ToUInt64
                    Return New Int64Value(CLng(If(checkOverflow, leftValue * rightValue, leftValue * rightValue)))
                End If
                Dim leftSigned As Long = left.ToInt642
                Dim rightSigned As Long = right.ToInt642
                Return New Int64Value(If(checkOverflow, leftSigned * rightSigned, leftSigned * rightSigned))
            Case TypeCode.Single
                If isUnsigned Then
                    Return New SingleValue(If(checkOverflow, left.Self.ToSingle * right.Self.ToSingle, left.Self.ToSingle * right.Self.ToSingle))
                End If
                Return New SingleValue(If(checkOverflow, left.ToSingle * right.ToSingle, left.ToSingle * right.ToSingle))
            Case TypeCode.Double
                If isUnsigned Then
                    Dim leftValue As Double = left.Self.ToDouble
                    Dim rightValue As Double = right.Self.ToDouble
                    Return New DoubleValue(If(checkOverflow, leftValue * rightValue, leftValue * rightValue))
                End If
                Dim leftDouble As Double = left.ToDouble
                Dim rightDouble As Double = right.ToDouble
                Return New DoubleValue(If(checkOverflow, leftDouble * rightDouble, leftDouble * rightDouble))
        End Select
        Throw New InvalidOperationException
    End Function

    ''' <summary>
    ''' Takes no overflow flag; integer cases use Visual Basic's integer division operator, which
    ''' truncates toward zero, for example 7 \ 2 gives 3 and -7 \ 2 gives -3.
    ''' </summary>
    Private Function DivideOperands(ByVal left As Operand, ByVal right As Operand, ByVal isUnsigned As Boolean) As Operand
        Select Case GetBinaryResultType(left, right)
            Case TypeCode.Int32
                Dim result As Integer
                If isUnsigned Then
                    Dim leftValue As UInteger = left.ToUInt32
                    Dim rightValue As UInteger = right.ToUInt32
                    ' A zero divisor makes the integer division throw DivideByZeroException before
                    ' any result is built.
                    result = CInt(leftValue \ rightValue)
                Else
                    Dim leftValue As Integer = left.ToInt322
                    Dim rightValue As Integer = right.ToInt322
                    result = leftValue \ rightValue
                End If
                Return New Int32Value(result)
            Case TypeCode.Int64
                Dim result As Long
                If isUnsigned Then
                    Dim leftValue As ULong = left.ToUInt64
                    Dim rightValue As ULong = right.ToUInt64
                    ' Unsigned 64-bit quotients are computed as ULong and narrowed to Long with
                    ' CLng.
                    result = CLng(leftValue \ rightValue)
                Else
                    Dim leftValue As Long = left.ToInt642
                    Dim rightValue As Long = right.ToInt642
                    result = leftValue \ rightValue
                End If
                Return New Int64Value(result)
            ' Floating division never throws on a zero divisor; it yields positive or negative
            ' infinity, or NaN for 0 / 0.
            Case TypeCode.Single
                If isUnsigned Then
                    Dim leftValue As Single = left.Self.ToSingle
                    Dim rightValue As Single = right.Self.ToSingle
                    Return New SingleValue(leftValue / rightValue)
                End If
                Dim leftSingle As Single = left.ToSingle
                Dim rightSingle As Single = right.ToSingle
                Return New SingleValue(leftSingle / rightSingle)
            Case TypeCode.Double
                If isUnsigned Then
                    Dim leftValue As Double = left.Self.ToDouble
                    Dim rightValue As Double = right.Self.ToDouble
                    Return New DoubleValue(leftValue / rightValue)
                End If
                Dim leftDouble As Double = left.ToDouble
                Dim rightDouble As Double = right.ToDouble
                Return New DoubleValue(leftDouble / rightDouble)
        End Select
        Throw New InvalidOperationException
    End Function

    ''' <summary>
    ''' Unlike the other methods, the case is chosen from the left operand's type code alone, and
    ''' only the Int32 and Int64 kinds are handled.
    ''' </summary>
    Private Function RemainderOperands(ByVal left As Operand, ByVal right As Operand, ByVal isUnsigned As Boolean) As Operand
        Select Case left.GetTypeCode
            Case TypeCode.Int32
                Dim result As Integer
                If isUnsigned Then
                    Dim leftValue As UInteger = left.ToUInt32
                    Dim rightValue As UInteger = right.ToUInt32
                    result = CInt(leftValue Mod rightValue)
                Else
                    Dim leftValue As Integer = left.ToInt322
                    Dim rightValue As Integer = right.ToInt322
                    ' Mod keeps the sign of the dividend, so -7 Mod 2 gives -1 and 7 Mod -2 gives
                    ' 1; a zero divisor throws DivideByZeroException.
                    result = leftValue Mod rightValue
                End If
                Return New Int32Value(result)
            Case TypeCode.Int64
                Dim result As Long
                If isUnsigned Then
                    Dim leftValue As ULong = left.ToUInt64
                    Dim rightValue As ULong = right.ToUInt64
                    ' Unsigned remainders are taken on ULong values and narrowed with CLng.
                    result = CLng(leftValue Mod rightValue)
                Else
                    Dim leftValue As Long = left.ToInt642
                    Dim rightValue As Long = right.ToInt642
                    result = leftValue Mod rightValue
                End If
                Return New Int64Value(result)
        End Select
        ' Any left operand other than Int32 or Int64, including floating and pointer operands,
        ' ends here.
        Throw New InvalidOperationException
    End Function

End Class
