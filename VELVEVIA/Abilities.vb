''' <summary>
''' Loads six ability bit fields from the Pandora buffer into matching targets when GetData runs,
''' while Init has no effect.
''' </summary>
Public Class Abilities

    Public Sub Init()

    End Sub

    Public Sub GetData()
        ' Each read takes its position from Data.Abilities.Offsets and fills the target of the
        ' same ability.
        Pandora.Buffer.Read.BitField(Data.Abilities.Offsets.Blitz, clbBlitz)
        Pandora.Buffer.Read.BitField(Data.Abilities.Offsets.Bushido, clbBushido)
        Pandora.Buffer.Read.BitField(Data.Abilities.Offsets.Espers, clbEsper)
        Pandora.Buffer.Read.BitField(Data.Abilities.Offsets.Lore, clbLore)
        Pandora.Buffer.Read.BitField(Data.Abilities.Offsets.Rage, clbRage)
        Pandora.Buffer.Read.BitField(Data.Abilities.Offsets.Dance, clbDance)
    End Sub
End Class
