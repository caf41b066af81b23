' Locates inventory data: a rare-item bit field plus item ID and quantity arrays, all labelled
' through resources forwarded from Data.Strings.
Imports Pandora

Partial Public Structure Data
    Partial Public Structure Inventory
        Partial Public Structure Offsets
            Public Shared RareItems As BitField = New BitField(7866, 0, Strings.RareItems)
            Partial Public Structure Item
                Public Shared ID As IndexBatch = New IndexBatch(233488, 0, 8, Strings.Items)
                ''' <summary>
                ''' Quantity shares position 233776 with Extra. Its seven bits from bit 0 could hold
                ''' up to 127, but the bound here is 99, and bit 7 is the Extra flag.
                ''' </summary>
                Public Shared Quantity As Number = New Number(233776, 0, 7, 0, 99)
                Public Shared Extra As BitFlagBatch = New BitFlagBatch(233776, 7)
            End Structure
        End Structure
        Partial Public Structure Strings
            Public Shared Items As ResourceBatch.Resource = Data.Strings.Items
            Public Shared RareItems As ResourceBatch.Resource = Data.Strings.RareItems
        End Structure
    End Structure
End Structure
