<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewsForm
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewsForm))
        Me.bhelp = New System.Windows.Forms.Button()
        Me.bsave = New System.Windows.Forms.Button()
        Me.chkshow = New System.Windows.Forms.CheckBox()
        Me.DragButton = New System.Windows.Forms.Button()
        Me.OffsetXBox = New System.Windows.Forms.TextBox()
        Me.OffsetYBox = New System.Windows.Forms.TextBox()
        Me.ltopic = New System.Windows.Forms.Label()
        Me.NewsBrowser = New System.Windows.Forms.WebBrowser()
        Me.RightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpDeskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.bshow = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RightClickMenu.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bhelp
        '
        Me.bhelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.Location = New System.Drawing.Point(279, 422)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(92, 23)
        Me.bhelp.TabIndex = 171
        Me.bhelp.Text = "Help"
        Me.ToolTip1.SetToolTip(Me.bhelp, "Get the help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'bsave
        '
        Me.bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bsave.Location = New System.Drawing.Point(372, 422)
        Me.bsave.Name = "bsave"
        Me.bsave.Size = New System.Drawing.Size(92, 23)
        Me.bsave.TabIndex = 169
        Me.bsave.Text = "&OK"
        Me.ToolTip1.SetToolTip(Me.bsave, "Accept")
        Me.bsave.UseVisualStyleBackColor = True
        '
        'chkshow
        '
        Me.chkshow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkshow.AutoSize = True
        Me.chkshow.BackColor = System.Drawing.Color.Transparent
        Me.chkshow.Checked = True
        Me.chkshow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkshow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkshow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkshow.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.chkshow.Location = New System.Drawing.Point(6, 423)
        Me.chkshow.Name = "chkshow"
        Me.chkshow.Size = New System.Drawing.Size(239, 19)
        Me.chkshow.TabIndex = 172
        Me.chkshow.Text = "Show this note, when calculator starts..."
        Me.chkshow.UseVisualStyleBackColor = False
        '
        'DragButton
        '
        Me.DragButton.Location = New System.Drawing.Point(243, 419)
        Me.DragButton.Name = "DragButton"
        Me.DragButton.Size = New System.Drawing.Size(30, 23)
        Me.DragButton.TabIndex = 177
        Me.DragButton.Text = "test"
        Me.DragButton.UseVisualStyleBackColor = True
        Me.DragButton.Visible = False
        '
        'OffsetXBox
        '
        Me.OffsetXBox.Location = New System.Drawing.Point(102, 432)
        Me.OffsetXBox.Name = "OffsetXBox"
        Me.OffsetXBox.Size = New System.Drawing.Size(100, 20)
        Me.OffsetXBox.TabIndex = 175
        Me.OffsetXBox.Visible = False
        '
        'OffsetYBox
        '
        Me.OffsetYBox.Location = New System.Drawing.Point(173, 432)
        Me.OffsetYBox.Name = "OffsetYBox"
        Me.OffsetYBox.Size = New System.Drawing.Size(100, 20)
        Me.OffsetYBox.TabIndex = 176
        Me.OffsetYBox.Visible = False
        '
        'ltopic
        '
        Me.ltopic.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ltopic.AutoSize = True
        Me.ltopic.BackColor = System.Drawing.Color.Transparent
        Me.ltopic.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltopic.ForeColor = System.Drawing.Color.Black
        Me.ltopic.Location = New System.Drawing.Point(5, 9)
        Me.ltopic.Name = "ltopic"
        Me.ltopic.Size = New System.Drawing.Size(225, 16)
        Me.ltopic.TabIndex = 173
        Me.ltopic.Text = "What's new in ValdeNex"
        '
        'NewsBrowser
        '
        Me.NewsBrowser.Location = New System.Drawing.Point(6, 7)
        Me.NewsBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.NewsBrowser.Name = "NewsBrowser"
        Me.NewsBrowser.Size = New System.Drawing.Size(458, 407)
        Me.NewsBrowser.TabIndex = 178
        '
        'RightClickMenu
        '
        Me.RightClickMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpDeskToolStripMenuItem, Me.ToolStripSeparator1})
        Me.RightClickMenu.Name = "RightClickMenu"
        Me.RightClickMenu.ShowImageMargin = False
        Me.RightClickMenu.Size = New System.Drawing.Size(134, 54)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'HelpDeskToolStripMenuItem
        '
        Me.HelpDeskToolStripMenuItem.Name = "HelpDeskToolStripMenuItem"
        Me.HelpDeskToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpDeskToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.HelpDeskToolStripMenuItem.Text = "Help Dek..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(130, 6)
        '
        'bshow
        '
        Me.bshow.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.bshow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bshow.Location = New System.Drawing.Point(404, 5)
        Me.bshow.Name = "bshow"
        Me.bshow.Size = New System.Drawing.Size(62, 23)
        Me.bshow.TabIndex = 179
        Me.bshow.Text = "Show"
        Me.ToolTip1.SetToolTip(Me.bshow, "Show, Hide Note")
        Me.bshow.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel1.BackgroundImage = Global.ValdeNex.My.Resources.Resources.back_set_copy
        Me.Panel1.Controls.Add(Me.ltopic)
        Me.Panel1.Controls.Add(Me.bshow)
        Me.Panel1.Location = New System.Drawing.Point(-2, 448)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(472, 38)
        Me.Panel1.TabIndex = 180
        '
        'NewsForm
        '
        Me.AcceptButton = Me.bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.ValdeNex.My.Resources.Resources.Dragon_Glass
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bsave
        Me.ClientSize = New System.Drawing.Size(469, 483)
        Me.ContextMenuStrip = Me.RightClickMenu
        Me.ControlBox = False
        Me.Controls.Add(Me.OffsetXBox)
        Me.Controls.Add(Me.DragButton)
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.OffsetYBox)
        Me.Controls.Add(Me.bsave)
        Me.Controls.Add(Me.chkshow)
        Me.Controls.Add(Me.NewsBrowser)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "NewsForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.RightClickMenu.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents bsave As System.Windows.Forms.Button
    Friend WithEvents chkshow As System.Windows.Forms.CheckBox
    Friend WithEvents DragButton As System.Windows.Forms.Button
    Friend WithEvents OffsetXBox As System.Windows.Forms.TextBox
    Friend WithEvents OffsetYBox As System.Windows.Forms.TextBox
    Friend WithEvents ltopic As System.Windows.Forms.Label
    Friend WithEvents NewsBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents RightClickMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpDeskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bshow As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
