''' <summary>
''' The editor's start, created by the launcher as VELVEVIA.Main: one button per editor, each of which
''' reads that editor's data and shows it.
''' </summary>
Public Class Main : Inherits Pandora.EditorForm
    ''' <summary>
    ''' The editors are created once by InitMain and reused on every button click. Until InitMain
    ''' has run they are Nothing, and UpdateColors and the tests both read them.
    ''' </summary>
    Friend Abilities As Abilities
    Friend Combat As Combat
    Friend Flags As Flags
    Friend Inventory As Inventory
    Friend Miscellaneous As Miscellaneous

    Public ReadOnly Property Info As String
        Get
            Return My.Resources.info
        End Get
    End Property

    Public Sub New()
        Text = "VELVEVIA"
        ' This makes room for five 32-pixel buttons on a 36-pixel step. The last button starts at
        ' 4 + 4 × 36 = 148 and ends at 180, which leaves a 4-pixel margin up to 184.
        ClientSize = New Size(200, 5 * 36 + 4)
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>Hands on the game's lists, finds the map pictures and creates the editors.</summary>
    Public Sub InitMain()
        ' Both tables are loaded before any editor is created, so every Init and GetData call
        ' below runs with them in place.
        Pandora.ResourceBatch.Load(My.Resources.strings)
        Pandora.OffsetBatch.Load(My.Resources.offsets)
        ' One PNG per map, named by its map ID in hexadecimal: maps\001A.png.
        Dim maps As New Dictionary(Of Integer, String)
        For Each file As IO.FileInfo In New IO.DirectoryInfo(IO.Path.Combine(Application.StartupPath, "maps")).GetFiles("*.png")
            Dim id As Integer
            ' A name that isn't hexadecimal is skipped, and 001E.png gives ID 30. Two names with
            ' the same value, such as 1e.png and 001E.png, keep whichever file is listed last.
            If Integer.TryParse(IO.Path.GetFileNameWithoutExtension(file.Name), Globalization.NumberStyles.HexNumber, Nothing, id) Then maps(id) = file.FullName
        Next
        ' An empty folder stores Nothing rather than an empty dictionary, so readers of Batch see
        ' Nothing when there are no pictures.
        Pandora.SceneBatch.Batch = If(maps.Count = 0, Nothing, maps)

        Abilities = New Abilities
        Combat = New Combat
        Flags = New Flags
        Inventory = New Inventory
        Miscellaneous = New Miscellaneous
        ' Combat is created but gets no Init call here, and below it gets no data action.
        Abilities.Init()
        Flags.Init()
        Inventory.Init()
        Miscellaneous.Init()

        AddEditor("Abilities", Abilities, AddressOf Abilities.GetData)
        AddEditor("Inventory", Inventory, AddressOf Inventory.GetData)
        AddEditor("Flags", Flags, AddressOf Flags.GetData)
        AddEditor("Miscellaneous", Miscellaneous, AddressOf Miscellaneous.GetData)
        AddEditor("Combat", Combat, Nothing)
    End Sub

    Private Sub AddEditor(name As String, editor As Form, getData As Action)
        ' The button's top comes from Controls.Count before it is added, so the buttons stack in
        ' the order AddEditor is called. The tests find each button by its "btn" plus name key.
        Dim button As New Pandora.Button With {.Name = "btn" & name, .Text = name, .Bounds = New Rectangle(4, 4 + Controls.Count * 36, 192, 32)}
        AddHandler button.Click, Sub()
                                     ' The data action runs on every click, so the editor rereads
                                     ' the save data each time it opens. The dialog is modal and
                                     ' owned by Main.
                                     If getData IsNot Nothing Then getData()
                                     editor.ShowDialog(Me)
                                 End Sub
        Controls.Add(button)
    End Sub

    Public Sub UpdateColors()
        For Each editor As Form In {Me, Abilities, Combat, Flags, Inventory, Miscellaneous}
            Pandora.Common.GlobalColorScheme.UpdateEditorColors(editor)
        Next
    End Sub
End Class
