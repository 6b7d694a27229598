' Writes the page's string resource, a blank placeholder, as a Win32 .res file: type 101, name 101,
' language neutral. The page reads its literal text from it by offset and size; this holds as many
' bytes as the page reads, all spaces but the frame of the document that the page's render closes.
Imports System.IO
Imports System.Text

Module Program
    Const ResourceSize As Integer = 486648
    Const DocumentStartOffset As Integer = 32379
    Const DocumentStart As String = "<html><head><script type=""text/javascript"">"
    Const DocumentEnd As String = "</script></head><body>"
    Const StringResourceType As Short = 101

    Sub Main(args As String())
        Dim data(ResourceSize - 1) As Byte
        Array.Fill(data, CByte(AscW(" "c)))
        Encoding.ASCII.GetBytes(DocumentStart).CopyTo(data, DocumentStartOffset)
        Encoding.ASCII.GetBytes(DocumentEnd).CopyTo(data, ResourceSize - DocumentEnd.Length)
        Using writer As New BinaryWriter(File.Create(args(0)))
            WriteEntry(writer, 0, Array.Empty(Of Byte)())
            WriteEntry(writer, StringResourceType, data)
        End Using
    End Sub

    ' One entry of a .res file: its header with type and name as ordinals, then its data.
    Private Sub WriteEntry(writer As BinaryWriter, id As Short, data As Byte())
        writer.Write(data.Length)
        writer.Write(32)
        writer.Write(&HFFFFUS) : writer.Write(CUShort(id))
        writer.Write(&HFFFFUS) : writer.Write(CUShort(id))
        writer.Write(0)
        writer.Write(0S)
        writer.Write(0S)
        writer.Write(0)
        writer.Write(0)
        writer.Write(data)
    End Sub
End Module
