Imports Pandora

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tutorial
    Inherits EditorForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tutorial))
        Me.tc = New Pandora.TabControl()
        Me.tabHome = New System.Windows.Forms.TabPage()
        Me.Label117 = New Pandora.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.lnkQUATALIATemp = New System.Windows.Forms.LinkLabel()
        Me.lnkDropBox = New System.Windows.Forms.LinkLabel()
        Me.tabGeneral = New System.Windows.Forms.TabPage()
        Me.Label116 = New Pandora.Label()
        Me.Label2 = New Pandora.Label()
        Me.Label16 = New Pandora.Label()
        Me.tabBitField = New System.Windows.Forms.TabPage()
        Me.Label14 = New Pandora.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New Pandora.Label()
        Me.Label29 = New Pandora.Label()
        Me.pBitField1 = New System.Windows.Forms.Panel()
        Me.Label34 = New Pandora.Label()
        Me.Label35 = New Pandora.Label()
        Me.Label20 = New Pandora.Label()
        Me.Label22 = New Pandora.Label()
        Me.Label23 = New Pandora.Label()
        Me.Label24 = New Pandora.Label()
        Me.Label26 = New Pandora.Label()
        Me.Label27 = New Pandora.Label()
        Me.pbBitField1 = New System.Windows.Forms.PictureBox()
        Me.pBitField2 = New System.Windows.Forms.Panel()
        Me.Label103 = New Pandora.Label()
        Me.Label31 = New Pandora.Label()
        Me.Label102 = New Pandora.Label()
        Me.Label30 = New Pandora.Label()
        Me.Label32 = New Pandora.Label()
        Me.Label33 = New Pandora.Label()
        Me.pbBitField2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.tabBitFlag = New System.Windows.Forms.TabPage()
        Me.Label77 = New Pandora.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label88 = New Pandora.Label()
        Me.Label89 = New Pandora.Label()
        Me.pBitFlag1 = New System.Windows.Forms.Panel()
        Me.Label90 = New Pandora.Label()
        Me.Label91 = New Pandora.Label()
        Me.Label92 = New Pandora.Label()
        Me.Label93 = New Pandora.Label()
        Me.Label94 = New Pandora.Label()
        Me.Label95 = New Pandora.Label()
        Me.pbBitFlag1 = New System.Windows.Forms.PictureBox()
        Me.pBitFlag2 = New System.Windows.Forms.Panel()
        Me.Label97 = New Pandora.Label()
        Me.Label99 = New Pandora.Label()
        Me.Label104 = New Pandora.Label()
        Me.Label105 = New Pandora.Label()
        Me.Label96 = New Pandora.Label()
        Me.Label98 = New Pandora.Label()
        Me.pbBitFlag2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.tabCustomText = New System.Windows.Forms.TabPage()
        Me.Label37 = New Pandora.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New Pandora.Label()
        Me.Label49 = New Pandora.Label()
        Me.pCustomText1 = New System.Windows.Forms.Panel()
        Me.Label60 = New Pandora.Label()
        Me.Label50 = New Pandora.Label()
        Me.Label51 = New Pandora.Label()
        Me.Label52 = New Pandora.Label()
        Me.Label53 = New Pandora.Label()
        Me.Label54 = New Pandora.Label()
        Me.Label55 = New Pandora.Label()
        Me.pbCustomText1 = New System.Windows.Forms.PictureBox()
        Me.pCustomText2 = New System.Windows.Forms.Panel()
        Me.Label57 = New Pandora.Label()
        Me.Label59 = New Pandora.Label()
        Me.Label106 = New Pandora.Label()
        Me.Label107 = New Pandora.Label()
        Me.Label56 = New Pandora.Label()
        Me.Label58 = New Pandora.Label()
        Me.pbCustomText2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.tabIndexEdit = New System.Windows.Forms.TabPage()
        Me.Label25 = New Pandora.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New Pandora.Label()
        Me.Label36 = New Pandora.Label()
        Me.pIndex1 = New System.Windows.Forms.Panel()
        Me.Label41 = New Pandora.Label()
        Me.Label44 = New Pandora.Label()
        Me.Label39 = New Pandora.Label()
        Me.Label40 = New Pandora.Label()
        Me.Label42 = New Pandora.Label()
        Me.Label43 = New Pandora.Label()
        Me.pbIndex1 = New System.Windows.Forms.PictureBox()
        Me.pIndex2 = New System.Windows.Forms.Panel()
        Me.Label46 = New Pandora.Label()
        Me.Label48 = New Pandora.Label()
        Me.Label108 = New Pandora.Label()
        Me.Label109 = New Pandora.Label()
        Me.Label45 = New Pandora.Label()
        Me.Label47 = New Pandora.Label()
        Me.pbIndex2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.tabNumber = New System.Windows.Forms.TabPage()
        Me.Label15 = New Pandora.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New Pandora.Label()
        Me.Label3 = New Pandora.Label()
        Me.pNumber1 = New System.Windows.Forms.Panel()
        Me.Label10 = New Pandora.Label()
        Me.Label11 = New Pandora.Label()
        Me.Label5 = New Pandora.Label()
        Me.Label6 = New Pandora.Label()
        Me.Label4 = New Pandora.Label()
        Me.Label9 = New Pandora.Label()
        Me.Label7 = New Pandora.Label()
        Me.Label8 = New Pandora.Label()
        Me.pbNumber1 = New System.Windows.Forms.PictureBox()
        Me.pNumber2 = New System.Windows.Forms.Panel()
        Me.Label12 = New Pandora.Label()
        Me.Label19 = New Pandora.Label()
        Me.Label110 = New Pandora.Label()
        Me.Label111 = New Pandora.Label()
        Me.Label21 = New Pandora.Label()
        Me.Label18 = New Pandora.Label()
        Me.pbNumber2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tabPlainText = New System.Windows.Forms.TabPage()
        Me.Label61 = New Pandora.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label62 = New Pandora.Label()
        Me.Label63 = New Pandora.Label()
        Me.pPlainText1 = New System.Windows.Forms.Panel()
        Me.Label65 = New Pandora.Label()
        Me.Label66 = New Pandora.Label()
        Me.Label67 = New Pandora.Label()
        Me.Label68 = New Pandora.Label()
        Me.Label69 = New Pandora.Label()
        Me.Label70 = New Pandora.Label()
        Me.pbPlainText1 = New System.Windows.Forms.PictureBox()
        Me.pPlainText2 = New System.Windows.Forms.Panel()
        Me.Label72 = New Pandora.Label()
        Me.Label74 = New Pandora.Label()
        Me.Label112 = New Pandora.Label()
        Me.Label113 = New Pandora.Label()
        Me.Label71 = New Pandora.Label()
        Me.Label73 = New Pandora.Label()
        Me.pbPlainText2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.tabTime = New System.Windows.Forms.TabPage()
        Me.Label64 = New Pandora.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label75 = New Pandora.Label()
        Me.Label76 = New Pandora.Label()
        Me.pTime1 = New System.Windows.Forms.Panel()
        Me.Label100 = New Pandora.Label()
        Me.Label101 = New Pandora.Label()
        Me.Label78 = New Pandora.Label()
        Me.Label79 = New Pandora.Label()
        Me.Label80 = New Pandora.Label()
        Me.Label81 = New Pandora.Label()
        Me.Label82 = New Pandora.Label()
        Me.Label83 = New Pandora.Label()
        Me.pbTime1 = New System.Windows.Forms.PictureBox()
        Me.pTime2 = New System.Windows.Forms.Panel()
        Me.Label85 = New Pandora.Label()
        Me.Label87 = New Pandora.Label()
        Me.Label114 = New Pandora.Label()
        Me.Label115 = New Pandora.Label()
        Me.Label84 = New Pandora.Label()
        Me.Label86 = New Pandora.Label()
        Me.pbTime2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.tc.SuspendLayout()
        Me.tabHome.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.tabBitField.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pBitField1.SuspendLayout()
        CType(Me.pbBitField1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pBitField2.SuspendLayout()
        CType(Me.pbBitField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBitFlag.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pBitFlag1.SuspendLayout()
        CType(Me.pbBitFlag1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pBitFlag2.SuspendLayout()
        CType(Me.pbBitFlag2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCustomText.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pCustomText1.SuspendLayout()
        CType(Me.pbCustomText1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pCustomText2.SuspendLayout()
        CType(Me.pbCustomText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabIndexEdit.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pIndex1.SuspendLayout()
        CType(Me.pbIndex1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pIndex2.SuspendLayout()
        CType(Me.pbIndex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNumber.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pNumber1.SuspendLayout()
        CType(Me.pbNumber1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pNumber2.SuspendLayout()
        CType(Me.pbNumber2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPlainText.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pPlainText1.SuspendLayout()
        CType(Me.pbPlainText1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pPlainText2.SuspendLayout()
        CType(Me.pbPlainText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTime.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTime1.SuspendLayout()
        CType(Me.pbTime1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTime2.SuspendLayout()
        CType(Me.pbTime2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tc
        '
        Me.tc.Controls.Add(Me.tabHome)
        Me.tc.Controls.Add(Me.tabGeneral)
        Me.tc.Controls.Add(Me.tabBitField)
        Me.tc.Controls.Add(Me.tabBitFlag)
        Me.tc.Controls.Add(Me.tabCustomText)
        Me.tc.Controls.Add(Me.tabIndexEdit)
        Me.tc.Controls.Add(Me.tabNumber)
        Me.tc.Controls.Add(Me.tabPlainText)
        Me.tc.Controls.Add(Me.tabTime)
        Me.tc.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tc.ItemSize = New System.Drawing.Size(84, 24)
        Me.tc.Location = New System.Drawing.Point(4, 4)
        Me.tc.Name = "tc"
        Me.tc.SelectedIndex = 0
        Me.tc.Size = New System.Drawing.Size(760, 504)
        Me.tc.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tc.TabIndex = 3
        '
        'tabHome
        '
        Me.tabHome.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabHome.Controls.Add(Me.Label117)
        Me.tabHome.Controls.Add(Me.LinkLabel2)
        Me.tabHome.Controls.Add(Me.lnkQUATALIATemp)
        Me.tabHome.Controls.Add(Me.lnkDropBox)
        Me.tabHome.Location = New System.Drawing.Point(4, 4)
        Me.tabHome.Name = "tabHome"
        Me.tabHome.Size = New System.Drawing.Size(752, 472)
        Me.tabHome.TabIndex = 14
        Me.tabHome.Text = "Home"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(4, 8)
        Me.Label117.Size = New System.Drawing.Size(736, 288)
        Me.Label117.Text = resources.GetString("Label117.Text")
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Enabled = False
        Me.LinkLabel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(544, 448)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(39, 17)
        Me.LinkLabel2.TabIndex = 15
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Email"
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        '
        'lnkQUATALIATemp
        '
        Me.lnkQUATALIATemp.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkQUATALIATemp.AutoSize = True
        Me.lnkQUATALIATemp.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkQUATALIATemp.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkQUATALIATemp.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkQUATALIATemp.Location = New System.Drawing.Point(324, 448)
        Me.lnkQUATALIATemp.Name = "lnkQUATALIATemp"
        Me.lnkQUATALIATemp.Size = New System.Drawing.Size(104, 17)
        Me.lnkQUATALIATemp.TabIndex = 14
        Me.lnkQUATALIATemp.TabStop = True
        Me.lnkQUATALIATemp.Text = "QUATALIATemp Forum"
        Me.lnkQUATALIATemp.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        '
        'lnkDropBox
        '
        Me.lnkDropBox.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkDropBox.AutoSize = True
        Me.lnkDropBox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDropBox.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDropBox.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkDropBox.Location = New System.Drawing.Point(160, 448)
        Me.lnkDropBox.Name = "lnkDropBox"
        Me.lnkDropBox.Size = New System.Drawing.Size(59, 17)
        Me.lnkDropBox.TabIndex = 13
        Me.lnkDropBox.TabStop = True
        Me.lnkDropBox.Text = "DropBox"
        Me.lnkDropBox.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        '
        'tabGeneral
        '
        Me.tabGeneral.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabGeneral.Controls.Add(Me.Label116)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Controls.Add(Me.Label16)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 4)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(752, 472)
        Me.tabGeneral.TabIndex = 12
        Me.tabGeneral.Text = "General"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(8, 48)
        Me.Label116.Size = New System.Drawing.Size(736, 328)
        Me.Label116.Text = resources.GetString("Label116.Text")
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(4, 0)
        Me.Label2.Size = New System.Drawing.Size(200, 24)
        Me.Label2.Text = "Help Guide"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(212, 0)
        Me.Label16.Size = New System.Drawing.Size(540, 24)
        Me.Label16.Text = "Introduces you to the various editing controls."
        '
        'tabBitField
        '
        Me.tabBitField.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabBitField.Controls.Add(Me.Label14)
        Me.tabBitField.Controls.Add(Me.PictureBox3)
        Me.tabBitField.Controls.Add(Me.Label17)
        Me.tabBitField.Controls.Add(Me.Label29)
        Me.tabBitField.Controls.Add(Me.pBitField1)
        Me.tabBitField.Controls.Add(Me.pBitField2)
        Me.tabBitField.Location = New System.Drawing.Point(4, 4)
        Me.tabBitField.Name = "tabBitField"
        Me.tabBitField.Size = New System.Drawing.Size(752, 472)
        Me.tabBitField.TabIndex = 7
        Me.tabBitField.Text = "BitField"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(212, 32)
        Me.Label14.Size = New System.Drawing.Size(540, 48)
        Me.Label14.Text = "Shows the current number of set bits compared to the total number of bits."
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.BitField
        Me.PictureBox3.Location = New System.Drawing.Point(4, 44)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(200, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 49
        Me.PictureBox3.TabStop = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(4, 0)
        Me.Label17.Size = New System.Drawing.Size(200, 24)
        Me.Label17.Text = "BitField Editor"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(212, 0)
        Me.Label29.Size = New System.Drawing.Size(540, 24)
        Me.Label29.Text = "Allows editing of a sequence of bits."
        '
        'pBitField1
        '
        Me.pBitField1.Controls.Add(Me.Label34)
        Me.pBitField1.Controls.Add(Me.Label35)
        Me.pBitField1.Controls.Add(Me.Label20)
        Me.pBitField1.Controls.Add(Me.Label22)
        Me.pBitField1.Controls.Add(Me.Label23)
        Me.pBitField1.Controls.Add(Me.Label24)
        Me.pBitField1.Controls.Add(Me.Label26)
        Me.pBitField1.Controls.Add(Me.Label27)
        Me.pBitField1.Controls.Add(Me.pbBitField1)
        Me.pBitField1.Location = New System.Drawing.Point(4, 80)
        Me.pBitField1.Name = "pBitField1"
        Me.pBitField1.Size = New System.Drawing.Size(748, 384)
        Me.pBitField1.TabIndex = 47
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(368, 172)
        Me.Label34.Size = New System.Drawing.Size(96, 40)
        Me.Label34.Text = "Filter:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ListBox:"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(476, 172)
        Me.Label35.Size = New System.Drawing.Size(272, 40)
        Me.Label35.Text = "Filters the list." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "List of bits in this BitField. Click to toggle bits."
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(476, 316)
        Me.Label20.Size = New System.Drawing.Size(272, 32)
        Me.Label20.Text = "Sets all the bits in the BitField to True." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sets all the bits in the BitField to" & _
    " False."
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(368, 316)
        Me.Label22.Size = New System.Drawing.Size(96, 32)
        Me.Label22.Text = "All:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "None:"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(368, 12)
        Me.Label23.Size = New System.Drawing.Size(96, 40)
        Me.Label23.Text = "Top Left:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Center:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Right:"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(476, 352)
        Me.Label24.Size = New System.Drawing.Size(272, 32)
        Me.Label24.Text = "Closes the dialog, discarding changes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Closes the dialog, commiting change" & _
    "s."
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(368, 352)
        Me.Label26.Size = New System.Drawing.Size(96, 32)
        Me.Label26.Text = "Cancel:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept:"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(476, 12)
        Me.Label27.Size = New System.Drawing.Size(272, 40)
        Me.Label27.Text = "WriteOnly shows only when enabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type of value being edited." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking the el" & _
    "lipsis switches views. Try it!"
        '
        'pbBitField1
        '
        Me.pbBitField1.Image = My.Resources.Resources.BitField1
        Me.pbBitField1.Location = New System.Drawing.Point(0, 0)
        Me.pbBitField1.Name = "pbBitField1"
        Me.pbBitField1.Size = New System.Drawing.Size(360, 384)
        Me.pbBitField1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbBitField1.TabIndex = 7
        Me.pbBitField1.TabStop = False
        '
        'pBitField2
        '
        Me.pBitField2.Controls.Add(Me.Label103)
        Me.pBitField2.Controls.Add(Me.Label31)
        Me.pBitField2.Controls.Add(Me.Label102)
        Me.pBitField2.Controls.Add(Me.Label30)
        Me.pBitField2.Controls.Add(Me.Label32)
        Me.pBitField2.Controls.Add(Me.Label33)
        Me.pBitField2.Controls.Add(Me.pbBitField2)
        Me.pBitField2.Controls.Add(Me.PictureBox6)
        Me.pBitField2.Location = New System.Drawing.Point(4, 80)
        Me.pBitField2.Name = "pBitField2"
        Me.pBitField2.Size = New System.Drawing.Size(748, 384)
        Me.pBitField2.TabIndex = 48
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(368, 160)
        Me.Label103.Size = New System.Drawing.Size(96, 64)
        Me.Label103.Text = "Offset:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Count:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Invert:"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(368, 292)
        Me.Label31.Size = New System.Drawing.Size(96, 64)
        Me.Label31.Text = "Calls:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threads:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(468, 292)
        Me.Label102.Size = New System.Drawing.Size(280, 64)
        Me.Label102.Text = "Number of time the Read / Edit action was called." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of time spent reading / editing, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Average time spent per call, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number of threads created by this " & _
    "control."
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(368, 72)
        Me.Label30.Size = New System.Drawing.Size(380, 40)
        Me.Label30.Text = "Description, if available."
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(368, 4)
        Me.Label32.Size = New System.Drawing.Size(380, 40)
        Me.Label32.Text = "Click the ellipsis to change views!"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(468, 160)
        Me.Label33.Size = New System.Drawing.Size(280, 64)
        Me.Label33.Text = "Offset, in memory, at which the BitField starts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit, in the Offset," & _
    " at which the BitField starts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of bits in the BitField." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Whether to Inv" & _
    "ert the bit state."
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'pbBitField2
        '
        Me.pbBitField2.Image = My.Resources.Resources.BitField2
        Me.pbBitField2.Location = New System.Drawing.Point(0, 0)
        Me.pbBitField2.Name = "pbBitField2"
        Me.pbBitField2.Size = New System.Drawing.Size(360, 384)
        Me.pbBitField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbBitField2.TabIndex = 18
        Me.pbBitField2.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.Number1
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(360, 384)
        Me.PictureBox6.TabIndex = 7
        Me.PictureBox6.TabStop = False
        '
        'tabBitFlag
        '
        Me.tabBitFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabBitFlag.Controls.Add(Me.Label77)
        Me.tabBitFlag.Controls.Add(Me.PictureBox23)
        Me.tabBitFlag.Controls.Add(Me.Label88)
        Me.tabBitFlag.Controls.Add(Me.Label89)
        Me.tabBitFlag.Controls.Add(Me.pBitFlag1)
        Me.tabBitFlag.Controls.Add(Me.pBitFlag2)
        Me.tabBitFlag.Location = New System.Drawing.Point(4, 4)
        Me.tabBitFlag.Name = "tabBitFlag"
        Me.tabBitFlag.Size = New System.Drawing.Size(752, 472)
        Me.tabBitFlag.TabIndex = 8
        Me.tabBitFlag.Text = "BitFlag"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(212, 32)
        Me.Label77.Size = New System.Drawing.Size(540, 48)
        Me.Label77.Text = "Shows the state of the bit. If the bit is set, the background will be filled in." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "May also contain descripti" & _
    "ve text, when necessary."
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.BitFlag
        Me.PictureBox23.Location = New System.Drawing.Point(4, 44)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(64, 24)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 55
        Me.PictureBox23.TabStop = False
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(4, 0)
        Me.Label88.Size = New System.Drawing.Size(200, 24)
        Me.Label88.Text = "BitFlag Editor"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(212, 0)
        Me.Label89.Size = New System.Drawing.Size(540, 24)
        Me.Label89.Text = "Allows editing a single bit."
        '
        'pBitFlag1
        '
        Me.pBitFlag1.Controls.Add(Me.Label90)
        Me.pBitFlag1.Controls.Add(Me.Label91)
        Me.pBitFlag1.Controls.Add(Me.Label92)
        Me.pBitFlag1.Controls.Add(Me.Label93)
        Me.pBitFlag1.Controls.Add(Me.Label94)
        Me.pBitFlag1.Controls.Add(Me.Label95)
        Me.pBitFlag1.Controls.Add(Me.pbBitFlag1)
        Me.pBitFlag1.Location = New System.Drawing.Point(4, 80)
        Me.pBitFlag1.Name = "pBitFlag1"
        Me.pBitFlag1.Size = New System.Drawing.Size(748, 384)
        Me.pBitFlag1.TabIndex = 53
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(368, 172)
        Me.Label90.Size = New System.Drawing.Size(96, 40)
        Me.Label90.Text = "New Value:"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(476, 172)
        Me.Label91.Size = New System.Drawing.Size(272, 40)
        Me.Label91.Text = "Toggle the CheckBox to toggle the state of the bit."
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(368, 12)
        Me.Label92.Size = New System.Drawing.Size(96, 40)
        Me.Label92.Text = "Top Left:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Center:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Right:"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(476, 352)
        Me.Label93.Size = New System.Drawing.Size(272, 32)
        Me.Label93.Text = "Closes the dialog, discarding changes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Closes the dialog, commiting change" & _
    "s."
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(368, 352)
        Me.Label94.Size = New System.Drawing.Size(96, 32)
        Me.Label94.Text = "Cancel:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept:"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(476, 12)
        Me.Label95.Size = New System.Drawing.Size(272, 40)
        Me.Label95.Text = "WriteOnly shows only when enabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type of value being edited." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking the el" & _
    "lipsis switches views. Try it!"
        '
        'pbBitFlag1
        '
        Me.pbBitFlag1.Image = My.Resources.Resources.BitFlag1
        Me.pbBitFlag1.Location = New System.Drawing.Point(0, 0)
        Me.pbBitFlag1.Name = "pbBitFlag1"
        Me.pbBitFlag1.Size = New System.Drawing.Size(360, 384)
        Me.pbBitFlag1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbBitFlag1.TabIndex = 7
        Me.pbBitFlag1.TabStop = False
        '
        'pBitFlag2
        '
        Me.pBitFlag2.Controls.Add(Me.Label97)
        Me.pBitFlag2.Controls.Add(Me.Label99)
        Me.pBitFlag2.Controls.Add(Me.Label104)
        Me.pBitFlag2.Controls.Add(Me.Label105)
        Me.pBitFlag2.Controls.Add(Me.Label96)
        Me.pBitFlag2.Controls.Add(Me.Label98)
        Me.pBitFlag2.Controls.Add(Me.pbBitFlag2)
        Me.pBitFlag2.Controls.Add(Me.PictureBox26)
        Me.pBitFlag2.Location = New System.Drawing.Point(4, 80)
        Me.pBitFlag2.Name = "pBitFlag2"
        Me.pBitFlag2.Size = New System.Drawing.Size(748, 384)
        Me.pBitFlag2.TabIndex = 54
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(368, 160)
        Me.Label97.Size = New System.Drawing.Size(96, 64)
        Me.Label97.Text = "Offset:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Invert:"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(368, 292)
        Me.Label99.Size = New System.Drawing.Size(96, 64)
        Me.Label99.Text = "Calls:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threads:"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(468, 292)
        Me.Label104.Size = New System.Drawing.Size(280, 64)
        Me.Label104.Text = "Number of time the Read / Edit action was called." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of time spent reading / editing, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Average time spent per call, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number of threads created by this " & _
    "control."
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(468, 160)
        Me.Label105.Size = New System.Drawing.Size(280, 64)
        Me.Label105.Text = "Offset, in memory, which contains the Bit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit, in the Offset, which we need." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Whether to Invert the " & _
    "bit state."
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(368, 72)
        Me.Label96.Size = New System.Drawing.Size(380, 40)
        Me.Label96.Text = "Description, if available."
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(368, 4)
        Me.Label98.Size = New System.Drawing.Size(380, 40)
        Me.Label98.Text = "Click the ellipsis to change views!"
        '
        'pbBitFlag2
        '
        Me.pbBitFlag2.Image = My.Resources.Resources.BitFlag2
        Me.pbBitFlag2.Location = New System.Drawing.Point(0, 0)
        Me.pbBitFlag2.Name = "pbBitFlag2"
        Me.pbBitFlag2.Size = New System.Drawing.Size(360, 384)
        Me.pbBitFlag2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbBitFlag2.TabIndex = 18
        Me.pbBitFlag2.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = My.Resources.Resources.Number1
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox26.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(360, 384)
        Me.PictureBox26.TabIndex = 7
        Me.PictureBox26.TabStop = False
        '
        'tabCustomText
        '
        Me.tabCustomText.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabCustomText.Controls.Add(Me.Label37)
        Me.tabCustomText.Controls.Add(Me.PictureBox11)
        Me.tabCustomText.Controls.Add(Me.Label38)
        Me.tabCustomText.Controls.Add(Me.Label49)
        Me.tabCustomText.Controls.Add(Me.pCustomText1)
        Me.tabCustomText.Controls.Add(Me.pCustomText2)
        Me.tabCustomText.Location = New System.Drawing.Point(4, 4)
        Me.tabCustomText.Name = "tabCustomText"
        Me.tabCustomText.Size = New System.Drawing.Size(752, 472)
        Me.tabCustomText.TabIndex = 9
        Me.tabCustomText.Text = "CustomText"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(212, 32)
        Me.Label37.Size = New System.Drawing.Size(540, 48)
        Me.Label37.Text = "Shows the current text value."
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.Text
        Me.PictureBox11.Location = New System.Drawing.Point(4, 44)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(200, 24)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 55
        Me.PictureBox11.TabStop = False
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(4, 0)
        Me.Label38.Size = New System.Drawing.Size(200, 24)
        Me.Label38.Text = "CustomText Editor"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(212, 0)
        Me.Label49.Size = New System.Drawing.Size(540, 24)
        Me.Label49.Text = "Allows editing strings that use a custom character map."
        '
        'pCustomText1
        '
        Me.pCustomText1.Controls.Add(Me.Label60)
        Me.pCustomText1.Controls.Add(Me.Label50)
        Me.pCustomText1.Controls.Add(Me.Label51)
        Me.pCustomText1.Controls.Add(Me.Label52)
        Me.pCustomText1.Controls.Add(Me.Label53)
        Me.pCustomText1.Controls.Add(Me.Label54)
        Me.pCustomText1.Controls.Add(Me.Label55)
        Me.pCustomText1.Controls.Add(Me.pbCustomText1)
        Me.pCustomText1.Location = New System.Drawing.Point(4, 80)
        Me.pCustomText1.Name = "pCustomText1"
        Me.pCustomText1.Size = New System.Drawing.Size(748, 384)
        Me.pCustomText1.TabIndex = 53
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(476, 212)
        Me.Label60.Size = New System.Drawing.Size(272, 40)
        Me.Label60.Text = "Please note that using invalid characters are replaced with a null."
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(368, 172)
        Me.Label50.Size = New System.Drawing.Size(96, 40)
        Me.Label50.Text = "New Value:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Char. Map:"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(476, 172)
        Me.Label51.Size = New System.Drawing.Size(272, 40)
        Me.Label51.Text = "Enter a new text value." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click the characters to paste them to the TextBox." & _
    ""
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(368, 12)
        Me.Label52.Size = New System.Drawing.Size(96, 40)
        Me.Label52.Text = "Top Left:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Center:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Right:"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(476, 352)
        Me.Label53.Size = New System.Drawing.Size(272, 32)
        Me.Label53.Text = "Closes the dialog, discarding changes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Closes the dialog, commiting change" & _
    "s."
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(368, 352)
        Me.Label54.Size = New System.Drawing.Size(96, 32)
        Me.Label54.Text = "Cancel:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept:"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(476, 12)
        Me.Label55.Size = New System.Drawing.Size(272, 40)
        Me.Label55.Text = "WriteOnly shows only when enabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type of value being edited." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking the el" & _
    "lipsis switches views. Try it!"
        '
        'pbCustomText1
        '
        Me.pbCustomText1.Image = My.Resources.Resources.CustomText1
        Me.pbCustomText1.Location = New System.Drawing.Point(0, 0)
        Me.pbCustomText1.Name = "pbCustomText1"
        Me.pbCustomText1.Size = New System.Drawing.Size(360, 384)
        Me.pbCustomText1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbCustomText1.TabIndex = 7
        Me.pbCustomText1.TabStop = False
        '
        'pCustomText2
        '
        Me.pCustomText2.Controls.Add(Me.Label57)
        Me.pCustomText2.Controls.Add(Me.Label59)
        Me.pCustomText2.Controls.Add(Me.Label106)
        Me.pCustomText2.Controls.Add(Me.Label107)
        Me.pCustomText2.Controls.Add(Me.Label56)
        Me.pCustomText2.Controls.Add(Me.Label58)
        Me.pCustomText2.Controls.Add(Me.pbCustomText2)
        Me.pCustomText2.Controls.Add(Me.PictureBox14)
        Me.pCustomText2.Location = New System.Drawing.Point(4, 80)
        Me.pCustomText2.Name = "pCustomText2"
        Me.pCustomText2.Size = New System.Drawing.Size(748, 384)
        Me.pCustomText2.TabIndex = 54
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(368, 160)
        Me.Label57.Size = New System.Drawing.Size(96, 68)
        Me.Label57.Text = "Offset:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Length:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Count:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Null Terminator:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(368, 292)
        Me.Label59.Size = New System.Drawing.Size(96, 64)
        Me.Label59.Text = "Calls:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threads:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(468, 292)
        Me.Label106.Size = New System.Drawing.Size(280, 64)
        Me.Label106.Text = "Number of time the Read / Edit action was called." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of time spent reading / editing, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Average time spent per call, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number of threads created by this " & _
    "control."
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(468, 160)
        Me.Label107.Size = New System.Drawing.Size(280, 68)
        Me.Label107.Text = resources.GetString("Label107.Text")
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(368, 72)
        Me.Label56.Size = New System.Drawing.Size(380, 40)
        Me.Label56.Text = "Description, if available."
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(368, 4)
        Me.Label58.Size = New System.Drawing.Size(380, 40)
        Me.Label58.Text = "Click the ellipsis to change views!"
        '
        'pbCustomText2
        '
        Me.pbCustomText2.Image = My.Resources.Resources.CustomText2
        Me.pbCustomText2.Location = New System.Drawing.Point(0, 0)
        Me.pbCustomText2.Name = "pbCustomText2"
        Me.pbCustomText2.Size = New System.Drawing.Size(360, 384)
        Me.pbCustomText2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbCustomText2.TabIndex = 18
        Me.pbCustomText2.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.Number1
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox14.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(360, 384)
        Me.PictureBox14.TabIndex = 7
        Me.PictureBox14.TabStop = False
        '
        'tabIndexEdit
        '
        Me.tabIndexEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabIndexEdit.Controls.Add(Me.Label25)
        Me.tabIndexEdit.Controls.Add(Me.PictureBox7)
        Me.tabIndexEdit.Controls.Add(Me.Label28)
        Me.tabIndexEdit.Controls.Add(Me.Label36)
        Me.tabIndexEdit.Controls.Add(Me.pIndex1)
        Me.tabIndexEdit.Controls.Add(Me.pIndex2)
        Me.tabIndexEdit.Location = New System.Drawing.Point(4, 4)
        Me.tabIndexEdit.Name = "tabIndexEdit"
        Me.tabIndexEdit.Size = New System.Drawing.Size(752, 472)
        Me.tabIndexEdit.TabIndex = 10
        Me.tabIndexEdit.Text = "Index"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(212, 32)
        Me.Label25.Size = New System.Drawing.Size(540, 48)
        Me.Label25.Text = "Shows the item of the current index of the list. The hex value is displayed on th" & _
    "e right hand side." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three hyphens (""---"") are used universal" & _
    "ly to declare the default null value in the list."
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.Index
        Me.PictureBox7.Location = New System.Drawing.Point(4, 44)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(200, 24)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 49
        Me.PictureBox7.TabStop = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(4, 0)
        Me.Label28.Size = New System.Drawing.Size(200, 24)
        Me.Label28.Text = "Index Editor"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(212, 0)
        Me.Label36.Size = New System.Drawing.Size(540, 24)
        Me.Label36.Text = "Allows editing a value referencing a list of indices."
        '
        'pIndex1
        '
        Me.pIndex1.Controls.Add(Me.Label41)
        Me.pIndex1.Controls.Add(Me.Label44)
        Me.pIndex1.Controls.Add(Me.Label39)
        Me.pIndex1.Controls.Add(Me.Label40)
        Me.pIndex1.Controls.Add(Me.Label42)
        Me.pIndex1.Controls.Add(Me.Label43)
        Me.pIndex1.Controls.Add(Me.pbIndex1)
        Me.pIndex1.Location = New System.Drawing.Point(4, 80)
        Me.pIndex1.Name = "pIndex1"
        Me.pIndex1.Size = New System.Drawing.Size(748, 384)
        Me.pIndex1.TabIndex = 47
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(368, 172)
        Me.Label41.Size = New System.Drawing.Size(96, 40)
        Me.Label41.Text = "Filter:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ListBox:"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(476, 172)
        Me.Label44.Size = New System.Drawing.Size(272, 40)
        Me.Label44.Text = "Filters the list." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lists the items in this list. Shows hex v" & _
    "alue on right."
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(368, 12)
        Me.Label39.Size = New System.Drawing.Size(96, 40)
        Me.Label39.Text = "Top Left:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Center:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Right:"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(476, 352)
        Me.Label40.Size = New System.Drawing.Size(272, 32)
        Me.Label40.Text = "Closes the dialog, discarding changes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Closes the dialog, commiting change" & _
    "s."
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(368, 352)
        Me.Label42.Size = New System.Drawing.Size(96, 32)
        Me.Label42.Text = "Cancel:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept:"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(476, 12)
        Me.Label43.Size = New System.Drawing.Size(272, 40)
        Me.Label43.Text = "WriteOnly shows only when enabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type of value being edited." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking the el" & _
    "lipsis switches views. Try it!"
        '
        'pbIndex1
        '
        Me.pbIndex1.Image = My.Resources.Resources.Index1
        Me.pbIndex1.Location = New System.Drawing.Point(0, 0)
        Me.pbIndex1.Name = "pbIndex1"
        Me.pbIndex1.Size = New System.Drawing.Size(360, 384)
        Me.pbIndex1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbIndex1.TabIndex = 7
        Me.pbIndex1.TabStop = False
        '
        'pIndex2
        '
        Me.pIndex2.Controls.Add(Me.Label46)
        Me.pIndex2.Controls.Add(Me.Label48)
        Me.pIndex2.Controls.Add(Me.Label108)
        Me.pIndex2.Controls.Add(Me.Label109)
        Me.pIndex2.Controls.Add(Me.Label45)
        Me.pIndex2.Controls.Add(Me.Label47)
        Me.pIndex2.Controls.Add(Me.pbIndex2)
        Me.pIndex2.Controls.Add(Me.PictureBox10)
        Me.pIndex2.Location = New System.Drawing.Point(4, 80)
        Me.pIndex2.Name = "pIndex2"
        Me.pIndex2.Size = New System.Drawing.Size(748, 384)
        Me.pIndex2.TabIndex = 48
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(368, 160)
        Me.Label46.Size = New System.Drawing.Size(96, 64)
        Me.Label46.Text = "Offset:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Length:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(368, 292)
        Me.Label48.Size = New System.Drawing.Size(96, 64)
        Me.Label48.Text = "Calls:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threads:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(468, 292)
        Me.Label108.Size = New System.Drawing.Size(280, 64)
        Me.Label108.Text = "Number of time the Read / Edit action was called." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of time spent reading / editing, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Average time spent per call, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number of threads created by this " & _
    "control."
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(468, 160)
        Me.Label109.Size = New System.Drawing.Size(280, 64)
        Me.Label109.Text = "Offset, in memory, at which the Index starts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit, in the Offset, a" & _
    "t which the Index starts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of bits in the Index."
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(368, 72)
        Me.Label45.Size = New System.Drawing.Size(380, 40)
        Me.Label45.Text = "Description, if available."
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(368, 4)
        Me.Label47.Size = New System.Drawing.Size(380, 40)
        Me.Label47.Text = "Click the ellipsis to change views!"
        '
        'pbIndex2
        '
        Me.pbIndex2.Image = My.Resources.Resources.Index2
        Me.pbIndex2.Location = New System.Drawing.Point(0, 0)
        Me.pbIndex2.Name = "pbIndex2"
        Me.pbIndex2.Size = New System.Drawing.Size(360, 384)
        Me.pbIndex2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbIndex2.TabIndex = 18
        Me.pbIndex2.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.Number1
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox10.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(360, 384)
        Me.PictureBox10.TabIndex = 7
        Me.PictureBox10.TabStop = False
        '
        'tabNumber
        '
        Me.tabNumber.AutoScroll = True
        Me.tabNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabNumber.Controls.Add(Me.Label15)
        Me.tabNumber.Controls.Add(Me.PictureBox1)
        Me.tabNumber.Controls.Add(Me.Label13)
        Me.tabNumber.Controls.Add(Me.Label3)
        Me.tabNumber.Controls.Add(Me.pNumber1)
        Me.tabNumber.Controls.Add(Me.pNumber2)
        Me.tabNumber.Location = New System.Drawing.Point(4, 4)
        Me.tabNumber.Name = "tabNumber"
        Me.tabNumber.Padding = New System.Windows.Forms.Padding(4)
        Me.tabNumber.Size = New System.Drawing.Size(752, 472)
        Me.tabNumber.TabIndex = 6
        Me.tabNumber.Text = "Number"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(212, 32)
        Me.Label15.Size = New System.Drawing.Size(540, 48)
        Me.Label15.Text = "Shows the current value. Quick editing with this control simply changes the value" & _
    "."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 44)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(4, 0)
        Me.Label13.Size = New System.Drawing.Size(200, 24)
        Me.Label13.Text = "Number Editor"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(212, 0)
        Me.Label3.Size = New System.Drawing.Size(540, 24)
        Me.Label3.Text = "Allows editing any numeric value, including both signed and unsigned integers."
        '
        'pNumber1
        '
        Me.pNumber1.Controls.Add(Me.Label10)
        Me.pNumber1.Controls.Add(Me.Label11)
        Me.pNumber1.Controls.Add(Me.Label5)
        Me.pNumber1.Controls.Add(Me.Label6)
        Me.pNumber1.Controls.Add(Me.Label4)
        Me.pNumber1.Controls.Add(Me.Label9)
        Me.pNumber1.Controls.Add(Me.Label7)
        Me.pNumber1.Controls.Add(Me.Label8)
        Me.pNumber1.Controls.Add(Me.pbNumber1)
        Me.pNumber1.Location = New System.Drawing.Point(4, 80)
        Me.pNumber1.Name = "pNumber1"
        Me.pNumber1.Size = New System.Drawing.Size(748, 384)
        Me.pNumber1.TabIndex = 35
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(476, 316)
        Me.Label10.Size = New System.Drawing.Size(272, 32)
        Me.Label10.Text = "Sets the maximum value of the TextBox." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sets the minimum value of the TextBox."
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(368, 316)
        Me.Label11.Size = New System.Drawing.Size(96, 32)
        Me.Label11.Text = "Max:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Min:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(368, 12)
        Me.Label5.Size = New System.Drawing.Size(96, 40)
        Me.Label5.Text = "Top Left:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Center:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Right:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(476, 352)
        Me.Label6.Size = New System.Drawing.Size(272, 32)
        Me.Label6.Text = "Closes the dialog, discarding changes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Closes the dialog, commiting change" & _
    "s."
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(368, 172)
        Me.Label4.Size = New System.Drawing.Size(96, 40)
        Me.Label4.Text = "New Value:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(368, 352)
        Me.Label9.Size = New System.Drawing.Size(96, 32)
        Me.Label9.Text = "Cancel:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(476, 12)
        Me.Label7.Size = New System.Drawing.Size(272, 40)
        Me.Label7.Text = "WriteOnly shows only when enabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type of value being edited." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking the el" & _
    "lipsis switches views. Try it!"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(476, 172)
        Me.Label8.Size = New System.Drawing.Size(272, 40)
        Me.Label8.Text = "Enter a new value into this TextBox."
        '
        'pbNumber1
        '
        Me.pbNumber1.Image = My.Resources.Resources.Number1
        Me.pbNumber1.Location = New System.Drawing.Point(0, 0)
        Me.pbNumber1.Name = "pbNumber1"
        Me.pbNumber1.Size = New System.Drawing.Size(360, 384)
        Me.pbNumber1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbNumber1.TabIndex = 7
        Me.pbNumber1.TabStop = False
        '
        'pNumber2
        '
        Me.pNumber2.Controls.Add(Me.Label12)
        Me.pNumber2.Controls.Add(Me.Label19)
        Me.pNumber2.Controls.Add(Me.Label110)
        Me.pNumber2.Controls.Add(Me.Label111)
        Me.pNumber2.Controls.Add(Me.Label21)
        Me.pNumber2.Controls.Add(Me.Label18)
        Me.pNumber2.Controls.Add(Me.pbNumber2)
        Me.pNumber2.Controls.Add(Me.PictureBox2)
        Me.pNumber2.Location = New System.Drawing.Point(4, 80)
        Me.pNumber2.Name = "pNumber2"
        Me.pNumber2.Size = New System.Drawing.Size(748, 384)
        Me.pNumber2.TabIndex = 36
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(368, 160)
        Me.Label12.Size = New System.Drawing.Size(96, 64)
        Me.Label12.Text = "Offset:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Length:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimum:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(368, 292)
        Me.Label19.Size = New System.Drawing.Size(96, 64)
        Me.Label19.Text = "Calls:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threads:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(468, 292)
        Me.Label110.Size = New System.Drawing.Size(280, 64)
        Me.Label110.Text = "Number of time the Read / Edit action was called." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of time spent reading / editing, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Average time spent per call, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number of threads created by this " & _
    "control."
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(468, 160)
        Me.Label111.Size = New System.Drawing.Size(280, 64)
        Me.Label111.Text = "Offset, in memory, at which the Number starts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit, in the Offset, a" & _
    "t which the Number starts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of bits in the Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mini" & _
    "mum allowed value." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum allowed value."
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(368, 72)
        Me.Label21.Size = New System.Drawing.Size(380, 40)
        Me.Label21.Text = "Description, if available."
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(368, 4)
        Me.Label18.Size = New System.Drawing.Size(380, 40)
        Me.Label18.Text = "Click the ellipsis to change views!"
        '
        'pbNumber2
        '
        Me.pbNumber2.Image = My.Resources.Resources.Number2
        Me.pbNumber2.Location = New System.Drawing.Point(0, 0)
        Me.pbNumber2.Name = "pbNumber2"
        Me.pbNumber2.Size = New System.Drawing.Size(360, 384)
        Me.pbNumber2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbNumber2.TabIndex = 18
        Me.pbNumber2.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Number1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(360, 384)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'tabPlainText
        '
        Me.tabPlainText.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabPlainText.Controls.Add(Me.Label61)
        Me.tabPlainText.Controls.Add(Me.PictureBox15)
        Me.tabPlainText.Controls.Add(Me.Label62)
        Me.tabPlainText.Controls.Add(Me.Label63)
        Me.tabPlainText.Controls.Add(Me.pPlainText1)
        Me.tabPlainText.Controls.Add(Me.pPlainText2)
        Me.tabPlainText.Location = New System.Drawing.Point(4, 4)
        Me.tabPlainText.Name = "tabPlainText"
        Me.tabPlainText.Size = New System.Drawing.Size(752, 472)
        Me.tabPlainText.TabIndex = 11
        Me.tabPlainText.Text = "PlainText"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(212, 32)
        Me.Label61.Size = New System.Drawing.Size(540, 48)
        Me.Label61.Text = "Shows the current text value."
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.Text
        Me.PictureBox15.Location = New System.Drawing.Point(4, 44)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(200, 24)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 61
        Me.PictureBox15.TabStop = False
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(4, 0)
        Me.Label62.Size = New System.Drawing.Size(200, 24)
        Me.Label62.Text = "PlainText Editor"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(212, 0)
        Me.Label63.Size = New System.Drawing.Size(540, 24)
        Me.Label63.Text = "Allows editing strings that use a normal ASCII character map."
        '
        'pPlainText1
        '
        Me.pPlainText1.Controls.Add(Me.Label65)
        Me.pPlainText1.Controls.Add(Me.Label66)
        Me.pPlainText1.Controls.Add(Me.Label67)
        Me.pPlainText1.Controls.Add(Me.Label68)
        Me.pPlainText1.Controls.Add(Me.Label69)
        Me.pPlainText1.Controls.Add(Me.Label70)
        Me.pPlainText1.Controls.Add(Me.pbPlainText1)
        Me.pPlainText1.Location = New System.Drawing.Point(4, 80)
        Me.pPlainText1.Name = "pPlainText1"
        Me.pPlainText1.Size = New System.Drawing.Size(748, 384)
        Me.pPlainText1.TabIndex = 59
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(368, 172)
        Me.Label65.Size = New System.Drawing.Size(96, 40)
        Me.Label65.Text = "New Value:"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(476, 172)
        Me.Label66.Size = New System.Drawing.Size(272, 40)
        Me.Label66.Text = "Enter a new text value."
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(368, 12)
        Me.Label67.Size = New System.Drawing.Size(96, 40)
        Me.Label67.Text = "Top Left:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Center:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Right:"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(476, 352)
        Me.Label68.Size = New System.Drawing.Size(272, 32)
        Me.Label68.Text = "Closes the dialog, discarding changes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Closes the dialog, commiting change" & _
    "s."
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(368, 352)
        Me.Label69.Size = New System.Drawing.Size(96, 32)
        Me.Label69.Text = "Cancel:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept:"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(476, 12)
        Me.Label70.Size = New System.Drawing.Size(272, 40)
        Me.Label70.Text = "WriteOnly shows only when enabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type of value being edited." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking the el" & _
    "lipsis switches views. Try it!"
        '
        'pbPlainText1
        '
        Me.pbPlainText1.Image = My.Resources.Resources.PlainText1
        Me.pbPlainText1.Location = New System.Drawing.Point(0, 0)
        Me.pbPlainText1.Name = "pbPlainText1"
        Me.pbPlainText1.Size = New System.Drawing.Size(360, 384)
        Me.pbPlainText1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbPlainText1.TabIndex = 7
        Me.pbPlainText1.TabStop = False
        '
        'pPlainText2
        '
        Me.pPlainText2.Controls.Add(Me.Label72)
        Me.pPlainText2.Controls.Add(Me.Label74)
        Me.pPlainText2.Controls.Add(Me.Label112)
        Me.pPlainText2.Controls.Add(Me.Label113)
        Me.pPlainText2.Controls.Add(Me.Label71)
        Me.pPlainText2.Controls.Add(Me.Label73)
        Me.pPlainText2.Controls.Add(Me.pbPlainText2)
        Me.pPlainText2.Controls.Add(Me.PictureBox18)
        Me.pPlainText2.Location = New System.Drawing.Point(4, 80)
        Me.pPlainText2.Name = "pPlainText2"
        Me.pPlainText2.Size = New System.Drawing.Size(748, 384)
        Me.pPlainText2.TabIndex = 60
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(368, 160)
        Me.Label72.Size = New System.Drawing.Size(96, 68)
        Me.Label72.Text = "Offset:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Length:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Count:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Null Terminator:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(368, 292)
        Me.Label74.Size = New System.Drawing.Size(96, 64)
        Me.Label74.Text = "Calls:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threads:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(468, 292)
        Me.Label112.Size = New System.Drawing.Size(280, 64)
        Me.Label112.Text = "Number of time the Read / Edit action was called." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of time spent reading / editing, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Average time spent per call, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number of threads created by this " & _
    "control."
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(468, 160)
        Me.Label113.Size = New System.Drawing.Size(280, 68)
        Me.Label113.Text = resources.GetString("Label113.Text")
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(368, 72)
        Me.Label71.Size = New System.Drawing.Size(380, 40)
        Me.Label71.Text = "Description, if available."
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(368, 4)
        Me.Label73.Size = New System.Drawing.Size(380, 40)
        Me.Label73.Text = "Click the ellipsis to change views!"
        '
        'pbPlainText2
        '
        Me.pbPlainText2.Image = My.Resources.Resources.PlainText2
        Me.pbPlainText2.Location = New System.Drawing.Point(0, 0)
        Me.pbPlainText2.Name = "pbPlainText2"
        Me.pbPlainText2.Size = New System.Drawing.Size(360, 384)
        Me.pbPlainText2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbPlainText2.TabIndex = 18
        Me.pbPlainText2.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.Number1
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox18.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(360, 384)
        Me.PictureBox18.TabIndex = 7
        Me.PictureBox18.TabStop = False
        '
        'tabTime
        '
        Me.tabTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabTime.Controls.Add(Me.Label64)
        Me.tabTime.Controls.Add(Me.PictureBox19)
        Me.tabTime.Controls.Add(Me.Label75)
        Me.tabTime.Controls.Add(Me.Label76)
        Me.tabTime.Controls.Add(Me.pTime1)
        Me.tabTime.Controls.Add(Me.pTime2)
        Me.tabTime.Location = New System.Drawing.Point(4, 4)
        Me.tabTime.Name = "tabTime"
        Me.tabTime.Size = New System.Drawing.Size(752, 472)
        Me.tabTime.TabIndex = 13
        Me.tabTime.Text = "Time"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(212, 32)
        Me.Label64.Size = New System.Drawing.Size(540, 48)
        Me.Label64.Text = "Shows the current time value. (Days, Hours, Minutes, Seconds, Frames)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W" & _
    "hich values are displayed depends on the Format."
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.Time
        Me.PictureBox19.Location = New System.Drawing.Point(4, 44)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(200, 24)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 61
        Me.PictureBox19.TabStop = False
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(4, 0)
        Me.Label75.Size = New System.Drawing.Size(200, 24)
        Me.Label75.Text = "Time Editor"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(212, 0)
        Me.Label76.Size = New System.Drawing.Size(540, 24)
        Me.Label76.Text = "Allows editing timers or other time-based values."
        '
        'pTime1
        '
        Me.pTime1.Controls.Add(Me.Label100)
        Me.pTime1.Controls.Add(Me.Label101)
        Me.pTime1.Controls.Add(Me.Label78)
        Me.pTime1.Controls.Add(Me.Label79)
        Me.pTime1.Controls.Add(Me.Label80)
        Me.pTime1.Controls.Add(Me.Label81)
        Me.pTime1.Controls.Add(Me.Label82)
        Me.pTime1.Controls.Add(Me.Label83)
        Me.pTime1.Controls.Add(Me.pbTime1)
        Me.pTime1.Location = New System.Drawing.Point(4, 80)
        Me.pTime1.Name = "pTime1"
        Me.pTime1.Size = New System.Drawing.Size(748, 384)
        Me.pTime1.TabIndex = 59
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(476, 316)
        Me.Label100.Size = New System.Drawing.Size(272, 32)
        Me.Label100.Text = "Sets the maximum time value to each TextBox." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sets the mi" & _
    "nimum time value to each TextBox."
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(368, 316)
        Me.Label101.Size = New System.Drawing.Size(96, 32)
        Me.Label101.Text = "Max:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Min:"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(368, 172)
        Me.Label78.Size = New System.Drawing.Size(96, 40)
        Me.Label78.Text = "Textboxes:"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(476, 172)
        Me.Label79.Size = New System.Drawing.Size(272, 40)
        Me.Label79.Text = "Enter a new value for each item. If the Format is not set to display Days, they wi" & _
    "ll be converted into Hours when you commit the changes."
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(368, 12)
        Me.Label80.Size = New System.Drawing.Size(96, 40)
        Me.Label80.Text = "Top Left:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Center:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Top Right:"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(476, 352)
        Me.Label81.Size = New System.Drawing.Size(272, 32)
        Me.Label81.Text = "Closes the dialog, discarding changes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Closes the dialog, commiting change" & _
    "s."
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(368, 352)
        Me.Label82.Size = New System.Drawing.Size(96, 32)
        Me.Label82.Text = "Cancel:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept:"
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(476, 12)
        Me.Label83.Size = New System.Drawing.Size(272, 40)
        Me.Label83.Text = "WriteOnly shows only when enabled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type of value being edited." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking the el" & _
    "lipsis switches views. Try it!"
        '
        'pbTime1
        '
        Me.pbTime1.Image = My.Resources.Resources.Time1
        Me.pbTime1.Location = New System.Drawing.Point(0, 0)
        Me.pbTime1.Name = "pbTime1"
        Me.pbTime1.Size = New System.Drawing.Size(360, 384)
        Me.pbTime1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbTime1.TabIndex = 7
        Me.pbTime1.TabStop = False
        '
        'pTime2
        '
        Me.pTime2.Controls.Add(Me.Label85)
        Me.pTime2.Controls.Add(Me.Label87)
        Me.pTime2.Controls.Add(Me.Label114)
        Me.pTime2.Controls.Add(Me.Label115)
        Me.pTime2.Controls.Add(Me.Label84)
        Me.pTime2.Controls.Add(Me.Label86)
        Me.pTime2.Controls.Add(Me.pbTime2)
        Me.pTime2.Controls.Add(Me.PictureBox22)
        Me.pTime2.Location = New System.Drawing.Point(4, 80)
        Me.pTime2.Name = "pTime2"
        Me.pTime2.Size = New System.Drawing.Size(748, 384)
        Me.pTime2.TabIndex = 60
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(368, 160)
        Me.Label85.Size = New System.Drawing.Size(96, 96)
        Me.Label85.Text = "Offset:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & _
    "ength:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimum:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximu" & _
    "m:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Format:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(368, 292)
        Me.Label87.Size = New System.Drawing.Size(96, 64)
        Me.Label87.Text = "Calls:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & _
    "ate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Threads:"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(468, 292)
        Me.Label114.Size = New System.Drawing.Size(280, 64)
        Me.Label114.Text = "Number of time the Read / Edit action was called." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount of time sp" & _
    "ent reading / editing, in ticks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Average time spent per call, in tick" & _
    "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number of threads created by this control."
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(468, 160)
        Me.Label115.Size = New System.Drawing.Size(280, 96)
        Me.Label115.Text = resources.GetString("Label115.Text")
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(368, 72)
        Me.Label84.Size = New System.Drawing.Size(380, 40)
        Me.Label84.Text = "Description, if available."
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(368, 4)
        Me.Label86.Size = New System.Drawing.Size(380, 40)
        Me.Label86.Text = "Click the ellipsis to change views!"
        '
        'pbTime2
        '
        Me.pbTime2.Image = My.Resources.Resources.Time2
        Me.pbTime2.Location = New System.Drawing.Point(0, 0)
        Me.pbTime2.Name = "pbTime2"
        Me.pbTime2.Size = New System.Drawing.Size(360, 384)
        Me.pbTime2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbTime2.TabIndex = 18
        Me.pbTime2.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.Number1
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox22.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(360, 384)
        Me.PictureBox22.TabIndex = 7
        Me.PictureBox22.TabStop = False
        '
        'Tutorial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 512)
        Me.Controls.Add(Me.tc)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Tutorial"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help Guide"
        Me.tc.ResumeLayout(False)
        Me.tabHome.ResumeLayout(False)
        Me.tabHome.PerformLayout()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabBitField.ResumeLayout(False)
        Me.tabBitField.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pBitField1.ResumeLayout(False)
        Me.pBitField1.PerformLayout()
        CType(Me.pbBitField1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pBitField2.ResumeLayout(False)
        Me.pBitField2.PerformLayout()
        CType(Me.pbBitField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBitFlag.ResumeLayout(False)
        Me.tabBitFlag.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pBitFlag1.ResumeLayout(False)
        Me.pBitFlag1.PerformLayout()
        CType(Me.pbBitFlag1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pBitFlag2.ResumeLayout(False)
        Me.pBitFlag2.PerformLayout()
        CType(Me.pbBitFlag2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCustomText.ResumeLayout(False)
        Me.tabCustomText.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pCustomText1.ResumeLayout(False)
        Me.pCustomText1.PerformLayout()
        CType(Me.pbCustomText1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pCustomText2.ResumeLayout(False)
        Me.pCustomText2.PerformLayout()
        CType(Me.pbCustomText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabIndexEdit.ResumeLayout(False)
        Me.tabIndexEdit.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pIndex1.ResumeLayout(False)
        Me.pIndex1.PerformLayout()
        CType(Me.pbIndex1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pIndex2.ResumeLayout(False)
        Me.pIndex2.PerformLayout()
        CType(Me.pbIndex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNumber.ResumeLayout(False)
        Me.tabNumber.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pNumber1.ResumeLayout(False)
        Me.pNumber1.PerformLayout()
        CType(Me.pbNumber1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pNumber2.ResumeLayout(False)
        Me.pNumber2.PerformLayout()
        CType(Me.pbNumber2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPlainText.ResumeLayout(False)
        Me.tabPlainText.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pPlainText1.ResumeLayout(False)
        Me.pPlainText1.PerformLayout()
        CType(Me.pbPlainText1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pPlainText2.ResumeLayout(False)
        Me.pPlainText2.PerformLayout()
        CType(Me.pbPlainText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTime.ResumeLayout(False)
        Me.tabTime.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTime1.ResumeLayout(False)
        Me.pTime1.PerformLayout()
        CType(Me.pbTime1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTime2.ResumeLayout(False)
        Me.pTime2.PerformLayout()
        CType(Me.pbTime2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tc As Pandora.TabControl
    Friend WithEvents tabNumber As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As Pandora.Label
    Friend WithEvents Label5 As Pandora.Label
    Friend WithEvents Label3 As Pandora.Label
    Friend WithEvents pbNumber1 As System.Windows.Forms.PictureBox
    Friend WithEvents tabBitField As System.Windows.Forms.TabPage
    Friend WithEvents tabBitFlag As System.Windows.Forms.TabPage
    Friend WithEvents tabCustomText As System.Windows.Forms.TabPage
    Friend WithEvents tabIndexEdit As System.Windows.Forms.TabPage
    Friend WithEvents tabPlainText As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As Pandora.Label
    Friend WithEvents Label11 As Pandora.Label
    Friend WithEvents Label6 As Pandora.Label
    Friend WithEvents Label9 As Pandora.Label
    Friend WithEvents Label8 As Pandora.Label
    Friend WithEvents Label7 As Pandora.Label
    Friend WithEvents pNumber2 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As Pandora.Label
    Friend WithEvents pbNumber2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pNumber1 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As Pandora.Label
    Friend WithEvents Label13 As Pandora.Label
    Friend WithEvents Label15 As Pandora.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As Pandora.Label
    Friend WithEvents Label16 As Pandora.Label
    Friend WithEvents tabTime As System.Windows.Forms.TabPage
    Friend WithEvents Label14 As Pandora.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As Pandora.Label
    Friend WithEvents pBitField1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As Pandora.Label
    Friend WithEvents Label22 As Pandora.Label
    Friend WithEvents Label23 As Pandora.Label
    Friend WithEvents Label24 As Pandora.Label
    Friend WithEvents Label26 As Pandora.Label
    Friend WithEvents Label27 As Pandora.Label
    Friend WithEvents pbBitField1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As Pandora.Label
    Friend WithEvents pBitField2 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As Pandora.Label
    Friend WithEvents Label32 As Pandora.Label
    Friend WithEvents Label33 As Pandora.Label
    Friend WithEvents pbBitField2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As Pandora.Label
    Friend WithEvents Label35 As Pandora.Label
    Friend WithEvents Label25 As Pandora.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As Pandora.Label
    Friend WithEvents Label36 As Pandora.Label
    Friend WithEvents pIndex1 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As Pandora.Label
    Friend WithEvents Label40 As Pandora.Label
    Friend WithEvents Label42 As Pandora.Label
    Friend WithEvents Label43 As Pandora.Label
    Friend WithEvents pbIndex1 As System.Windows.Forms.PictureBox
    Friend WithEvents pIndex2 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As Pandora.Label
    Friend WithEvents Label47 As Pandora.Label
    Friend WithEvents pbIndex2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As Pandora.Label
    Friend WithEvents Label44 As Pandora.Label
    Friend WithEvents Label37 As Pandora.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As Pandora.Label
    Friend WithEvents Label49 As Pandora.Label
    Friend WithEvents pCustomText1 As System.Windows.Forms.Panel
    Friend WithEvents Label50 As Pandora.Label
    Friend WithEvents Label51 As Pandora.Label
    Friend WithEvents Label52 As Pandora.Label
    Friend WithEvents Label53 As Pandora.Label
    Friend WithEvents Label54 As Pandora.Label
    Friend WithEvents Label55 As Pandora.Label
    Friend WithEvents pbCustomText1 As System.Windows.Forms.PictureBox
    Friend WithEvents pCustomText2 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As Pandora.Label
    Friend WithEvents Label58 As Pandora.Label
    Friend WithEvents pbCustomText2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label60 As Pandora.Label
    Friend WithEvents Label61 As Pandora.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label62 As Pandora.Label
    Friend WithEvents Label63 As Pandora.Label
    Friend WithEvents pPlainText1 As System.Windows.Forms.Panel
    Friend WithEvents Label65 As Pandora.Label
    Friend WithEvents Label66 As Pandora.Label
    Friend WithEvents Label67 As Pandora.Label
    Friend WithEvents Label68 As Pandora.Label
    Friend WithEvents Label69 As Pandora.Label
    Friend WithEvents Label70 As Pandora.Label
    Friend WithEvents pbPlainText1 As System.Windows.Forms.PictureBox
    Friend WithEvents pPlainText2 As System.Windows.Forms.Panel
    Friend WithEvents Label71 As Pandora.Label
    Friend WithEvents Label73 As Pandora.Label
    Friend WithEvents pbPlainText2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label64 As Pandora.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label75 As Pandora.Label
    Friend WithEvents Label76 As Pandora.Label
    Friend WithEvents pTime1 As System.Windows.Forms.Panel
    Friend WithEvents Label78 As Pandora.Label
    Friend WithEvents Label79 As Pandora.Label
    Friend WithEvents Label80 As Pandora.Label
    Friend WithEvents Label81 As Pandora.Label
    Friend WithEvents Label82 As Pandora.Label
    Friend WithEvents Label83 As Pandora.Label
    Friend WithEvents pbTime1 As System.Windows.Forms.PictureBox
    Friend WithEvents pTime2 As System.Windows.Forms.Panel
    Friend WithEvents Label84 As Pandora.Label
    Friend WithEvents Label86 As Pandora.Label
    Friend WithEvents pbTime2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label77 As Pandora.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Label88 As Pandora.Label
    Friend WithEvents Label89 As Pandora.Label
    Friend WithEvents pBitFlag2 As System.Windows.Forms.Panel
    Friend WithEvents Label96 As Pandora.Label
    Friend WithEvents Label98 As Pandora.Label
    Friend WithEvents pbBitFlag2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents pBitFlag1 As System.Windows.Forms.Panel
    Friend WithEvents Label90 As Pandora.Label
    Friend WithEvents Label91 As Pandora.Label
    Friend WithEvents Label92 As Pandora.Label
    Friend WithEvents Label93 As Pandora.Label
    Friend WithEvents Label94 As Pandora.Label
    Friend WithEvents Label95 As Pandora.Label
    Friend WithEvents pbBitFlag1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label100 As Pandora.Label
    Friend WithEvents Label101 As Pandora.Label
    Friend WithEvents Label103 As Pandora.Label
    Friend WithEvents Label31 As Pandora.Label
    Friend WithEvents Label102 As Pandora.Label
    Friend WithEvents Label97 As Pandora.Label
    Friend WithEvents Label99 As Pandora.Label
    Friend WithEvents Label104 As Pandora.Label
    Friend WithEvents Label105 As Pandora.Label
    Friend WithEvents Label57 As Pandora.Label
    Friend WithEvents Label59 As Pandora.Label
    Friend WithEvents Label106 As Pandora.Label
    Friend WithEvents Label107 As Pandora.Label
    Friend WithEvents Label46 As Pandora.Label
    Friend WithEvents Label48 As Pandora.Label
    Friend WithEvents Label108 As Pandora.Label
    Friend WithEvents Label109 As Pandora.Label
    Friend WithEvents Label12 As Pandora.Label
    Friend WithEvents Label19 As Pandora.Label
    Friend WithEvents Label110 As Pandora.Label
    Friend WithEvents Label111 As Pandora.Label
    Friend WithEvents Label72 As Pandora.Label
    Friend WithEvents Label74 As Pandora.Label
    Friend WithEvents Label112 As Pandora.Label
    Friend WithEvents Label113 As Pandora.Label
    Friend WithEvents Label85 As Pandora.Label
    Friend WithEvents Label87 As Pandora.Label
    Friend WithEvents Label114 As Pandora.Label
    Friend WithEvents Label115 As Pandora.Label
    Friend WithEvents Label116 As Pandora.Label
    Friend WithEvents tabHome As System.Windows.Forms.TabPage
    Friend WithEvents Label117 As Pandora.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkQUATALIATemp As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkDropBox As System.Windows.Forms.LinkLabel
End Class
