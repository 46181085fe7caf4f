' Stand-in for the outside Quicker library, which links a panel to the soft-PLC application's
' shared coils and registers and can't be had here. It keeps one in-process table of coils
' (bytes) and 16-bit registers: a Short is one register, a Long spans registers n (low word)
' and n + 1 (high word). A write is read back by the next read; nothing is set until written.
Namespace Quicker
    Public Class UserShare
        Private Shared ReadOnly coils(UInt16.MaxValue) As Byte
        Private Shared ReadOnly registers(UInt16.MaxValue) As UInt16

        Public Shared Sub UserGetCoil(ByVal address As UInt16, ByRef value As Byte)
            value = coils(address)
        End Sub

        Public Shared Sub UserSetCoil(ByVal address As UInt16, ByVal value As Byte)
            coils(address) = value
        End Sub

        Public Shared Sub UserGetReg_Short(ByVal address As UInt16, ByRef value As Short)
            value = BitConverter.ToInt16(BitConverter.GetBytes(registers(address)), 0)
        End Sub

        Public Shared Sub UserGetReg_Long(ByVal address As UInt16, ByRef value As Integer)
            value = CInt(registers(address)) Or (CInt(registers(address + 1)) << 16)
        End Sub

        Public Shared Sub UserSetReg_Long(ByVal address As UInt16, ByVal value As Integer)
            registers(address) = CUShort(value And &HFFFF)
            registers(address + 1) = CUShort((value >> 16) And &HFFFF)
        End Sub
    End Class
End Namespace

Namespace QuickerNet.Utility
    ' 009's Program.cs has "using QuickerNet.Utility;", and a C# using needs a public type in
    ' that namespace in a referenced assembly. Nothing calls it.
    Public NotInheritable Class NamespaceAnchor
    End Class
End Namespace
