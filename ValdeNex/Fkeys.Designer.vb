<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fkeys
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fkeys))
        Me.web = New System.Windows.Forms.WebBrowser
        Me.Bhide = New System.Windows.Forms.Button
        Me.bforward = New System.Windows.Forms.Button
        Me.bback = New System.Windows.Forms.Button
        Me.BHelp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'web
        '
        Me.web.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.web.Location = New System.Drawing.Point(10, 12)
        Me.web.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(273, 222)
        Me.web.TabIndex = 0
        '
        'Bhide
        '
        Me.Bhide.AccessibleRole = System.Windows.Forms.AccessibleRole.Grip
        Me.Bhide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bhide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Bhide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bhide.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bhide.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bhide.FlatAppearance.BorderSize = 3
        Me.Bhide.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bhide.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bhide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bhide.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bhide.Location = New System.Drawing.Point(219, 241)
        Me.Bhide.Name = "Bhide"
        Me.Bhide.Size = New System.Drawing.Size(64, 26)
        Me.Bhide.TabIndex = 203
        Me.Bhide.TabStop = False
        Me.Bhide.Text = "Hide"
        Me.Bhide.UseVisualStyleBackColor = True
        '
        'bforward
        '
        Me.bforward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bforward.Font = New System.Drawing.Font("Wingdings 3", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.bforward.Location = New System.Drawing.Point(47, 239)
        Me.bforward.Name = "bforward"
        Me.bforward.Size = New System.Drawing.Size(36, 27)
        Me.bforward.TabIndex = 205
        Me.bforward.Text = ChrW(&HF061)
        Me.bforward.UseVisualStyleBackColor = True
        '
        'bback
        '
        Me.bback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bback.Font = New System.Drawing.Font("Wingdings 3", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.bback.Location = New System.Drawing.Point(10, 239)
        Me.bback.Name = "bback"
        Me.bback.Size = New System.Drawing.Size(36, 27)
        Me.bback.TabIndex = 204
        Me.bback.Text = ChrW(&HF05A)
        Me.bback.UseVisualStyleBackColor = True
        '
        'BHelp
        '
        Me.BHelp.AccessibleRole = System.Windows.Forms.AccessibleRole.Grip
        Me.BHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BHelp.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BHelp.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BHelp.FlatAppearance.BorderSize = 3
        Me.BHelp.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BHelp.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BHelp.Location = New System.Drawing.Point(149, 241)
        Me.BHelp.Name = "BHelp"
        Me.BHelp.Size = New System.Drawing.Size(64, 26)
        Me.BHelp.TabIndex = 206
        Me.BHelp.TabStop = False
        Me.BHelp.Text = "Help"
        Me.BHelp.UseVisualStyleBackColor = True
        '
        'Fkeys
        '
        Me.AcceptButton = Me.BHelp
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.ValdeNex.My.Resources.Resources.back_set_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Bhide
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.BHelp)
        Me.Controls.Add(Me.bforward)
        Me.Controls.Add(Me.bback)
        Me.Controls.Add(Me.Bhide)
        Me.Controls.Add(Me.web)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Fkeys"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Shortcuts"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents web As System.Windows.Forms.WebBrowser
    Friend WithEvents Bhide As System.Windows.Forms.Button
    Friend WithEvents bforward As System.Windows.Forms.Button
    Friend WithEvents bback As System.Windows.Forms.Button
    Friend WithEvents BHelp As System.Windows.Forms.Button
End Class
