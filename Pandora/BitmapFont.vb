Imports System.IO.Compression

''' <summary>
''' A custom font: a zip holding name.txt (the font's name) and a PNG glyph sheet of 16 × 16 cells,
''' cell n drawing character n.
''' </summary>
Public Class BitmapFont
    Public Name As String
    Private Sheet As Bitmap
    Private Cell As Size

    Public Sub New(zip As Byte())
        Using archive As New ZipArchive(New IO.MemoryStream(zip))
            For Each entry As ZipArchiveEntry In archive.Entries
                Using stream As IO.Stream = entry.Open()
                    If entry.Name = "name.txt" Then
                        Name = New IO.StreamReader(stream).ReadToEnd.Trim
                    ElseIf entry.Name.EndsWith(".png") Then
                        Sheet = New Bitmap(Image.FromStream(New IO.MemoryStream(New IO.BinaryReader(stream).ReadBytes(CInt(entry.Length)))))
                    End If
                End Using
            Next
        End Using
        Cell = New Size(Sheet.Width \ 16, Sheet.Height \ 16)
    End Sub

    Public Function Measure(text As String) As Size
        Dim lines As String() = text.Replace(vbCr, "").Split(ChrW(10))
        Return New Size(lines.Max(Function(l) l.Length) * Cell.Width, lines.Length * Cell.Height)
    End Function
    ''' <summary>Draws text glyph by glyph, one line per line break, placed in bounds by align.</summary>
    Public Sub Draw(g As Graphics, text As String, bounds As Rectangle, align As ContentAlignment)
        Dim lines As String() = text.Replace(vbCr, "").Split(ChrW(10))
        Dim y As Integer = Common.Place(align, bounds, Measure(text)).Y
        For Each line As String In lines
            Dim x As Integer = Common.Place(align, bounds, New Size(line.Length * Cell.Width, 0)).X
            For Each c As Char In line
                Dim n As Integer = AscW(c) And &HFF
                g.DrawImage(Sheet, New Rectangle(x, y, Cell.Width, Cell.Height), New Rectangle((n Mod 16) * Cell.Width, (n \ 16) * Cell.Height, Cell.Width, Cell.Height), GraphicsUnit.Pixel)
                x += Cell.Width
            Next
            y += Cell.Height
        Next
    End Sub
End Class
