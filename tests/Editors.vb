Imports Pandora

''' <summary>The editor's jobs, each through its button on VELVEVIA.Main and the editor's own controls.</summary>
Public Class Editors
    ''' <summary>Attaches to the image, starts the editor, and runs act on the editor that its button opens.</summary>
    Private Shared Sub Edit(Of T As Form)(name As String, act As Action(Of T))
        Common.GetEmulatorData(Nothing)
        Using m As New VELVEVIA.Main
            m.InitMain()
            m.Show() ' a button clicks only on a shown form
            Dim shown As Boolean
            ' The handler is registered before the click because ShowDialog does not return until
            ' the dialog closes. Act runs while the editor is up.
            OnDialog(Of T)(Sub(f)
                               shown = True
                               act(f)
                           End Sub)
            CType(m.Controls("btn" & name), Pandora.Button).PerformClick()
            ' The editor forms are held in Main's fields, not in its Controls, so each one is
            ' disposed here by name.
            For Each f As Form In {m.Abilities, m.Inventory, m.Flags, m.Miscellaneous, m.Combat}
                f.Dispose()
            Next
            ' If shown is still False, the button never opened a dialog of type T.
            Assert.True(shown)
        End Using
    End Sub
    ''' <summary>count bytes of the image from offset.</summary>
    Private Shared Function Bytes(offset As Integer, count As Integer) As Integer()
        ' Each byte is turned into an Integer so the result compares equal to Integer array
        ' literals in the assertions.
        Return Enumerable.Range(offset, count).Select(Function(o) CInt(Peek(o))).ToArray
    End Function
    ''' <summary>A double-click on a cell: it becomes the current cell, then the grid's DoubleClick runs.</summary>
    Private Shared Sub DoubleClick(grid As Pandora.DataGridView, column As Integer, row As Integer)
        grid.CurrentCell = grid(column, row)
        ' OnDoubleClick is Protected, so it is reached through reflection. It raises the grid's
        ' DoubleClick on the current cell without any mouse input.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub
    Private Shared Function Texts(items As IEnumerable) As String()
        Return items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray
    End Function

    <Fact>
    Public Sub Abilities_TicksNamedBitsCountsThemAndWritesATick()
        Run(Sub()
                NewImage("VELVEVIA")
                ' Blitz 01 and 03, Bushido 08, Lore 24, Rage 255, Dance 02, Esper 27.
                Poke(7464, &H5) : Poke(7415, &H80) : Poke(7467, &H80) : Poke(7499, &H40) : Poke(7500, &H2) : Poke(233475, &H4)
                Edit(Of VELVEVIA.Abilities)("Abilities",
                    Sub(f)
                        ' Each tuple holds a list, the names expected to be ticked, and the
                        ' ticked/total text that the box's first child control shows.
                        For Each c In {(f.clbBlitz, "Blitz 01,Blitz 03", "2/8"), (f.clbBushido, "Bushido 08", "1/8"), (f.clbLore, "Lore 24", "1/24"),
                                       (f.clbRage, "Rage 255", "1/255"), (f.clbDance, "Dance 02", "1/8"), (f.clbEsper, "Esper 27", "1/27")}
                            Assert.Equal(c.Item2, String.Join(",", Texts(c.Item1.List.CheckedItems)))
                            Assert.Equal(c.Item3, c.Item1.Controls(0).Text)
                        Next
                        Assert.Equal("Blitz 02", f.clbBlitz.List.Items(1))
                        ' Ticking item 1 sets bit 1, so &H5 Or &H2 = &H7 and the count becomes 3
                        ' of 8.
                        f.clbBlitz.List.SetItemChecked(1, True)
                        Assert.Equal(&H7, CInt(Peek(7464)))
                        Assert.Equal("3/8", f.clbBlitz.Controls(0).Text)
                        ' Rage 255 is item 254. Unticking it clears the only set bit of byte 7499,
                        ' which leaves 0.
                        f.clbRage.List.SetItemChecked(254, False)
                        f.clbEsper.List.SetItemChecked(0, True)
                        Assert.Equal(0, CInt(Peek(7499)))
                        ' Esper 01 is bit 0 of the first Esper byte, 233472. Esper 27's bit sits
                        ' in 233475 and is untouched.
                        Assert.Equal(1, CInt(Peek(233472)))
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub Inventory_ShowsSlotsEditsTheSelectedOneFillsEmptiesAndRareItems()
        Run(Sub()
                NewImage("VELVEVIA")
                ' Slot 0: item 5 × 12; slot 1: Extra item 4 (entry 260) × 3; slot 2 empty. Rare items 1 and 20.
                Poke(233488, 5, 4, 255) : Poke(233776, 12, &H83, 0) : Poke(7866, &H1, 0, &H8)
                Edit(Of VELVEVIA.Inventory)("Inventory",
                    Sub(f)
                        f.dgvInv.Refresh() ' paints now: the rows painted are the Displayed ones
                        Buffer.Refresh()
                        Dim rows = Function(n As Integer) Enumerable.Range(0, n).Select(Function(i) f.dgvInv(0, i).Value & "×" & f.dgvInv(1, i).Value)
                        ' The grid has 288 slots: 255 normal items, 15 Extra items and 18 empty
                        ' slots, matching the quick fill checked below.
                        Assert.Equal(288, f.dgvInv.RowCount)
                        ' ID 255 shows as the empty entry with count 0, and the untouched fourth
                        ' slot shows as Item 000 × 0.
                        Assert.Equal({"Item 005×12", "Extra Item 05×3", "------×0", "Item 000×0"}, rows(4))
                        f.dgvInv.CurrentCell = f.dgvInv(0, 1)
                        ' Entry 260 is 256 + 4. The Extra items follow the 256 entries for IDs 0
                        ' to 255, so ID 4 with the high bit lands at 260.
                        Assert.Equal(260, f.cmbItemID(0).SelectedIndex)
                        Assert.Equal("Extra Item 05", f.cmbItemID(0).Text)
                        Assert.Equal("3", f.tbQuantity.Controls(0).Text)
                        f.dgvInv.CurrentCell = f.dgvInv(0, 0)
                        Assert.Equal("Item 005", f.cmbItemID(0).Text)
                        CType(f.cmbItemID(0), System.Windows.Forms.ComboBox).SelectedIndex = 260
                        f.tbQuantity.Controls(0).Text = "150"
                        ' Entry 260 writes ID 4 and keeps the high bit. The quantity 150 is
                        ' clamped to 99, giving &H80 Or 99 = 227.
                        Assert.Equal({4, &H80 Or 99}, {CInt(Peek(233488)), CInt(Peek(233776))})
                        CType(f.cmbItemID(0), System.Windows.Forms.ComboBox).SelectedIndex = 7
                        ' A normal item drops the high bit and keeps the count: 99.
                        Assert.Equal({7, 99}, {CInt(Peek(233488)), CInt(Peek(233776))})
                        Assert.Equal("Rare Item 01,Rare Item 20", String.Join(",", Texts(f.cmbRare.List.CheckedItems)))
                        f.cmbRare.List.SetItemChecked(5, True)
                        ' Ticking item 5 sets bit 5 of 7866, so &H1 Or &H20 = &H21.
                        Assert.Equal(&H21, CInt(Peek(7866)))

                        f.cmbQuick.SelectedIndex = 0
                        ' The image file is read directly so that all 288 slots are checked, not
                        ' only the ones the grid has painted.
                        Dim ram As Byte() = IO.File.ReadAllBytes(Image)
                        For i As Integer = 0 To 287
                            ' For example, slot 256 expects ID 1 with quantity &H80 Or 99, and
                            ' slot 270 and above expect the empty ID 255 with quantity 0.
                            Dim id As Integer = If(i < 255, i, If(i < 270, i - 255, 255))
                            Dim quantity As Integer = If(i < 255, 99, If(i < 270, &H80 Or 99, 0))
                            Assert.Equal(id & "/" & quantity, ram(233488 + i) & "/" & ram(233776 + i))
                        Next
                        ' Buffer.Refresh makes the grid reread the bytes that the quick fill
                        ' wrote.
                        Buffer.Refresh()
                        Assert.Equal({"Item 000×99", "Item 001×99", "Item 002×99", "Item 003×99"}, rows(4))
                        f.cmbQuick.SelectedIndex = 1
                        ram = IO.File.ReadAllBytes(Image)
                        Assert.All(Enumerable.Range(0, 288), Sub(i) Assert.Equal("255/0", ram(233488 + i) & "/" & ram(233776 + i)))
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub Flags_ListsTreasuresTicksWritesFiltersShowsSetsAllInfoAndMapPreview()
        Run(Sub()
                NewImage("VELVEVIA")
                ' Row index equals bit number across the five bytes. &H81 sets bits 0 and 7, and
                ' &H80 at &H1E24 sets bit 32 + 7 = 39.
                Poke(&H1E20, &H81) : Poke(&H1E24, &H80)
                Dim preview As String = Nothing
                OnDialog(Of VELVEVIA.MapPreview)(Sub(p) preview = p.Text & " " & p.Controls.OfType(Of PictureBox).First.Image.Size.ToString)
                Edit(Of VELVEVIA.Flags)("Flags",
                    Sub(f)
                        Dim grid As Pandora.DataGridView = f.dgvTreasure
                        ' Entry 0 and entries that begin with ":" get no row. The third
                        ' colon-separated field is the name shown in column 3.
                        Dim entries = Enumerable.Range(1, VELVEVIA.Data.Flags.Strings.Treasures.Count - 1).Select(Function(a) VELVEVIA.Data.Flags.Strings.Treasures(a, False)).Where(Function(e) Not e.StartsWith(":"))
                        Assert.Equal(entries.Select(Function(e) e.Split(":"c)(2)), grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(3).Value)))
                        Dim ticked = Function() grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) CBool(r.Cells(2).Value)).Select(Function(r) r.Index).ToArray
                        Dim shown = Function() grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Visible).Select(Function(r) r.Index).ToArray
                        Assert.Equal({0, 7, 39}, ticked())

                        ' As a click does: the check box cell takes the new value while in edit mode.
                        Dim tick = Sub(r As Integer)
                                       grid.CurrentCell = grid(2, r)
                                       grid.BeginEdit(False)
                                       CType(grid.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
                                       grid.NotifyCurrentCellDirty(True)
                                       grid.EndEdit()
                                   End Sub
                        tick(1)
                        ' Row 1 is bit 1, so &H81 Or &H2 = &H83.
                        Assert.Equal(&H83, CInt(Peek(&H1E20)))

                        grid.CurrentCell = grid(3, 9)
                        ' Row 9 is 8 + 1, so it is byte &H1E21, bit 1.
                        Assert.Equal("Data: 02001E21, 1", f.lInfo.Text)

                        f.tbFilter.Text = "item 142"
                        Assert.Equal({2, 35}, shown())
                        f.tbFilter.Text = ""
                        ' Mode 1 shows only the ticked rows, mode 2 shows the 36 unticked rows,
                        ' and mode 0 shows all 40.
                        f.cmbShow.SelectedIndex = 1
                        Assert.Equal({0, 1, 7, 39}, shown())
                        f.cmbShow.SelectedIndex = 2
                        Assert.Equal(36, shown().Length)
                        Assert.DoesNotContain(7, shown())
                        f.cmbShow.SelectedIndex = 0
                        Assert.Equal(40, shown().Length)
                        ' The grid's own menu picks one mode, as the drop-down does.
                        Dim menu = Sub(item As String) grid.ContextMenuStrip.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = item).PerformClick()
                        menu("Show Complete")
                        Assert.Equal({0, 1, 7, 39}, shown())
                        menu("Show Incomplete")
                        Assert.Equal(36, shown().Length)
                        menu("Show All")
                        Assert.Equal(40, shown().Length)

                        f.cmbQuick.SelectedIndex = 0
                        ' Quick option 0 sets all 40 bits, and option 1 clears them all.
                        Assert.Equal({&HFF, &HFF, &HFF, &HFF, &HFF}, Bytes(&H1E20, 5))
                        Assert.Equal(40, ticked().Length)
                        f.cmbQuick.SelectedIndex = 1
                        Assert.Equal({0, 0, 0, 0, 0}, Bytes(&H1E20, 5))
                        Assert.Empty(ticked())
                        ' A bit changed in the emulator shows after a refresh, and a tick elsewhere keeps it.
                        Poke(&H1E20, &H4)
                        Buffer.Refresh()
                        Assert.Equal({2}, ticked())
                        tick(5)
                        ' The tick writes bit 5 on top of the refreshed byte, so &H4 Or &H20 =
                        ' &H24 and the emulator's bit 2 survives.
                        Assert.Equal(&H24, CInt(Peek(&H1E20)))

                        ' No map pictures: a double-click on an item opens nothing.
                        Assert.Null(SceneBatch.Batch)
                        DoubleClick(grid, 3, 0)
                        Assert.Null(preview)
                    End Sub)
                ' The picture is made before the second Edit because InitMain scans the maps
                ' folder only when it runs. 001E in hexadecimal is map 30.
                Dim png As String = IO.Path.Combine(Bin, "maps", "001E.png")
                Try
                    Using b As New Bitmap(48, 32)
                        b.Save(png, Imaging.ImageFormat.Png)
                    End Using
                    Edit(Of VELVEVIA.Flags)("Flags",
                        Sub(f)
                            DoubleClick(f.dgvTreasure, 2, 0) ' not an item
                            DoubleClick(f.dgvTreasure, 5, 0) ' an empty item cell
                            DoubleClick(f.dgvTreasure, 3, 1) ' map 0018, no picture
                            Assert.Null(preview)
                            DoubleClick(f.dgvTreasure, 3, 0)
                        End Sub)
                Finally
                    ' The file can be deleted because MapPreview copied the picture and released
                    ' it.
                    IO.File.Delete(png)
                End Try
                ' The preview title is the map's name, and drawing the pointer leaves the picture
                ' at 48 × 32.
                Assert.Equal("Map 030 {Width=48, Height=32}", preview)
            End Sub)
    End Sub

    <Fact>
    Public Sub Miscellaneous_ShowsAndWritesClampedValuesAndTheParty()
        Run(Sub()
                NewImage("VELVEVIA")
                ' Time is one byte each at 539 to 541. The multi-byte numbers are stored low byte
                ' first: &H0F4240 is 1,000,000 steps at 6246, and &H000101 is 257 gil at 6240.
                Poke(539, 12, 34, 56) : Poke(6246, &H40, &H42, &HF) : Poke(6240, 1, 1, 0) : Poke(7637, 7) : Poke(8144, 200)
                ' Sixteen characters named "CharA" to "CharP", padded with spaces.
                For n As Integer = 0 To 15
                    ' Each character's record is 37 bytes long, so character n's name starts at
                    ' 5634 + 37 × n.
                    Poke(5634 + 37 * n, 2, &H21, &H1A, &H2B, CByte(n), &H3E)
                Next
                ' Character 2: group 2, slot 3, active; 5: group 1, slot 0, leader; 7: group 3, slot 1, back row.
                Poke(6224 + 2, &H5A) : Poke(6224 + 5, &HC1) : Poke(6224 + 7, &H6B)
                Edit(Of VELVEVIA.Miscellaneous)("Miscellaneous",
                    Sub(f)
                        Assert.Equal({"12", "34", "56"}, Texts(f.tbTime.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                        Assert.Equal({"1000000", "257", "7", "200"}, Texts({f.tbSteps, f.tbGil, f.tbCursedShieldBattles, f.tbCoral}.Select(Function(c) c.Controls(0).Text)))
                        ' 75 minutes is written back as the limit, 59.
                        f.tbTime.Controls(1).Text = "75"
                        f.tbGil.Controls(0).Text = "99999999"
                        f.tbSteps.Controls(0).Text = "65536"
                        f.tbCursedShieldBattles.Controls(0).Text = "300"
                        f.tbCoral.Controls(0).Text = "300"
                        Assert.Equal({12, 59, 56}, Bytes(539, 3))
                        ' Gil is clamped to 9,999,999, which is &H98967F stored low byte first.
                        ' Steps are not clamped here: 65536 is stored as 0, 0, 1 at 6246.
                        Assert.Equal({&H7F, &H96, &H98, 0, 0, 0, 0, 0, 1}, Bytes(6240, 9))
                        ' Each of these one-byte values clamps 300 to 255.
                        Assert.Equal({255, 255}, {CInt(Peek(7637)), CInt(Peek(8144))})

                        Dim names As String() = Enumerable.Range(0, 16).Select(Function(n) "Char" & ChrW(65 + n)).ToArray
                        Dim boxes As BaseIndex() = {f.cmbParty1, f.cmbParty2, f.cmbParty3}.SelectMany(Function(g) Enumerable.Range(0, 4).Select(Function(i) g(i))).ToArray
                        Assert.All(boxes, Sub(b) Assert.Equal(names, Texts(b.Items)))
                        ' Group 1 slot 0 is character 5, group 2 slot 3 character 2, group 3 slot 1 character 7.
                        Assert.Equal({5, -1, -1, -1, -1, -1, -1, 2, -1, 7, -1, -1}, boxes.Select(Function(b) b.SelectedIndex))
                        Assert.Equal("CharC", f.cmbParty2(3).Text)
                        CType(f.cmbParty2(3), System.Windows.Forms.ComboBox).SelectedIndex = 9
                        ' The edit action clears character 2's group and active flag, which leaves
                        ' &H18. It then gives character 9 group 2, slot 3 and active, the same
                        ' byte &H5A that character 2 had.
                        Assert.Equal({&H18, &H5A}, {CInt(Peek(6224 + 2)), CInt(Peek(6224 + 9))})
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub Combat_OpensItsWindow()
        Run(Sub()
                NewImage("VELVEVIA")
                ' Combat has no data action, so the click only shows its window.
                Edit(Of VELVEVIA.Combat)("Combat", Sub(f) Assert.True(f.Visible))
            End Sub)
    End Sub
End Class
