' Keeps its state in a fixed array of 32-bit words, alongside round, block and step constants and
' a union for splitting 64-bit values.
Imports System.Runtime.InteropServices

Public Class HashState
    Private Const RoundCount As Integer = 15
    Private Const BlockWords As Integer = 8
    Private Const StepSize As Integer = 2
    Private Const WordBits As Integer = 32
    Private ReadOnly words As UInteger()
    Private Const FirstMarker As UInteger = 4207804417UI
    Private Const SecondMarker As UInteger = 4207804418UI

    ''' <summary>
    ''' Low and High share Whole's storage at byte offsets 0 and 4, so writing Whole sets both
    ''' halves without shifts; Low is the lower half only on little-endian hardware.
    ''' </summary>
    <StructLayout(LayoutKind.Explicit)>
    Private Structure WordUnion
        <FieldOffset(0)>
        Public Whole As ULong
        <FieldOffset(0)>
        Public Low As UInteger
        <FieldOffset(4)>
        Public High As UInteger
    End Structure
End Class
