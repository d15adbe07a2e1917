Imports System.IO

''' <summary>
''' Writes a Win32 .res file holding one resource, RCDATA (10) with ID 101, whose data is the
''' bytes of the file named first: StringResource text-file res-file.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim data As Byte() = File.ReadAllBytes(args(0))
        Using writer As New BinaryWriter(File.Create(args(1)))
            ' Every .res file opens with an empty 32-byte entry.
            WriteHeader(writer, 0, 0, 0)
            WriteHeader(writer, data.Length, 10, 101)
            writer.Write(data)
            writer.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
        End Using
    End Sub

    Private Sub WriteHeader(writer As BinaryWriter, dataSize As Integer, type As UShort, name As UShort)
        writer.Write(dataSize)
        writer.Write(32)
        writer.Write(&HFFFFUS)
        writer.Write(type)
        writer.Write(&HFFFFUS)
        writer.Write(name)
        writer.Write(0)
        writer.Write(If(dataSize = 0, 0US, &H30US))
        writer.Write(0US)
        writer.Write(0L)
    End Sub
End Module
