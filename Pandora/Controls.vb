''' <summary>A form in the dark colours.</summary>
Public Class EditorForm : Inherits Form
    Public Sub New()
        Common.GlobalColorScheme.UpdateEditorColors(Me)
    End Sub
End Class

''' <summary>A label drawn in its font type; Bevel draws a raised border.</summary>
Public Class Label : Inherits System.Windows.Forms.Label
    Public Property BitmapFontType As Common.FontTypeEnum = Common.FontTypeEnum.Standard
    Public Property Bevel As Boolean
    ''' <summary>True lets the text wrap onto further lines; False breaks it only at its line breaks.</summary>
    Public Property MultiLabel As Boolean = True
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        If Bevel Then ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Raised)
        Common.DrawText(e.Graphics, Text, BitmapFontType, ClientRectangle, ForeColor, TextAlign, MultiLabel)
    End Sub
    Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
        Return Common.MeasureText(Text, BitmapFontType)
    End Function
End Class

''' <summary>A flat button drawn in its font type.</summary>
Public Class Button : Inherits System.Windows.Forms.Button
    Public Property BitmapFontType As Common.FontTypeEnum = Common.FontTypeEnum.Standard
    Public Sub New()
        BackColor = Common.GlobalColorScheme.Back
        ForeColor = Common.GlobalColorScheme.Fore
    End Sub
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.FromArgb(64, 80, 112), ButtonBorderStyle.Solid)
        Common.DrawText(e.Graphics, Text, BitmapFontType, ClientRectangle, ForeColor, TextAlign)
    End Sub
End Class

''' <summary>A tab control whose tabs are drawn in the dark colours.</summary>
Public Class TabControl : Inherits System.Windows.Forms.TabControl
    Public Sub New()
        DrawMode = TabDrawMode.OwnerDrawFixed
    End Sub
    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        e.Graphics.FillRectangle(New SolidBrush(If(e.Index = SelectedIndex, Common.GlobalColorScheme.Fill, Common.GlobalColorScheme.Back)), e.Bounds)
        Common.DrawText(e.Graphics, TabPages(e.Index).Text, Common.FontTypeEnum.Standard, e.Bounds, Common.GlobalColorScheme.Fore, ContentAlignment.MiddleCenter)
    End Sub
End Class

''' <summary>A text box; with NumericOnly it takes digits alone.</summary>
Public Class TextBox : Inherits System.Windows.Forms.TextBox
    Public Property NumericOnly As Boolean
    Public Sub New()
        BackColor = Common.GlobalColorScheme.Fill
        ForeColor = Common.GlobalColorScheme.Fore
        BorderStyle = BorderStyle.FixedSingle
    End Sub
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If NumericOnly AndAlso Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub
End Class

''' <summary>A drop-down list whose items are shown as Formatting says.</summary>
Public Class ComboBox : Inherits System.Windows.Forms.ComboBox
    ''' <summary>None shows an item as it is, Formatted its name (the text after ":"), Uppercase in
    ''' capitals, VELVEVIA its name in capitals.</summary>
    Public Enum FormattingMode
        None = 0
        Formatted = 1
        Uppercase = 2
        VELVEVIA = 3
    End Enum
    ''' <summary>As System.Windows.System.Windows.Forms.SelectionMode.</summary>
    Public Enum SelectionModeEnum
        None = 0
        One = 1
        MultiSimple = 2
        MultiExtended = 3
    End Enum
    Public Property Formatting As FormattingMode
    Public Sub New()
        DropDownStyle = ComboBoxStyle.DropDownList
        FlatStyle = FlatStyle.Flat
        FormattingEnabled = True
        BackColor = Common.GlobalColorScheme.Fill
        ForeColor = Common.GlobalColorScheme.Fore
    End Sub
    Friend Shared Function FormatText(mode As FormattingMode, item As Object) As String
        Dim s As String = CStr(item)
        If mode = FormattingMode.Formatted OrElse mode = FormattingMode.VELVEVIA Then s = Common.Suffix(s)
        Return If(mode >= FormattingMode.Uppercase, s.ToUpper, s)
    End Function
    Protected Overrides Sub OnFormat(e As ListControlConvertEventArgs)
        e.Value = FormatText(Formatting, e.ListItem)
    End Sub
    Public Sub Clear()
        Items.Clear()
    End Sub
    Public Sub Add(item As Object)
        Items.Add(item)
    End Sub
End Class

''' <summary>A checked list; CheckedAction runs when the user ticks or unticks item n.</summary>
Public Class CheckedListBox : Inherits System.Windows.Forms.CheckedListBox
    Public Property Formatting As ComboBox.FormattingMode
    Public Property CheckedAction As Action(Of Integer, Boolean)
    Public Property ConstantRefresh As Boolean
    Public Sub New()
        CheckOnClick = True
        FormattingEnabled = True
        BackColor = Common.GlobalColorScheme.Fill
        ForeColor = Common.GlobalColorScheme.Fore
    End Sub
    ''' <summary>A checked list selects one item at most, so the multiple modes select one.</summary>
    Public Shadows Property SelectionMode As ComboBox.SelectionModeEnum
        Get
            Return CType(MyBase.SelectionMode, ComboBox.SelectionModeEnum)
        End Get
        Set(value As ComboBox.SelectionModeEnum)
            MyBase.SelectionMode = If(value = ComboBox.SelectionModeEnum.None, System.Windows.Forms.SelectionMode.None, System.Windows.Forms.SelectionMode.One)
        End Set
    End Property
    Protected Overrides Sub OnFormat(e As ListControlConvertEventArgs)
        e.Value = ComboBox.FormatText(Formatting, e.ListItem)
    End Sub
    Protected Overrides Sub OnItemCheck(e As ItemCheckEventArgs)
        MyBase.OnItemCheck(e)
        If Not Buffer.Paused AndAlso CheckedAction IsNot Nothing Then CheckedAction.Invoke(e.Index, e.NewValue = CheckState.Checked)
    End Sub
End Class

''' <summary>A progress bar with its Text drawn on it; Value may pass Maximum, and the bar stays full.</summary>
Public Class ProgressBar : Inherits Control
    Private _value As Integer
    Public Property Minimum As Integer
    Public Property Maximum As Integer = 100
    Public Property Value As Integer
        Get
            Return _value
        End Get
        Set(value As Integer)
            _value = value
            Invalidate()
        End Set
    End Property
    Public Sub New()
        DoubleBuffered = True
        BackColor = Common.GlobalColorScheme.Back
        ForeColor = Common.GlobalColorScheme.Fore
    End Sub
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim part As Double = Math.Max(0, Math.Min(1, (Value - Minimum) / Math.Max(1, Maximum - Minimum)))
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(48, 80, 128)), 0, 0, CInt(Width * part), Height)
        Common.DrawText(e.Graphics, Text, Common.FontTypeEnum.Standard, ClientRectangle, ForeColor, ContentAlignment.MiddleCenter)
    End Sub
End Class

''' <summary>
''' The event log: each event with the time it began (Common.watch) and, once UpdateEvent closes it,
''' how long it took.
''' </summary>
Public Class EventLog : Inherits ListView
    Private ReadOnly Open As New List(Of ListViewItem)
    Public Sub New()
        View = View.Details
        Dock = DockStyle.Fill
        FullRowSelect = True
        BackColor = Common.GlobalColorScheme.Fill
        ForeColor = Common.GlobalColorScheme.Fore
        Columns.Add("Time (ms)", 80)
        Columns.Add("Event", 520)
        Columns.Add("Took (ms)", 80)
    End Sub
    Public Sub AddEvent(text As String)
        Dim item As New ListViewItem({CStr(Common.watch.ElapsedMilliseconds), text, ""})
        Items.Add(item)
        Open.Add(item)
    End Sub
    ''' <summary>Closes the latest open event.</summary>
    Public Sub UpdateEvent()
        If Open.Count > 0 Then Close(Open(Open.Count - 1))
    End Sub
    ''' <summary>Closes the latest open event with this text.</summary>
    Public Sub UpdateEvent(text As String)
        Dim item As ListViewItem = Open.FindLast(Function(i) i.SubItems(1).Text = text)
        If item IsNot Nothing Then Close(item)
    End Sub
    Private Sub Close(item As ListViewItem)
        item.SubItems(2).Text = CStr(Common.watch.ElapsedMilliseconds - CLng(item.Text))
        Open.Remove(item)
    End Sub
End Class
