Imports Pandora

''' <summary>The rules of Pandora that the editors rest on: save-data fields, lists, the emulator link.</summary>
Public Class Rules
    ''' <summary>
    ''' Builds a fresh image titled VELVEVIA, writes each (offset, byte) pair, then loads it through
    ''' GetEmulatorData; the pokes must come first or the loaded data would miss them, and an odd
    ''' count of arguments fails on the missing byte.
    ''' </summary>
    Private Shared Sub Attach(ParamArray pokes As Integer())
        NewImage("VELVEVIA")
        For k As Integer = 0 To pokes.Length - 1 Step 2
            Poke(pokes(k), CByte(pokes(k + 1)))
        Next
        Common.GetEmulatorData(Nothing)
    End Sub

    ''' <summary>
    ''' Reads the image file one byte at a time, widened to Integer so the result compares with
    ''' integer array literals.
    ''' </summary>
    Private Shared Function Bytes(offset As Integer, count As Integer) As Integer()
        Return Enumerable.Range(offset, count).Select(Function(o) CInt(Peek(o))).ToArray
    End Function

    <Fact>
    Public Sub Number_PacksBitsAcrossABytePairWithoutTouchingNeighbours()
        Run(Sub()
                ' Bits 6-7 of byte 100 and bits 0-1 of byte 101: 10 is 1010 in binary.
                Attach(99, &HFF, 100, &HBF, 101, &HFE, 102, &HFF)
                ' Value is read least significant bit first: bit 6 of byte 100 gives 0, bit 7
                ' gives 2, bit 0 of byte 101 gives 0 and bit 1 gives 8, so 10.
                Dim n As New Number(100, 6, 4)
                Assert.Equal(10, n.Value)
                n.Value = 5
                ' Writing 5 (0101) sets bit 6 and clears bit 7 of byte 100, giving &H7F, and sets
                ' bit 0 and clears bit 1 of byte 101, giving &HFD, while bytes 99 and 102 stay
                ' &HFF.
                Assert.Equal({&HFF, &H7F, &HFD, &HFF}, Bytes(99, 4))
                Assert.Equal(5, n.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub Number_ClampsWithConstrainAndMasksToItsWidthWithoutAsIndexesDo()
        Run(Sub()
                Attach(200, &H83)
                Dim n As New Number(200, 2, 4, 1, 9)
                ' With the range 1 to 9, 12 is clamped to 9 and later 0 to 1; 9 << 2 is 36, so
                ' byte 200 becomes 128 + 36 + 3 = 167, keeping bits 7, 1 and 0.
                n.Value = 12
                Assert.Equal(&H80 Or 9 << 2 Or 3, CInt(Peek(200)))
                n.Value = 0
                Assert.Equal(&H80 Or 1 << 2 Or 3, CInt(Peek(200)))
                ' Without a range the bits' largest value is the cap.
                Dim wide As New Number(201, 0, 7)
                wide.Value = 200
                Assert.Equal(127, CInt(Peek(201)))
                n.Constrain = False
                n.Value = 35 ' 100011: the low four bits, 3, are kept.
                Assert.Equal(&H80 Or 3 << 2 Or 3, CInt(Peek(200)))
                ' An index is not constrained: entry 260 is stored in 8 bits as 4.
                Dim index As New IndexBatch(202, 0, 8, New ResourceBatch.Resource({"a"}))
                index.Value = 260
                Assert.Equal(4, CInt(Peek(202)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Number_RecordsStepByTheirWholeByteWidthUnlessSet()
        Run(Sub()
                Attach()
                Dim n As New Number(300, 4, 8) ' two bytes wide
                ' Bits 4 to 11 span two bytes, so record 3 starts at 300 + 3 × 2 = 306; &HAB puts
                ' B in the high nibble of 306 and A in the low nibble of 307.
                n(3).Value = &HAB
                Assert.Equal({&HB0, &HA}, Bytes(306, 2))
                ' The second index also steps by two bytes, so (0, 1) lands on 302, and 1 at bit 4
                ' is &H10.
                n(0, 1).Value = 1
                Assert.Equal(&H10, CInt(Peek(302)))
                Dim r As New Number(400, 0, 8) With {.BatchStep = 10, .RowStep = 3}
                ' The first index moves by BatchStep and the second by RowStep: 400 + 2 × 10 + 1 ×
                ' 3 = 423.
                r(2, 1).Value = 7
                Assert.Equal(7, CInt(Peek(423)))
                Dim f As New BitFlagBatch(500, 7)
                ' Each flag is bit 7 of its own byte, so flag 4 is &H80 in byte 504 and flag 3
                ' reads byte 503.
                f(4).Value = True
                Assert.Equal(&H80, CInt(Peek(504)))
                Assert.True(f(4).Value)
                Assert.False(f(3).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub BitField_NumbersItsBitsOnAcrossBytes()
        Run(Sub()
                Attach(601, &H2)
                Dim field As New BitField(600, 6, New ResourceBatch.Resource({"a", "b", "c", "d", "e"}))
                ' Flag k is bit 6 + k, counted on into later bytes, so flag 3 is bit 1 of byte
                ' 601, which &H02 sets.
                Assert.Equal({False, False, False, True, False}, Enumerable.Range(0, 5).Select(Function(k) field.Flag(k).Value))
                field.Flag(1).Value = True
                field.Flag(4).Value = True
                ' Flag 1 is bit 7 of byte 600, giving &H80; flag 4 is bit 2 of byte 601, added to
                ' the existing &H02 for &H06.
                Assert.Equal({&H80, &H6}, Bytes(600, 2))
            End Sub)
    End Sub

    <Fact>
    Public Sub CustomTextBatch_MapsEachByteThroughTheCharmapStepsByMinorStep()
        Run(Sub()
                Attach(700, 0, 701, 2, 702, 1, 705, 1, 706, 1, 707, 3)
                Dim text As New CustomTextBatch(700, 0, 8, 3, New ResourceBatch.Resource({"0000:a", "0001:b", "0002:c", "0003: "})) With {.MinorStep = 5}
                ' Each byte is looked up by the hex ID before the colon, three per text: 0, 2, 1
                ' gives "acb"; MinorStep 5 puts text 1 at 705 to 707, where 1, 1, 3 gives "bb "
                ' because the space after the colon is kept.
                Assert.Equal("acb", text.Text(0))
                Assert.Equal("bb ", text.Text(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub ResourceBatch_ListsRawFormattedAndMissingEntries_GetIDAndSuffix()
        Run(Sub()
                ' Made before Load, yet it sees its section's entries afterwards; sections parse
                ' alike with CRLF and LF line ends.
                Dim early As New ResourceBatch.Resource("rules.b")
                ResourceBatch.Load(Text.Encoding.UTF8.GetBytes("[rules.a]" & vbCrLf & "0001:One" & vbCrLf & "[rules.b]" & vbLf & "0000:Zero" & vbLf & "00FF:Two:Parts" & vbLf))
                Assert.Equal(2, early.Count)
                ' Entries are indexed by position, not ID: position 1 is the 00FF line, raw with
                ' its ID or, formatted, everything after the first colon; position 2 is past the
                ' end and gives "".
                Assert.Equal("00FF:Two:Parts", early(1, False))
                Assert.Equal("Two:Parts", early(1, True))
                Assert.Equal("", early(2, True))
                Assert.False(early.ContainsKey(-1))
                Dim other As New ResourceBatch.Resource("rules.a")
                ' Position 0 of rules.a holds the entry whose ID is 0001.
                Assert.Equal("One", other(0, True))
                ' GetID reads the hex before the colon, so 00FF is 255; with the prefix M
                ' stripped, 1A is 26.
                Assert.Equal(255, Common.GetID(early(1, False), ""))
                Assert.Equal(26, Common.GetID("M1A:x", "M"))
                Assert.Equal("Plain", Common.Suffix("Plain"))
            End Sub)
    End Sub

    ''' <summary>Its own method: Mono runs a type's initializer when it compiles the method that names it, and this one needs the offsets that InitMain loads.</summary>
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Shared Function CommandOne() As IndexBatch
        Return VELVEVIA.Data.Character.Offsets.Commands.One
    End Function
    <Fact>
    Public Sub OffsetBatch_PlacesCommandOneAt5654In8BitsLabelledByCommands()
        Run(Sub()
                Attach(5653, &HFF, 5654, 3, 5655, &HFF)
                Using m As New VELVEVIA.Main
                    ' InitMain loads the offsets before CommandOne first touches the type that
                    ' needs them.
                    m.InitMain()
                End Using
                Dim one As IndexBatch = CommandOne()
                Assert.Equal(3, one.Value)
                Assert.Equal(VELVEVIA.Data.Strings.Commands(3, True), one.GetItem)
                ' Value 3 is labelled by the Commands entry at position 3, "Command 04".
                Assert.Equal("Command 04", one.GetItem)
                one.Value = &HEE
                ' Only byte 5654 changes, so the index is one byte wide.
                Assert.Equal({&HFF, &HEE, &HFF}, Bytes(5653, 3))
                one(1).Value = 9
                ' Records are 37 bytes apart, so record 1 is at 5691.
                Assert.Equal(9, CInt(Peek(5654 + 37)))
            End Sub)
    End Sub

    <Fact>
    Public Sub GetEmulatorData_ReadsTitleRegionAndShortCodeAndWorkRam()
        Run(Sub()
                ' The code's fourth character selects the region; any letter but J, E or P gives
                ' Unknown.
                For Each c In New Dictionary(Of String, Common.RegionEnum) From {{"ABCJ", Common.RegionEnum.Japan}, {"ABCE", Common.RegionEnum.USA}, {"ABCP", Common.RegionEnum.Europe}, {"ABCD", Common.RegionEnum.Unknown}}
                    NewImage("A&B", c.Key)
                    ' Written before loading, so Buffer.Data at &H3FFFF shows the work RAM is read
                    ' from the image.
                    Poke(&H3FFFF, 42)
                    Assert.True(Common.GetEmulatorData(Nothing))
                    Assert.Equal("A&B", Common.GameInfo.FullName)
                    ' ShortCode replaces the title's & with _.
                    Assert.Equal("A_B", Common.GameInfo.ShortCode)
                    Assert.Equal(c.Value, Common.GameInfo.Region)
                    Assert.Equal(42, Buffer.Data(&H3FFFF))
                Next
                NewImage()
                Assert.True(Common.GetEmulatorData(Nothing))
                ' With no title the full name reads as twelve spaces.
                Assert.Equal(New String(" "c, 12), Common.GameInfo.FullName)
            End Sub)
    End Sub
End Class
