Option Explicit On
Option Strict On

Module StreamCipher

    ''' <summary>
    ''' Encrytp or decrypt a byte array with a password.
    ''' </summary>
    ''' <param name="pwd">Must contain the password used for encryption/decryption.</param>
    ''' <param name="data">Contains the data to encrypt or decrypt.</param>
    ''' <returns>Encrypted or decrypted data.</returns>
    ''' <remarks>Both encryption and decryption are done "in place", so the
    ''' encrypted or decrypted data is returned in the same byte array passed
    ''' into this function via 'data'.  The return value is just returned as
    ''' a convenience.</remarks>
    Public Function ApplyKeystream(ByVal pwd As Byte(), ByVal data As Byte()) As Byte()
        Dim ch As Int32 = pwd(1), n As Int32 = data.Length, ch2 As Byte, tmp As Byte, key As Byte
        Dim rg As UInt32, num As UInt16

        ch2 = CByte(((n + 11) And &HFF) Xor (((ch + 7) And &HFF)))
        rg = (CUInt(pwd(0)) Or (CUInt(pwd(2)) << 8)) + (CUInt(ch2) << 3)

        For i As Int32 = 0 To n - 1
            If (i And 1) = 0 Then
                rg = CUInt((CULng(rg) * 214013UL + 2531011UL) And &HFFFFFFFFUL)
                num = CUShort(rg >> 16)
            End If
            key = CByte(num And CUInt(255))
            num >>= 8
            tmp = data(i)
            data(i) = CByte((data(i) Xor ch Xor (ch2 + 3) Xor key) And &HFF)
            ch2 = tmp
        Next

        ApplyKeystream = data
    End Function

End Module
