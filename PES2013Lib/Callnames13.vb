''' <summary>
''' The 88-byte record of 2011: seven four-byte slots from 0x00, then the name at 0x1C. ID and Name
''' come from the 2011 record. Slot1 to Slot6 are the six slots after the ID, each read whole as an
''' unsigned 32-bit value, as the callers' Slot columns are UInt32.
''' </summary>
Public Class Callnames13
    Inherits PES2011Lib.Callnames11

    Dim Callnames_Slot1_Offset As Integer = &H4
    Dim Callnames_Slot2_Offset As Integer = &H8
    Dim Callnames_Slot3_Offset As Integer = &HC
    Dim Callnames_Slot4_Offset As Integer = &H10
    Dim Callnames_Slot5_Offset As Integer = &H14
    Dim Callnames_Slot6_Offset As Integer = &H18

    Public ReadOnly Property Slot1() As UInteger
        Get
            Return BitConverter.ToUInt32(CallnamesData, Callnames_Slot1_Offset)
        End Get
    End Property

    Public ReadOnly Property Slot2() As UInteger
        Get
            Return BitConverter.ToUInt32(CallnamesData, Callnames_Slot2_Offset)
        End Get
    End Property

    Public ReadOnly Property Slot3() As UInteger
        Get
            Return BitConverter.ToUInt32(CallnamesData, Callnames_Slot3_Offset)
        End Get
    End Property

    Public ReadOnly Property Slot4() As UInteger
        Get
            Return BitConverter.ToUInt32(CallnamesData, Callnames_Slot4_Offset)
        End Get
    End Property

    Public ReadOnly Property Slot5() As UInteger
        Get
            Return BitConverter.ToUInt32(CallnamesData, Callnames_Slot5_Offset)
        End Get
    End Property

    Public ReadOnly Property Slot6() As UInteger
        Get
            Return BitConverter.ToUInt32(CallnamesData, Callnames_Slot6_Offset)
        End Get
    End Property

End Class
