''' <summary>Shows a map's picture with the pointer at a tile (16 pixels a tile), titled with the map's name.</summary>
Public Class MapPreview : Inherits Pandora.EditorForm
    Private ReadOnly Picture As New PictureBox With {.SizeMode = PictureBoxSizeMode.AutoSize}

    Public Sub New()
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(Picture)
    End Sub

    Public Sub Display(mapID As Integer, x As Integer, y As Integer, name As String)
        If Not Pandora.SceneBatch.Batch.ContainsKey(mapID) Then Return
        Dim map As Bitmap
        ' The picture is copied into a new Bitmap so that the file is released when the loaded
        ' image is disposed. The pointer is then drawn on the copy, never on the file.
        Using picture As Image = Image.FromFile(Pandora.SceneBatch.Batch(mapID))
            map = New Bitmap(picture)
        End Using
        Using g As Graphics = Graphics.FromImage(map)
            ' Tiles are 16 pixels wide, so tile (3, 2) puts the pointer's top-left corner at (48,
            ' 32).
            g.DrawImage(My.Resources.pointer, x * 16, y * 16)
        End Using
        Picture.Image = map
        Text = name
        ShowDialog()
    End Sub
End Class
