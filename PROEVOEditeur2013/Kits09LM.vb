''' <summary>
''' Exposes a kit record held in a byte array as integer properties, each reading or writing fixed
''' positions in KitsDataLM. Callers hand in the record through PlayerByte, then read or change
''' fields, and the edits land directly in that same array. The fields come in four blocks of the
''' same shape (GK Home, Pl Home, GK Away, Pl Away). Apart from the color words, each field sits 82
''' bytes after its counterpart in the previous block; Location, for example, is at 80, 162, 244 and
''' 326. Most fields are single bytes, and each Color is a 16-bit word.
''' </summary>
Public Class Kits09LM
#Region "Variables Byte[]"
    ''' <summary>
    ''' Starts as a zero-length array, so any property read or write before PlayerByte is assigned
    ''' fails with an out-of-range error. The highest position used is 327, so a record needs at
    ''' least 328 bytes.
    ''' </summary>
    Public KitsDataLM() As Byte = New Byte(-1) {}
#End Region

#Region "Variables Propriétés"
    ''' <summary>
    ''' Stores the reference, not a copy: the caller's array and this object share the same bytes,
    ''' and there is no getter to read them back here.
    ''' </summary>
    Public WriteOnly Property PlayerByte() As Byte()
        Set(ByVal value As Byte())
            KitsDataLM = value
        End Set
    End Property

    ''' <summary>
    ''' A single byte at &amp;H50. The getter widens it to 0–255, and the setter's implicit
    ''' Integer-to-Byte conversion throws an OverflowException for values outside that range under
    ''' VB's default overflow checking, rather than truncating them.
    ''' </summary>
    Public Property GKHomeLocation() As Integer
        Get
            Return KitsDataLM(&H50)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H50) = value
        End Set
    End Property
    ''' <summary>
    ''' Sits right after GKHomeLocation at &amp;H51. Each block keeps Location and Activ as an
    ''' adjacent pair (80/81, 162/163, 244/245, 326/327).
    ''' </summary>
    Public Property ActivGKHome() As Integer
        Get
            Return KitsDataLM(&H51)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H51) = value
        End Set
    End Property
    Public Property GKHome3DModel() As Integer
        Get
            Return KitsDataLM(&H4C)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H4C) = value
        End Set
    End Property
    Public Property GKHomeCollar() As Integer
        Get
            Return KitsDataLM(&H34)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H34) = value
        End Set
    End Property
    Public Property GKHomeFlag() As Integer
        Get
            Return KitsDataLM(&H47)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H47) = value
        End Set
    End Property
    Public Property GKHomeBackNameLoc() As Integer
        Get
            Return KitsDataLM(&H3F)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H3F) = value
        End Set
    End Property
    Public Property GKHomeNameShape() As Integer
        Get
            Return KitsDataLM(&H41)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H41) = value
        End Set
    End Property
    Public Property GKHomeShortNumLoc() As Integer
        Get
            Return KitsDataLM(&H44)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H44) = value
        End Set
    End Property
    Public Property GKHomeFrontNumLoc() As Integer
        Get
            Return KitsDataLM(&H43)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H43) = value
        End Set
    End Property
    ''' <summary>
    ''' A 16-bit word in bytes 6 and 7, read unsigned, so the getter yields 0–65535.
    ''' </summary>
    Public Property GKHomeColor() As Integer
        Get
            Return BitConverter.ToUInt16(KitsDataLM, 6)
        End Get
        Set(ByVal value As Integer)
            ' GetBytes produces four bytes of the Integer and only the first two are copied. On a
            ' little-endian machine that is the low word, so 0x1234 stores 34 12 at bytes 6–7, and
            ' 70000 (0x11170) is stored and read back as 4464 (0x1170) without any error.
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsDataLM, 6, 2)
        End Set
    End Property

    ''' <summary>
    ''' The Pl Home block starts here. Each of its fields is its GK Home counterpart plus 82, e.g.
    ''' Collar 52 → 134 and Flag 71 → 153.
    ''' </summary>
    Public Property PlHomeLocation() As Integer
        Get
            Return KitsDataLM(162)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(162) = value
        End Set
    End Property

    Public Property ActivPlHome() As Integer
        Get
            Return KitsDataLM(163)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(163) = value
        End Set
    End Property
    Public Property PlHome3DModel() As Integer
        Get
            Return KitsDataLM(&H9E)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H9E) = value
        End Set
    End Property
    Public Property PlHomeCollar() As Integer
        Get
            Return KitsDataLM(134)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(134) = value
        End Set
    End Property
    Public Property PlHomeFlag() As Integer
        Get
            Return KitsDataLM(153)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(153) = value
        End Set
    End Property
    Public Property PlHomeBackNameLoc() As Integer
        Get
            Return KitsDataLM(&H91)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H91) = value
        End Set
    End Property
    Public Property PlHomeNameShape() As Integer
        Get
            Return KitsDataLM(&H93)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H93) = value
        End Set
    End Property
    Public Property PlHomeShortNumLoc() As Integer
        Get
            Return KitsDataLM(&H96)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H96) = value
        End Set
    End Property
    Public Property PlHomeFrontNumLoc() As Integer
        Get
            Return KitsDataLM(&H95)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H95) = value
        End Set
    End Property
    ''' <summary>
    ''' The Pl Home color word occupies bytes 88–89, 82 past GKHomeColor. Its setter keeps only two
    ''' bytes, like the others.
    ''' </summary>
    Public Property PlHomeColor() As Integer
        Get
            Return BitConverter.ToUInt16(KitsDataLM, 88)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsDataLM, 88, 2)
        End Set
    End Property
    ''' <summary>
    ''' GK Away block: its byte fields are the Pl Home ones plus 82 again (162 → 244; 134 → 216 for
    ''' Collar at &amp;HD8).
    ''' </summary>
    Public Property GKAwayLocation() As Integer
        Get
            Return KitsDataLM(244)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(244) = value
        End Set
    End Property

    Public Property ActivGKAway() As Integer
        Get
            Return KitsDataLM(245)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(245) = value
        End Set
    End Property
    Public Property GKAway3DModel() As Integer
        Get
            Return KitsDataLM(&HF0)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&HF0) = value
        End Set
    End Property
    Public Property GKAwayCollar() As Integer
        Get
            Return KitsDataLM(&HD8)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&HD8) = value
        End Set
    End Property
    Public Property GKAwayFlag() As Integer
        Get
            Return KitsDataLM(&HEB)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&HEB) = value
        End Set
    End Property
    Public Property GKAwayBackNameLoc() As Integer
        Get
            Return KitsDataLM(&HE3)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&HE3) = value
        End Set
    End Property
    Public Property GKAwayNameShape() As Integer
        Get
            Return KitsDataLM(&HE5)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&HE5) = value
        End Set
    End Property
    Public Property GKAwayShortNumLoc() As Integer
        Get
            Return KitsDataLM(&HE8)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&HE8) = value
        End Set
    End Property
    Public Property GKAwayFrontNumLoc() As Integer
        Get
            Return KitsDataLM(&HE7)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&HE7) = value
        End Set
    End Property
    ''' <summary>
    ''' Bytes 172–173, which is 84 past PlHomeColor. The byte fields of this block, by contrast, are
    ''' 82 past theirs.
    ''' </summary>
    Public Property GKAwayColor() As Integer
        Get
            Return BitConverter.ToUInt16(KitsDataLM, 172)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsDataLM, 172, 2)
        End Set
    End Property

    ''' <summary>
    ''' Pl Away block: its byte fields are the GK Away ones plus 82 (244 → 326; 235 → 317 for Flag).
    ''' </summary>
    Public Property PlAwayLocation() As Integer
        Get
            Return KitsDataLM(326)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(326) = value
        End Set
    End Property

    Public Property ActivPlAway() As Integer
        Get
            Return KitsDataLM(327)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(327) = value
        End Set
    End Property
    Public Property PlAway3DModel() As Integer
        Get
            Return KitsDataLM(&H142)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H142) = value
        End Set
    End Property
    Public Property PlAwayCollar() As Integer
        Get
            Return KitsDataLM(298)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(298) = value
        End Set
    End Property
    Public Property PlAwayFlag() As Integer
        Get
            Return KitsDataLM(317)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(317) = value
        End Set
    End Property
    ''' <summary>
    ''' In every block the name and number bytes sit at +0, +2, +4 and +5 from BackNameLoc, in the
    ''' order BackNameLoc, NameShape, FrontNumLoc, ShortNumLoc. Here that is 309, 311, 313 and 314.
    ''' </summary>
    Public Property PlAwayBackNameLoc() As Integer
        Get
            Return KitsDataLM(&H135)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H135) = value
        End Set
    End Property
    Public Property PlAwayNameShape() As Integer
        Get
            Return KitsDataLM(&H137)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H137) = value
        End Set
    End Property
    Public Property PlAwayShortNumLoc() As Integer
        Get
            Return KitsDataLM(&H13A)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H13A) = value
        End Set
    End Property
    Public Property PlAwayFrontNumLoc() As Integer
        Get
            Return KitsDataLM(&H139)
        End Get
        Set(ByVal value As Integer)
            KitsDataLM(&H139) = value
        End Set
    End Property
    ''' <summary>
    ''' Bytes 254–255, 82 past GKAwayColor. Like the other colors, values above 65535 keep only
    ''' their low 16 bits.
    ''' </summary>
    Public Property PlAwayColor() As Integer
        Get
            Return BitConverter.ToUInt16(KitsDataLM, 254)
        End Get
        Set(ByVal value As Integer)
            Buffer.BlockCopy(BitConverter.GetBytes(value), 0, KitsDataLM, 254, 2)
        End Set
    End Property

#End Region
End Class
