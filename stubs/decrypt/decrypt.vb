' Stand-in for the outside decrypt.exe tool: "/decrypt: <file>" or "/encrypt: <file>" applies the stand-in
' option-file cipher (stubs/OptionFileCipher.vb) to the file in place.
Friend Module Program

    Function Main(args As String()) As Integer
        ' The program passes switch and path as one quoted argument; joined, both forms read the same.
        Dim line As String = String.Join(" ", args).Trim()
        Dim colon As Integer = line.IndexOf(":"c)
        Dim switch As String = If(colon < 0, "", line.Substring(0, colon + 1).ToLowerInvariant())
        Dim path As String = If(colon < 0, "", line.Substring(colon + 1).Trim().Trim(""""c))
        If (switch <> "/decrypt:" AndAlso switch <> "/encrypt:") OrElse path = "" Then
            Console.Error.WriteLine("usage: decrypt /decrypt: <file> | /encrypt: <file>")
            Return 1
        End If
        Dim data As Byte() = File.ReadAllBytes(path)
        If switch = "/decrypt:" Then
            OptionFileCipher.Decrypt(data, data.Length)
        Else
            OptionFileCipher.Encrypt(data, data.Length)
        End If
        File.WriteAllBytes(path, data)
        Return 0
    End Function

End Module
