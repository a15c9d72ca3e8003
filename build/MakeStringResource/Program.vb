' Build step of src/App.vbproj: writes the page's string resource as a Win32 resource file (RCDATA, id 101), the
' resource that the generated page reads with ReadStringResource and writes out in slices.
Imports System.IO
Imports System.Text

Module Program

    ''' <summary>
    ''' Arguments: the readable source and the .res file to write. In the source each "@@slice LENGTH" line starts a
    ''' slice (its last line break not included) whose "@@pad" is widened with spaces to exactly LENGTH bytes.
    ''' </summary>
    Function Main(args As String()) As Integer
        Dim text As New StringBuilder()
        For Each slice In File.ReadAllText(args(0)).Replace(vbCrLf, vbLf).Split(New String() {"@@slice "}, StringSplitOptions.RemoveEmptyEntries)
            Dim length = CInt(slice.Substring(0, slice.IndexOf(vbLf)))
            Dim body = slice.Substring(slice.IndexOf(vbLf) + 1)
            If body.EndsWith(vbLf) Then body = body.Substring(0, body.Length - 1)
            Dim padding = length - Encoding.UTF8.GetByteCount(body.Replace("@@pad", ""))
            If padding < 0 OrElse Not body.Contains("@@pad") Then
                Console.Error.WriteLine(args(0) & ": a slice is longer than its " & length & " bytes or has no @@pad")
                Return 1
            End If
            text.Append(body.Replace("@@pad", New String(" "c, padding)))
        Next

        Dim data = Encoding.UTF8.GetBytes(text.ToString())
        Using writer As New BinaryWriter(File.Create(args(1)))
            ' A .res file starts with an empty entry; then the RCDATA (type 10) entry with id 101, padded to 4 bytes.
            For Each entry In {Array.Empty(Of Byte)(), data}
                Dim isData = entry.Length > 0
                writer.Write(entry.Length)
                writer.Write(32)
                writer.Write(&HFFFFUS) : writer.Write(If(isData, 10US, 0US))
                writer.Write(&HFFFFUS) : writer.Write(If(isData, 101US, 0US))
                writer.Write(0) : writer.Write(If(isData, &H30US, 0US)) : writer.Write(0US) : writer.Write(0) : writer.Write(0)
                writer.Write(entry)
                writer.Write(New Byte(2) {}, 0, (4 - entry.Length Mod 4) Mod 4)
            Next
        End Using
        Return 0
    End Function

End Module
