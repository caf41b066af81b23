' Describes ability data as bit fields. Each bit field pairs a fixed numeric position with the
' string resource that labels its entries. Offsets takes its labels from the sibling Strings
' structure, and Strings points at the shared resources in Data.Strings.
Imports Pandora

Partial Public Structure Data
    Partial Public Structure Abilities
        Partial Public Structure Offsets
            Public Shared Bushido As BitField = New BitField(7415, 0, Strings.Bushido)
            Public Shared Blitz As BitField = New BitField(7464, 0, Strings.Blitz)
            Public Shared Lore As BitField = New BitField(7465, 0, Strings.Lore)
            Public Shared Rage As BitField = New BitField(7468, 0, Strings.Rage)
            Public Shared Dance As BitField = New BitField(7500, 0, Strings.Dance)
            Public Shared Espers As BitField = New BitField(233472, 0, Strings.Esper)
        End Structure
        Partial Public Structure Strings
            Public Shared Blitz As ResourceBatch.Resource = Data.Strings.Blitz
            Public Shared Bushido As ResourceBatch.Resource = Data.Strings.Bushido
            Public Shared Dance As ResourceBatch.Resource = Data.Strings.Dance
            ''' <summary>
            ''' This points to the learned-espers list, whereas Character.Strings.Esper points to
            ''' the indexed list.
            ''' </summary>
            Public Shared Esper As ResourceBatch.Resource = Data.Strings.EspersLearned
            Public Shared Lore As ResourceBatch.Resource = Data.Strings.Lore
            Public Shared Rage As ResourceBatch.Resource = Data.Strings.Rage
        End Structure
    End Structure
End Structure
