' Declares the root lookup keys shared by the Data areas: one offset entry for character commands,
' and the string resources that each area's Strings structure forwards to. Each resource is
' created from a dotted key grouped by area, such as abilities, character, inventory and position.
' The nested area structures refer back to these instances by name.
Imports Pandora

Partial Public Structure Data
    Public Structure Offsets
        ''' <summary>
        ''' Character.Offsets.Commands.One indexes this entry with "one" to get its position,
        ''' instead of using a literal.
        ''' </summary>
        Public Shared Commands As OffsetBatch.Offset = New OffsetBatch.Offset("character.commands")
    End Structure
    Public Structure Strings
        Public Shared Blitz As ResourceBatch.Resource = New ResourceBatch.Resource("abilities.blitz")
        Public Shared Bushido As ResourceBatch.Resource = New ResourceBatch.Resource("abilities.bushido")
        Public Shared Dance As ResourceBatch.Resource = New ResourceBatch.Resource("abilities.dances")
        ''' <summary>
        ''' Espers have two lists: the learned list feeds the Abilities bit field, and the indexed
        ''' list feeds the per-character esper equipment slot.
        ''' </summary>
        Public Shared EspersLearned As ResourceBatch.Resource = New ResourceBatch.Resource("abilities.espers.learned")
        Public Shared EspersIndexed As ResourceBatch.Resource = New ResourceBatch.Resource("abilities.espers.indexed")
        Public Shared Lore As ResourceBatch.Resource = New ResourceBatch.Resource("abilities.lore")
        Public Shared Magic As ResourceBatch.Resource = New ResourceBatch.Resource("abilities.magic")
        Public Shared Rage As ResourceBatch.Resource = New ResourceBatch.Resource("abilities.rage")
        ''' <summary>
        ''' This character map decodes the six-position character name.
        ''' </summary>
        Public Shared Alpha As ResourceBatch.Resource = New ResourceBatch.Resource("alpha.charmap")
        Public Shared Ailments As ResourceBatch.Resource = New ResourceBatch.Resource("character.ailments")
        Public Shared ID As ResourceBatch.Resource = New ResourceBatch.Resource("character.id")
        Public Shared Model As ResourceBatch.Resource = New ResourceBatch.Resource("character.models")
        Public Shared Commands As ResourceBatch.Resource = New ResourceBatch.Resource("character.commands")
        ''' <summary>
        ''' Unlike its neighbours, this field is Friend, so outside this assembly it is reachable
        ''' only through Flags.Strings.Treasures.
        ''' </summary>
        Friend Shared Treasures As ResourceBatch.Resource = New ResourceBatch.Resource("flags.treasure")
        Public Shared BodyArmor As ResourceBatch.Resource = New ResourceBatch.Resource("inventory.items.bodyarmor")
        Public Shared Headgear As ResourceBatch.Resource = New ResourceBatch.Resource("inventory.items.headgear")
        Public Shared Items As ResourceBatch.Resource = New ResourceBatch.Resource("inventory.items")
        Public Shared RareItems As ResourceBatch.Resource = New ResourceBatch.Resource("inventory.items.rare")
        Public Shared Relics As ResourceBatch.Resource = New ResourceBatch.Resource("inventory.items.relics")
        Public Shared Weapons As ResourceBatch.Resource = New ResourceBatch.Resource("inventory.items.weapons")
        Public Shared Maps As ResourceBatch.Resource = New ResourceBatch.Resource("position.maps")
    End Structure
End Structure
