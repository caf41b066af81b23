Imports Pandora

''' <summary>The launcher's jobs, through its own forms.</summary>
Public Class Launcher
    Private Shared Function StartLauncher() As QUATALIA.Main
        ' The launcher is shown so that its buttons respond to PerformClick.
        Dim main As New QUATALIA.Main
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub Start_MakesFoldersSetsTitleAndDetects()
        Run(Sub()
                NewImage(exists:=False)
                ' The maps folder is removed first so that the assertion below proves the
                ' launcher's start recreates it.
                IO.Directory.Delete(IO.Path.Combine(Bin, "maps"), True)
                Using main As QUATALIA.Main = StartLauncher()
                    Assert.True(IO.Directory.Exists(IO.Path.Combine(Bin, "fonts")))
                    Assert.True(IO.Directory.Exists(IO.Path.Combine(Bin, "maps")))
                    Assert.Equal("Isaac says, ""Hi!""", main.Text)
                    ' With no image, the button text names the emulator as the missing piece.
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
                    ' Each click reruns detection against the image as it now is: first an
                    ' emulator with no game, then a game with no editor, then a game whose editor
                    ' exists.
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
                ' Pandora.dll is beside the launcher but holds no Pandora.Main: the launcher says so and stays.
                NewImage("Pandora")
                Using main As QUATALIA.Main = StartLauncher()
                    Dim message As String = Nothing
                    main.Hide() ' so the message is the one form shown; a hidden button takes no PerformClick
                    OnDialog(Of Form)(Sub(box) message = box.Text)
                    GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.btnEmulator, {EventArgs.Empty})
                    Assert.Equal("Editor not found for Pandora (USA)", message)
                    main.Show()
                    NewImage("VELVEVIA")
                    ' AttemptLoad reruns detection so that the launcher now finds VELVEVIA before
                    ' the button starts it.
                    main.AttemptLoad()
                    Dim shown As Boolean
                    OnDialog(Of VELVEVIA.Main)(Sub(editor)
                                                   ' Five controls are Main's five editor buttons, and
                                                   ' the launcher is hidden while the editor is up.
                                                   ' Deleting the image lets the detection that follows
                                                   ' the close find no emulator.
                                                   shown = editor.Controls.Count = 5 AndAlso Not main.Visible
                                                   IO.File.Delete(Image)
                                               End Sub)
                    main.btnEmulator.PerformClick()
                    Assert.True(shown)
                    Assert.True(main.Visible)
                    Assert.Equal("Could not find emulator. Click to retry.", main.btnEmulator.Text)
                    ' The shared log shows that starting the editor called InitMain.
                    Assert.Contains(Common.Log.Items.Cast(Of ListViewItem), Function(i) i.SubItems(1).Text = "CALL VELVEVIA.InitMain")
                End Using
            End Sub)
    End Sub

    ''' <summary>Whether a label draws red pixels, as text in the red custom font does.</summary>
    Private Shared Function DrawsRed(label As Pandora.Label) As Boolean
        Using picture As New Bitmap(label.Width, label.Height)
            ' The label is rendered off screen and scanned one pixel at a time.
            label.DrawToBitmap(picture, New Rectangle(Point.Empty, label.Size))
            For x As Integer = 0 To picture.Width - 1
                For y As Integer = 0 To picture.Height - 1
                    ' Colors are compared through ToArgb because Color equality also compares
                    ' names, and a pixel read back is never the named Color.Red.
                    If picture.GetPixel(x, y).ToArgb = Color.Red.ToArgb Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    <Fact>
    Public Sub Font_ListsBuiltInAndCustomFontsAndChangesHowLabelsDraw()
        ' The font archive is written before Run so that it is already in the fonts folder when
        ' the launcher starts and lists the fonts.
        Dim zip As String = IO.Path.Combine(Bin, "fonts", "font.red.zip")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(zip))
        Using archive As New IO.Compression.ZipArchive(IO.File.Create(zip), IO.Compression.ZipArchiveMode.Create)
            Using writer As New IO.StreamWriter(archive.CreateEntry("name.txt").Open())
                writer.Write("font.red")
            End Using
            ' The sheet is solid red, so any glyph drawn from it leaves red pixels.
            Using sheet As New Bitmap(128, 128), g As Graphics = Graphics.FromImage(sheet), stream As IO.Stream = archive.CreateEntry("sheet.png").Open()
                g.Clear(Color.Red)
                sheet.Save(stream, Imaging.ImageFormat.Png)
            End Using
        End Using
        Try
            Run(Sub()
                    NewImage("VELVEVIA")
                    Using main As QUATALIA.Main = StartLauncher()
                        ' The two built-in fonts come first, followed by custom fonts named by
                        ' their name.txt.
                        Assert.Equal({"font.default.pcbios", "font.default.terminal", "font.red"}, main.cmbFont.Items.Cast(Of String))
                        Dim label As Pandora.Label = main.Controls.OfType(Of Pandora.Label).First(Function(l) l.BitmapFontType = Common.FontTypeEnum.Standard)
                        main.cmbFont.SelectedIndex = 2
                        Assert.Equal("font.red", Common.bmpFontCustom.Name)
                        Assert.True(DrawsRed(label))
                        ' lEditor stays non-red after the custom font is chosen, while the
                        ' Standard-type label turns red.
                        Assert.False(DrawsRed(main.lEditor))
                        main.AttemptLoad()
                        ' Rerunning detection keeps the chosen font.
                        Assert.Equal(2, main.cmbFont.SelectedIndex)
                        ' Index 1 is the built-in terminal font, and the label stops drawing from
                        ' the red sheet.
                        main.cmbFont.SelectedIndex = 1
                        Assert.Equal(Common.FontTypeEnum.Terminal, Common.DefaultFontType)
                        Assert.False(DrawsRed(label))
                        main.cmbFont.SelectedIndex = 0
                    End Using
                End Sub)
        Finally
            ' The archive is deleted even when an assertion fails, so later tests list only the
            ' built-in fonts.
            IO.File.Delete(zip)
        End Try
    End Sub

    <Fact>
    Public Sub Changelog_ShowsLauncherPandoraAndEditorInformation()
        Run(Sub()
                NewImage("VELVEVIA")
                Using main As QUATALIA.Main = StartLauncher()
                    OnDialog(Of QUATALIA.Changelog)(Sub(c)
                                                        Assert.Equal(QUATALIA.My.Resources.Info.Replace(vbTab, "    "), c.lIsaac.Text)
                                                        ' The info text really contains tabs, so the
                                                        ' equality above checks the four-space replacement.
                                                        Assert.Contains("    ", c.lIsaac.Text)
                                                        Assert.Equal(Common.Information, c.lPandora.Text)
                                                        ' A fresh VELVEVIA.Main is built only to read its
                                                        ' Info text.
                                                        Assert.Equal(New VELVEVIA.Main().Info.Replace(vbTab, "    "), c.lGame.Text)
                                                    End Sub)
                    main.btnChangelog.PerformClick()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub EventLog_ListsLoggedEventsWithTimesAndErrors()
        Run(Sub()
                NewImage(exists:=False)
                Using main As QUATALIA.Main = StartLauncher()
                    Common.GetError(New InvalidOperationException("caught"))
                    OnDialog(Of QUATALIA.ErrorLog)(Sub(f)
                                                       Assert.True(f.Controls.Contains(f.tc))
                                                       Assert.True(f.tabLog.Controls.Contains(Common.Log))
                                                       Dim events As List(Of ListViewItem) = Common.Log.Items.Cast(Of ListViewItem).ToList
                                                       ' Last is used because Common.Log is shared and may
                                                       ' hold entries from earlier launcher starts. The
                                                       ' entry's third column must parse as a non-negative
                                                       ' number.
                                                       Dim init As ListViewItem = events.Last(Function(i) i.SubItems(1).Text = "CALL QUATALIA.InitMain")
                                                       Assert.True(CLng(init.SubItems(2).Text) >= 0)
                                                       ' GetError adds its entry after every earlier one,
                                                       ' so it is the last item in the log.
                                                       Assert.Equal("ERROR InvalidOperationException: caught", events.Last.SubItems(1).Text)
                                                   End Sub)
                    main.btnErrorLog.PerformClick()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpGuide_ShowsEveryTabAndAPictureClickSwapsItsPanels()
        Run(Sub()
                NewImage(exists:=False)
                Using main As QUATALIA.Main = StartLauncher()
                    OnDialog(Of QUATALIA.Tutorial)(
                        Sub(t)
                            For Each page As TabPage In t.tc.TabPages
                                t.tc.SelectedTab = page
                                Assert.NotEmpty(page.Controls)
                            Next
                            Assert.NotEmpty(t.Label117.Text)
                            Assert.NotNull(t.PictureBox1.Image)
                            Dim click As Reflection.MethodInfo = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                            ' Each triple holds a picture box, the panel it should send back, and
                            ' the panel that should end up in front.
                            For Each pair As Control() In New Control()() {New Control() {t.pbBitField1, t.pBitField1, t.pBitField2}, New Control() {t.pbBitFlag2, t.pBitFlag2, t.pBitFlag1}, New Control() {t.pbCustomText1, t.pCustomText1, t.pCustomText2},
                                                           New Control() {t.pbIndex2, t.pIndex2, t.pIndex1}, New Control() {t.pbNumber1, t.pNumber1, t.pNumber2}, New Control() {t.pbPlainText2, t.pPlainText2, t.pPlainText1}, New Control() {t.pbTime1, t.pTime1, t.pTime2}}
                                pair(1).BringToFront()
                                click.Invoke(pair(0), {EventArgs.Empty})
                                ' BringToFront gives a control child index 0, and a higher index
                                ' lies further back. So the click has moved pair(1) behind
                                ' pair(2).
                                Assert.True(pair(1).Parent.Controls.GetChildIndex(pair(1)) > pair(2).Parent.Controls.GetChildIndex(pair(2)))
                            Next
                        End Sub)
                    main.btnTutorial.PerformClick()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Links_CallProcessStartFromTheirHandlers()
        ' There is no browser here: Process.Start fails, and its stack shows who called it.
        Run(Sub()
                NewImage(exists:=False)
                Using main As QUATALIA.Main = StartLauncher()
                    Dim click As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    For Each link As LinkLabel In {main.lnkQUATALIATemp, main.lnkDropBox}
                        ' Invoke wraps the failure in a TargetInvocationException, so
                        ' InnerException carries Process.Start's exception.
                        Dim failure As Exception = Assert.ThrowsAny(Of Exception)(Sub() click.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}))
                        ' The frame below Process.Start must be the link's own LinkClicked handler
                        ' on Main.
                        Assert.Matches("Process\.Start[^\n]*\n[^\n]*Main\." & link.Name & "_LinkClicked", failure.InnerException.StackTrace)
                    Next
                End Using
            End Sub)
    End Sub
End Class
