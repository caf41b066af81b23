''' <summary>
''' Opens two external web pages from link labels, and pairs each of seven picture boxes in two
''' groups with a panel so that clicking a box sends its panel behind its siblings. The pairing is
''' by array position: the Shown handler fills the arrays in matching order and attaches the click
''' handlers.
''' </summary>
Public Class Tutorial
    Private Sub lnkDropBox_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDropBox.LinkClicked
        Process.Start("https://files.example/shared/tutorial")
    End Sub
    Private Sub lnkQUATALIATemp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkQUATALIATemp.LinkClicked
        Process.Start("http://gbatemp.net/threads/project-isaac.297313/")
    End Sub
    Public Sub pb1Clicked(sender As Object, e As EventArgs)
        Dim pb As PictureBox = CType(sender, PictureBox)
        ' Finds the clicked box's index in pb1 and sends the panel at the same index in p1 back.
        ' For example, pbIndex1 at index 3 selects pIndex1.
        For i As Integer = 0 To pb1.Count - 1
            If pb1(i) Is pb Then
                p1(i).SendToBack()
            End If
        Next
    End Sub
    Public Sub pb2Clicked(sender As Object, e As EventArgs)
        Dim pb As PictureBox = CType(sender, PictureBox)
        ' Works like pb1Clicked, but pairs pb2 with p2.
        For i As Integer = 0 To pb2.Count - 1
            If pb2(i) Is pb Then
                p2(i).SendToBack()
            End If
        Next
    End Sub
    Private pb1() As PictureBox
    Private pb2() As PictureBox
    Private p1() As Panel
    Private p2() As Panel
    ''' <summary>
    ''' The arrays stay Nothing until the form is first shown.
    ''' </summary>
    Private Sub Tutorial_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' All four arrays must keep the same order and length, because position i links a box to
        ' its panel.
        pb1 = New PictureBox() {pbBitField1, pbBitFlag1, pbCustomText1, pbIndex1, pbNumber1, pbPlainText1, pbTime1}
        pb2 = New PictureBox() {pbBitField2, pbBitFlag2, pbCustomText2, pbIndex2, pbNumber2, pbPlainText2, pbTime2}
        p1 = New Panel() {pBitField1, pBitFlag1, pCustomText1, pIndex1, pNumber1, pPlainText1, pTime1}
        p2 = New Panel() {pBitField2, pBitFlag2, pCustomText2, pIndex2, pNumber2, pPlainText2, pTime2}
        For Each pb As PictureBox In pb1
            AddHandler pb.Click, AddressOf pb1Clicked
        Next
        For Each pb As PictureBox In pb2
            AddHandler pb.Click, AddressOf pb2Clicked
        Next
    End Sub
End Class
