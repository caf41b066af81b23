' Locates single-value data: play time, gil, steps, counters, the party byte, and map coordinates.
' None of these fields sets a BatchStep. The fields in Party and Location pass no bounds, while
' the counters above them are capped.
Imports Pandora

Partial Public Structure Data
    Partial Public Structure Miscellaneous
        Partial Public Structure Offsets
            ''' <summary>
            ''' Time is decoded through the VELVEVIA_Time read format instead of a bit width.
            ''' </summary>
            Public Shared Time As Time = New Time(539, ReadFormatEnum.VELVEVIA_Time)
            Public Shared Gil As Number = New Number(6240, 0, 24, 0, 9999999)
            Public Shared Steps As Number = New Number(6246, 0, 24, 0, 9999999)
            Public Shared Coral As Number = New Number(8144, 0, 8, 0, 255)
            Public Shared CursedShieldBattles As Number = New Number(7637, 0, 8, 0, 255)
            Partial Public Structure Party
                ''' <summary>
                ''' Addr covers the whole byte at 6224 that GroupID, SlotID and the three flags
                ''' divide up. The layout is the same as Character.Offsets.Position at 2151.
                ''' </summary>
                Public Shared Addr As Number = New Number(6224, 0, 8)
                Public Shared GroupID As Number = New Number(6224, 0, 2)
                Public Shared SlotID As Number = New Number(6224, 3, 2)
                Public Shared IsBackRow As BitFlagBatch = New BitFlagBatch(6224, 5)
                Public Shared IsActive As BitFlagBatch = New BitFlagBatch(6224, 6)
                Public Shared IsLeader As BitFlagBatch = New BitFlagBatch(6224, 7)
                Public Shared ActiveGroup As Number = New Number(7413, 0, 8)
            End Structure
            Partial Public Structure Location
                Partial Public Structure Position
                    Public Shared Map As Number = New Number(8036, 0, 16)
                    Partial Public Structure Indoors
                        Public Shared X As Number = New Number(8128, 0, 8)
                        Public Shared Y As Number = New Number(8129, 0, 8)
                    End Structure
                    Partial Public Structure World
                        Public Shared X As Number = New Number(8032, 0, 8)
                        Public Shared Y As Number = New Number(8033, 0, 8)
                    End Structure
                    Partial Public Structure One
                        ''' <summary>
                        ''' One names the same positions as World, 8032 and 8033, so reads and
                        ''' writes through either reach the same values.
                        ''' </summary>
                        Public Shared X As Number = New Number(8032, 0, 8)
                        Public Shared Y As Number = New Number(8033, 0, 8)
                    End Structure
                End Structure
            End Structure
        End Structure
    End Structure
End Structure
