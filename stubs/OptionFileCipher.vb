' Stand-in for the game's option-file cipher, which cannot be known here: a keyed XOR stream. XOR with the
' same stream undoes itself, so Encrypt and Decrypt are inverse to each other and keep the length.
Namespace OptionFileCipher

    Public Module Cipher

        Private Const Key As UInteger = &H5EED2013UI

        Public Sub Decrypt(ByRef data As Byte(), ByVal length As Integer)
            Apply(data, length)
        End Sub

        Public Sub Encrypt(ByRef data As Byte(), ByVal length As Integer)
            Apply(data, length)
        End Sub

        ''' <summary>XORs the first length bytes with a xorshift stream started from Key.</summary>
        Private Sub Apply(data As Byte(), length As Integer)
            Dim state As UInteger = Key
            For i As Integer = 0 To length - 1
                state = state Xor (state << 13)
                state = state Xor (state >> 17)
                state = state Xor (state << 5)
                data(i) = data(i) Xor CByte(state And &HFFUI)
            Next
        End Sub

    End Module

End Namespace
