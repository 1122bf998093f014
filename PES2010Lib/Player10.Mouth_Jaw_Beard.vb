' Exposes a player's facial settings as integers by reading and rewriting bit fields inside the
' shared playerData buffer, at positions given by the class's per-field offset members. Most
' fields are signed 4-bit values: 0 to 7 are stored directly and -7 to -1 as 16 plus the value.
' Each setter subtracts the old field and adds the new one, so neighbouring bits stay unchanged.
' Beard type and darkness decode the low seven bits of their bytes with one layout, and the type
' setter reads Beard_Darkness first, so darkness must be valid before type is written. The colour
' fields use the top six bits of their bytes.
Imports System.Text
Partial Public Class Player10
#Region "Properties"
    ''' <summary>
    ''' Signed nibble in bits 0-3 of its byte; Mod 32 then Mod 16 leaves exactly those four bits.
    ''' Raw 8 has no signed meaning here and reads as 0. Example: byte 61 gives 61 Mod 32 = 29, 29
    ''' Mod 16 = 13, returned as 13 - 16 = -3.
    ''' </summary>
    Public Property Mouth_Upper_Lip_Shape() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Mouth_Upper_Lip_Shape_Offset) Mod 32
            Dim b3 As Integer = bits Mod 16
            Select Case b3
                Case 0 To 7
                    Return b3
                Case 9 To 15
                    Return b3 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Mouth_Upper_Lip_Shape_Offset) Mod 32
            Dim b3 As Integer = bits Mod 16
            ' Values outside -7..7 match no case and leave the byte as it was. Example: byte 61
            ' holding -3, set to 5, becomes 61 - 13 + 5 = 53, so bits 4-7 keep their value.
            Select Case Value
                Case 0 To 7
                    Me.playerData(Me.Mouth_Upper_Lip_Shape_Offset) = Me.playerData(Me.Mouth_Upper_Lip_Shape_Offset) - (b3 * 1) + (Value * 1)
                Case -7 To -1
                    Me.playerData(Me.Mouth_Upper_Lip_Shape_Offset) = Me.playerData(Me.Mouth_Upper_Lip_Shape_Offset) - (b3 * 1) + ((16 + Value) * 1)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Same nibble layout and range handling as Mouth_Upper_Lip_Shape, at its own offset.
    ''' </summary>
    Public Property Mouth_Lower_Lip_Thickness() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Mouth_Lower_Lip_Thickness_Offset) Mod 32
            Dim b3 As Integer = bits Mod 16
            Select Case b3
                Case 0 To 7
                    Return b3
                Case 9 To 15
                    Return b3 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Mouth_Lower_Lip_Thickness_Offset) Mod 32
            Dim b3 As Integer = bits Mod 16
            Select Case Value
                Case 0 To 7
                    Me.playerData(Me.Mouth_Lower_Lip_Thickness_Offset) = Me.playerData(Me.Mouth_Lower_Lip_Thickness_Offset) - (b3 * 1) + (Value * 1)
                Case -7 To -1
                    Me.playerData(Me.Mouth_Lower_Lip_Thickness_Offset) = Me.playerData(Me.Mouth_Lower_Lip_Thickness_Offset) - (b3 * 1) + ((16 + Value) * 1)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Reads a whole 16-bit word because this field is not confined to one byte. The chain of Mod
    ''' operations reduces the word to its low nine bits, and dividing by 32 leaves bits 5-8 as a
    ''' nibble. Example: word 288 gives 288 Mod 512 = 288, 288 \ 32 = 9, returned as -7.
    ''' </summary>
    Public Property Mouth_Lower_Lip_Shape() As Integer
        Get
            Dim bits As Integer = BitConverter.ToUInt16(Me.playerData, Me.Mouth_Lower_Lip_Shape_Offset) Mod 32768
            Dim b2 As Integer = bits Mod 16384
            Dim b3 As Integer = b2 Mod 8192
            Dim b5 As Integer = b3 Mod 4096
            Dim b6 As Integer = b5 Mod 2048
            Dim b7 As Integer = b6 Mod 1024
            Dim b8 As Integer = b7 Mod 512

            Dim b3Plus7 As Integer = b8 \ 32
            Select Case b3Plus7
                Case 0 To 7
                    Return b3Plus7
                Case 9 To 15
                    Return b3Plus7 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal Value As Integer)
            Dim word As Integer
            Dim bits As Integer = BitConverter.ToUInt16(Me.playerData, Me.Mouth_Lower_Lip_Shape_Offset) Mod 32768
            Dim b2 As Integer = bits Mod 16384
            Dim b3 As Integer = b2 Mod 8192
            Dim b5 As Integer = b3 Mod 4096
            Dim b6 As Integer = b5 Mod 2048
            Dim b7 As Integer = b6 Mod 1024
            Dim b8 As Integer = b7 Mod 512

            Dim b3Plus7 As Integer = b8 \ 32
            word = BitConverter.ToUInt16(Me.playerData, Me.Mouth_Lower_Lip_Shape_Offset)
            Dim newBits As Integer
            Select Case Value
                Case 0 To 7
                    ' Only bits 5-8 change, so the result still fits the two bytes written back.
                    ' Example: word 288 set to 3 becomes 288 - 9 * 32 + 3 * 32 = 96.
                    newBits = word - (b3Plus7 * 32) + (Value * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(newBits), 0, Me.playerData, Me.Mouth_Lower_Lip_Shape_Offset, 2)
                Case -7 To -1
                    newBits = word - (b3Plus7 * 32) + ((16 + Value) * 32)
                    Buffer.BlockCopy(BitConverter.GetBytes(newBits), 0, Me.playerData, Me.Mouth_Lower_Lip_Shape_Offset, 2)
            End Select

        End Set
    End Property
    ''' <summary>
    ''' This nibble sits in bits 2-5: Mod 64 drops bits 6-7, then \ 4 drops bits 0-1. Example: byte
    ''' 44 gives 44 \ 4 = 11, returned as -5.
    ''' </summary>
    Public Property Mouth_Corner_Position() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Mouth_Corner_Position_Offset) Mod 128
            Dim b2 As Integer = bits Mod 64
            Dim b3 As Integer = b2 \ 4
            Select Case b3
                Case 0 To 7
                    Return b3
                Case 9 To 15
                    Return b3 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Mouth_Corner_Position_Offset) Mod 128
            Dim b2 As Integer = bits Mod 64
            Dim b3 As Integer = b2 \ 4
            Select Case Value
                Case 0 To 7
                    ' Values are scaled by 4 to land in bits 2-5. Example: byte 44 set to 2
                    ' becomes 44 - 44 + 8 = 8.
                    Me.playerData(Me.Mouth_Corner_Position_Offset) = Me.playerData(Me.Mouth_Corner_Position_Offset) - (b3 * 4) + (Value * 4)
                Case -7 To -1
                    Me.playerData(Me.Mouth_Corner_Position_Offset) = Me.playerData(Me.Mouth_Corner_Position_Offset) - (b3 * 4) + ((16 + Value) * 4)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Same bits 2-5 layout and range handling as Mouth_Corner_Position.
    ''' </summary>
    Public Property Jaw_Lenght() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Jaw_Lenght_Offset) Mod 128
            Dim b2 As Integer = bits Mod 64
            Dim b3 As Integer = b2 \ 4
            Select Case b3
                Case 0 To 7
                    Return b3
                Case 9 To 15
                    Return b3 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Jaw_Lenght_Offset) Mod 128
            Dim b2 As Integer = bits Mod 64
            Dim b3 As Integer = b2 \ 4
            Select Case Value
                Case 0 To 7
                    Me.playerData(Me.Jaw_Lenght_Offset) = Me.playerData(Me.Jaw_Lenght_Offset) - (b3 * 4) + (Value * 4)
                Case -7 To -1
                    Me.playerData(Me.Jaw_Lenght_Offset) = Me.playerData(Me.Jaw_Lenght_Offset) - (b3 * 4) + ((16 + Value) * 4)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Jaw_Width and Jaw_Depth use the low-nibble layout of Mouth_Upper_Lip_Shape.
    ''' </summary>
    Public Property Jaw_Width() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Jaw_Width_Offset) Mod 32
            Dim b3 As Integer = bits Mod 16
            Select Case b3
                Case 0 To 7
                    Return b3
                Case 9 To 15
                    Return b3 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Jaw_Width_Offset) Mod 32
            Dim b3 As Integer = bits Mod 16
            Select Case Value
                Case 0 To 7
                    Me.playerData(Me.Jaw_Width_Offset) = Me.playerData(Me.Jaw_Width_Offset) - (b3 * 1) + (Value * 1)
                Case -7 To -1
                    Me.playerData(Me.Jaw_Width_Offset) = Me.playerData(Me.Jaw_Width_Offset) - (b3 * 1) + ((16 + Value) * 1)
            End Select
        End Set
    End Property
    Public Property Jaw_Depth() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Jaw_Depth_Offset) Mod 32
            Dim b3 As Integer = bits Mod 16
            Select Case b3
                Case 0 To 7
                    Return b3
                Case 9 To 15
                    Return b3 - 16
                Case Else
                    Return 0
            End Select
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Jaw_Depth_Offset) Mod 32
            Dim b3 As Integer = bits Mod 16
            Select Case Value
                Case 0 To 7
                    Me.playerData(Me.Jaw_Depth_Offset) = Me.playerData(Me.Jaw_Depth_Offset) - (b3 * 1) + (Value * 1)
                Case -7 To -1
                    Me.playerData(Me.Jaw_Depth_Offset) = Me.playerData(Me.Jaw_Depth_Offset) - (b3 * 1) + ((16 + Value) * 1)
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Raw 0 means type 0. Otherwise the code is type * 4 minus (darkness - 1), so a nonzero
    ''' remainder mod 4 belongs to the next multiple of 4. Example: raw 11 gives bB 2 and bD 3, so
    ''' the type is 3.
    ''' </summary>
    Public Property Beard_Type() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Beard_Type_Offset) Mod 128
            Dim bB As Integer = bits \ 4
            Dim bD As Integer = bits Mod 4
            Select Case bits
                Case 0
                    Return 0
                Case Else
                    Select Case bD
                        Case 0
                            Return bB
                        Case Else
                            Return bB + 1
                    End Select
            End Select
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Beard_Type_Offset) Mod 128
            Dim bB As Integer = bits \ 4
            Dim bD As Integer = bits Mod 4
            ' Value 0 clears bits 0-6 and keeps bit 7. A nonzero type is rebuilt from the current
            ' darkness. When Beard_Darkness reads 0, no case matches and the byte is not changed.
            ' Example: type 3 with darkness 2 gives 12 - 1 = 11.
            Select Case Value
                Case 0
                    Me.playerData(Me.Beard_Type_Offset) = Me.playerData(Me.Beard_Type_Offset) - bits

                Case Else
                    Select Case Me.Beard_Darkness
                        Case 1
                            Me.playerData(Me.Beard_Type_Offset) = Me.playerData(Me.Beard_Type_Offset) - bits + (((Value) * 4))
                        Case 2, 3, 4
                            Me.playerData(Me.Beard_Type_Offset) = Me.playerData(Me.Beard_Type_Offset) - bits + ((((Value) * 4) - (Me.Beard_Darkness - 1)))
                    End Select
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Maps remainder 0 to darkness 1 and remainders 3, 2, 1 to darkness 2, 3, 4, matching the
    ''' amount the type setter subtracts. Raw 0 reads as darkness 0.
    ''' </summary>
    Public Property Beard_Darkness() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Beard_Darkness_Offset) Mod 128
            Dim bB As Integer = bits \ 4
            Dim bD As Integer = bits Mod 4
            Select Case bits
                Case 0
                    Return 0
                Case Else
                    Select Case bD
                        Case 0
                            Return (1 + bD)
                        Case Else
                            Return (5 - bD)
                    End Select
            End Select

        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Beard_Darkness_Offset) Mod 128
            Dim bB As Integer = bits \ 4
            Dim bD As Integer = bits Mod 4
            ' Value 0 clears only bits 0-1 and leaves bB * 4 in place, so a code such as 11
            ' becomes 8.
            Select Case Value
                Case 0
                    Me.playerData(Me.Beard_Darkness_Offset) = Me.playerData(Me.Beard_Darkness_Offset) - (bD * 1) + (Value * 1)
                Case Else
                    Select Case bD
                        Case 0
                            ' Darkness 1 is stored as type * 4, and darkness 2-4 sit 1-3 below it. With no
                            ' type yet (bB 0) there is nothing below, so the step goes up as before.
                            Me.playerData(Me.Beard_Darkness_Offset) = Me.playerData(Me.Beard_Darkness_Offset) - (bD * 1) + If(bB > 0, 1 - Value, Value - 1)
                        ' The code becomes the next multiple of 4, which is type * 4, lowered by
                        ' Value - 1, so the type is kept. Example: raw 11 (type 3, darkness 2) set
                        ' to 4 gives 11 - 3 + 1 = 9, which reads as type 3, darkness 4.
                        Case Else
                            Me.playerData(Me.Beard_Darkness_Offset) = Me.playerData(Me.Beard_Darkness_Offset) - (bD * 1) + ((5 - Value) * 1)
                    End Select
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Six-bit value in bits 2-7. The setter keeps bits 0-1 and needs Value in 0..63 for the result
    ''' to fit in a byte. Example: byte 254 reads 63, and setting 10 gives 254 - 252 + 40 = 42.
    ''' </summary>
    Public Property Beard_Color1_R() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Beard_Color1_R_Offset) \ 4
            Return bits
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Beard_Color1_R_Offset) \ 4
            Me.playerData(Me.Beard_Color1_R_Offset) = Me.playerData(Me.Beard_Color1_R_Offset) - (bits * 4) + (Value * 4)
        End Set
    End Property
    ''' <summary>
    ''' Same six-bit layout and range as Beard_Color1_R, at its own offset.
    ''' </summary>
    Public Property Beard_Color2_G() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Beard_Color2_G_Offset) \ 4
            Return bits
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Beard_Color2_G_Offset) \ 4
            Me.playerData(Me.Beard_Color2_G_Offset) = Me.playerData(Me.Beard_Color2_G_Offset) - (bits * 4) + (Value * 4)
        End Set
    End Property
    Public Property Beard_Color3_B() As Integer
        Get
            Dim bits As Integer = Me.playerData(Me.Beard_Color3_B_Offset) \ 4
            Return bits
        End Get
        Set(ByVal Value As Integer)
            Dim bits As Integer = Me.playerData(Me.Beard_Color3_B_Offset) \ 4
            Me.playerData(Me.Beard_Color3_B_Offset) = Me.playerData(Me.Beard_Color3_B_Offset) - (bits * 4) + (Value * 4)
        End Set
    End Property
#End Region
End Class
