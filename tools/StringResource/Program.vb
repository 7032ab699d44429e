Imports System.IO

' Build step of App.vbproj: writes the page's string resource (its head script, read by
' WriteUTF8ResourceString at fixed offsets) as a .res file holding the Win32 resource of type 101,
' name 101. Arguments: the text file, whose parts are split at lines holding %%; the parts' lengths,
' joined by ";" (each part is padded with spaces to its length); the .res file to write.
Module Program

    Function Main(args As String()) As Integer
        Dim parts As String() = File.ReadAllText(args(0)).Replace(vbCrLf, vbLf).Split(New String() {vbLf & "%%" & vbLf}, StringSplitOptions.None)
        Dim lengths As String() = args(1).Split(";"c)
        Dim data As New MemoryStream()
        For i As Integer = 0 To lengths.Length - 1
            Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(parts(i))
            Dim length As Integer = Integer.Parse(lengths(i))
            If bytes.Length > length Then
                Console.Error.WriteLine(args(0) & ": part " & (i + 1).ToString() & " is " & bytes.Length.ToString() & " bytes, more than " & length.ToString())
                Return 1
            End If
            data.Write(bytes, 0, bytes.Length)
            For j As Integer = bytes.Length To length - 1
                data.WriteByte(32)
            Next
        Next
        Using writer As New BinaryWriter(File.Create(args(2)))
            ' A .res file opens with an empty entry; each entry's header is 32 bytes, its data padded to 4.
            For Each entry As Integer In New Integer() {0, 101}
                Dim size As Integer = If(entry = 0, 0, CInt(data.Length))
                writer.Write(size)
                writer.Write(32)
                writer.Write(CUShort(&HFFFF))
                writer.Write(CUShort(entry))
                writer.Write(CUShort(&HFFFF))
                writer.Write(CUShort(entry))
                writer.Write(0)
                writer.Write(CUShort(If(entry = 0, 0, &H30)))
                writer.Write(CUShort(0))
                writer.Write(0L)
                writer.Write(data.ToArray(), 0, size)
                writer.Write(New Byte((4 - size Mod 4) Mod 4 - 1) {})
            Next
        End Using
        Return 0
    End Function

End Module
