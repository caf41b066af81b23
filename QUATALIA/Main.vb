' Acts as a launcher for a per-game editor: it looks for an emulator window, reads the running
' game's details through Pandora's Common, and checks for a matching editor DLL beside the
' executable. AttemptLoad records the outcome in _ready and editorFileName, and these decide
' whether the start button retries detection or launches the editor. Launching loads the DLL by
' reflection, creates its Main form, and calls its optional InitMain and UpdateColors methods. It
' then hides this form until the editor closes and runs detection again. The font picker is kept
' in step with Common's default font settings.
Imports System.Reflection
Imports Pandora

Public Class Main
#Region " Variables "

    ''' <summary>
    ''' Times the editor's InitMain and UpdateColors calls during a launch.
    ''' </summary>
    Dim sw As New Stopwatch
    ''' <summary>
    ''' Set by the window scan and cleared at the end of every AttemptLoad, so each retry scans from
    ''' scratch.
    ''' </summary>
    Dim _found As Boolean = False
    ''' <summary>
    ''' True only when the emulator was attached, the game name was read and the editor DLL exists.
    ''' </summary>
    Dim _ready As Boolean = False
    Dim Changelog As New Changelog
    Dim ErrorLog As New ErrorLog

    Private WithEvents Log As Pandora.EventLog = Pandora.Common.Log
    Friend asm As Assembly
    Friend LoadedForm As System.Windows.Forms.Form
    ''' <summary>
    ''' Filled by AttemptLoad; Assembly.Load later gets only its file name without the extension.
    ''' </summary>
    Dim editorFileName As String = ""
#End Region

#Region " Initialization "

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Sub InitMain()
        ' The fonts folder must exist before FindFonts calls GetFiles on it, which throws on a
        ' missing directory.
        If Not IO.Directory.Exists(Application.StartupPath & "\fonts") Then
            IO.Directory.CreateDirectory(Application.StartupPath & "\fonts")
        End If
        If Not IO.Directory.Exists(Application.StartupPath & "\maps") Then
            IO.Directory.CreateDirectory(Application.StartupPath & "\maps")
        End If

        Text = "Isaac says, ""Hi!"""

        Common.watch.Restart()
        
        Log.AddEvent("CALL QUATALIA.InitMain")

        ' A colour scheme failure is reported but does not stop startup.
        Try
            Common.GlobalColorScheme.UpdateEditorColors(Me)
        Catch ex As Exception
            Common.GetError(ex)
            MessageBox.Show("There was an error applying the color scheme." & Common.NewLine & Common.NewLine & "Main.InitMain()", "Error")
        End Try

        Icon = My.Resources.icon

        ErrorLog.tabLog.Controls.Add(Common.Log)

        ' These Common fields point at this launcher until an editor is started, when
        ' LoadedNamespace switches to the game's code.
        Common.MainForm = Me
        Common.MainAssembly = Assembly.GetExecutingAssembly
        Common.LoadedNamespace = "QUATALIA"
        Log.AddEvent("CALL Pandora.Common.GetEmulators")
        AttemptLoad()
        Log.UpdateEvent()

        Log.UpdateEvent("CALL QUATALIA.InitMain")


        ' FindFonts rebuilds the font list after AttemptLoad and reselects the current font.
        FindFonts()
    End Sub
#End Region

#Region " Methods "

    ''' <summary>
    ''' The progress bar counts three steps: window found, data read, editor DLL present. For
    ''' example, if the emulator is found and attached but the DLL is missing, the bar reaches 2 and
    ''' is then hidden.
    ''' </summary>
    Sub AttemptLoad()
        btnEmulator.Text = "Please Wait..."
        UpdateProgress("")

        pbar.Maximum = 3
        pbar.Value = 0
        pbar.Visible = True

        UpdateProgress("Searching for emulator...")
        For Each w In NativeMethods.GetWindows()
            ' The title must match exactly, including the leading space.
            If w.Title = " VisualBoyAdvance-M (SVN1149)" Then
                _found = True
                Exit For
            End If
        Next
        lEmulator.Text = If(_found, "SVN1149", "Not Detected!")

        pbar.Value += 1

        If _found Then
            UpdateProgress("Attaching to emulator...")

            If Common.GetEmulatorData(Nothing) Then
                pbar.Value += 1
                ' A game name that is all spaces means no game was read.
                If Common.GameInfo.FullName = "            " Then
                    btnEmulator.Text = "Could not detect game. Click to retry."
                Else
                    ' '&' becomes '_' in the file name, so a game named "A&B" maps to
                    ' StartupPath\A_B.dll.
                    editorFileName = Application.StartupPath & "\" & Common.GameInfo.FullName.Replace("&", "_") & ".dll"
                    lGame.Text = Common.GameInfo.FullName & " (" & Common.GameInfo.Region.ToString & ")"
                    UpdateProgress("Searching for editor...")
                    If IO.File.Exists(editorFileName) Then
                        pbar.Value += 1
                        lEditor.Text = New IO.FileInfo(editorFileName).Name
                        btnEmulator.Text = "Click to Start!"
                        _ready = True
                        GetCurrentFont()
                    Else
                        btnEmulator.Text = "Editor not found. Click to retry."
                        _ready = False
                    End If
                End If
            Else
                btnEmulator.Text = "Could not attach to emulator. Click to retry."
                lGame.Text = "Not Detected!"
                _ready = False
            End If
        Else
            btnEmulator.Text = "Could not find emulator. Click to retry."
            _ready = False
        End If

        UpdateProgress("Finishing up...")
        _found = False
        pbar.Visible = False
    End Sub
    Sub FindFonts()
        ' The list order sets the index mapping: the two built-in fonts take indexes 0 and 1, then
        ' zip files follow in GetFiles order. Combo index i therefore matches Common.CustomFonts(i
        ' - 2).
        cmbFont.Clear()

        cmbFont.Add("font.default.pcbios")
        cmbFont.Add("font.default.terminal")
        Common.CustomFonts = New List(Of IO.FileInfo)

        For Each fil As IO.FileInfo In New IO.DirectoryInfo(Application.StartupPath & "\fonts\").GetFiles
            If fil.Name.StartsWith("font.") AndAlso fil.Extension = ".zip" Then
                ' "font.x.zip" is listed as "font.x"; Replace removes every ".zip" in the name.
                cmbFont.Add(fil.Name.Replace(".zip", ""))
                Common.CustomFonts.Add(fil)
            End If
        Next
        GetCurrentFont()
    End Sub
    Private Sub cmbFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFont.SelectedIndexChanged
        Select Case cmbFont.SelectedIndex
            Case 0 : Common.DefaultFontType = Common.FontTypeEnum.PCBIOS
            Case 1 : Common.DefaultFontType = Common.FontTypeEnum.Terminal
            Case Else
                Common.DefaultFontType = Common.FontTypeEnum.Custom
                ' Index 3, for example, loads CustomFonts(1). The whole zip is read again on every
                ' selection.
                Common.bmpFontCustom = New BitmapFont(IO.File.ReadAllBytes(Common.CustomFonts(cmbFont.SelectedIndex - 2).FullName))
        End Select
    End Sub
    ''' <summary>
    ''' Setting the selection raises cmbFont_SelectedIndexChanged, which writes the same choice back
    ''' to Common. For a custom font, that reloads the file.
    ''' </summary>
    Sub GetCurrentFont()
        Select Case Common.DefaultFontType
            Case Common.FontTypeEnum.PCBIOS : cmbFont.SelectedIndex = 0
            Case Common.FontTypeEnum.Terminal : cmbFont.SelectedIndex = 1
            Case Common.FontTypeEnum.Custom
                cmbFont.SelectedItem = Common.bmpFontCustom.Name
        End Select
    End Sub
    ''' <summary>
    ''' Updates the progressbar with the given string.
    ''' </summary>
    ''' <param name="s">The current step.</param>
    ''' <remarks>It hurts me to use this much, but it's actually useful here.</remarks>
    Sub UpdateProgress(s As String)
        pbar.Text = s
        If NativeMethods.GetQueueStatus(32) <> 0 Then Application.DoEvents() ' Not quite DoEvents, not quite not DoEvents.
    End Sub

    ''' <summary>
    ''' Displays the Changelog form, and hooks up the meaningful information.
    ''' </summary>
    Sub ShowInformation()
        ' Viewing information loads the editor assembly too, but only when detection succeeded.
        Changelog.lPandora.Text = Common.Information
        If _ready Then
            asm = Assembly.Load(IO.Path.GetFileNameWithoutExtension(editorFileName))
            ' CreateInstance returns Nothing when the type is absent, which the next line shows as
            ' "File Not Loaded".
            LoadedForm = asm.CreateInstance(Common.GameInfo.ShortCode & ".Main")
            ' The editor's Info property is read by reflection, and tabs are widened to four
            ' spaces.
            Changelog.lGame.Text = If(LoadedForm Is Nothing, "File Not Loaded", CStr(LoadedForm.GetType.GetProperty("Info").GetValue(LoadedForm, Nothing)).Replace(vbTab, "    "))
        End If
        Changelog.ShowDialog()
    End Sub
#End Region

#Region " Form "
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InitMain()
    End Sub
    Private Sub btnChangelog_Click(sender As Object, e As EventArgs) Handles btnChangelog.Click
        ShowInformation()
    End Sub
    Private Sub btnEmulator_Click(sender As Object, e As EventArgs) Handles btnEmulator.Click
        ' When not ready, the button only reruns detection; otherwise it runs the launch sequence
        ' below.
        If Not _ready Then
            AttemptLoad()
        Else
            asm = Assembly.Load(IO.Path.GetFileNameWithoutExtension(editorFileName))
            ' Changed from "QUATALIA" to the game's code so that log lines and shared code point at the
            ' loaded editor.
            Common.LoadedNamespace = Common.GameInfo.ShortCode

            Try
                pbar.Text = "Loading Form: " & Common.LoadedNamespace & ".Main"
                If NativeMethods.GetQueueStatus(32) <> 0 Then Application.DoEvents()

                Log.AddEvent("Initializing the main form.")
                ' Passing True makes a missing type throw into the Catch block, which reports it
                ' and returns before the launcher is hidden.
                LoadedForm = Activator.CreateInstance(asm.GetType(Common.LoadedNamespace & ".Main", True))
                Log.UpdateEvent()
                pbar.Value += 1
            Catch ex As Exception
                Common.GetError(ex)
                Log.AddEvent("Failed to find assembly: " & New IO.FileInfo(editorFileName).Name)
                MessageBox.Show(String.Format("Could not load the main assembly '{0}'.", Common.LoadedNamespace & ".Main"), String.Format("Editor not found for {0} ({1})", Common.GameInfo.FullName, Common.GameInfo.Region))
                Exit Sub
            End Try

            Common.CurForm = LoadedForm

            Log.UpdateEvent()


            sw.Restart()
            pbar.Text = "Initializing..."
            If NativeMethods.GetQueueStatus(32) <> 0 Then Application.DoEvents()
            Log.AddEvent("CALL " & Common.LoadedNamespace & ".InitMain")
            ' InitMain and UpdateColors are optional: each is invoked with no arguments, and only
            ' if the editor's type exposes it.
            If LoadedForm.GetType.GetMethod("InitMain") IsNot Nothing Then LoadedForm.GetType.GetMethod("InitMain").Invoke(LoadedForm, Nothing)

            pbar.Value += 1
            pbar.Text = "Coloring..."
            If NativeMethods.GetQueueStatus(32) <> 0 Then Application.DoEvents()
            Log.AddEvent("CALL " & Common.LoadedNamespace & ".UpdateColors")
            If LoadedForm.GetType.GetMethod("UpdateColors") IsNot Nothing Then LoadedForm.GetType.GetMethod("UpdateColors").Invoke(LoadedForm, Nothing)
            Log.UpdateEvent()
            sw.Stop()

            ' Forcing the value to Maximum shows completion whatever the earlier increments
            ' reached.
            pbar.Value = pbar.Maximum
            pbar.Text = ""
            If NativeMethods.GetQueueStatus(32) <> 0 Then Application.DoEvents()
            ' StopThreads is False while the editor is open and set to True once its modal dialog
            ' returns.
            Common.StopThreads = False

            Hide()
            ' ShowDialog blocks here until the editor closes.
            LoadedForm.ShowDialog()
            Common.StopThreads = True
            Show()

            ' Detection runs again because the emulator or the game may have changed while the
            ' editor was open.
            AttemptLoad()
        End If
    End Sub
    Private Sub btnErrorLog_Click(sender As Object, e As EventArgs) Handles btnErrorLog.Click
        ErrorLog.ShowDialog()
    End Sub
    Private Sub btnTutorial_Click(sender As Object, e As EventArgs) Handles btnTutorial.Click
        Tutorial.ShowDialog()
    End Sub
    Private Sub lnkQUATALIATemp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkQUATALIATemp.LinkClicked
        ' Opens the page in the system's default handler.
        Process.Start("http://forum.example/topic/editor-launcher/")
    End Sub
    Private Sub lnkDropBox_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDropBox.LinkClicked
        Process.Start("https://files.example/share/editor-downloads")
    End Sub
#End Region
End Class
