''' <summary>
''' On load, shows the Info resource in lIsaac, with each tab replaced by four spaces.
''' </summary>
Public Class Changelog
    Private Sub Changelog_Load(sender As Object, e As EventArgs) Handles Me.Load
        lIsaac.Text = My.Resources.Info.Replace(vbTab, "    ")
    End Sub
End Class
