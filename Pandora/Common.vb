Imports System.Reflection

''' <summary>State and helpers that the launcher and the editors share.</summary>
Public Class Common
    Public Const NewLine As String = vbCrLf
    Public Shared Log As New EventLog
    Public Shared watch As New Stopwatch
    Public Shared MainForm As Form
    Public Shared MainAssembly As Assembly
    Public Shared LoadedNamespace As String
    Public Shared CurForm As Form
    ''' <summary>False only while an editor is shown.</summary>
    Public Shared StopThreads As Boolean = True
    Public Shared GameInfo As New Game
    Public Shared CustomFonts As New List(Of IO.FileInfo)
    Public Shared ReadOnly Information As String = "Pandora " & Assembly.GetExecutingAssembly.GetName.Version.ToString & NewLine & NewLine &
        "The shared framework of the launcher and its editors: the controls, the save-data" & NewLine &
        "definitions, the buffer of the game's work RAM and the link to the emulator."

    Public Enum FontTypeEnum
        ''' <summary>Follows DefaultFontType.</summary>
        Standard = 0
        PCBIOS = 1
        Terminal = 2
        Small = 3
        Custom = 4
    End Enum
    Public Enum RegionEnum
        Unknown
        Japan
        USA
        Europe
    End Enum

    ''' <summary>The game loaded in the emulator.</summary>
    Public Class Game
        Public FullName As String = ""
        Public Region As RegionEnum
        ''' <summary>The name the editor's root namespace and file carry.</summary>
        Public ShortCode As String = ""
    End Class

    Private Shared _defaultFontType As FontTypeEnum = FontTypeEnum.PCBIOS
    Private Shared _bmpFontCustom As BitmapFont
    ''' <summary>The font that controls of type Standard draw with; a change redraws every open form.</summary>
    Public Shared Property DefaultFontType As FontTypeEnum
        Get
            Return _defaultFontType
        End Get
        Set(value As FontTypeEnum)
            _defaultFontType = value
            RedrawForms()
        End Set
    End Property
    Public Shared Property bmpFontCustom As BitmapFont
        Get
            Return _bmpFontCustom
        End Get
        Set(value As BitmapFont)
            _bmpFontCustom = value
            RedrawForms()
        End Set
    End Property
    Private Shared Sub RedrawForms()
        For Each f As Form In Application.OpenForms
            f.Invalidate(True)
        Next
    End Sub

    Public Class GlobalColorScheme
        Public Shared ReadOnly Back As Color = Color.FromArgb(24, 32, 48)
        Public Shared ReadOnly Fore As Color = Color.White
        ''' <summary>The fill of boxes, lists and cells.</summary>
        Public Shared ReadOnly Fill As Color = Color.FromArgb(32, 40, 56)
        ''' <summary>Gives a form the dark colours.</summary>
        Public Shared Sub UpdateEditorColors(form As Form)
            form.BackColor = Back
            form.ForeColor = Fore
        End Sub
    End Class

    Public Shared Sub GetError(ex As Exception)
        Log.AddEvent("ERROR " & ex.GetType.Name & ": " & ex.Message)
    End Sub

    ''' <summary>The hexadecimal ID at the start of an entry ("00FF:Name" gives 255), after prefix; -1 when the entry has none (an empty cell).</summary>
    Public Shared Function GetID(value As Object, prefix As String) As Integer
        Dim s As String = CStr(value)
        If prefix <> "" AndAlso s.StartsWith(prefix) Then s = s.Substring(prefix.Length)
        Dim id As String = s.Split(":"c)(0)
        Return If(id = "", -1, Convert.ToInt32(id, 16))
    End Function
    ''' <summary>The text after an entry's first ":", or the entry when it has none.</summary>
    Public Shared Function Suffix(entry As String) As String
        Dim i As Integer = entry.IndexOf(":"c)
        Return If(i < 0, entry, entry.Substring(i + 1))
    End Function

    ''' <summary>
    ''' Attaches to the emulator's process (window, or when Nothing the window titled as the emulator),
    ''' reads the loaded game's header into GameInfo and its work RAM into Buffer.
    ''' </summary>
    Public Shared Function GetEmulatorData(window As NativeMethods.Window) As Boolean
        If window Is Nothing Then window = NativeMethods.GetWindows.Find(Function(w) w.Title = " VisualBoyAdvance-M (SVN1149)")
        If window Is Nothing Then Return False
        If Buffer.Process <> IntPtr.Zero Then NativeMethods.CloseHandle(Buffer.Process)
        ' PROCESS_VM_OPERATION, PROCESS_VM_READ and PROCESS_VM_WRITE.
        Buffer.Process = NativeMethods.OpenProcess(&H38, False, window.ProcessId)
        ' The cartridge header: the title in 12 bytes at &HA0, the game code in 4 at &HAC.
        Dim header As Byte() = Buffer.ReadMemory(&H80000A0, 16)
        If header Is Nothing Then Return False
        GameInfo = New Game With {.FullName = Text.Encoding.ASCII.GetString(header, 0, 12).TrimEnd(ChrW(0))}
        GameInfo.ShortCode = GameInfo.FullName.Replace("&", "_")
        Select Case ChrW(header(15))
            Case "J"c : GameInfo.Region = RegionEnum.Japan
            Case "E"c : GameInfo.Region = RegionEnum.USA
            Case "P"c : GameInfo.Region = RegionEnum.Europe
        End Select
        Return Buffer.Load()
    End Function

    ''' <summary>Draws text in a control's font type (Standard follows DefaultFontType, Custom is bmpFontCustom), wrapped to the width of bounds unless wrap is False.</summary>
    Friend Shared Sub DrawText(g As Graphics, text As String, type As FontTypeEnum, bounds As Rectangle, color As Color, align As ContentAlignment, Optional wrap As Boolean = True)
        If type = FontTypeEnum.Standard Then type = DefaultFontType
        If type = FontTypeEnum.Custom AndAlso bmpFontCustom IsNot Nothing Then
            bmpFontCustom.Draw(g, text, bounds, align)
            Return
        End If
        Dim font As Font = BuiltInFont(type)
        Dim size As Size = TextRenderer.MeasureText(text, font, New Size(If(wrap, bounds.Width, Integer.MaxValue), 0), TextFormatFlags.WordBreak)
        TextRenderer.DrawText(g, text, font, New Rectangle(Place(align, bounds, size), size), color, TextFormatFlags.WordBreak)
    End Sub
    ''' <summary>Where a block of size sits in bounds when placed by align.</summary>
    Friend Shared Function Place(align As ContentAlignment, bounds As Rectangle, size As Size) As Point
        ' ContentAlignment is one bit: 1, 2, 4 along the top row, 16, 32, 64 in the middle, then 256 on.
        Dim n As Integer = CInt(Math.Log(align, 2))
        Return New Point(bounds.Left + (bounds.Width - size.Width) * (n Mod 4) \ 2, bounds.Top + (bounds.Height - size.Height) * (n \ 4) \ 2)
    End Function
    ''' <summary>The size that DrawText needs for text on one line per line break.</summary>
    Friend Shared Function MeasureText(text As String, type As FontTypeEnum) As Size
        If type = FontTypeEnum.Standard Then type = DefaultFontType
        If type = FontTypeEnum.Custom AndAlso bmpFontCustom IsNot Nothing Then Return bmpFontCustom.Measure(text)
        Return TextRenderer.MeasureText(text, BuiltInFont(type))
    End Function
    Private Shared ReadOnly BuiltInFonts As New Dictionary(Of FontTypeEnum, Font) From {
        {FontTypeEnum.PCBIOS, New Font(FontFamily.GenericMonospace, 9, FontStyle.Bold)},
        {FontTypeEnum.Terminal, New Font(FontFamily.GenericMonospace, 9)},
        {FontTypeEnum.Small, New Font(FontFamily.GenericSansSerif, 7)}}
    ''' <summary>The built-in fonts are drawn with system fonts; Custom without a font falls back to PCBIOS.</summary>
    Friend Shared Function BuiltInFont(type As FontTypeEnum) As Font
        Return If(BuiltInFonts.ContainsKey(type), BuiltInFonts(type), BuiltInFonts(FontTypeEnum.PCBIOS))
    End Function
End Class
