Partial Public Class IMG_Explorer_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Méthodes de lecture des IMG"
#Region "Méthode de lecture de l'IMG V2 - 2013"
    Public Sub Read_Multi_Files(ByVal source() As Byte, ByVal slot As Integer)
        '///////////////////////////////////////////////////////////////////////////////////////////////
        ImageListBoxControl1.Items.Clear()
        '///////////////////////////////////////////////////////////////////////////////////////////////Nettoie de vieilles données
        Main_Form.Table_Open_IMG2_File.Rows.Clear()
        '///////////////////////////////////////////////////////////////////////////////////////////////
        Dim offset As Long '| Adresse de lecture dans l'IMG
        Dim size_file As Long '| Taille du fichier
        Dim Item_img_subfile_type As Integer '|Image d'identification des fichiers
        Dim file_offset_tmp As UInt32
        Dim FileOffset As Long
        Dim Lenght As Integer
        Dim Loenght_unit_tmp As Int64
        Dim other_info As String
        '///////////////////////////////////////////////////////////////////////////////////////////////
        Dim converter As New System.Text.UTF8Encoding()
        other_info = ""
        '///////////////////////////////////////////////////////////////////////////////////////////////
        Lenght = 0
        Item_img_subfile_type = 0
        '///////////////////////////////////////////////////////////////////////////////////////////////
        Dim count As Integer '| Nombre de fichiers
        count = BitConverter.ToUInt32(source, &H10) '| Lecture du nombre de fichiers contenus
        '///////////////////////////////////////////////////////////////////////////////////////////////
        '///////////////////////////////////////////////////////////////////////////////////////////////Lecture des fichiers
        For i As Integer = 0 To count '| Pour le nombre de fichiers contenus
            row = Main_Form.Table_Open_IMG2_File.NewRow
            '///////////////////////////////////////////////////////////////////////////////////////////////
            Select Case i
                Case 0 To count - 2
                    offset = BitConverter.ToUInt32(source, &H18 + i * &HC) + &H10 '| Lecture de son adresse dans l'archive
                    row.Item("Offset") = offset
                    size_file = (BitConverter.ToUInt32(source, &H1C + i * &HC)) '| Lecture de sa taille dans l'archive
                    row.Item("Taille") = size_file
                    Select Case size_file
                        Case Is <> 0
                            file_offset_tmp = BitConverter.ToUInt32(source, &H20 + i * &HC) '| Lecture de l'offset de la description du fichier
                            '/////////////////Lecture de la description du fichier
                            Select Case file_offset_tmp
                                Case Is <> 0
                                    FileOffset = BitConverter.ToUInt32(source, &H20 + i * &HC) + &H10
                                    row.Item("OffsetOtherInfo") = FileOffset '| Offset de la pseudo descritption du fichier
                                Case Is = 0
                                    FileOffset = 0
                                    row.Item("OffsetOtherInfo") = FileOffset '| Si offset = 0 alors pas d'offset de la description
                            End Select
                            Select Case FileOffset
                                Case Is <> &H100000000
                                    If FileOffset = 0 Then
                                        other_info = "No description"
                                        row.Item("OtherInfo") = other_info '| Ajout de la "supposée" description dans la database
                                        Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                        row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier à la colonne Nom
                                        type_subfile_Niveau_1 = "-"
                                        row.Item("Type") = type_subfile_Niveau_1 '| Si pas de description alors i=0 Null
                                        Item_img_subfile_type = -1
                                    Else
                                        Loenght_unit_tmp = (BitConverter.ToUInt32(source, &H20 + (i + 1) * &HC) + &H10) - FileOffset '| Lenght=próchain offset temporaire de la description - offset de la description
                                        Select Case Loenght_unit_tmp
                                            Case Is < 0
                                                Lenght = source.Length - FileOffset
                                                row.Item("LenghtOtherInfo") = Lenght '| Lenght of the Other_info user
                                            Case Else
                                                Lenght = Loenght_unit_tmp
                                                row.Item("LenghtOtherInfo") = Lenght '| Lenght of the Other_info user
                                        End Select
                                        Select Case converter.GetString(source, &H3, &H5)
                                            Case "WESYS"
                                                Select Case source(2)
                                                    Case 0
                                                        InputStream2 = New System.IO.MemoryStream(source)
                                                        If size_file = 0 Then
                                                            ReDim FileTmp(size_file) '| Création d'un espace de lecture d'extraction du système
                                                        Else
                                                            ReDim FileTmp(Math.Min(size_file, source.Length) - 1) '| Création d'un espace de lecture d'extraction du système
                                                        End If
                                                        InputStream2.Seek(offset, IO.SeekOrigin.Begin) '| Se positionner
                                                        InputStream2.Read(FileTmp, 0, CInt(Math.Min(size_file, source.Length))) '| Lecture et copie du contenu du fichier
                                                        If FileTmp.Length >= 8 AndAlso converter.GetString(FileTmp, 3, 5) = "WESYS" Then
                                                            Select Case FileTmp(2)
                                                                Case 0
                                                                    other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                                    row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                    type_subfile_Niveau_1 = "Multi Files"
                                                                    row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                    Me.Name = other_info
                                                                    row.Item("Nom") = Me.Name
                                                                    Item_img_subfile_type = 8
                                                                Case 1
                                                                    Select Case FileTmp(1)
                                                                        Case 0
                                                                            other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                                            row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                            type_subfile_Niveau_1 = "Packed File"
                                                                            row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                            Me.Name = other_info & ".bin"
                                                                            row.Item("Nom") = Me.Name
                                                                            Item_img_subfile_type = 0
                                                                        Case 1
                                                                            other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                                            row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                            type_subfile_Niveau_1 = "Packed Multi Files" '| Fichier Multi-Files Packed
                                                                            row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                            Me.Name = other_info & ".bin"
                                                                            row.Item("Nom") = Me.Name
                                                                            Item_img_subfile_type = 7
                                                                    End Select
                                                                Case Else
                                                                    other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                                    row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                    Me.Name = other_info
                                                                    row.Item("Nom") = Me.Name
                                                                    type_subfile_Niveau_1 = "System File"
                                                                    row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                    Item_img_subfile_type = 3
                                                            End Select
                                                        Else
                                                            other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)

                                                            row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                            Me.Name = other_info
                                                            row.Item("Nom") = Me.Name

                                                            Select Case IO.Path.GetExtension(Me.Name)
                                                                Case ".vso"
                                                                    type_subfile_Niveau_1 = "Compiled Vertex Shader File"
                                                                    row.Item("Type") = type_subfile_Niveau_1
                                                                    Item_img_subfile_type = 5
                                                                Case ".pso"
                                                                    type_subfile_Niveau_1 = "Compiled Pixel Shader File"
                                                                    row.Item("Type") = type_subfile_Niveau_1
                                                                    Item_img_subfile_type = 5
                                                            End Select
                                                        End If
                                                    Case 1
                                                        other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                        row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                        type_subfile_Niveau_1 = "Packed Multi Files"
                                                        row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                        Me.Name = other_info & ".bin"
                                                        row.Item("Nom") = Me.Name
                                                        Item_img_subfile_type = 7
                                                End Select
                                            Case Else
                                                other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = other_info & ".tex"
                                                row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier san le tableau de discription
                                                Item_img_subfile_type = 2
                                        End Select
                                    End If
                                Case Else
                                    InputStream2 = New System.IO.MemoryStream(source)
                                    If size_file = 0 Then
                                        ReDim FileTmp(size_file) '| Création d'un espace de lecture d'extraction du système
                                    Else
                                        ReDim FileTmp(Math.Min(size_file, source.Length) - 1) '| Création d'un espace de lecture d'extraction du système
                                    End If
                                    InputStream2.Seek(offset, IO.SeekOrigin.Begin) '| Se positionner
                                    InputStream2.Read(FileTmp, 0, CInt(Math.Min(size_file, source.Length))) '| Lecture et copie du contenu du fichier
                                    Select Case size_file '/////////////////////////////Système d'indentification des fichiers
                                        Case Is <= 5
                                            type_subfile_Niveau_1 = "System File"
                                            row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                            other_info = "No description"
                                            row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                            Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                            row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                            Item_img_subfile_type = 3
                                        Case Else
                                            If converter.GetString(FileTmp, 3, 5) = "WESYS" Then
                                                Select Case FileTmp(2)
                                                    Case 0
                                                        type_subfile_Niveau_1 = "Multi Files" '| On identifie le type de fichier en lisant son entête
                                                        row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                        other_info = "No description"
                                                        row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                        Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                                        row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                        Item_img_subfile_type = 8
                                                    Case 1
                                                        Select Case FileTmp(1)
                                                            Case 0
                                                                type_subfile_Niveau_1 = "Packed File" '| On identifie le type de fichier en lisant son entête
                                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                                other_info = "No description"
                                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                                                row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                Item_img_subfile_type = 0
                                                            Case 1
                                                                type_subfile_Niveau_1 = "Packed Multi Files" '| On identifie le type de fichier en lisant son entête
                                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                                other_info = "No description"
                                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                                                row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                Item_img_subfile_type = 7 '| Fichier Multi-Files Packed
                                                        End Select
                                                    Case Else
                                                        type_subfile_Niveau_1 = "System File" '| On identifie le type de fichier en lisant son entête
                                                        row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                        other_info = "No description"
                                                        row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                        Me.Name = "Unnamed_" & slot & "_" & i & ".bin" '| Comme on n'a pas pu l'identifier, on note si connu avec son entête
                                                        row.Item("Nom") = Me.Name
                                                        Item_img_subfile_type = 3
                                                End Select
                                            ElseIf BitConverter.ToUInt16(FileTmp, 0) = 40056 Then
                                                type_subfile_Niveau_1 = "Zlib High Compressed File" '| On identifie le type de fichier en lisant son entête
                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                other_info = "No description"
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                                row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                Item_img_subfile_type = 0
                                            ElseIf converter.GetString(FileTmp, 0, 5) = "KTMDL" Then
                                                type_subfile_Niveau_1 = "3D model File" '| On identifie le type de fichier en lisant son entête
                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                other_info = "No description"
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = "Unnamed_" & slot & "_" & i & ".obj" '| Comme on n'a pas pu l'identifier, on note si connu avec son entête
                                                row.Item("Nom") = Me.Name
                                                Item_img_subfile_type = 4
                                            ElseIf converter.GetString(FileTmp, 0, 4) = "WE00" Then
                                                type_subfile_Niveau_1 = "Texture File" '| On identifie le type de fichier en lisant son entête
                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                other_info = "No description"
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = "Unnamed_" & slot & "_" & i & ".tex" '| Comme on n'a pas pu l'identifier, on note si connu avec son entête
                                                row.Item("Nom") = Me.Name
                                                Item_img_subfile_type = 2
                                            Else
                                                type_subfile_Niveau_1 = "System File"
                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                other_info = "No description"
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = "Unnamed_" & slot & "_" & i & ".bin" 'Comme on n'a pas pu l'identifier, on note si connu avec son entête
                                                row.Item("Nom") = Me.Name
                                                Item_img_subfile_type = 3
                                            End If
                                    End Select
                            End Select
                        Case Else
                            other_info = "No description"
                            row.Item("OtherInfo") = other_info '| Ajout de la "supposée" description dans la database
                            Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                            row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier à la colonne Nom
                            type_subfile_Niveau_1 = "-"
                            row.Item("Type") = type_subfile_Niveau_1 '| Si pas de description alors i=0 Null
                            Item_img_subfile_type = -1
                    End Select
                    Main_Form.Table_Open_IMG2_File.Rows.Add(row) '| On le référence dans la DB
                    ImageListBoxControl1.Items.Add(Me.Name, Item_img_subfile_type) '| On en fait part dans l'affichage
                    '///////////////////////////////////////////////////////////////////////////////////////////////
                Case count - 1
                    '///////////////////////////////////////////////////////////////////////////////////////////////
                    offset = BitConverter.ToUInt32(source, &H18 + i * &HC) + &H10 '| Lecture de son adresse dans l'archive
                    row.Item("Offset") = offset
                    size_file = BitConverter.ToUInt32(source, &H1C + i * &HC) '| Lecture de sa taille dans l'archive
                    row.Item("Taille") = size_file
                    Select Case size_file
                        Case Is <> 0
                            file_offset_tmp = BitConverter.ToUInt32(source, &H20 + i * &HC) '| Lecture de l'offset de la description du fichier
                            '/////////////////Lecture de la description du fichier
                            Select Case file_offset_tmp
                                Case Is <> 0
                                    FileOffset = BitConverter.ToUInt32(source, &H20 + i * &HC) + &H10
                                    row.Item("OffsetOtherInfo") = FileOffset '| Offset de la pseudo descritption du fichier
                                Case Is = 0
                                    FileOffset = 0
                                    row.Item("OffsetOtherInfo") = FileOffset '| Si offset = 0 alors pas d'offset de la description
                            End Select
                            Select Case FileOffset
                                Case Is <> &H100000000
                                    If FileOffset = 0 Then
                                        other_info = "No description"
                                        row.Item("OtherInfo") = other_info '| Ajout de la "supposée" description dans la database
                                        Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                        row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier à la colonne Nom
                                        type_subfile_Niveau_1 = "-"
                                        row.Item("Type") = type_subfile_Niveau_1 '| Si pas de description alors i=0 Null
                                        Item_img_subfile_type = -1
                                    Else
                                        Lenght = source.Length - FileOffset
                                        row.Item("LenghtOtherInfo") = Lenght
                                        If converter.GetString(source, &H3, &H5) = "WESYS" Then
                                            Select Case source(2)
                                                Case 0
                                                    InputStream2 = New System.IO.MemoryStream(source)
                                                    If size_file = 0 Then
                                                        ReDim FileTmp(size_file) '| Création d'un espace de lecture d'extraction du système
                                                    Else
                                                        ReDim FileTmp(Math.Min(size_file, source.Length) - 1) '| Création d'un espace de lecture d'extraction du système
                                                    End If
                                                    InputStream2.Seek(offset, IO.SeekOrigin.Begin) '| Se positionner
                                                    InputStream2.Read(FileTmp, 0, CInt(Math.Min(size_file, source.Length))) '| Lecture et copie du contenu du fichier
                                                    If FileTmp.Length >= 8 AndAlso converter.GetString(FileTmp, 3, 5) = "WESYS" Then
                                                        Select Case FileTmp(2)
                                                            Case 0
                                                                other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                type_subfile_Niveau_1 = "Multi Files"
                                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                Me.Name = other_info
                                                                row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                Item_img_subfile_type = 8
                                                            Case 1
                                                                Select Case FileTmp(1)
                                                                    Case 0
                                                                        other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                                        row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                        type_subfile_Niveau_1 = "Packed File"
                                                                        row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                        Me.Name = other_info & ".bin"
                                                                        row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                        Item_img_subfile_type = 0
                                                                    Case 1
                                                                        other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                                        row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                        type_subfile_Niveau_1 = "Packed Multi Files"
                                                                        row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                        Me.Name = other_info & ".bin"
                                                                        row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                        Item_img_subfile_type = 7
                                                                End Select
                                                            Case Else
                                                                other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                Me.Name = other_info
                                                                row.Item("Nom") = Me.Name
                                                                type_subfile_Niveau_1 = "System File"
                                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                Item_img_subfile_type = 3
                                                        End Select
                                                    Else
                                                        other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)

                                                        row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                        Me.Name = other_info
                                                        row.Item("Nom") = Me.Name

                                                        Select Case IO.Path.GetExtension(Me.Name)
                                                            Case ".vso"
                                                                type_subfile_Niveau_1 = "Compiled Vertex Shader File"
                                                                row.Item("Type") = type_subfile_Niveau_1
                                                                Item_img_subfile_type = 5
                                                            Case ".pso"
                                                                type_subfile_Niveau_1 = "Compiled Pixel Shader File"
                                                                row.Item("Type") = type_subfile_Niveau_1
                                                                Item_img_subfile_type = 5
                                                        End Select
                                                    End If
                                                Case 1
                                                    other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                                    row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                    type_subfile_Niveau_1 = "Packed Multi Files"
                                                    row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                    Me.Name = other_info & ".bin"
                                                    row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                    Item_img_subfile_type = 7
                                            End Select
                                        Else
                                            other_info = converter.GetString(source, FileOffset, Lenght).Split(Chr(0))(0)
                                            row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                            Me.Name = other_info & ".tex"
                                            row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                            Item_img_subfile_type = 2
                                        End If
                                    End If
                                Case Else
                                    '///////////////////////////////////////////////////////////////////////
                                    InputStream2 = New System.IO.MemoryStream(source)
                                    If size_file = 0 Then
                                        ReDim FileTmp(size_file) '| Création d'un espace de lecture d'extraction du système
                                    Else
                                        ReDim FileTmp(Math.Min(size_file, source.Length) - 1) '| Création d'un espace de lecture d'extraction du système
                                    End If
                                    InputStream2.Seek(offset, IO.SeekOrigin.Begin) '| Se positionner
                                    InputStream2.Read(FileTmp, 0, CInt(Math.Min(size_file, source.Length))) '| Lecture et copie du contenu du fichier
                                    Select Case size_file '/////////////////////////////Système d'indentification des fichiers
                                        Case Is <= 5
                                            type_subfile_Niveau_1 = "System File"
                                            row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                            other_info = "No description"
                                            row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                            Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                            row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                            Item_img_subfile_type = 3
                                        Case Else
                                            If converter.GetString(FileTmp, 3, 5) = "WESYS" Then
                                                Select Case FileTmp(2)
                                                    Case 0
                                                        type_subfile_Niveau_1 = "Multi Files" '| On identifie le type de fichier en lisant son entête
                                                        row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                        other_info = "No description"
                                                        row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                        Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                                        row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                        Item_img_subfile_type = 8
                                                    Case 1
                                                        Select Case FileTmp(1)
                                                            Case 0
                                                                type_subfile_Niveau_1 = "Packed File" '| On identifie le type de fichier en lisant son entête
                                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                                other_info = "No description"
                                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                                                row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                Item_img_subfile_type = 0
                                                            Case 1
                                                                type_subfile_Niveau_1 = "Packed Multi Files" '| On identifie le type de fichier en lisant son entête
                                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                                other_info = "No description"
                                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                                Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                                                row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                                Item_img_subfile_type = 7 '| Fichier Multi-Files Packed
                                                        End Select
                                                    Case Else
                                                        type_subfile_Niveau_1 = "System File" '| On identifie le type de fichier en lisant son entête
                                                        row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                        other_info = "No description"
                                                        row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                        Me.Name = "Unnamed_" & slot & "_" & i & ".bin" '| Comme on n'a pas pu l'identifier, on note si connu avec son entête
                                                        row.Item("Nom") = Me.Name
                                                        Item_img_subfile_type = 3
                                                End Select
                                            ElseIf BitConverter.ToUInt16(FileTmp, 0) = 40056 Then
                                                type_subfile_Niveau_1 = "Zlib High Compressed File" '| On identifie le type de fichier en lisant son entête
                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                other_info = "No description"
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                                                row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier ds le tableau de discription
                                                Item_img_subfile_type = 0
                                            ElseIf converter.GetString(FileTmp, 0, 5) = "KTMDL" Then
                                                type_subfile_Niveau_1 = "3D model File" '| On identifie le type de fichier en lisant son entête
                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                other_info = "No description"
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = "Unnamed_" & slot & "_" & i & ".obj" '| Comme on n'a pas pu l'identifier, on note si connu avec son entête
                                                row.Item("Nom") = Me.Name
                                                Item_img_subfile_type = 4
                                            ElseIf converter.GetString(FileTmp, 0, 4) = "WE00" Then
                                                type_subfile_Niveau_1 = "Texture File" '| On identifie le type de fichier en lisant son entête
                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                other_info = "No description"
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = "Unnamed_" & slot & "_" & i & ".tex" '| Comme on n'a pas pu l'identifier, on note si connu avec son entête
                                                row.Item("Nom") = Me.Name
                                                Item_img_subfile_type = 2
                                            Else
                                                type_subfile_Niveau_1 = "System File"
                                                row.Item("Type") = type_subfile_Niveau_1 '| On attribue un nom unique au fichier
                                                other_info = "No description"
                                                row.Item("OtherInfo") = other_info '| Ajout de la description dans la database
                                                Me.Name = "Unnamed_" & slot & "_" & i & ".bin" 'Comme on n'a pas pu l'identifier, on note si connu avec son entête
                                                row.Item("Nom") = Me.Name
                                                Item_img_subfile_type = 3
                                            End If
                                    End Select
                            End Select
                        Case Else
                            other_info = "No description"
                            row.Item("OtherInfo") = other_info '| Ajout de la "supposée" description dans la database
                            Me.Name = "Unnamed_" & slot & "_" & i & ".bin"
                            row.Item("Nom") = Me.Name '| On attribue un nom unique au fichier selon son type de fichier à la colonne Nom
                            type_subfile_Niveau_1 = "-"
                            row.Item("Type") = type_subfile_Niveau_1 '| Si pas de description alors i=0 Null
                            Item_img_subfile_type = -1
                    End Select
                    Main_Form.Table_Open_IMG2_File.Rows.Add(row) '| On le référence dans la DB
                    ImageListBoxControl1.Items.Add(Me.Name, Item_img_subfile_type) '| On en fait part dans l'affichage
            End Select
            '///////////////////////////////////////////////////////////////////////////////////////////////
        Next
        '///////////////////////////////////////////////////////////////////////////////////////////////
    End Sub
#End Region
#End Region
End Class
