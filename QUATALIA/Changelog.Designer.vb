<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Changelog
    Inherits Pandora.EditorForm

    'UserControl overrides dispose to clean up the component list.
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
        Me.tc = New Pandora.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
        Me.lIsaac = New Pandora.Label()
        Me.tabPandora = New System.Windows.Forms.TabPage()
        Me.lPandora = New Pandora.Label()
        Me.tabGame = New System.Windows.Forms.TabPage()
        Me.lGame = New Pandora.Label()
        Me.tc.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.tabPandora.SuspendLayout()
        Me.tabGame.SuspendLayout()
        Me.SuspendLayout()
        '
        'tc
        '
        Me.tc.Controls.Add(Me.tabMain)
        Me.tc.Controls.Add(Me.tabPandora)
        Me.tc.Controls.Add(Me.tabGame)
        Me.tc.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tc.ItemSize = New System.Drawing.Size(252, 24)
        Me.tc.Location = New System.Drawing.Point(4, 4)
        Me.tc.Name = "tc"
        Me.tc.SelectedIndex = 0
        Me.tc.Size = New System.Drawing.Size(760, 504)
        Me.tc.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tc.TabIndex = 3
        '
        'tabMain
        '
        Me.tabMain.AutoScroll = True
        Me.tabMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabMain.Controls.Add(Me.lIsaac)
        Me.tabMain.Location = New System.Drawing.Point(4, 4)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Windows.Forms.Padding(4)
        Me.tabMain.Size = New System.Drawing.Size(752, 472)
        Me.tabMain.TabIndex = 2
        Me.tabMain.Text = "Main"
        '
        'lIsaac
        '
        Me.lIsaac.AutoSize = True
        Me.lIsaac.BitmapFontType = Pandora.Common.FontTypeEnum.Small
        Me.lIsaac.Location = New System.Drawing.Point(4, 4)
        Me.lIsaac.MultiLabel = False
        Me.lIsaac.Size = New System.Drawing.Size(36, 9)
        Me.lIsaac.Text = "Label1"
        Me.lIsaac.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'tabPandora
        '
        Me.tabPandora.AutoScroll = True
        Me.tabPandora.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabPandora.Controls.Add(Me.lPandora)
        Me.tabPandora.Location = New System.Drawing.Point(4, 4)
        Me.tabPandora.Name = "tabPandora"
        Me.tabPandora.Padding = New System.Windows.Forms.Padding(4)
        Me.tabPandora.Size = New System.Drawing.Size(752, 472)
        Me.tabPandora.TabIndex = 6
        Me.tabPandora.Text = "Pandora"
        '
        'lPandora
        '
        Me.lPandora.AutoSize = True
        Me.lPandora.BitmapFontType = Pandora.Common.FontTypeEnum.Small
        Me.lPandora.Location = New System.Drawing.Point(4, 4)
        Me.lPandora.MultiLabel = False
        Me.lPandora.Size = New System.Drawing.Size(36, 9)
        Me.lPandora.Text = "Label1"
        Me.lPandora.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'tabGame
        '
        Me.tabGame.AutoScroll = True
        Me.tabGame.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabGame.Controls.Add(Me.lGame)
        Me.tabGame.Location = New System.Drawing.Point(4, 4)
        Me.tabGame.Name = "tabGame"
        Me.tabGame.Size = New System.Drawing.Size(752, 472)
        Me.tabGame.TabIndex = 7
        Me.tabGame.Text = "Game"
        '
        'lGame
        '
        Me.lGame.AutoSize = True
        Me.lGame.BitmapFontType = Pandora.Common.FontTypeEnum.Small
        Me.lGame.Location = New System.Drawing.Point(4, 4)
        Me.lGame.MultiLabel = False
        Me.lGame.Size = New System.Drawing.Size(36, 9)
        Me.lGame.Text = "Label1"
        Me.lGame.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Changelog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 512)
        Me.Controls.Add(Me.tc)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Changelog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Changelog"
        Me.tc.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.tabPandora.ResumeLayout(False)
        Me.tabGame.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tc As Pandora.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents tabPandora As System.Windows.Forms.TabPage
    Friend WithEvents lIsaac As Pandora.Label
    Friend WithEvents lPandora As Pandora.Label
    Friend WithEvents tabGame As System.Windows.Forms.TabPage
    Friend WithEvents lGame As Pandora.Label

End Class
