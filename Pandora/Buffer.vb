''' <summary>
''' The shared copy of the game's work RAM. Every write also reaches the emulator's process. While an
''' editor is shown (Common.StopThreads False) a timer reads work RAM again and reruns the read action
''' of each bound control.
''' </summary>
Public Class Buffer
    Friend Const RamAddress As Integer = &H2000000
    Public Shared Data(&H3FFFF) As Byte
    ''' <summary>True while Pandora itself fills controls, so their change handlers do nothing.</summary>
    Public Shared Paused As Boolean
    Friend Shared Process As IntPtr
    Private Shared ReadActions As New Dictionary(Of Control, Action)
    Private Shared WithEvents Timer As New Timer With {.Interval = 500}

    ''' <summary>Reads length bytes at address from the emulator; Nothing when that fails.</summary>
    Friend Shared Function ReadMemory(address As Integer, length As Integer) As Byte()
        Dim bytes(length - 1) As Byte
        Dim read As IntPtr
        Return If(NativeMethods.ReadProcessMemory(Process, New IntPtr(address), bytes, New IntPtr(length), read), bytes, Nothing)
    End Function
    ''' <summary>Copies work RAM from the emulator.</summary>
    Friend Shared Function Load() As Boolean
        Dim ram As Byte() = ReadMemory(RamAddress, Data.Length)
        If ram Is Nothing Then Return False
        Data = ram
        Timer.Start()
        Return True
    End Function
    Friend Shared Sub SetBytes(offset As Integer, bytes As Byte())
        Array.Copy(bytes, 0, Data, offset, bytes.Length)
        Dim written As IntPtr
        NativeMethods.WriteProcessMemory(Process, New IntPtr(RamAddress + offset), bytes, New IntPtr(bytes.Length), written)
    End Sub

    ''' <summary>Runs a control's read action (then after, when given) now, and again on each refresh.</summary>
    Friend Shared Sub Bind(control As Control, action As Action, Optional after As Action = Nothing)
        ReadActions(control) = Sub()
                                   action()
                                   If after IsNot Nothing Then after()
                               End Sub
        Run(ReadActions(control))
    End Sub
    Private Shared Sub Run(action As Action)
        Paused = True
        Try
            action()
        Finally
            Paused = False
        End Try
    End Sub
    ''' <summary>Reads work RAM again and reruns the read actions.</summary>
    Public Shared Sub Refresh()
        If Not Load() Then Return
        For Each pair In ReadActions.ToList
            If pair.Key.IsDisposed Then ReadActions.Remove(pair.Key) Else Run(pair.Value)
        Next
    End Sub
    Private Shared Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        If Not Common.StopThreads Then Refresh()
    End Sub

    Public Class Read
        ''' <summary>Shows a bit field in the drop-down list; a tick writes the bit.</summary>
        Public Shared Sub BitField(field As Pandora.BitField, control As EditBitField)
            control.Field = field
            Bind(control, AddressOf control.ReadBits)
        End Sub
        ''' <summary>Ticks cell 2 of each row from the bit that cells 0 and 1 name (offset and bit), now and on each refresh.</summary>
        Public Shared Sub BitField(grid As DataGridView, invert As Boolean)
            Bind(grid, Sub()
                           For Each row As DataGridViewRow In grid.Rows
                               Dim value As Boolean = New BitFlagBatch(CInt(row.Cells(0).Value), CInt(row.Cells(1).Value)).Value Xor invert
                               If Not value.Equals(row.Cells(2).Value) Then row.Cells(2).Value = value
                           Next
                       End Sub)
        End Sub
        ''' <summary>Shows a number in the box; an edit writes it. After runs after each read.</summary>
        Public Shared Sub Number(field As Pandora.Number, control As EditNumber, after As Action)
            control.Field = field
            Bind(control, AddressOf control.ReadValue, after)
        End Sub
        ''' <summary>Shows a play time in its three boxes; an edit writes it.</summary>
        Public Shared Sub Time(field As Pandora.Time, control As EditTime, format As ReadFormatEnum)
            control.Field = field
            Bind(control, AddressOf control.ReadValue)
        End Sub
    End Class

    Public Class Write
        ''' <summary>Writes the tick in cell 2 of each row to the bit that cells 0 and 1 name.</summary>
        Public Shared Sub BitField(grid As DataGridView, invert As Boolean)
            For Each row As DataGridViewRow In grid.Rows
                BitFlagBase(CLng(row.Cells(0).Value), CInt(row.Cells(1).Value), CBool(row.Cells(2).Value), invert)
            Next
        End Sub
        Public Shared Sub BitFlagBase(offset As Long, bit As Integer, value As Boolean, invert As Boolean)
            Dim flag As New BitFlagBatch(CInt(offset), bit)
            If flag.Value <> (value Xor invert) Then flag.Value = value Xor invert
        End Sub
    End Class
End Class
