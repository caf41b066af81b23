''' <summary>
''' Shows and edits a 288-slot item list kept in the shared Pandora buffer, with each slot's fields
''' found through Data.Inventory.Offsets. Init must add the grid rows first, because ItemsReadAction
''' only walks the rows that exist. GetData binds the grid's read action and the rare-item bit
''' field, then calls SelectionChange, which points the item combo and quantity box at the current
''' row. The slot being edited is held in InvIndex. Each item is stored as a byte id plus an Extra
''' flag, and the combined table index is the id plus 256 when Extra is set.
''' </summary>
Public Class Inventory

    ''' <summary>
    ''' Slot used by the combo and quantity editors, and set only by SelectionChange.
    ''' </summary>
    Private InvIndex As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub Init()
        ' Set Row Count ---
        dgvInv.Rows.Add(288)
    End Sub

    Public Sub GetData()
        dgvInv.SetReadAction(AddressOf ItemsReadAction, Nothing)
        Pandora.Buffer.Read.BitField(Data.Inventory.Offsets.RareItems, cmbRare)
        SelectionChange()
    End Sub

    Public Sub SelectionChange() Handles dgvInv.SelectionChanged
        ' Falls back to slot 0 when no row is current.
        InvIndex = If(dgvInv.CurrentRow Is Nothing, 0, dgvInv.CurrentRow.Index)

        cmbItemID(0).Table = Data.Inventory.Strings.Items
        cmbItemID(0).SetReadAction(AddressOf ItemLoadEdit, Nothing)
        cmbItemID(0).SetEditAction(AddressOf ItemSaveEdit)

        Pandora.Buffer.Read.Number(Data.Inventory.Offsets.Item.Quantity(InvIndex, 0), tbQuantity, Nothing)
    End Sub

    Private Sub FillInventory()
        Dim i As Integer
        For i = 0 To 254
            Data.Inventory.Offsets.Item.ID(i).Value = Pandora.Common.GetID(Data.Inventory.Strings.Items(i, False), "")
            Data.Inventory.Offsets.Item.Extra(i).Value = False
            Data.Inventory.Offsets.Item.Quantity(i, 0).Value = 99
        Next
        ' These slots read table entries i + 1, which are 256 to 270, and are flagged Extra.
        For i = 255 To 269
            Data.Inventory.Offsets.Item.ID(i).Value = Pandora.Common.GetID(Data.Inventory.Strings.Items(i + 1, False), "")
            Data.Inventory.Offsets.Item.Extra(i).Value = True
            Data.Inventory.Offsets.Item.Quantity(i, 0).Value = 99
        Next
        ' The last 18 slots are cleared to id 255 with quantity 0, as EmptyInventory does.
        For i = 270 To 287
            Data.Inventory.Offsets.Item.ID(i).Value = 255
            Data.Inventory.Offsets.Item.Extra(i).Value = False
            Data.Inventory.Offsets.Item.Quantity(i, 0).Value = 0
        Next
        SelectionChange()
    End Sub

    Private Sub EmptyInventory()
        For i = 0 To 287
            Data.Inventory.Offsets.Item.ID(i).Value = 255
            Data.Inventory.Offsets.Item.Extra(i).Value = False
            Data.Inventory.Offsets.Item.Quantity(i, 0).Value = 0
        Next
        SelectionChange()
    End Sub

    Private Sub cmbQuick_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbQuick.SelectedIndexChanged

        Select Case cmbQuick.SelectedIndex

            Case 0 : FillInventory()

            Case 1 : EmptyInventory()

        End Select

        ' Resetting lets the same entry be picked again, and the -1 this raises matches no case.
        cmbQuick.SelectedIndex = -1

    End Sub

    Private Shared Sub ItemsReadAction(ByVal dgv As Pandora.DataGridView)
        ' Inventory Items ---
        Dim i As Integer
        For i = 0 To dgv.RowCount - 1
            ' Only rows on screen are refreshed, and unchanged cells are not rewritten.
            If dgv.Rows(i).Displayed Then
                ' Extra slots look up their name at id + 256, so id 3 flagged Extra shows entry
                ' 259.
                Dim name As String = If(Data.Inventory.Offsets.Item.Extra(i).Value, Data.Inventory.Strings.Items(Data.Inventory.Offsets.Item.ID(i).Value + 256, True), Data.Inventory.Offsets.Item.ID(i).GetItem)
                If CStr(dgv(0, i).EditedFormattedValue) <> name Then
                    dgv(0, i).Value = name
                End If
                Dim value As String = CStr(Data.Inventory.Offsets.Item.Quantity(i, 0).Value)
                If CStr(dgv(1, i).EditedFormattedValue) <> value Then
                    dgv(1, i).Value = value
                End If
            End If
        Next
    End Sub

    Private Sub ItemLoadEdit(ByVal cmb As Pandora.BaseIndex)
        ' Load Combo Edit ---
        Dim id As Integer = If(Data.Inventory.Offsets.Item.Extra(InvIndex).Value, Data.Inventory.Offsets.Item.ID(InvIndex).Value + 256, Data.Inventory.Offsets.Item.ID(InvIndex).Value)
        cmb.SelectedIndex = id
        ' An index missing from the table shows in braces, for example "{300}".
        If cmb.Table.ContainsKey(cmb.SelectedIndex) Then cmb.Text = cmb.Table(cmb.SelectedIndex, True) Else cmb.Text = "{" & cmb.SelectedIndex & "}"
    End Sub

    Private Sub ItemSaveEdit(ByVal cmb As Pandora.BaseIndex)
        ' Save Combo Edit ---
        Dim id As Integer = cmb.SelectedIndex And &HFF
        Data.Inventory.Offsets.Item.Extra(InvIndex).Value = cmb.SelectedIndex > &HFF
        Data.Inventory.Offsets.Item.ID(InvIndex).Value = id
    End Sub

End Class
