''' <summary>
''' Writes the pages' string resource: a .res file that holds one resource, id 101, made of the
''' markup files' bytes in offset order, each padded with spaces to its span size.
''' Usage: StringResource OUT.res FILE SIZE [FILE SIZE ...]
''' </summary>
Module StringResource
    Function Main(args As String()) As Integer
        Dim data As New MemoryStream()
        For i = 1 To args.Length - 2 Step 2
            Dim bytes = File.ReadAllBytes(args(i))
            Dim size = Integer.Parse(args(i + 1))
            If bytes.Length > size Then
                Console.Error.WriteLine($"error: {args(i)} has {bytes.Length} bytes, more than its span of {size}")
                Return 1
            End If
            data.Write(bytes, 0, bytes.Length)
            For j = bytes.Length To size - 1
                data.WriteByte(32)
            Next
        Next
        Using writer As New BinaryWriter(File.Create(args(0)))
            ' A .res file begins with one empty entry.
            WriteHeader(writer, 0, 0, 0)
            ' RT_RCDATA (10); the page classes read resource 101 whatever its type.
            WriteHeader(writer, CInt(data.Length), 10, 101)
            data.WriteTo(writer.BaseStream)
        End Using
        Return 0
    End Function

    Sub WriteHeader(writer As BinaryWriter, dataSize As Integer, type As UShort, name As UShort)
        writer.Write(dataSize)
        writer.Write(32) ' header size
        writer.Write(&HFFFFUS)
        writer.Write(type)
        writer.Write(&HFFFFUS)
        writer.Write(name)
        writer.Write(0) ' data version
        writer.Write(0US) ' memory flags
        writer.Write(0US) ' language
        writer.Write(0) ' version
        writer.Write(0) ' characteristics
    End Sub
End Module
