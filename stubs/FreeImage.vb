' Stand-in for FreeImageAPI (the FreeImage.NET wrapper): the calls the program makes, passed to Debian's
' native FreeImage library (package libfreeimage3).
Imports System.IO
Imports System.Runtime.InteropServices

Namespace FreeImageAPI

    ''' <summary>
    ''' Only the members the program uses are declared here; FreeImage's own format enumeration has
    ''' many more.
    ''' </summary>
    Public Enum FREE_IMAGE_FORMAT
        FIF_UNKNOWN = -1
        FIF_PNG = 13
    End Enum

    Public Enum FREE_IMAGE_LOAD_FLAGS
        [DEFAULT] = 0
    End Enum

    Public Enum FREE_IMAGE_SAVE_FLAGS
        [DEFAULT] = 0
        PNG_Z_DEFAULT_COMPRESSION = 6
    End Enum

    Public Enum FREE_IMAGE_COLOR_DEPTH
        FICD_8_BPP = 8
        FICD_24_BPP = 24
    End Enum

    Public Enum FREE_IMAGE_QUANTIZE
        FIQ_WUQUANT = 0
    End Enum

    ''' <summary>Handle of a bitmap held by the native library.</summary>
    Public Structure FIBITMAP
        Friend Handle As IntPtr

        Public Shared Operator =(a As FIBITMAP, b As FIBITMAP) As Boolean
            Return a.Handle = b.Handle
        End Operator

        Public Shared Operator <>(a As FIBITMAP, b As FIBITMAP) As Boolean
            Return a.Handle <> b.Handle
        End Operator
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Public Structure RGBQUAD
        Public rgbBlue As Byte
        Public rgbGreen As Byte
        Public rgbRed As Byte
        Public rgbReserved As Byte
    End Structure

    Public NotInheritable Class FreeImage
        Private Const FreeImageLib As String = "libfreeimage.so.3"

        <DllImport(FreeImageLib)> Private Shared Function FreeImage_OpenMemory(data As IntPtr, size As Integer) As IntPtr
        End Function
        <DllImport(FreeImageLib)> Private Shared Sub FreeImage_CloseMemory(stream As IntPtr)
        End Sub
        <DllImport(FreeImageLib)> Private Shared Function FreeImage_GetFileTypeFromMemory(stream As IntPtr, size As Integer) As FREE_IMAGE_FORMAT
        End Function
        <DllImport(FreeImageLib)> Private Shared Function FreeImage_LoadFromMemory(fif As FREE_IMAGE_FORMAT, stream As IntPtr, flags As FREE_IMAGE_LOAD_FLAGS) As IntPtr
        End Function
        <DllImport(FreeImageLib)> Private Shared Function FreeImage_Save(fif As FREE_IMAGE_FORMAT, dib As IntPtr, filename As String, flags As FREE_IMAGE_SAVE_FLAGS) As Boolean
        End Function
        <DllImport(FreeImageLib)> Private Shared Sub FreeImage_Unload(dib As IntPtr)
        End Sub
        <DllImport(FreeImageLib)> Private Shared Function FreeImage_ConvertTo24Bits(dib As IntPtr) As IntPtr
        End Function
        <DllImport(FreeImageLib)> Private Shared Function FreeImage_ConvertTo32Bits(dib As IntPtr) As IntPtr
        End Function
        <DllImport(FreeImageLib)> Private Shared Function FreeImage_ColorQuantize(dib As IntPtr, quantize As FREE_IMAGE_QUANTIZE) As IntPtr
        End Function
        <DllImport(FreeImageLib)> Private Shared Sub FreeImage_SetTransparencyTable(dib As IntPtr, table As Byte(), count As Integer)
        End Sub
        <DllImport(FreeImageLib)> Private Shared Sub FreeImage_SetTransparent(dib As IntPtr, enabled As Boolean)
        End Sub
        <DllImport(FreeImageLib)> Friend Shared Function FreeImage_IsTransparent(dib As IntPtr) As Boolean
        End Function
        <DllImport(FreeImageLib)> Friend Shared Function FreeImage_GetBPP(dib As IntPtr) As Integer
        End Function
        <DllImport(FreeImageLib)> Friend Shared Function FreeImage_GetWidth(dib As IntPtr) As Integer
        End Function
        <DllImport(FreeImageLib)> Friend Shared Function FreeImage_GetHeight(dib As IntPtr) As Integer
        End Function
        <DllImport(FreeImageLib)> Friend Shared Function FreeImage_GetColorsUsed(dib As IntPtr) As Integer
        End Function
        <DllImport(FreeImageLib)> Friend Shared Function FreeImage_GetPalette(dib As IntPtr) As IntPtr
        End Function

        Private Sub New()
        End Sub

        ''' <summary>Decodes the stream from its current position; FIF_UNKNOWN asks the library to tell the format.</summary>
        Public Shared Function LoadFromStream(stream As Stream, flags As FREE_IMAGE_LOAD_FLAGS, format As FREE_IMAGE_FORMAT) As FIBITMAP
            Dim data As Byte()
            Using ms As New MemoryStream
                stream.CopyTo(ms)
                data = ms.ToArray()
            End Using
            Dim pin As GCHandle = GCHandle.Alloc(data, GCHandleType.Pinned)
            Try
                Dim mem As IntPtr = FreeImage_OpenMemory(pin.AddrOfPinnedObject(), data.Length)
                If format = FREE_IMAGE_FORMAT.FIF_UNKNOWN Then format = FreeImage_GetFileTypeFromMemory(mem, 0)
                Dim dib As New FIBITMAP With {.Handle = FreeImage_LoadFromMemory(format, mem, flags)}
                FreeImage_CloseMemory(mem)
                Return dib
            Finally
                pin.Free()
            End Try
        End Function

        Public Shared Function Save(format As FREE_IMAGE_FORMAT, dib As FIBITMAP, filename As String, flags As FREE_IMAGE_SAVE_FLAGS) As Boolean
            Return FreeImage_Save(format, dib.Handle, filename, flags)
        End Function

        Public Shared Sub Unload(dib As FIBITMAP)
            FreeImage_Unload(dib.Handle)
        End Sub

        ''' <summary>A new bitmap of the given depth (8 bits quantizes a colour image with the Wu method), or the
        ''' same bitmap when it already has that depth.</summary>
        Public Shared Function ConvertColorDepth(dib As FIBITMAP, depth As FREE_IMAGE_COLOR_DEPTH) As FIBITMAP
            If FreeImage_GetBPP(dib.Handle) = depth Then Return dib
            If depth = FREE_IMAGE_COLOR_DEPTH.FICD_24_BPP Then Return New FIBITMAP With {.Handle = FreeImage_ConvertTo24Bits(dib.Handle)}
            If FreeImage_GetBPP(dib.Handle) = 24 Then Return ColorQuantize(dib, FREE_IMAGE_QUANTIZE.FIQ_WUQUANT)
            Dim rgb As FIBITMAP = ConvertColorDepth(dib, FREE_IMAGE_COLOR_DEPTH.FICD_24_BPP)
            Dim result As FIBITMAP = ColorQuantize(rgb, FREE_IMAGE_QUANTIZE.FIQ_WUQUANT)
            Unload(rgb)
            Return result
        End Function

        Public Shared Function ColorQuantize(dib As FIBITMAP, quantize As FREE_IMAGE_QUANTIZE) As FIBITMAP
            Return New FIBITMAP With {.Handle = FreeImage_ColorQuantize(dib.Handle, quantize)}
        End Function

        Public Shared Function ConvertTo32Bits(dib As FIBITMAP) As FIBITMAP
            Return New FIBITMAP With {.Handle = FreeImage_ConvertTo32Bits(dib.Handle)}
        End Function

        Public Shared Sub SetTransparencyTable(dib As FIBITMAP, table As Byte())
            FreeImage_SetTransparencyTable(dib.Handle, table, table.Length)
        End Sub

        Public Shared Sub SetTransparent(dib As FIBITMAP, enabled As Boolean)
            FreeImage_SetTransparent(dib.Handle, enabled)
        End Sub
    End Class

    ''' <summary>The colour table of a palettized bitmap.</summary>
    Public Class Palette
        Private ReadOnly _dib As FIBITMAP

        Public Sub New(dib As FIBITMAP)
            _dib = dib
        End Sub

        Public ReadOnly Property AsArray As RGBQUAD()
            Get
                Dim count As Integer = FreeImage.FreeImage_GetColorsUsed(_dib.Handle)
                Dim entries(count - 1) As RGBQUAD
                Dim ptr As IntPtr = FreeImage.FreeImage_GetPalette(_dib.Handle)
                For i As Integer = 0 To count - 1
                    entries(i) = Marshal.PtrToStructure(Of RGBQUAD)(ptr + i * 4)
                Next
                Return entries
            End Get
        End Property
    End Class

    ''' <summary>A bitmap object over a FIBITMAP.</summary>
    Public Class FreeImageBitmap
        Implements IDisposable

        Private _dib As FIBITMAP

        Private Sub New(dib As FIBITMAP)
            _dib = dib
        End Sub

        ''' <summary>
        ''' FreeImage.NET's FreeImageBitmap throws when the stream cannot be decoded. This stub does
        ''' not: it returns an object over a null handle, so a failed load shows only later, in what
        ''' the native calls give back for that handle.
        ''' </summary>
        Public Shared Function FromStream(stream As Stream) As FreeImageBitmap
            Return New FreeImageBitmap(FreeImage.LoadFromStream(stream, FREE_IMAGE_LOAD_FLAGS.DEFAULT, FREE_IMAGE_FORMAT.FIF_UNKNOWN))
        End Function

        Public Shared Function FromFile(filename As String) As FreeImageBitmap
            Using fs As FileStream = File.OpenRead(filename)
                Return FromStream(fs)
            End Using
        End Function

        ''' <summary>
        ''' FreeImage.NET throws ObjectDisposedException when a disposed bitmap is used. This stub
        ''' does not check: after Dispose the property passes a zero handle to the native library.
        ''' </summary>
        Public ReadOnly Property Width As Integer
            Get
                Return FreeImage.FreeImage_GetWidth(_dib.Handle)
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return FreeImage.FreeImage_GetHeight(_dib.Handle)
            End Get
        End Property

        Public ReadOnly Property ColorDepth As Integer
            Get
                Return FreeImage.FreeImage_GetBPP(_dib.Handle)
            End Get
        End Property

        Public ReadOnly Property IsTransparent As Boolean
            Get
                Return FreeImage.FreeImage_IsTransparent(_dib.Handle)
            End Get
        End Property

        ''' <summary>Replaces the bitmap with one of the given depth; False when the conversion fails.</summary>
        Public Function ConvertColorDepth(depth As FREE_IMAGE_COLOR_DEPTH) As Boolean
            Dim converted As FIBITMAP = FreeImage.ConvertColorDepth(_dib, depth)
            If converted.Handle = IntPtr.Zero Then Return False
            If converted.Handle <> _dib.Handle Then FreeImage.Unload(_dib)
            _dib = converted
            Return True
        End Function

        ''' <summary>Frees the native bitmap.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            FreeImage.Unload(_dib)
            _dib = New FIBITMAP
        End Sub
    End Class

End Namespace
