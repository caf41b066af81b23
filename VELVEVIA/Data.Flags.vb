' Exposes the map and treasure string resources for flag data, republishing the Friend Treasures
' resource as Public.
Imports Pandora

Partial Public Structure Data
    Partial Public Structure Flags
        Partial Public Structure Strings
            Public Shared Maps As ResourceBatch.Resource = Data.Strings.Maps
            Public Shared Treasures As ResourceBatch.Resource = Data.Strings.Treasures
        End Structure
    End Structure
End Structure
