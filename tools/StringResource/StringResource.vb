' Builds a page's string resource: the pieces of its literal HTML (each after a line <%-- ... --%>), each padded
' with spaces to the length that the designer's WriteUTF8ResourceString call gives, as the Win32 resource 101
' (RCDATA) of a .res file.
' Usage: StringResource <pieces.html> <designer.vb> <output.res>
Module StringResource
    Function Main(args As String()) As Integer
        Dim pieces = Regex.Split(File.ReadAllText(args(0)), "(?:^|\r?\n)<%--.*--%>\r?\n").Skip(1).ToArray()
        Dim sizes = (From m As Match In Regex.Matches(File.ReadAllText(args(1)), "WriteUTF8ResourceString\(__w, (\d+), (\d+),")
                     Order By CInt(m.Groups(1).Value) Select CInt(m.Groups(2).Value)).ToArray()
        If pieces.Length <> sizes.Length Then
            Console.Error.WriteLine($"{args(0)}: {pieces.Length} pieces, but {args(1)} writes {sizes.Length}")
            Return 1
        End If
        Dim data As New MemoryStream()
        For i = 0 To pieces.Length - 1
            Dim length = Encoding.UTF8.GetByteCount(pieces(i))
            If length > sizes(i) Then
                Console.Error.WriteLine($"{args(0)}: piece {i + 1} is {length} bytes, longer than its {sizes(i)}")
                Return 1
            End If
            ' The padding goes after the piece's last line break, where it is indentation and not text.
            Dim bytes = Encoding.UTF8.GetBytes(pieces(i).Insert(pieces(i).LastIndexOf(vbLf) + 1, New String(" "c, sizes(i) - length)))
            data.Write(bytes, 0, bytes.Length)
        Next
        Using res As New BinaryWriter(File.Create(args(2)))
            ' The empty entry that starts every .res file.
            res.Write(New Byte() {0, 0, 0, 0, &H20, 0, 0, 0, &HFF, &HFF, 0, 0, &HFF, &HFF, 0, 0})
            res.Write(New Byte(15) {})
            res.Write(CInt(data.Length)) ' DataSize
            res.Write(32) ' HeaderSize
            res.Write(&HFFFFUS) : res.Write(10US) ' type: RCDATA
            res.Write(&HFFFFUS) : res.Write(101US) ' name: 101
            res.Write(0) ' DataVersion
            res.Write(&H30US) ' MemoryFlags
            res.Write(0US) ' LanguageId
            res.Write(0) ' Version
            res.Write(0) ' Characteristics
            data.WriteTo(res.BaseStream)
        End Using
        Return 0
    End Function
End Module
