''' <summary>Lays out its boxes side by side, or stacked when Vertical, each sized by its weight.</summary>
Public MustInherit Class EditControl : Inherits UserControl
    ''' <summary>
    ''' Boxes and Weights are parallel arrays: OnLayout reads Weights(i) for each box i, so SetBoxes
    ''' must be given arrays of the same length. Both start empty, so a layout before SetBoxes
    ''' places nothing.
    ''' </summary>
    Protected Boxes As Control() = {}
    Private Weights As Integer() = {}
    Protected Vertical As Boolean
    ''' <summary>
    ''' Removes the old child controls before adding the new ones, so a second call (as the Ratio
    ''' setter makes) replaces the boxes instead of piling them up. It then lays them out at once.
    ''' </summary>
    Protected Sub SetBoxes(boxes As Control(), weights As Integer())
        Controls.Clear()
        Me.Boxes = boxes
        Me.Weights = weights
        Controls.AddRange(boxes)
        PerformLayout()
    End Sub
    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        MyBase.OnLayout(e)
        ' The total is clamped to 1 so that all-zero weights cannot divide by zero; every box then
        ' gets length 0.
        Dim total As Integer = Math.Max(1, Weights.Sum), position As Integer = 0
        For i As Integer = 0 To Boxes.Length - 1
            ' Multiplying before the integer division keeps precision. Leftover pixels stay empty
            ' at the far end: a width of 100 with weights {1,1,1} gives 33 each, at 0, 33 and 66,
            ' and column 99 is left uncovered.
            Dim length As Integer = If(Vertical, Height, Width) * Weights(i) \ total
            Boxes(i).Bounds = If(Vertical, New Rectangle(0, position, Width, length), New Rectangle(position, 0, length, Height))
            position += length
        Next
    End Sub
    ''' <summary>The number in a box, or Nothing when it holds none.</summary>
    Protected Shared Function Parse(box As Control) As Integer?
        ' The result is Nothing for text that is not a whole Integer, such as empty, "-" or too
        ' large. The edit handlers skip writing in that case, so partial typing does not write
        ' anything.
        Dim n As Integer
        Return If(Integer.TryParse(box.Text, n), n, New Integer?)
    End Function
    Protected Shared Sub ShowValue(box As Control, value As Integer)
        ' Writes only when the shown text differs, so a box already showing the value is left
        ' alone by this call.
        If box.Text <> CStr(value) Then box.Text = CStr(value)
    End Sub
End Class

''' <summary>A number box; an edit writes the bound number, clamped to its range.</summary>
Public Class EditNumber : Inherits EditControl
    Public Property Ratio As String = "1"
    Public Field As Number
    Public Sub New()
        SetBoxes({New TextBox With {.NumericOnly = True}}, {1})
        AddHandler Boxes(0).TextChanged, Sub()
                                             ' Skips the write while Buffer.Paused is set, while
                                             ' no Field is bound, or while the text is not a
                                             ' number.
                                             If Buffer.Paused OrElse Field Is Nothing OrElse Parse(Boxes(0)) Is Nothing Then Return
                                             Field.Value = Parse(Boxes(0)).Value
                                         End Sub
    End Sub
    Friend Sub ReadValue()
        ' Field must be set before this is called. Changing the text raises TextChanged, whose
        ' handler writes the same number back unless Buffer.Paused is set.
        ShowValue(Boxes(0), Field.Value)
    End Sub
End Class

''' <summary>A play time in three boxes: hours, minutes, seconds.</summary>
Public Class EditTime : Inherits EditControl
    Public Property Headers As String()
    Public Property Title As String
    Public Field As Time
    Public Sub New()
        SetBoxes({New TextBox With {.NumericOnly = True}, New TextBox With {.NumericOnly = True}, New TextBox With {.NumericOnly = True}}, {1, 1, 1})
        For k As Integer = 0 To 2
            ' The loop variable is copied into part. Without the copy, every handler would read
            ' the shared k after the loop, when it is 3. With it, box k writes Field.Parts(k).
            Dim part As Integer = k
            AddHandler Boxes(k).TextChanged, Sub()
                                                 If Buffer.Paused OrElse Field Is Nothing OrElse Parse(Boxes(part)) Is Nothing Then Return
                                                 Field.Parts(part).Value = Parse(Boxes(part)).Value
                                             End Sub
        Next
    End Sub
    Friend Sub ReadValue()
        For k As Integer = 0 To 2
            ShowValue(Boxes(k), Field.Parts(k).Value)
        Next
    End Sub
End Class

''' <summary>Boxes of list entries, one per weight of Ratio ("3,3,3,3" stacks four when Vertical).</summary>
Public Class EditIndex : Inherits EditControl
    Public Enum enumOrientation
        Horizontal
        Vertical
    End Enum
    Private _ratio As String
    Public Sub New()
        ' Setting Ratio here creates one BaseIndex at once, so Box(0) works before any other Ratio
        ' is set.
        Ratio = "1"
    End Sub
    Public Property Orientation As enumOrientation
        Get
            Return If(Vertical, enumOrientation.Vertical, enumOrientation.Horizontal)
        End Get
        Set(value As enumOrientation)
            ' The second "=" is a comparison, so Vertical becomes True only for
            ' enumOrientation.Vertical.
            Vertical = value = enumOrientation.Vertical
            PerformLayout()
        End Set
    End Property
    Public Property Ratio As String
        Get
            Return _ratio
        End Get
        Set(value As String)
            _ratio = value
            ' Each comma-separated part becomes a weight through CInt. For example, "3,3,3,3"
            ' gives four equal boxes, and a part that is not a number throws here. Each set
            ' replaces every box with a new BaseIndex, so tables, actions and selections on the
            ' old boxes are lost.
            Dim weights As Integer() = value.Split(","c).Select(Function(w) CInt(w)).ToArray
            SetBoxes(weights.Select(Function(w) CType(New BaseIndex, Control)).ToArray, weights)
        End Set
    End Property
    Default Public ReadOnly Property Box(i As Integer) As BaseIndex
        Get
            Return CType(Boxes(i), BaseIndex)
        End Get
    End Property
End Class

''' <summary>
''' A box of a list's entries: SelectedIndex is the entry number (-1 for none), PreviousIndex the one
''' before the user's last choice. The read action shows the save's value; the edit action writes the
''' user's choice.
''' </summary>
Public Class BaseIndex : Inherits ComboBox
    Private _table As ResourceBatch.Resource
    ''' <summary>
    ''' _key holds the save's entry number and may exceed the items; PreviousIndex starts at -1.
    ''' </summary>
    Private _key As Integer = -1
    Public PreviousIndex As Integer = -1
    Private EditAction As Action(Of BaseIndex)
    Public Sub New()
        DropDownStyle = ComboBoxStyle.DropDown
    End Sub
    Public Property Table As ResourceBatch.Resource
        Get
            Return _table
        End Get
        Set(value As ResourceBatch.Resource)
            ' Compares by reference: the same object skips the reload, while an equal but separate
            ' resource reloads.
            If value Is _table Then Return
            _table = value
            ' Pausing makes OnSelectedIndexChanged ignore the selection changes that clearing and
            ' refilling can cause. The earlier Paused value is restored, not False, so an outer
            ' pause is kept.
            Dim paused As Boolean = Buffer.Paused
            Buffer.Paused = True
            Items.Clear()
            For n As Integer = 0 To value.Count - 1
                Items.Add(value(n, True))
            Next
            Buffer.Paused = paused
        End Set
    End Property
    Public Shadows Property SelectedIndex As Integer
        Get
            Return _key
        End Get
        Set(value As Integer)
            ' _key is kept even when out of range, and the combo then shows no selection. For
            ' example, a value of 12 with 10 items reads back as 12 but displays -1. An in-range
            ' value set while not paused reaches OnSelectedIndexChanged, which runs EditAction.
            _key = value
            MyBase.SelectedIndex = If(value < Items.Count, value, -1)
        End Set
    End Property
    Public Sub SetReadAction(action As Action(Of BaseIndex), after As Action)
        ' Wraps the action so that Bind gets a call with no parameters that passes this box.
        Buffer.Bind(Me, Sub() action(Me), after)
    End Sub
    Public Sub SetEditAction(action As Action(Of BaseIndex))
        EditAction = action
    End Sub
    ''' <summary>Makes the table of the batch's first count texts, trimmed when trim is True.</summary>
    Public Sub GetDynamicTable(batch As CustomTextBatch, count As Integer, trim As Boolean)
        Dim texts As String() = Enumerable.Range(0, count).Select(Function(i) If(trim, batch.Text(i).Trim, batch.Text(i))).ToArray
        ' The list is rebuilt only when the texts differ, because setting Table clears and refills
        ' the items. A new Resource is always a new object, so the setter's reference check lets
        ' it through.
        If _table Is Nothing OrElse Not _table.SameAs(texts) Then Table = New ResourceBatch.Resource(texts)
    End Sub
    Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
        MyBase.OnSelectedIndexChanged(e)
        ' Changes made while paused, and changes to no selection (-1), leave _key and
        ' PreviousIndex untouched. For example, with _key 4 and the user picking 7, PreviousIndex
        ' becomes 4, _key becomes 7, and then EditAction runs.
        If Buffer.Paused OrElse MyBase.SelectedIndex < 0 Then Return
        PreviousIndex = _key
        _key = MyBase.SelectedIndex
        If EditAction IsNot Nothing Then EditAction(Me)
    End Sub
End Class

''' <summary>A button showing "set/total" that drops down the bits' labels; a tick writes the bit.</summary>
Public Class EditBitField : Inherits UserControl
    Public Field As BitField
    Public ReadOnly List As New CheckedListBox With {.Size = New Size(200, 240)}
    Private ReadOnly Count As New Button With {.Dock = DockStyle.Fill}
    Private ReadOnly DropDown As New ToolStripDropDown
    Public Sub New()
        Controls.Add(Count)
        DropDown.Items.Add(New ToolStripControlHost(List))
        ' The drop-down opens just below the button, in this control's coordinates.
        AddHandler Count.Click, Sub() DropDown.Show(Me, 0, Height)
        List.CheckedAction = Sub(k As Integer, value As Boolean)
                                 ' Field must be bound before the user ticks a box.
                                 Field.Flag(k).Value = value
                                 ShowCount()
                             End Sub
    End Sub
    Friend Sub ReadBits()
        ' The labels are rebuilt only when the count differs, so a list with the same count but
        ' other labels keeps its old texts.
        If List.Items.Count <> Field.List.Count Then
            List.Items.Clear()
            For k As Integer = 0 To Field.List.Count - 1
                List.Items.Add(Field.List(k, True))
            Next
        End If
        For k As Integer = 0 To Field.List.Count - 1
            ' Only ticks that differ from the flags are changed.
            If List.GetItemChecked(k) <> Field.Flag(k).Value Then List.SetItemChecked(k, Field.Flag(k).Value)
        Next
        ShowCount()
    End Sub
    Private Sub ShowCount()
        ' For example, 3 set flags out of 8 shows "3/8".
        Count.Text = Enumerable.Range(0, Field.List.Count).Count(Function(k) Field.Flag(k).Value) & "/" & Field.List.Count
    End Sub
End Class
