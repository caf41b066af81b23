<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Miscellaneous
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
        Dim Label17 As Pandora.Label = New Pandora.Label()
        Dim Label18 As Pandora.Label = New Pandora.Label()
        Dim Label19 As Pandora.Label = New Pandora.Label()
        Dim Label20 As Pandora.Label = New Pandora.Label()
        Dim Label1 As Pandora.Label = New Pandora.Label()
        Dim Label2 As Pandora.Label = New Pandora.Label()
        Dim Label3 As Pandora.Label = New Pandora.Label()
        Dim Label4 As Pandora.Label = New Pandora.Label()
        Dim Label29 As Pandora.Label = New Pandora.Label()
        Dim Label5 As Pandora.Label = New Pandora.Label()
        Dim Label13 As Pandora.Label = New Pandora.Label()
        Dim Label14 As Pandora.Label = New Pandora.Label()
        Dim Label15 As Pandora.Label = New Pandora.Label()
        Dim Label16 As Pandora.Label = New Pandora.Label()
        Dim Label21 As Pandora.Label = New Pandora.Label()
        Dim Label22 As Pandora.Label = New Pandora.Label()
        Dim Label23 As Pandora.Label = New Pandora.Label()
        Dim Label24 As Pandora.Label = New Pandora.Label()
        Dim Label25 As Pandora.Label = New Pandora.Label()
        Dim Label26 As Pandora.Label = New Pandora.Label()
        Dim Label27 As Pandora.Label = New Pandora.Label()
        Me.tc = New Pandora.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.tbCursedShieldBattles = New Pandora.EditNumber()
        Me.tbCoral = New Pandora.EditNumber()
        Me.tbGil = New Pandora.EditNumber()
        Me.tbSteps = New Pandora.EditNumber()
        Me.tbTime = New Pandora.EditTime()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmbParty3 = New Pandora.EditIndex()
        Me.cmbParty2 = New Pandora.EditIndex()
        Me.cmbParty1 = New Pandora.EditIndex()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.pQuickOptions = New System.Windows.Forms.Panel()
        Me.cmbQuick = New Pandora.ComboBox()
        Me.tc.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pQuickOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label17
        '
        Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label17.Location = New System.Drawing.Point(16, 120)
        Label17.Size = New System.Drawing.Size(148, 24)
        Label17.Text = "Four"
        '
        'Label18
        '
        Label18.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label18.Location = New System.Drawing.Point(16, 92)
        Label18.Size = New System.Drawing.Size(148, 24)
        Label18.Text = "Three"
        '
        'Label19
        '
        Label19.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label19.Location = New System.Drawing.Point(16, 64)
        Label19.Size = New System.Drawing.Size(148, 24)
        Label19.Text = "Two"
        '
        'Label20
        '
        Label20.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label20.Location = New System.Drawing.Point(16, 36)
        Label20.Size = New System.Drawing.Size(148, 24)
        Label20.Text = "One"
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label1.Location = New System.Drawing.Point(4, 4)
        Label1.Size = New System.Drawing.Size(160, 24)
        Label1.Text = "Time"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label2.Location = New System.Drawing.Point(4, 116)
        Label2.Size = New System.Drawing.Size(160, 24)
        Label2.Text = "Coral Collected"
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label3.Location = New System.Drawing.Point(4, 32)
        Label3.Size = New System.Drawing.Size(160, 24)
        Label3.Text = "Steps"
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label4.Location = New System.Drawing.Point(4, 60)
        Label4.Size = New System.Drawing.Size(160, 24)
        Label4.Text = "Gil"
        '
        'Label29
        '
        Label29.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label29.Location = New System.Drawing.Point(4, 88)
        Label29.Size = New System.Drawing.Size(160, 24)
        Label29.Text = "Cursed Shield Battles"
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label5.Location = New System.Drawing.Point(16, 264)
        Label5.Size = New System.Drawing.Size(148, 24)
        Label5.Text = "Four"
        '
        'Label13
        '
        Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label13.Location = New System.Drawing.Point(16, 236)
        Label13.Size = New System.Drawing.Size(148, 24)
        Label13.Text = "Three"
        '
        'Label14
        '
        Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label14.Location = New System.Drawing.Point(16, 208)
        Label14.Size = New System.Drawing.Size(148, 24)
        Label14.Text = "Two"
        '
        'Label15
        '
        Label15.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label15.Location = New System.Drawing.Point(16, 180)
        Label15.Size = New System.Drawing.Size(148, 24)
        Label15.Text = "One"
        '
        'Label16
        '
        Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label16.Location = New System.Drawing.Point(16, 408)
        Label16.Size = New System.Drawing.Size(148, 24)
        Label16.Text = "Four"
        '
        'Label21
        '
        Label21.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label21.Location = New System.Drawing.Point(16, 380)
        Label21.Size = New System.Drawing.Size(148, 24)
        Label21.Text = "Three"
        '
        'Label22
        '
        Label22.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label22.Location = New System.Drawing.Point(16, 352)
        Label22.Size = New System.Drawing.Size(148, 24)
        Label22.Text = "Two"
        '
        'Label23
        '
        Label23.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label23.Location = New System.Drawing.Point(16, 324)
        Label23.Size = New System.Drawing.Size(148, 24)
        Label23.Text = "One"
        '
        'Label24
        '
        Label24.Bevel = True
        Label24.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.Location = New System.Drawing.Point(4, 8)
        Label24.Size = New System.Drawing.Size(360, 24)
        Label24.Text = "Group One"
        '
        'Label25
        '
        Label25.Bevel = True
        Label25.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(4, 152)
        Label25.Size = New System.Drawing.Size(360, 24)
        Label25.Text = "Group Two"
        '
        'Label26
        '
        Label26.Bevel = True
        Label26.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(4, 296)
        Label26.Size = New System.Drawing.Size(360, 24)
        Label26.Text = "Group Three"
        '
        'Label27
        '
        Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Label27.ForeColor = System.Drawing.Color.White
        Label27.Location = New System.Drawing.Point(8, 8)
        Label27.Size = New System.Drawing.Size(224, 24)
        Label27.Text = "Quick Options"
        '
        'tc
        '
        Me.tc.Controls.Add(Me.TabPage1)
        Me.tc.Controls.Add(Me.TabPage2)
        Me.tc.Controls.Add(Me.TabPage3)
        Me.tc.ItemSize = New System.Drawing.Size(252, 21)
        Me.tc.Location = New System.Drawing.Point(4, 4)
        Me.tc.Name = "tc"
        Me.tc.SelectedIndex = 0
        Me.tc.Size = New System.Drawing.Size(760, 504)
        Me.tc.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tc.TabIndex = 119
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.tbCursedShieldBattles)
        Me.TabPage1.Controls.Add(Me.tbCoral)
        Me.TabPage1.Controls.Add(Me.tbGil)
        Me.TabPage1.Controls.Add(Me.tbSteps)
        Me.TabPage1.Controls.Add(Me.tbTime)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Label29)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(752, 475)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'tbCursedShieldBattles
        '
        Me.tbCursedShieldBattles.Location = New System.Drawing.Point(164, 88)
        Me.tbCursedShieldBattles.Name = "tbCursedShieldBattles"
        Me.tbCursedShieldBattles.Ratio = "1"
        Me.tbCursedShieldBattles.Size = New System.Drawing.Size(64, 24)
        Me.tbCursedShieldBattles.TabIndex = 25
        '
        'tbCoral
        '
        Me.tbCoral.Location = New System.Drawing.Point(164, 116)
        Me.tbCoral.Name = "tbCoral"
        Me.tbCoral.Ratio = "1"
        Me.tbCoral.Size = New System.Drawing.Size(64, 24)
        Me.tbCoral.TabIndex = 24
        '
        'tbGil
        '
        Me.tbGil.Location = New System.Drawing.Point(164, 60)
        Me.tbGil.Name = "tbGil"
        Me.tbGil.Ratio = "2"
        Me.tbGil.Size = New System.Drawing.Size(132, 24)
        Me.tbGil.TabIndex = 23
        '
        'tbSteps
        '
        Me.tbSteps.Location = New System.Drawing.Point(164, 32)
        Me.tbSteps.Name = "tbSteps"
        Me.tbSteps.Ratio = "2"
        Me.tbSteps.Size = New System.Drawing.Size(132, 24)
        Me.tbSteps.TabIndex = 22
        '
        'tbTime
        '
        Me.tbTime.Headers = Nothing
        Me.tbTime.Location = New System.Drawing.Point(164, 4)
        Me.tbTime.Name = "tbTime"
        Me.tbTime.Size = New System.Drawing.Size(200, 24)
        Me.tbTime.TabIndex = 12
        Me.tbTime.Title = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.cmbParty3)
        Me.TabPage2.Controls.Add(Me.cmbParty2)
        Me.TabPage2.Controls.Add(Me.cmbParty1)
        Me.TabPage2.Controls.Add(Label26)
        Me.TabPage2.Controls.Add(Label25)
        Me.TabPage2.Controls.Add(Label24)
        Me.TabPage2.Controls.Add(Label16)
        Me.TabPage2.Controls.Add(Label21)
        Me.TabPage2.Controls.Add(Label22)
        Me.TabPage2.Controls.Add(Label23)
        Me.TabPage2.Controls.Add(Label5)
        Me.TabPage2.Controls.Add(Label13)
        Me.TabPage2.Controls.Add(Label14)
        Me.TabPage2.Controls.Add(Label15)
        Me.TabPage2.Controls.Add(Label17)
        Me.TabPage2.Controls.Add(Label18)
        Me.TabPage2.Controls.Add(Label19)
        Me.TabPage2.Controls.Add(Label20)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(752, 475)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Party"
        '
        'cmbParty3
        '
        Me.cmbParty3.Location = New System.Drawing.Point(164, 324)
        Me.cmbParty3.Name = "cmbParty3"
        Me.cmbParty3.Orientation = Pandora.EditIndex.enumOrientation.Vertical
        Me.cmbParty3.Ratio = "3,3,3,3"
        Me.cmbParty3.Size = New System.Drawing.Size(200, 108)
        Me.cmbParty3.TabIndex = 52
        '
        'cmbParty2
        '
        Me.cmbParty2.Location = New System.Drawing.Point(164, 180)
        Me.cmbParty2.Name = "cmbParty2"
        Me.cmbParty2.Orientation = Pandora.EditIndex.enumOrientation.Vertical
        Me.cmbParty2.Ratio = "3,3,3,3"
        Me.cmbParty2.Size = New System.Drawing.Size(200, 108)
        Me.cmbParty2.TabIndex = 51
        '
        'cmbParty1
        '
        Me.cmbParty1.Location = New System.Drawing.Point(164, 36)
        Me.cmbParty1.Name = "cmbParty1"
        Me.cmbParty1.Orientation = Pandora.EditIndex.enumOrientation.Vertical
        Me.cmbParty1.Ratio = "3,3,3,3"
        Me.cmbParty1.Size = New System.Drawing.Size(200, 108)
        Me.cmbParty1.TabIndex = 27
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(752, 475)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Location"
        '
        'pQuickOptions
        '
        Me.pQuickOptions.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pQuickOptions.Controls.Add(Label27)
        Me.pQuickOptions.Controls.Add(Me.cmbQuick)
        Me.pQuickOptions.Font = New System.Drawing.Font("Segoe UI", 8.5!, System.Drawing.FontStyle.Bold)
        Me.pQuickOptions.Location = New System.Drawing.Point(527, 32)
        Me.pQuickOptions.Name = "pQuickOptions"
        Me.pQuickOptions.Size = New System.Drawing.Size(240, 64)
        Me.pQuickOptions.TabIndex = 341
        Me.pQuickOptions.Visible = False
        '
        'cmbQuick
        '
        Me.cmbQuick.Formatting = Pandora.ComboBox.FormattingMode.VELVEVIA
        Me.cmbQuick.Items.AddRange(New Object() {"Maximize General Values"})
        Me.cmbQuick.Location = New System.Drawing.Point(8, 32)
        Me.cmbQuick.Name = "cmbQuick"
        Me.cmbQuick.Size = New System.Drawing.Size(224, 24)
        Me.cmbQuick.TabIndex = 103
        '
        'Miscellaneous
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 512)
        Me.Controls.Add(Me.pQuickOptions)
        Me.Controls.Add(Me.tc)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "Miscellaneous"
        Me.Text = "Miscellaneous"
        Me.tc.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.pQuickOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents tc As Pandora.TabControl
    Friend WithEvents cmbParty1 As Pandora.EditIndex
    Friend WithEvents cmbParty3 As Pandora.EditIndex
    Friend WithEvents cmbParty2 As Pandora.EditIndex
    Friend WithEvents tbTime As Pandora.EditTime
    Friend WithEvents tbCursedShieldBattles As Pandora.EditNumber
    Friend WithEvents tbCoral As Pandora.EditNumber
    Friend WithEvents tbGil As Pandora.EditNumber
    Friend WithEvents tbSteps As Pandora.EditNumber
    Friend WithEvents pQuickOptions As System.Windows.Forms.Panel
    Friend WithEvents cmbQuick As Pandora.ComboBox
End Class
