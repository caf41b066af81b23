''' <summary>
''' A field of the save data in work RAM: Bits bits from bit Bit of byte Offset, little-endian, bits
''' counted from the low bit. Record i, row j of the field sits at Offset + i × BatchStep + j × RowStep;
''' both steps default to the field's whole-byte width.
''' </summary>
Public Class Number
    Public Offset As Integer
    Public Bit As Integer
    Public Bits As Integer
    Public Min As Integer
    Public Max As Integer
    Public Property BatchStep As Integer
    Public Property RowStep As Integer
    ''' <summary>With Constrain a set value is clamped to Min–Max.</summary>
    Public Property Constrain As Boolean = True

    Public Sub New(offset As Integer, bit As Integer, bits As Integer)
        Me.New(offset, bit, bits, 0, CInt(Math.Min((1L << bits) - 1, Integer.MaxValue)))
    End Sub
    Public Sub New(offset As Integer, bit As Integer, bits As Integer, min As Integer, max As Integer)
        Me.Offset = offset : Me.Bit = bit : Me.Bits = bits : Me.Min = min : Me.Max = max
        BatchStep = Width : RowStep = Width
    End Sub

    ''' <summary>Bytes that the field touches.</summary>
    Public ReadOnly Property Width As Integer
        Get
            Return (Bit + Bits + 7) \ 8
        End Get
    End Property
    ''' <summary>The same field for record i, row j.</summary>
    Default Public ReadOnly Property Item(i As Integer, Optional j As Integer = 0) As Number
        Get
            Return Shift(i, j)
        End Get
    End Property
    Protected Function Shift(i As Integer, j As Integer) As Number
        Dim n As Number = CType(MemberwiseClone(), Number)
        n.Offset += i * BatchStep + j * RowStep
        Return n
    End Function

    Public Property Value As Integer
        Get
            Return CInt((Raw >> Bit) And Mask)
        End Get
        Set(value As Integer)
            If Constrain Then value = Math.Max(Min, Math.Min(Max, value))
            Dim packed As Long = (Raw And Not (Mask << Bit)) Or ((value And Mask) << Bit)
            Dim bytes(Width - 1) As Byte
            For k As Integer = 0 To Width - 1
                bytes(k) = CByte((packed >> (8 * k)) And &HFF)
            Next
            Buffer.SetBytes(Offset, bytes)
        End Set
    End Property
    ''' <summary>The bytes that the field touches, as one little-endian number.</summary>
    Private ReadOnly Property Raw As Long
        Get
            Dim result As Long = 0
            For k As Integer = Width - 1 To 0 Step -1
                result = (result << 8) Or Buffer.Data(Offset + k)
            Next
            Return result
        End Get
    End Property
    Private ReadOnly Property Mask As Long
        Get
            Return (1L << Bits) - 1
        End Get
    End Property
End Class

''' <summary>One Boolean bit of each record.</summary>
Public Class BitFlagBatch : Inherits Number
    Public Sub New(offset As Integer, bit As Integer)
        MyBase.New(offset, bit, 1)
    End Sub
    Default Public Shadows ReadOnly Property Item(i As Integer) As BitFlagBatch
        Get
            Return CType(Shift(i, 0), BitFlagBatch)
        End Get
    End Property
    Public Shadows Property Value As Boolean
        Get
            Return MyBase.Value <> 0
        End Get
        Set(value As Boolean)
            MyBase.Value = If(value, 1, 0)
        End Set
    End Property
End Class

''' <summary>
''' A number that indexes a list: GetItem is the list's text for the value. It is not constrained: an
''' entry past the field's range (an item from 256 on, in 8 bits) is stored by its low bits, as the game does.
''' </summary>
Public Class IndexBatch : Inherits Number
    Public List As ResourceBatch.Resource
    Public Sub New(offset As Integer, bit As Integer, bits As Integer, list As ResourceBatch.Resource)
        MyBase.New(offset, bit, bits)
        Me.List = list
        Constrain = False
    End Sub
    Public Sub New(source As IndexBatch)
        Me.New(source.Offset, source.Bit, source.Bits, source.List)
    End Sub
    Default Public Shadows ReadOnly Property Item(i As Integer) As IndexBatch
        Get
            Return CType(Shift(i, 0), IndexBatch)
        End Get
    End Property
    Public Function GetItem() As String
        Return List(Value, True)
    End Function
End Class

''' <summary>One bit per list entry, from bit Bit of byte Offset on, across bytes.</summary>
Public Class BitField
    Public Offset As Integer
    Public Bit As Integer
    Public List As ResourceBatch.Resource
    Public Property BatchStep As Integer
    Public Sub New(offset As Integer, bit As Integer, list As ResourceBatch.Resource)
        Me.Offset = offset : Me.Bit = bit : Me.List = list
    End Sub
    ''' <summary>The bit of list entry k.</summary>
    Public Function Flag(k As Integer) As BitFlagBatch
        Return New BitFlagBatch(Offset + (Bit + k) \ 8, (Bit + k) Mod 8)
    End Function
End Class

''' <summary>Text of Length characters, one charmap entry per byte; record i starts MinorStep bytes after record i - 1.</summary>
Public Class CustomTextBatch
    Public Offset, Bit, Bits, Length As Integer
    Public Charmap As ResourceBatch.Resource
    Public Property MinorStep As Integer
    Public Sub New(offset As Integer, bit As Integer, bits As Integer, length As Integer, charmap As ResourceBatch.Resource)
        Me.Offset = offset : Me.Bit = bit : Me.Bits = bits : Me.Length = length : Me.Charmap = charmap
        MinorStep = length
    End Sub
    Public Function Text(i As Integer) As String
        Dim s As New Text.StringBuilder
        For k As Integer = 0 To Length - 1
            s.Append(Charmap(New Number(Offset + i * MinorStep + k, Bit, Bits).Value, True))
        Next
        Return s.ToString
    End Function
End Class

''' <summary>How a Time is laid out; the values come from the game's data.</summary>
Public Enum ReadFormatEnum
    ''' <summary>Hours, minutes and seconds, one byte each.</summary>
    VELVEVIA_Time = 2
End Enum

''' <summary>A play time: Parts are its hours, minutes and seconds.</summary>
Public Class Time
    Public Parts As Number()
    Public Sub New(offset As Integer, format As ReadFormatEnum)
        Parts = {New Number(offset, 0, 8, 0, 255), New Number(offset + 1, 0, 8, 0, 59), New Number(offset + 2, 0, 8, 0, 59)}
    End Sub
End Class

''' <summary>Two numbers shown together, such as current and maximum.</summary>
Public Class Number2
    Public First, Second As Number
    Public Sub New(first As Number, second As Number)
        Me.First = first : Me.Second = second
    End Sub
End Class

''' <summary>Two indexes shown together.</summary>
Public Class IndexBatch2
    Public First, Second As IndexBatch
    Public Sub New(first As IndexBatch, second As IndexBatch)
        Me.First = first : Me.Second = second
    End Sub
End Class

''' <summary>
''' The game's lists. Its strings resource is text: a [key] line, then one entry a line; entry n is
''' the nth line and reads "HHHH:Name", the ID in hexadecimal before the first ":".
''' </summary>
Public Class ResourceBatch
    Private Shared Lists As New Dictionary(Of String, List(Of String))

    ''' <summary>Reads the [key] sections of a text resource.</summary>
    Friend Shared Function Parse(data As Byte()) As Dictionary(Of String, List(Of String))
        Dim result As New Dictionary(Of String, List(Of String))
        Dim current As List(Of String) = Nothing
        For Each line As String In Text.Encoding.UTF8.GetString(data).Replace(vbCr, "").Split(ChrW(10))
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                current = New List(Of String)
                result(line.Substring(1, line.Length - 2)) = current
            ElseIf current IsNot Nothing Then
                current.Add(line)
            End If
        Next
        For Each list As List(Of String) In result.Values
            If list.Count > 0 AndAlso list(list.Count - 1) = "" Then list.RemoveAt(list.Count - 1)
        Next
        Return result
    End Function
    ''' <summary>Hands on the game's strings resource.</summary>
    Public Shared Sub Load(data As Byte())
        Lists = Parse(data)
    End Sub

    ''' <summary>A list: the game's list under Key, resolved when first used, or a list given directly.</summary>
    Public Class Resource
        Public Key As String
        Private _entries As List(Of String)
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public Sub New(entries As String())
            _entries = New List(Of String)(entries)
        End Sub
        Private ReadOnly Property Entries As List(Of String)
            Get
                If _entries Is Nothing Then _entries = Lists(Key)
                Return _entries
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return Entries.Count
            End Get
        End Property
        Public Function ContainsKey(n As Integer) As Boolean
            Return n >= 0 AndAlso n < Entries.Count
        End Function
        ''' <summary>Entry n, raw or formatted (the name alone); "" when there is no entry n.</summary>
        Default Public ReadOnly Property Item(n As Integer, formatted As Boolean) As String
            Get
                If Not ContainsKey(n) Then Return ""
                Return If(formatted, Common.Suffix(Entries(n)), Entries(n))
            End Get
        End Property
        Friend Function SameAs(other As String()) As Boolean
            Return Entries.SequenceEqual(other)
        End Function
    End Class
End Class

''' <summary>
''' The game's offsets resource, in the strings' text form: under [key], lines
''' "name:offset in hex:bit:bits", each an index labelled by the list of the same key.
''' </summary>
Public Class OffsetBatch
    Private Shared Sections As New Dictionary(Of String, List(Of String))
    Public Shared Sub Load(data As Byte())
        Sections = ResourceBatch.Parse(data)
    End Sub

    Public Class Offset
        Public Key As String
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Default Public ReadOnly Property Item(name As String) As IndexBatch
            Get
                For Each line As String In Sections(Key)
                    Dim f As String() = line.Split(":"c)
                    If f(0) = name Then Return New IndexBatch(Convert.ToInt32(f(1), 16), CInt(f(2)), CInt(f(3)), New ResourceBatch.Resource(Key))
                Next
                Throw New KeyNotFoundException(Key & ":" & name)
            End Get
        End Property
    End Class
End Class

''' <summary>Map pictures by map ID (one PNG per map), set by the editor; Nothing when there are none.</summary>
Public Class SceneBatch
    Public Shared Batch As Dictionary(Of Integer, String)
End Class
