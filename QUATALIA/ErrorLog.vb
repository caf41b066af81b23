Imports Pandora

Public Class ErrorLog
    Private Sub ErrorLog_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Common.Log is shared; Add moves it onto the Log tab from any previous parent.
        If Not tabLog.Controls.Contains(Common.Log) Then tabLog.Controls.Add(Common.Log)
    End Sub
End Class
