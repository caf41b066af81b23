''' <summary>
''' A grid in the dark colours. A cell whose value is one of NullValues shows EmptySlot. With
''' ShowFlags its context menu ticks or unticks every row and picks which rows show.
''' </summary>
Public Class DataGridView : Inherits System.Windows.Forms.DataGridView
    Public Property EmptySlot As String
    Public Property NullValues As String()
    Public Event CheckAllClicked As EventHandler
    Public Event UncheckAllClicked As EventHandler
    Public Event ShowAllCheckedChanged As EventHandler
    Public Event ShowCompleteCheckedChanged As EventHandler
    Public Event ShowIncompleteCheckedChanged As EventHandler
    Private _showFlags, _showAll, _showComplete, _showIncomplete As Boolean

    Public Sub New()
        AllowUserToAddRows = False
        AllowUserToResizeRows = False
        RowHeadersVisible = False
        EnableHeadersVisualStyles = False
        BackgroundColor = Common.GlobalColorScheme.Back
        GridColor = Color.FromArgb(48, 56, 72)
        DefaultCellStyle.BackColor = Common.GlobalColorScheme.Fill
        DefaultCellStyle.ForeColor = Common.GlobalColorScheme.Fore
        ColumnHeadersDefaultCellStyle.BackColor = Common.GlobalColorScheme.Back
        ColumnHeadersDefaultCellStyle.ForeColor = Common.GlobalColorScheme.Fore
    End Sub

    Public Property AllowDelete As Boolean
        Get
            Return AllowUserToDeleteRows
        End Get
        Set(value As Boolean)
            AllowUserToDeleteRows = value
        End Set
    End Property

    Public Property ShowFlags As Boolean
        Get
            Return _showFlags
        End Get
        Set(value As Boolean)
            _showFlags = value
            ContextMenuStrip = Nothing
            If Not value Then Return
            ContextMenuStrip = New ContextMenuStrip
            ContextMenuStrip.Items.Add("Check All", Nothing, Sub() CheckAll(True))
            ContextMenuStrip.Items.Add("Uncheck All", Nothing, Sub() CheckAll(False))
            ContextMenuStrip.Items.Add("Show All", Nothing, Sub() ShowOnly(0))
            ContextMenuStrip.Items.Add("Show Complete", Nothing, Sub() ShowOnly(1))
            ContextMenuStrip.Items.Add("Show Incomplete", Nothing, Sub() ShowOnly(2))
        End Set
    End Property
    ''' <summary>Ticks or unticks the check box of every shown row, as if the user had.</summary>
    Private Sub CheckAll(value As Boolean)
        Dim column As DataGridViewColumn = Columns.OfType(Of DataGridViewCheckBoxColumn).First
        For Each row As DataGridViewRow In Rows
            If row.Visible Then row.Cells(column.Index).Value = value
        Next
        OnCellEndEdit(New DataGridViewCellEventArgs(column.Index, -1))
        If value Then RaiseEvent CheckAllClicked(Me, EventArgs.Empty) Else RaiseEvent UncheckAllClicked(Me, EventArgs.Empty)
    End Sub

    ''' <summary>Picks one show mode (0 All, 1 Complete, 2 Incomplete) as the editors' drop-downs do: all three cleared, then that one set.</summary>
    Private Sub ShowOnly(mode As Integer)
        ShowAll = False
        ShowComplete = False
        ShowIncomplete = False
        Select Case mode
            Case 0 : ShowAll = True
            Case 1 : ShowComplete = True
            Case 2 : ShowIncomplete = True
        End Select
    End Sub
    ''' <summary>Sets a show mode; True when that changed it.</summary>
    Private Shared Function Change(ByRef mode As Boolean, value As Boolean) As Boolean
        If mode = value Then Return False
        mode = value
        Return True
    End Function
    Public Property ShowAll As Boolean
        Get
            Return _showAll
        End Get
        Set(value As Boolean)
            If Change(_showAll, value) Then RaiseEvent ShowAllCheckedChanged(Me, EventArgs.Empty)
        End Set
    End Property
    Public Property ShowComplete As Boolean
        Get
            Return _showComplete
        End Get
        Set(value As Boolean)
            If Change(_showComplete, value) Then RaiseEvent ShowCompleteCheckedChanged(Me, EventArgs.Empty)
        End Set
    End Property
    Public Property ShowIncomplete As Boolean
        Get
            Return _showIncomplete
        End Get
        Set(value As Boolean)
            If Change(_showIncomplete, value) Then RaiseEvent ShowIncompleteCheckedChanged(Me, EventArgs.Empty)
        End Set
    End Property

    ''' <summary>Runs action now and on each refresh of the buffer, then after.</summary>
    Public Sub SetReadAction(action As Action(Of DataGridView), after As Action)
        Buffer.Bind(Me, Sub() action(Me), after)
    End Sub

    Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
        MyBase.OnCellFormatting(e)
        If NullValues IsNot Nothing AndAlso NullValues.Contains(CStr(e.Value)) Then
            e.Value = EmptySlot
            e.FormattingApplied = True
        End If
    End Sub
End Class

''' <summary>A text column that does not sort.</summary>
Public Class TextBoxColumn : Inherits DataGridViewTextBoxColumn
    Public Sub New()
        SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub
End Class

''' <summary>A check box column in the grid's colours.</summary>
Public Class CheckBoxColumn : Inherits DataGridViewCheckBoxColumn
    Public Sub New()
        FlatStyle = FlatStyle.Flat
    End Sub
End Class
