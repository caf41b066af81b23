Imports Pandora

Public Class ErrorLog
    Private Sub Info_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Common.Log is shared; Add moves it here from any previous parent.
        If Not Controls.Contains(Common.Log) Then Controls.Add(Common.Log)
    End Sub
End Class
