''' <summary>
''' Editor form that loads general save values and party assignments from the shared Pandora buffer
''' into its controls. GetData first rebuilds an eight-entry blank string resource, then reads play
''' time, steps, gil, cursed shield battles and coral into text boxes at fixed offsets. It then
''' wires twelve combo boxes, four slots for each of three party groups, to per-character party
''' fields. Read actions scan the sixteen characters for the one in a given group and slot, and edit
''' actions move those fields from the old character to the new one. Init is empty, so all setup
''' happens in GetData.
''' </summary>
Public Class Miscellaneous : Inherits Pandora.EditorForm


    Public Sub Init()

    End Sub


    ''' <summary>
    ''' Eight names, indices 0 to 7; GetData refills them with empty strings on every call.
    ''' </summary>
    Private members(7) As String
    ''' <summary>
    ''' Built in GetData from the members array right after it is blanked.
    ''' </summary>
    Private memberRes As Pandora.ResourceBatch.Resource

    ''' <summary>
    ''' Every read below pulls straight from the buffer, so the save must already be loaded there;
    ''' calling this again rebuilds memberRes and calls SetReadAction and SetEditAction on every
    ''' combo again.
    ''' </summary>
    Public Sub GetData()

        ' ReDim without Preserve drops earlier contents, so each call starts from eight fresh
        ' entries before they are set to empty strings.
        ReDim members(0 To 7)
        For x As Integer = 0 To 7
            members(x) = ""
        Next
        memberRes = New Pandora.ResourceBatch.Resource(members)

        ' Play time is read with a game-specific format, while the counters below pass Nothing as
        ' the format.
        Pandora.Buffer.Read.Time(Data.Miscellaneous.Offsets.Time, tbTime, Pandora.ReadFormatEnum.VELVEVIA_Time)
        Pandora.Buffer.Read.Number(Data.Miscellaneous.Offsets.Steps, tbSteps, Nothing)
        Pandora.Buffer.Read.Number(Data.Miscellaneous.Offsets.Gil, tbGil, Nothing)
        Pandora.Buffer.Read.Number(Data.Miscellaneous.Offsets.CursedShieldBattles, tbCursedShieldBattles, Nothing)
        Pandora.Buffer.Read.Number(Data.Miscellaneous.Offsets.Coral, tbCoral, Nothing)

        ' Party group 1; the next two loops repeat this pattern for groups 2 and 3 and differ only
        ' in the group number they compare and write.
        For index As Integer = 0 To 3
            ' VB shares the For variable across iterations, so this copy, declared inside the
            ' body, gives each lambda its own slot number 0 to 3 instead of the value left when
            ' the loop ends.
            Dim slot_index As Integer = index
            Me.cmbParty1(index).SetReadAction(Sub(cmb As Pandora.BaseIndex)
                                                  ' The choice list holds the sixteen character names
                                                  ' from the character stats name field, so list
                                                  ' position equals character index, which the scan
                                                  ' below relies on.
                                                  cmb.GetDynamicTable(Data.Character.Offsets.Stats.Name, 16, True)

                                                  For index2 As Integer = 0 To 15
                                                      ' Group and slot are stored on each character, so a
                                                      ' party slot is found by scanning characters rather
                                                      ' than by reading a slot record.
                                                      Dim group_id As Integer = Data.Miscellaneous.Offsets.Party.GroupID(index2, 0).Value
                                                      Dim slot_id As Integer = Data.Miscellaneous.Offsets.Party.SlotID(index2, 0).Value
                                                      ' Nothing compared with an Integer means 0, so a
                                                      ' character in group 0 clears the combo, but the
                                                      ' scan goes on. A later character whose group is 1
                                                      ' and whose slot matches still wins and ends the
                                                      ' scan. For example, if character 3 has group 1 and
                                                      ' slot 2, the slot-2 combo shows name 3.
                                                      If group_id = Nothing Then
                                                          cmb.SelectedIndex = -1
                                                          cmb.Text = cmb.Table(-1, True)
                                                      ElseIf group_id = 1 AndAlso slot_id = slot_index Then
                                                          cmb.SelectedIndex = index2
                                                          cmb.Text = cmb.Table(index2, True)
                                                          Exit Sub
                                                      End If
                                                  Next
                                              End Sub, Nothing)
            ' Keeps the per-character fields in step with the combo by releasing the old occupant
            ' before writing the new one.
            Me.cmbParty1(index).SetEditAction(Sub(cmb As Pandora.BaseIndex)
                                                  ' PreviousIndex of -1 means the slot was empty, so
                                                  ' there is no character to release.
                                                  If cmb.PreviousIndex <> -1 Then
                                                      ' Group 0 and inactive take the character out of
                                                      ' every party; its slot and leader fields keep their
                                                      ' old values.
                                                      Data.Miscellaneous.Offsets.Party.GroupID(cmb.PreviousIndex, 0).Value = Nothing
                                                      Data.Miscellaneous.Offsets.Party.IsActive(cmb.PreviousIndex).Value = False
                                                  End If
                                                  Dim selected_index As Integer = cmb.SelectedIndex
                                                  ' Choosing blank (-1) only releases the old
                                                  ' character and writes nothing new.
                                                  If selected_index <> -1 Then
                                                      Data.Miscellaneous.Offsets.Party.GroupID(selected_index, 0).Value = 1
                                                      Data.Miscellaneous.Offsets.Party.SlotID(selected_index, 0).Value = slot_index
                                                      ' Slot 0 is the leader position. Picking character 5
                                                      ' in slot 0 writes group 1, slot 0, leader True and
                                                      ' active True to character 5, while slot 2 would
                                                      ' write leader False.
                                                      Data.Miscellaneous.Offsets.Party.IsLeader(selected_index).Value = (slot_index = 0)
                                                      Data.Miscellaneous.Offsets.Party.IsActive(selected_index).Value = True
                                                  End If
                                              End Sub)
        Next
        ' Same read and edit pair for party group 2, comparing and writing 2 as the group id.
        For index As Integer = 0 To 3
            Dim slot_index As Integer = index
            Me.cmbParty2(index).SetReadAction(Sub(cmb As Pandora.BaseIndex)
                                                  cmb.GetDynamicTable(Data.Character.Offsets.Stats.Name, 16, True)

                                                  For index2 As Integer = 0 To 15
                                                      Dim group_id As Integer = Data.Miscellaneous.Offsets.Party.GroupID(index2, 0).Value
                                                      Dim slot_id As Integer = Data.Miscellaneous.Offsets.Party.SlotID(index2, 0).Value
                                                      If group_id = Nothing Then
                                                          cmb.SelectedIndex = -1
                                                          cmb.Text = cmb.Table(-1, True)
                                                      ElseIf group_id = 2 AndAlso slot_id = slot_index Then
                                                          cmb.SelectedIndex = index2
                                                          cmb.Text = cmb.Table(index2, True)
                                                          Exit Sub
                                                      End If
                                                  Next
                                              End Sub, Nothing)
            Me.cmbParty2(index).SetEditAction(Sub(cmb As Pandora.BaseIndex)
                                                  If cmb.PreviousIndex <> -1 Then
                                                      Data.Miscellaneous.Offsets.Party.GroupID(cmb.PreviousIndex, 0).Value = Nothing
                                                      Data.Miscellaneous.Offsets.Party.IsActive(cmb.PreviousIndex).Value = False
                                                  End If
                                                  Dim selected_index As Integer = cmb.SelectedIndex
                                                  If selected_index <> -1 Then
                                                      Data.Miscellaneous.Offsets.Party.GroupID(selected_index, 0).Value = 2
                                                      Data.Miscellaneous.Offsets.Party.SlotID(selected_index, 0).Value = slot_index
                                                      Data.Miscellaneous.Offsets.Party.IsLeader(selected_index).Value = (slot_index = 0)
                                                      Data.Miscellaneous.Offsets.Party.IsActive(selected_index).Value = True
                                                  End If
                                              End Sub)
        Next
        ' Same pair for party group 3; all twelve combos across the three groups read and write
        ' the same per-character fields.
        For index As Integer = 0 To 3
            Dim slot_index As Integer = index
            Me.cmbParty3(index).SetReadAction(Sub(cmb As Pandora.BaseIndex)
                                                  cmb.GetDynamicTable(Data.Character.Offsets.Stats.Name, 16, True)

                                                  For index2 As Integer = 0 To 15
                                                      Dim group_id As Integer = Data.Miscellaneous.Offsets.Party.GroupID(index2, 0).Value
                                                      Dim slot_id As Integer = Data.Miscellaneous.Offsets.Party.SlotID(index2, 0).Value
                                                      If group_id = Nothing Then
                                                          cmb.SelectedIndex = -1
                                                          cmb.Text = cmb.Table(-1, True)
                                                      ElseIf group_id = 3 AndAlso slot_id = slot_index Then
                                                          cmb.SelectedIndex = index2
                                                          cmb.Text = cmb.Table(index2, True)
                                                          Exit Sub
                                                      End If
                                                  Next
                                              End Sub, Nothing)
            Me.cmbParty3(index).SetEditAction(Sub(cmb As Pandora.BaseIndex)
                                                  If cmb.PreviousIndex <> -1 Then
                                                      Data.Miscellaneous.Offsets.Party.GroupID(cmb.PreviousIndex, 0).Value = Nothing
                                                      Data.Miscellaneous.Offsets.Party.IsActive(cmb.PreviousIndex).Value = False
                                                  End If
                                                  Dim selected_index As Integer = cmb.SelectedIndex
                                                  If selected_index <> -1 Then
                                                      Data.Miscellaneous.Offsets.Party.GroupID(selected_index, 0).Value = 3
                                                      Data.Miscellaneous.Offsets.Party.SlotID(selected_index, 0).Value = slot_index
                                                      Data.Miscellaneous.Offsets.Party.IsLeader(selected_index).Value = (slot_index = 0)
                                                      Data.Miscellaneous.Offsets.Party.IsActive(selected_index).Value = True
                                                  End If
                                              End Sub)
        Next

    End Sub
End Class
