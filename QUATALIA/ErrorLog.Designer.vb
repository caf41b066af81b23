<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorLog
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tc = New Pandora.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
        Me.lIsaac = New System.Windows.Forms.Label()
        Me.tabPandora = New System.Windows.Forms.TabPage()
        Me.lPandora = New System.Windows.Forms.Label()
        Me.tabLog = New System.Windows.Forms.TabPage()
        Me.tabTips = New System.Windows.Forms.TabPage()
        Me.lnkThread = New System.Windows.Forms.LinkLabel()
        Me.lTips = New System.Windows.Forms.Label()
        Me.tc.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.tabPandora.SuspendLayout()
        Me.tabTips.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 444)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(359, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Visit my thread for up-to-date release information:"
        '
        'tc
        '
        Me.tc.Controls.Add(Me.tabMain)
        Me.tc.Controls.Add(Me.tabPandora)
        Me.tc.Controls.Add(Me.tabLog)
        Me.tc.Controls.Add(Me.tabTips)
        Me.tc.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tc.ItemSize = New System.Drawing.Size(189, 24)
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
        Me.lIsaac.BackColor = System.Drawing.Color.Transparent
        Me.lIsaac.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.lIsaac.Location = New System.Drawing.Point(4, 4)
        Me.lIsaac.Name = "lIsaac"
        Me.lIsaac.Size = New System.Drawing.Size(0, 13)
        Me.lIsaac.TabIndex = 2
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
        Me.lPandora.BackColor = System.Drawing.Color.Transparent
        Me.lPandora.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.lPandora.Location = New System.Drawing.Point(4, 4)
        Me.lPandora.Name = "lPandora"
        Me.lPandora.Size = New System.Drawing.Size(0, 13)
        Me.lPandora.TabIndex = 3
        '
        'tabLog
        '
        Me.tabLog.AutoScroll = True
        Me.tabLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabLog.Location = New System.Drawing.Point(4, 4)
        Me.tabLog.Name = "tabLog"
        Me.tabLog.Size = New System.Drawing.Size(752, 472)
        Me.tabLog.TabIndex = 3
        Me.tabLog.Text = "Log"
        '
        'tabTips
        '
        Me.tabTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.tabTips.Controls.Add(Me.lnkThread)
        Me.tabTips.Controls.Add(Me.Label2)
        Me.tabTips.Controls.Add(Me.lTips)
        Me.tabTips.Location = New System.Drawing.Point(4, 4)
        Me.tabTips.Name = "tabTips"
        Me.tabTips.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTips.Size = New System.Drawing.Size(752, 472)
        Me.tabTips.TabIndex = 7
        Me.tabTips.Text = "Tips"
        '
        'lnkThread
        '
        Me.lnkThread.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkThread.AutoSize = True
        Me.lnkThread.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkThread.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkThread.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lnkThread.Location = New System.Drawing.Point(364, 444)
        Me.lnkThread.Name = "lnkThread"
        Me.lnkThread.Size = New System.Drawing.Size(355, 21)
        Me.lnkThread.TabIndex = 2
        Me.lnkThread.TabStop = True
        Me.lnkThread.Text = "http://forum.example/threads/project-isaac/"
        Me.lnkThread.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(160, Byte), Integer))
        '
        'lTips
        '
        Me.lTips.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTips.Location = New System.Drawing.Point(4, 4)
        Me.lTips.Name = "lTips"
        Me.lTips.Size = New System.Drawing.Size(744, 192)
        Me.lTips.TabIndex = 0
        '
        'ErrorLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 512)
        Me.Controls.Add(Me.tc)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ErrorLog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Error Log"
        Me.tc.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.tabMain.PerformLayout()
        Me.tabPandora.ResumeLayout(False)
        Me.tabPandora.PerformLayout()
        Me.tabTips.ResumeLayout(False)
        Me.tabTips.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tc As Pandora.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Public WithEvents lIsaac As System.Windows.Forms.Label
    Friend WithEvents tabPandora As System.Windows.Forms.TabPage
    Public WithEvents lPandora As System.Windows.Forms.Label
    Friend WithEvents tabLog As System.Windows.Forms.TabPage
    Friend WithEvents tabTips As System.Windows.Forms.TabPage
    Friend WithEvents lTips As System.Windows.Forms.Label
    Friend WithEvents lnkThread As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
