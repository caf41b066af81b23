Imports Pandora

''' <summary>The launcher's jobs, through its own forms.</summary>
Public Class Launcher
    Private Shared Function StartLauncher() As QUATALIA.Main
        Dim main As New QUATALIA.Main
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub Start_MakesFoldersSetsTitleAndDetects()
        Run(Sub()
                NewImage(exists:=False)
                Using main As QUATALIA.Main = StartLauncher()
                    Assert.True(IO.Directory.Exists(IO.Path.Combine(Bin, "fonts")))
                    Assert.True(IO.Directory.Exists(IO.Path.Combine(Bin, "maps")))
                    Assert.Equal("Isaac says, ""Hi!""", main.Text)
                    Assert.Equal("Could not find emulator. Click to retry.", main.btnEmulator.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Detection_NamesWhatIsMissingAndRetriesOnClick()
        Run(Sub()
                NewImage(exists:=False)
                Using main As QUATALIA.Main = StartLauncher()
                    Assert.Equal("Not Detected!", main.lEmulator.Text)
                    NewImage()
                    main.btnEmulator.PerformClick()
                    Assert.Equal("SVN1149", main.lEmulator.Text)
                    Assert.Equal("Could not detect game. Click to retry.", main.btnEmulator.Text)
                    NewImage("OTHER&GAME")
                    main.btnEmulator.PerformClick()
                    Assert.Equal("Editor not found. Click to retry.", main.btnEmulator.Text)
                    NewImage("VELVEVIA", "ABCE")
                    main.btnEmulator.PerformClick()
                    Assert.Equal("VELVEVIA (USA)", main.lGame.Text)
                    Assert.Equal("VELVEVIA.dll", main.lEditor.Text)
                    Assert.Equal("Click to Start!", main.btnEmulator.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub StartEditor_OpensItsMainThenDetectsAgainOnClose()
        Run(Sub()
                NewImage("VELVEVIA")
                Using main As QUATALIA.Main = StartLauncher()
                    Dim shown As Boolean
                    OnDialog(Of VELVEVIA.Main)(Sub(editor)
                                                   shown = editor.Controls.Count = 5 AndAlso Not main.Visible
                                                   IO.File.Delete(Image)
                                               End Sub)
                    main.btnEmulator.PerformClick()
                    Assert.True(shown)
                    Assert.True(main.Visible)
                    Assert.Equal("Could not find emulator. Click to retry.", main.btnEmulator.Text)
                    Assert.Contains(Common.Log.Items.Cast(Of ListViewItem), Function(i) i.SubItems(1).Text = "CALL VELVEVIA.InitMain")
                End Using
            End Sub)
    End Sub
End Class
