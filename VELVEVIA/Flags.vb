' Shows game flag bits in a story grid and a treasure grid, and keeps the treasure grid in step
' with Pandora's buffer. Init builds treasure rows from colon-separated entries and routes both
' grids' filter events to GetRows. GetData reads the buffer's bit field into the grid and then
' re-filters, while SetData and each finished cell edit write the grid back. The quick actions set
' or clear every treasure bit straight in the buffer, then call GetData so the grid shows the new
' state.
Imports Pandora

Public Class Flags
#Region "Declarations"
    ''' <summary>
    ''' Scratch state for Init: the split parts of the current entry and the row being built, both
    ''' reused for each entry.
    ''' </summary>
    Private fields() As String
    Private row As DataGridViewRow
    ''' <summary>
    ''' One preview shared by every double-click on the treasure grid.
    ''' </summary>
    Private map As New MapPreview
#End Region

#Region "Constructor"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Methods"

#Region "Public"
    Public Sub Init()
        ' Starts at index 1, so entry 0 is never read, and entries beginning with a colon add no
        ' row.
        For a As Integer = 1 To Data.Flags.Strings.Treasures.Count - 1
            If Not Data.Flags.Strings.Treasures(a, False).StartsWith(":") Then
                ' Field 0 is the hex offset and field 1 the bit, so "1A:3:..." gives offset 26 and
                ' bit 3; field 8 goes to no cell and field 10 is read, so each entry needs at
                ' least 11 parts.
                fields = Split(Data.Flags.Strings.Treasures(a, False), ":")
                row = New DataGridViewRow
                With row
                    .CreateCells(dgvTreasure)
                    .Cells(0).Value = Convert.ToInt32(fields(0), 16)
                    .Cells(1).Value = CInt(fields(1))
                    ' Column 2 is the cell GetRows reads with CBool as complete; it stays editable
                    ' so a change ends in CellEndEdit and SetData.
                    .Cells(2).ReadOnly = False
                    .Cells(3).Value = fields(2)
                    .Cells(5).Value = fields(4)
                    .Cells(7).Value = fields(6)
                    .Cells(4).Value = fields(3)
                    .Cells(6).Value = fields(5)
                    .Cells(8).Value = fields(7)
                    .Cells(9).Value = fields(9)
                    .Cells(10).Value = fields(10)
                End With
                dgvTreasure.Rows.Add(row)
            End If
        Next

        ' Any filter toggle on either grid re-runs GetRows, which then filters only the grid on
        ' the selected tab.
        AddHandler dgvStory.CheckAllClicked, AddressOf GetRows
        AddHandler dgvStory.UncheckAllClicked, AddressOf GetRows
        AddHandler dgvStory.ShowAllCheckedChanged, AddressOf GetRows
        AddHandler dgvStory.ShowCompleteCheckedChanged, AddressOf GetRows
        AddHandler dgvStory.ShowIncompleteCheckedChanged, AddressOf GetRows

        AddHandler dgvTreasure.CheckAllClicked, AddressOf GetRows
        AddHandler dgvTreasure.UncheckAllClicked, AddressOf GetRows
        AddHandler dgvTreasure.ShowAllCheckedChanged, AddressOf GetRows
        AddHandler dgvTreasure.ShowCompleteCheckedChanged, AddressOf GetRows
        AddHandler dgvTreasure.ShowIncompleteCheckedChanged, AddressOf GetRows

        ' SetAllComplete and cmbShow treat index 0 as the story tab.
        tc.SelectedIndex = 1
    End Sub

    Public Sub GetData()
        Pandora.Buffer.Read.BitField(dgvTreasure, False)
        ' New values can change which rows count as complete, so the filter is applied again.
        GetRows(Nothing, Nothing)
    End Sub

    Public Sub SetData()
        Pandora.Buffer.Write.BitField(dgvTreasure, False)
    End Sub

    Public Sub GetRows(ByVal sender As Object, ByVal e As EventArgs) Handles tbFilter.TextChanged
        ' No filtering while the buffer is paused, so rows keep their last visibility.
        If Pandora.Buffer.Paused Then Return

        Select Case tc.SelectedIndex
            Case tc.TabPages.IndexOf(tabStory)
                For Each r As DataGridViewRow In dgvStory.Rows
                    ' ShowComplete hides unchecked rows and ShowIncomplete hides checked ones;
                    ' rows that pass, or every row when neither is set, then meet the text filter.
                    If dgvStory.ShowComplete AndAlso Not CBool(r.Cells(2).Value) Then
                        r.Visible = False
                    ElseIf dgvStory.ShowIncomplete AndAlso CBool(r.Cells(2).Value) Then
                        r.Visible = False
                    Else
                        ' Case-insensitive substring match on columns 3 and 4; an empty filter
                        ' shows every remaining row, and "key" matches "Old Key".
                        If tbFilter.Text = "" OrElse r.Cells(3).Value.ToString.ToLower.Contains(tbFilter.Text.ToLower) _
                            OrElse r.Cells(4).Value.ToString.ToLower.Contains(tbFilter.Text.ToLower) Then
                            r.Visible = True
                        Else
                            r.Visible = False
                        End If
                    End If
                Next

            Case tc.TabPages.IndexOf(tabTreasure)
                For Each r As DataGridViewRow In dgvTreasure.Rows
                    If dgvTreasure.ShowComplete AndAlso Not CBool(r.Cells(2).Value) Then
                        r.Visible = False
                    ElseIf dgvTreasure.ShowIncomplete AndAlso CBool(r.Cells(2).Value) Then
                        r.Visible = False
                    Else
                        ' Same match, over the three item columns.
                        If tbFilter.Text = "" OrElse r.Cells("citem1").Value.ToString.ToLower.Contains(tbFilter.Text.ToLower) _
                            OrElse r.Cells("citem2").Value.ToString.ToLower.Contains(tbFilter.Text.ToLower) _
                            OrElse r.Cells("citem3").Value.ToString.ToLower.Contains(tbFilter.Text.ToLower) Then
                            r.Visible = True
                        Else
                            r.Visible = False
                        End If
                    End If
                Next
        End Select
    End Sub

    Public Sub SetAllComplete()
        ' Tab 0 means the story grid, which the loop leaves alone; only treasure rows get their
        ' bit set.
        Dim c As Pandora.DataGridView = If(tc.SelectedIndex = 0, dgvStory, dgvTreasure)
        If c IsNot dgvStory Then
            For Each r As DataGridViewRow In c.Rows
                Pandora.Buffer.Write.BitFlagBase(CLng(r.Cells("treasureOffset").Value), CInt(r.Cells("treasureBit").Value), True, False)
            Next
        End If

        ' Re-reads the buffer so the checkboxes show the bits just written; this runs on either
        ' tab.
        GetData()
    End Sub

    ''' <summary>
    ''' Mirror of SetAllComplete that clears each treasure bit.
    ''' </summary>
    Public Sub SetAllIncomplete()
        Dim c As Pandora.DataGridView = If(tc.SelectedIndex = 0, dgvStory, dgvTreasure)
        If c IsNot dgvStory Then
            For Each r As DataGridViewRow In c.Rows
                Pandora.Buffer.Write.BitFlagBase(CLng(r.Cells("treasureOffset").Value), CInt(r.Cells("treasureBit").Value), False, False)
            Next
        End If

        GetData()
    End Sub

#End Region

#Region "Private"

#Region "Events"
    Private Sub dgvTreasure_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles dgvTreasure.CellEndEdit
        ' Passes the whole grid back to the buffer after each edit.
        SetData()
    End Sub

    Private Sub dgvTreasure_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTreasure.DoubleClick
        ' No preview without a loaded scene batch.
        If Pandora.SceneBatch.Batch Is Nothing Then Return

        Dim mapID, x, y As Integer
        With dgvTreasure
            ' Only the map columns 3, 5 and 7 open a preview, each with its own map cell, while x
            ' and y come from the shared cx and cy cells.
            Select Case .CurrentCell.ColumnIndex
                Case 3 : mapID = Pandora.Common.GetID(.CurrentRow.Cells("cmap1").Value, "")
                Case 5 : mapID = Pandora.Common.GetID(.CurrentRow.Cells("cmap2").Value, "")
                Case 7 : mapID = Pandora.Common.GetID(.CurrentRow.Cells("cmap3").Value, "")
                Case Else : Return
            End Select

            x = CInt(.CurrentRow.Cells("cx").Value)
            y = CInt(.CurrentRow.Cells("cy").Value)
        End With

        map.Display(mapID, x, y, Pandora.Common.Suffix(Data.Flags.Strings.Maps(mapID, False)))
    End Sub

    Private Sub dgvTreasure_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles dgvTreasure.SelectionChanged
        Dim bit As String
        Dim offset As Integer
        With dgvTreasure.CurrentRow
            ' The offset is the value Init parsed from hex, turned back into upper-case hex below.
            offset = CInt(.Cells(0).Value)
            bit = CStr(.Cells(1).Value)
            ' Only arguments 1 and 2 appear in the text.
            ' Offset 26 with bit 3 reads "Data: 02001A, 3".
            lInfo.Text = String.Format("Data: 0200{1}, {2}", Pandora.Common.NewLine, Convert.ToString(offset, 16).ToUpper, bit)
        End With
    End Sub

    Private Sub cmbShow_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbShow.SelectedIndexChanged
        Dim list As Pandora.DataGridView = If(tc.SelectedIndex = 0, dgvStory, dgvTreasure)
        ' Clearing all three first leaves at most one set; an index outside 0 to 2 leaves all off,
        ' which GetRows treats like show all.
        list.ShowAll = False
        list.ShowComplete = False
        list.ShowIncomplete = False
        Select Case cmbShow.SelectedIndex
            Case 0 : list.ShowAll = True
            Case 1 : list.ShowComplete = True
            Case 2 : list.ShowIncomplete = True
        End Select
        GetRows(Nothing, Nothing)
    End Sub

    Private Sub cmbQuick_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbQuick.SelectedIndexChanged
        Select Case cmbQuick.SelectedIndex
            Case 0 : SetAllComplete()
            Case 1 : SetAllIncomplete()
        End Select

        ' Resetting to -1 raises this handler again, matching no case, and lets the same action be
        ' chosen twice in a row.
        cmbQuick.SelectedIndex = -1
    End Sub
#End Region

#End Region

#End Region

End Class
