' Lays out character data as typed fields: bounded numbers, bit flags, indexes into named string
' lists, and encoded text, each anchored at a fixed numeric position. Fields that use
' CharacterStep form one repeating record. Position fields form a separate table stepped by 41,
' and LearnedMagic has its own steps. Composite fields in Stats and Sprite wrap fields declared
' earlier. All labels come from the Strings structure below, which forwards to Data.Strings.
Imports Pandora

Partial Public Structure Data
    Partial Public Structure Character
        ''' <summary>
        ''' The per-character fields span positions 5632 through 5668, exactly 37 of them, which
        ''' matches this step. For example, one step past Level at 5640 reaches 5677.
        ''' </summary>
        Public Const CharacterStep As Integer = 37
        Partial Public Structure Offsets
            Partial Public Structure Commands
                ''' <summary>
                ''' Unlike Two to Four, this field passes no literal position or label. It builds
                ''' from the "one" entry of the character.commands offset lookup instead.
                ''' </summary>
                Public Shared One As IndexBatch = New IndexBatch(Data.Offsets.Commands("one")) With {.BatchStep = CharacterStep}
                Public Shared Two As IndexBatch = New IndexBatch(5655, 0, 8, Strings.Commands) With {.BatchStep = CharacterStep}
                Public Shared Three As IndexBatch = New IndexBatch(5656, 0, 8, Strings.Commands) With {.BatchStep = CharacterStep}
                Public Shared Four As IndexBatch = New IndexBatch(5657, 0, 8, Strings.Commands) With {.BatchStep = CharacterStep}
            End Structure
            Partial Public Structure Equipment
                Public Shared Esper As IndexBatch = New IndexBatch(5662, 0, 8, Strings.Esper) With {.BatchStep = CharacterStep}
                Public Shared RHand As IndexBatch = New IndexBatch(5663, 0, 8, Strings.Weapons) With {.BatchStep = CharacterStep}
                Public Shared LHand As IndexBatch = New IndexBatch(5664, 0, 8, Strings.Weapons) With {.BatchStep = CharacterStep}
                Public Shared Head As IndexBatch = New IndexBatch(5665, 0, 8, Strings.Headgear) With {.BatchStep = CharacterStep}
                Public Shared Body As IndexBatch = New IndexBatch(5666, 0, 8, Strings.BodyArmor) With {.BatchStep = CharacterStep}
                Public Shared Relic1 As IndexBatch = New IndexBatch(5667, 0, 8, Strings.Relics) With {.BatchStep = CharacterStep}
                Public Shared Relic2 As IndexBatch = New IndexBatch(5668, 0, 8, Strings.Relics) With {.BatchStep = CharacterStep}
            End Structure
            Partial Public Structure Position
                ''' <summary>
                ''' Read as start bit and bit width, these arguments pack one byte at 2151: group in
                ''' bits 0–1, slot in bits 3–4, and flags in bits 5, 6 and 7. A 2-bit field holds at
                ''' most 3, which matches the bounds. Entries step by 41 instead of CharacterStep,
                ''' so they belong to a separate table.
                ''' </summary>
                Public Shared GroupID As Number = New Number(2151, 0, 2, 0, 3) With {.BatchStep = 41}
                Public Shared SlotID As Number = New Number(2151, 3, 2, 0, 3) With {.BatchStep = 41}
                Public Shared IsBackRow As BitFlagBatch = New BitFlagBatch(2151, 5) With {.BatchStep = 41}
                Public Shared Active As BitFlagBatch = New BitFlagBatch(2151, 6) With {.BatchStep = 41}
                Public Shared IsLeader As BitFlagBatch = New BitFlagBatch(2151, 7) With {.BatchStep = 41}
                Public Shared X As Number = New Number(2154, 0, 16, 0, 2048) With {.BatchStep = 41}
                Public Shared Y As Number = New Number(2157, 0, 16, 0, 2048) With {.BatchStep = 41}
                Public Shared Map As IndexBatch = New IndexBatch(2189, 0, 16, Strings.Maps) With {.BatchStep = 41}
            End Structure
            Partial Public Structure Sprite
                Public Shared ID As IndexBatch = New IndexBatch(5632, 0, 8, Strings.ID) With {.BatchStep = CharacterStep}
                Public Shared Model As IndexBatch = New IndexBatch(5633, 0, 8, Strings.Model) With {.BatchStep = CharacterStep}
                ''' <summary>
                ''' This pair is built from new IndexBatch objects rather than the ID and Model
                ''' fields above, so settings changed on those two fields do not carry over to it.
                ''' </summary>
                Public Shared Both As IndexBatch2 = New IndexBatch2(New IndexBatch(5632, 0, 8, Strings.ID) With {.BatchStep = CharacterStep}, New IndexBatch(5633, 0, 8, Strings.Model) With {.BatchStep = CharacterStep})
            End Structure
            Partial Public Structure Stats
                ''' <summary>
                ''' The name takes six positions from 5634, decoded through the alpha character map,
                ''' and ends just before Level at 5640. Unlike its neighbours, it sets MinorStep
                ''' instead of BatchStep.
                ''' </summary>
                Public Shared Name As CustomTextBatch = New CustomTextBatch(5634, 0, 8, 6, Strings.Alpha) With {.MinorStep = CharacterStep}
                Public Shared Level As Number = New Number(5640, 0, 8, 0, 99) With {.BatchStep = CharacterStep}
                Public Shared CurrentHP As Number = New Number(5641, 0, 16, 0, 9999) With {.BatchStep = CharacterStep}
                Public Shared MaximumHP As Number = New Number(5643, 0, 16, 0, 9999) With {.BatchStep = CharacterStep}
                Public Shared CurrentMP As Number = New Number(5645, 0, 16, 0, 9999) With {.BatchStep = CharacterStep}
                Public Shared MaximumMP As Number = New Number(5647, 0, 16, 0, 9999) With {.BatchStep = CharacterStep}
                ''' <summary>
                ''' The experience value occupies 5649–5651: 24 bits hold up to 16777215, which
                ''' covers the 9999999 cap. Status follows at 5652.
                ''' </summary>
                Public Shared Experience As Number = New Number(5649, 0, 24, 0, 9999999) With {.BatchStep = CharacterStep}
                Public Shared Status As BitField = New BitField(5652, 0, Strings.Ailments) With {.BatchStep = CharacterStep}
                Public Shared Strength As Number = New Number(5658, 0, 8, 0, 255) With {.BatchStep = CharacterStep}
                Public Shared Speed As Number = New Number(5659, 0, 8, 0, 255) With {.BatchStep = CharacterStep}
                Public Shared Stamina As Number = New Number(5660, 0, 8, 0, 255) With {.BatchStep = CharacterStep}
                Public Shared Magic As Number = New Number(5661, 0, 8, 0, 255) With {.BatchStep = CharacterStep}
                ''' <summary>
                ''' This field lies outside the 37-position record. It is the only field here that
                ''' sets RowStep and Constrain, stepping 64 per batch and 1 per row.
                ''' </summary>
                Public Shared LearnedMagic As Number = New Number(6249, 0, 8, 0, 100) With {.BatchStep = 64, .RowStep = 1, .Constrain = False}
                ''' <summary>
                ''' HP, MP and LvExp pair fields declared above them. Shared initialisers run in
                ''' textual order, so moving these lines above their parts would pass values that
                ''' are not yet set.
                ''' </summary>
                Public Shared HP As Number2 = New Number2(CurrentHP, MaximumHP)
                Public Shared MP As Number2 = New Number2(CurrentMP, MaximumMP)
                Public Shared LvExp As Number2 = New Number2(Level, Experience)
            End Structure
        End Structure
        Partial Public Structure Strings
            ''' <summary>
            ''' The Data qualifier is needed, because a bare Strings inside this structure resolves
            ''' to the nested structure itself.
            ''' </summary>
            Public Shared Ailments As ResourceBatch.Resource = Data.Strings.Ailments
            Public Shared Alpha As ResourceBatch.Resource = Data.Strings.Alpha
            Public Shared ID As ResourceBatch.Resource = Data.Strings.ID
            Public Shared Model As ResourceBatch.Resource = Data.Strings.Model
            Public Shared Commands As ResourceBatch.Resource = Data.Strings.Commands
            Public Shared Magic As ResourceBatch.Resource = Data.Strings.Magic
            Public Shared BodyArmor As ResourceBatch.Resource = Data.Strings.BodyArmor
            Public Shared Esper As ResourceBatch.Resource = Data.Strings.EspersIndexed
            Public Shared Headgear As ResourceBatch.Resource = Data.Strings.Headgear
            Public Shared Maps As ResourceBatch.Resource = Data.Strings.Maps
            Public Shared Relics As ResourceBatch.Resource = Data.Strings.Relics
            Public Shared Weapons As ResourceBatch.Resource = Data.Strings.Weapons
        End Structure
    End Structure
End Structure
