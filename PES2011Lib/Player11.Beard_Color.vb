' Decodes and updates three 6-bit beard colour channels packed with other bits in playerData. Each
' setter reads the current value the same way its getter does, subtracts it and adds the new
' value, so the neighbouring bits are kept. For this to hold, setters expect values from 0 to 63.
Imports System.Text
Partial Public Class Player11

    'TeamDATA Player


    Public Property Beard_Color1_R() As Integer
        Get
            Dim DataCalc As Integer
            'TeamData
            DataCalc = playerData(Beard_Color1_R_Offset) \ 4
            Return DataCalc
        End Get
        Set(ByVal Beard_Color1_R_value As Integer)
            'TeamData
            Dim DataCalc As Integer
            DataCalc = playerData(Beard_Color1_R_Offset) \ 4
            ' Example: byte 199 set to 10 gives 199 - 196 + 40 = 43, keeping the low bits 11.
            playerData(Beard_Color1_R_Offset) = playerData(Beard_Color1_R_Offset) - DataCalc * 4 + Beard_Color1_R_value * 4
        End Set
    End Property
    Public Property Beard_Color2_G() As Integer
        Get
            Dim DataCalc As Integer
            'TeamData
            Dim DatCalc1 As Integer
            DatCalc1 = playerData(Beard_Color2_G_Offset) Mod 128
            ' Mod 128 followed by Mod 64 leaves the low six bits, so byte 199 gives 7.
            DataCalc = DatCalc1 Mod 64
            Return DataCalc
        End Get
        Set(ByVal Beard_Color2_G_value As Integer)
            'TeamData
            Dim DataCalc As Integer
            Dim DatCalc1 As Integer
            DatCalc1 = playerData(Beard_Color2_G_Offset) Mod 128
            DataCalc = DatCalc1 Mod 64
            ' Keeps the top two bits: byte 199 set to 20 gives 199 - 7 + 20 = 212.
            playerData(Beard_Color2_G_Offset) = playerData(Beard_Color2_G_Offset) - DataCalc + Beard_Color2_G_value
        End Set
    End Property
    Public Property Beard_Color3_B() As Integer
        Get
            Dim DataCalc As Integer
            'TeamData
            Dim DatCalc1 As Integer
            Dim DatCalc2 As Integer

            DatCalc1 = BitConverter.ToUInt16(playerData, (Beard_Color3_B_Offset)) Mod 32768
            DatCalc2 = DatCalc1 Mod 16384
            DataCalc = DatCalc2 Mod 8192
            Dim Calc As Integer
            ' Takes bits 7 to 12 of the 16-bit word: Mod 8192 drops the top three bits and \ 128
            ' drops the low seven, so word 8069 gives 63.
            Calc = DataCalc \ 128
            Return Calc
        End Get
        Set(ByVal Beard_Color3_B_value As Integer)
            'TeamData
            Dim DataCalc As Integer
            Dim DatCalc1 As Integer
            Dim DatCalc2 As Integer
            DatCalc1 = BitConverter.ToUInt16(playerData, (Beard_Color3_B_Offset)) Mod 32768
            DatCalc2 = DatCalc1 Mod 16384
            DataCalc = DatCalc2 Mod 8192
            Dim Calc As Integer
            Calc = DataCalc \ 128
            Dim data16 As Integer = BitConverter.ToUInt16(playerData, (Beard_Color3_B_Offset))
            ' Replaces only bits 7 to 12: word 8069 set to 1 gives 8069 - 8064 + 128 = 133,
            ' keeping the low bits 5.
            Dim data16B As Integer = data16 - Calc * 128 + Beard_Color3_B_value * 128
            Buffer.BlockCopy(BitConverter.GetBytes(data16B), 0, playerData, Beard_Color3_B_Offset, 2)
        End Set
    End Property


End Class
