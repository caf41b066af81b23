<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits Pandora.EditorForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnOptions = New Pandora.Button()
        Me.btnChangelog = New Pandora.Button()
        Me.lb = New Pandora.CheckedListBox()
        Me.pbar = New Pandora.ProgressBar()
        Me.btnEmulator = New Pandora.Button()
        Me.btnTutorial = New Pandora.Button()
        Me.btnErrorLog = New Pandora.Button()
        Me.lnkQUATALIATemp = New System.Windows.Forms.LinkLabel()
        Me.lnkDropBox = New System.Windows.Forms.LinkLabel()
        Me.lEmulator = New Pandora.Label()
        Me.lGame = New Pandora.Label()
        Me.lEditor = New Pandora.Label()
        Me.cmbFont = New Pandora.ComboBox()
        Dim Label6 As Pandora.Label = New Pandora.Label()
        Dim Label7 As Pandora.Label = New Pandora.Label()
        Dim Label8 As Pandora.Label = New Pandora.Label()
        Dim Label9 As Pandora.Label = New Pandora.Label()
        Me.SuspendLayout()
        '
        'btnOptions
        '
        Me.btnOptions.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.btnOptions.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Me.btnOptions.ForeColor = System.Drawing.Color.White
        Me.btnOptions.Location = New System.Drawing.Point(228, 132)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(128, 32)
        Me.btnOptions.TabIndex = 31
        Me.btnOptions.Text = "Options"
        Me.btnOptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnChangelog
        '
        Me.btnChangelog.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.btnChangelog.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Me.btnChangelog.ForeColor = System.Drawing.Color.White
        Me.btnChangelog.Location = New System.Drawing.Point(228, 168)
        Me.btnChangelog.Name = "btnChangelog"
        Me.btnChangelog.Size = New System.Drawing.Size(128, 32)
        Me.btnChangelog.TabIndex = 32
        Me.btnChangelog.Text = "Changelog"
        Me.btnChangelog.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb
        '
        Me.lb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb.CheckedAction = Nothing
        Me.lb.ColumnWidth = 0
        Me.lb.ConstantRefresh = False
        Me.lb.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb.Formatting = Pandora.ComboBox.FormattingMode.None
        Me.lb.ItemHeight = 16
        Me.lb.Location = New System.Drawing.Point(364, 4)
        Me.lb.MultiColumn = False
        Me.lb.Name = "lb"
        Me.lb.SelectionMode = Pandora.ComboBox.SelectionModeEnum.MultiSimple
        Me.lb.Size = New System.Drawing.Size(352, 196)
        Me.lb.TabIndex = 35
        '
        'pbar
        '
        Me.pbar.Location = New System.Drawing.Point(4, 4)
        Me.pbar.Maximum = 100
        Me.pbar.Minimum = 0
        Me.pbar.Name = "pbar"
        Me.pbar.Size = New System.Drawing.Size(352, 64)
        Me.pbar.TabIndex = 36
        Me.pbar.Value = 0
        Me.pbar.Visible = False
        '
        'btnEmulator
        '
        Me.btnEmulator.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.btnEmulator.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Me.btnEmulator.ForeColor = System.Drawing.Color.White
        Me.btnEmulator.Location = New System.Drawing.Point(4, 4)
        Me.btnEmulator.Name = "btnEmulator"
        Me.btnEmulator.Size = New System.Drawing.Size(352, 64)
        Me.btnEmulator.TabIndex = 37
        Me.btnEmulator.Text = "btnEmulator"
        Me.btnEmulator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTutorial
        '
        Me.btnTutorial.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.btnTutorial.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Me.btnTutorial.ForeColor = System.Drawing.Color.White
        Me.btnTutorial.Location = New System.Drawing.Point(228, 132)
        Me.btnTutorial.Name = "btnTutorial"
        Me.btnTutorial.Size = New System.Drawing.Size(128, 32)
        Me.btnTutorial.TabIndex = 38
        Me.btnTutorial.Text = "Help Guide"
        Me.btnTutorial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnErrorLog
        '
        Me.btnErrorLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.btnErrorLog.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Me.btnErrorLog.ForeColor = System.Drawing.Color.White
        Me.btnErrorLog.Location = New System.Drawing.Point(228, 204)
        Me.btnErrorLog.Name = "btnErrorLog"
        Me.btnErrorLog.Size = New System.Drawing.Size(128, 32)
        Me.btnErrorLog.TabIndex = 40
        Me.btnErrorLog.Text = "Event Log"
        Me.btnErrorLog.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnkQUATALIATemp
        '
        Me.lnkQUATALIATemp.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkQUATALIATemp.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkQUATALIATemp.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkQUATALIATemp.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkQUATALIATemp.Location = New System.Drawing.Point(8, 212)
        Me.lnkQUATALIATemp.Name = "lnkQUATALIATemp"
        Me.lnkQUATALIATemp.Size = New System.Drawing.Size(104, 17)
        Me.lnkQUATALIATemp.TabIndex = 43
        Me.lnkQUATALIATemp.TabStop = True
        Me.lnkQUATALIATemp.Text = "QUATALIATemp Forum"
        Me.lnkQUATALIATemp.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        '
        'lnkDropBox
        '
        Me.lnkDropBox.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkDropBox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDropBox.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDropBox.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkDropBox.Location = New System.Drawing.Point(8, 196)
        Me.lnkDropBox.Name = "lnkDropBox"
        Me.lnkDropBox.Size = New System.Drawing.Size(59, 17)
        Me.lnkDropBox.TabIndex = 42
        Me.lnkDropBox.TabStop = True
        Me.lnkDropBox.Text = "DropBox"
        Me.lnkDropBox.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        '
        'Label6
        '
        Label6.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Label6.Location = New System.Drawing.Point(8, 132)
        Label6.MultiLabel = False
        Label6.Size = New System.Drawing.Size(64, 16)
        Label6.Text = "Emulator:"
        '
        'lEmulator
        '
        Me.lEmulator.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Me.lEmulator.ForeColor = System.Drawing.Color.White
        Me.lEmulator.Location = New System.Drawing.Point(76, 132)
        Me.lEmulator.MultiLabel = False
        Me.lEmulator.Size = New System.Drawing.Size(128, 16)
        Me.lEmulator.Text = "Detected!"
        '
        'lGame
        '
        Me.lGame.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Me.lGame.ForeColor = System.Drawing.Color.White
        Me.lGame.Location = New System.Drawing.Point(76, 148)
        Me.lGame.MultiLabel = False
        Me.lGame.Size = New System.Drawing.Size(128, 16)
        Me.lGame.Text = "Not Detected!"
        '
        'Label7
        '
        Label7.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Label7.Location = New System.Drawing.Point(8, 148)
        Label7.MultiLabel = False
        Label7.Size = New System.Drawing.Size(64, 16)
        Label7.Text = "Game:"
        '
        'lEditor
        '
        Me.lEditor.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Me.lEditor.ForeColor = System.Drawing.Color.White
        Me.lEditor.Location = New System.Drawing.Point(76, 164)
        Me.lEditor.MultiLabel = False
        Me.lEditor.Size = New System.Drawing.Size(128, 16)
        Me.lEditor.Text = "Not Detected!"
        '
        'Label8
        '
        Label8.BitmapFontType = Pandora.Common.FontTypeEnum.Terminal
        Label8.Location = New System.Drawing.Point(8, 164)
        Label8.MultiLabel = False
        Label8.Size = New System.Drawing.Size(64, 16)
        Label8.Text = "Editor:"
        '
        'cmbFont
        '
        Me.cmbFont.Formatting = Pandora.ComboBox.FormattingMode.Formatted
        Me.cmbFont.Items.AddRange(New Object() {"PCBIOS", "Terminal", "Custom"})
        Me.cmbFont.Location = New System.Drawing.Point(76, 72)
        Me.cmbFont.Name = "cmbFont"
        Me.cmbFont.Size = New System.Drawing.Size(280, 24)
        Me.cmbFont.TabIndex = 44
        '
        'Label9
        '
        Label9.BitmapFontType = Pandora.Common.FontTypeEnum.Standard
        Label9.Location = New System.Drawing.Point(8, 76)
        Label9.MultiLabel = False
        Label9.Size = New System.Drawing.Size(64, 16)
        Label9.Text = "Font"
        '
        'Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(360, 240)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.pbar)
        Me.Controls.Add(Me.cmbFont)
        Me.Controls.Add(Me.lEditor)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.lGame)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.lEmulator)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.lnkQUATALIATemp)
        Me.Controls.Add(Me.lnkDropBox)
        Me.Controls.Add(Me.btnErrorLog)
        Me.Controls.Add(Me.btnTutorial)
        Me.Controls.Add(Me.btnChangelog)
        Me.Controls.Add(Me.btnOptions)
        Me.Controls.Add(Me.lb)
        Me.Controls.Add(Me.btnEmulator)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QUATALIA Main"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOptions As Pandora.Button
    Friend WithEvents btnChangelog As Pandora.Button
    Friend WithEvents lb As Pandora.CheckedListBox
    Friend WithEvents pbar As Pandora.ProgressBar
    Friend WithEvents btnEmulator As Pandora.Button
    Friend WithEvents btnTutorial As Pandora.Button
    Friend WithEvents btnErrorLog As Pandora.Button
    Friend WithEvents lnkQUATALIATemp As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkDropBox As System.Windows.Forms.LinkLabel
    Friend WithEvents lEmulator As Pandora.Label
    Friend WithEvents lGame As Pandora.Label
    Friend WithEvents lEditor As Pandora.Label
    Friend WithEvents cmbFont As Pandora.ComboBox
End Class
