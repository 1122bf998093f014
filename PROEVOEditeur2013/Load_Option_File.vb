' The option-file loader. Its callers import it as PES2013Lib.Load_Option_File; it lives in the
' program because it fills the program's buffers (ModuleBase.src, src_OF2012, src_OF2013).
Namespace Global.PES2013Lib

    Public Module Load_Option_File

        ''' <summary>
        ''' Loads the option file being edited into src, decrypted. False when the file cannot be read
        ''' or is not OF_Lenght_2013 bytes long; src then keeps what an earlier load left in it.
        ''' </summary>
        Public Function Load_OF(ByVal path As String) As Boolean
            Dim data As Byte() = Read_OF(path, PROEVOEditeur2013.Parametres_2013.OF_Lenght_2013)
            If data Is Nothing Then Return False
            PROEVOEditeur2013.ModuleBase.src = data
            Return True
        End Function

        ''' <summary>
        ''' Loads a second 2013 option file into src_OF2013, on the same terms as Load_OF.
        ''' </summary>
        Public Function Load_OF2013(ByVal path As String) As Boolean
            Dim data As Byte() = Read_OF(path, PROEVOEditeur2013.Parametres_2013.OF_Lenght_2013)
            If data Is Nothing Then Return False
            PROEVOEditeur2013.ModuleBase.src_OF2013 = data
            Return True
        End Function

        ''' <summary>
        ''' Loads a 2012 option file into src_OF2012; its length must be OF_Lenght_2012.
        ''' </summary>
        Public Function Load_OF2012(ByVal path As String) As Boolean
            Dim data As Byte() = Read_OF(path, PROEVOEditeur2013.Parametres_2012.OF_Lenght_2012)
            If data Is Nothing Then Return False
            PROEVOEditeur2013.ModuleBase.src_OF2012 = data
            Return True
        End Function

        ''' <summary>
        ''' Nothing for a file that is open elsewhere or has another length than lenght, else its
        ''' bytes decrypted.
        ''' </summary>
        Private Function Read_OF(ByVal path As String, ByVal lenght As Integer) As Byte()
            Dim data As Byte()
            Try
                data = IO.File.ReadAllBytes(path)
            Catch ex As IO.IOException
                Return Nothing
            End Try
            If data.Length <> lenght Then Return Nothing
            _decrypt(data, data.Length)
            Return data
        End Function

        ''' <summary>
        ''' Decrypts the first lenght bytes of data in place.
        ''' </summary>
        Public Sub _decrypt(ByVal data As Byte(), ByVal lenght As Integer)
            OptionFileCipher.Decrypt(data, lenght)
        End Sub

        ''' <summary>
        ''' Encrypts the first lenght bytes of data in place.
        ''' </summary>
        Public Sub _encrypt(ByVal data As Byte(), ByVal lenght As Integer)
            OptionFileCipher.Encrypt(data, lenght)
        End Sub

    End Module

End Namespace
