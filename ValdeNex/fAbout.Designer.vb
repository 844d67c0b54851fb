<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAbout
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAbout))
        Me.ldescr = New System.Windows.Forms.Label
        Me.lversion = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.MemoryTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MemoryValueLabel = New System.Windows.Forms.Label
        Me.lauthor = New System.Windows.Forms.Label
        Me.lpname = New System.Windows.Forms.Label
        Me.CopyrightLabel = New System.Windows.Forms.Label
        Me.picon = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.DragButton = New System.Windows.Forms.Button
        Me.y = New System.Windows.Forms.TextBox
        Me.x = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.bok = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.picon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ldescr
        '
        Me.ldescr.BackColor = System.Drawing.Color.Transparent
        Me.ldescr.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldescr.Location = New System.Drawing.Point(84, 74)
        Me.ldescr.Name = "ldescr"
        Me.ldescr.Size = New System.Drawing.Size(310, 25)
        Me.ldescr.TabIndex = 220
        Me.ldescr.Text = "ldescriptin"
        '
        'lversion
        '
        Me.lversion.AutoSize = True
        Me.lversion.BackColor = System.Drawing.Color.Transparent
        Me.lversion.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lversion.Location = New System.Drawing.Point(100, 142)
        Me.lversion.Name = "lversion"
        Me.lversion.Size = New System.Drawing.Size(44, 15)
        Me.lversion.TabIndex = 218
        Me.lversion.Text = "Vesion"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 179)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 15)
        Me.Label12.TabIndex = 217
        Me.Label12.Text = "Deployment"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 142)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 219
        Me.Label2.Text = "Version"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(100, 179)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(185, 15)
        Me.Label14.TabIndex = 216
        Me.Label14.Text = ": From 02:11:2008 to 23:07:2009"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(11, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 15)
        Me.Label15.TabIndex = 215
        Me.Label15.Text = "Memory usage"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 124)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 15)
        Me.Label16.TabIndex = 214
        Me.Label16.Text = "Author"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(11, 106)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 15)
        Me.Label17.TabIndex = 213
        Me.Label17.Text = "Product Name"
        '
        'MemoryTimer
        '
        Me.MemoryTimer.Enabled = True
        Me.MemoryTimer.Interval = 1000
        '
        'MemoryValueLabel
        '
        Me.MemoryValueLabel.AutoSize = True
        Me.MemoryValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.MemoryValueLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoryValueLabel.Location = New System.Drawing.Point(100, 160)
        Me.MemoryValueLabel.Name = "MemoryValueLabel"
        Me.MemoryValueLabel.Size = New System.Drawing.Size(84, 15)
        Me.MemoryValueLabel.TabIndex = 212
        Me.MemoryValueLabel.Text = "Menory usage"
        '
        'lauthor
        '
        Me.lauthor.AutoSize = True
        Me.lauthor.BackColor = System.Drawing.Color.Transparent
        Me.lauthor.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lauthor.Location = New System.Drawing.Point(100, 124)
        Me.lauthor.Name = "lauthor"
        Me.lauthor.Size = New System.Drawing.Size(118, 15)
        Me.lauthor.TabIndex = 211
        Me.lauthor.Text = ": A. Developer"
        '
        'lpname
        '
        Me.lpname.AutoSize = True
        Me.lpname.BackColor = System.Drawing.Color.Transparent
        Me.lpname.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpname.Location = New System.Drawing.Point(100, 106)
        Me.lpname.Name = "lpname"
        Me.lpname.Size = New System.Drawing.Size(84, 15)
        Me.lpname.TabIndex = 210
        Me.lpname.Text = "Product Name"
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CopyrightLabel.AutoSize = True
        Me.CopyrightLabel.BackColor = System.Drawing.Color.Transparent
        Me.CopyrightLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyrightLabel.Location = New System.Drawing.Point(3, 227)
        Me.CopyrightLabel.Name = "CopyrightLabel"
        Me.CopyrightLabel.Size = New System.Drawing.Size(57, 14)
        Me.CopyrightLabel.TabIndex = 209
        Me.CopyrightLabel.Text = "Copyright"
        '
        'picon
        '
        Me.picon.BackColor = System.Drawing.Color.Transparent
        Me.picon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picon.Location = New System.Drawing.Point(33, 40)
        Me.picon.Name = "picon"
        Me.picon.Size = New System.Drawing.Size(47, 44)
        Me.picon.TabIndex = 208
        Me.picon.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Brush Script MT", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(79, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 46)
        Me.Label10.TabIndex = 206
        Me.Label10.Text = "Alrotro"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(207, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 24)
        Me.Label11.TabIndex = 207
        Me.Label11.Text = "Calculator"
        '
        'DragButton
        '
        Me.DragButton.Location = New System.Drawing.Point(352, 7)
        Me.DragButton.Name = "DragButton"
        Me.DragButton.Size = New System.Drawing.Size(30, 23)
        Me.DragButton.TabIndex = 205
        Me.DragButton.Text = "test"
        Me.DragButton.UseVisualStyleBackColor = True
        Me.DragButton.Visible = False
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(249, 2)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(100, 20)
        Me.y.TabIndex = 204
        Me.y.Visible = False
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(143, 2)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(100, 20)
        Me.x.TabIndex = 203
        Me.x.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 18)
        Me.Label1.TabIndex = 202
        Me.Label1.Text = "About"
        '
        'bok
        '
        Me.bok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bok.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bok.Location = New System.Drawing.Point(332, 219)
        Me.bok.Name = "bok"
        Me.bok.Size = New System.Drawing.Size(75, 23)
        Me.bok.TabIndex = 200
        Me.bok.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.bok, "Accept")
        Me.bok.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bclose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(388, 5)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(21, 21)
        Me.bclose.TabIndex = 201
        Me.ToolTip1.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'fAbout
        '
        Me.AcceptButton = Me.bok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.back_set_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bok
        Me.ClientSize = New System.Drawing.Size(413, 248)
        Me.ControlBox = False
        Me.Controls.Add(Me.ldescr)
        Me.Controls.Add(Me.lversion)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.MemoryValueLabel)
        Me.Controls.Add(Me.lauthor)
        Me.Controls.Add(Me.lpname)
        Me.Controls.Add(Me.CopyrightLabel)
        Me.Controls.Add(Me.picon)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DragButton)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bok)
        Me.Controls.Add(Me.bclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fAbout"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.picon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ldescr As System.Windows.Forms.Label
    Friend WithEvents lversion As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents MemoryTimer As System.Windows.Forms.Timer
    Friend WithEvents MemoryValueLabel As System.Windows.Forms.Label
    Friend WithEvents lauthor As System.Windows.Forms.Label
    Friend WithEvents lpname As System.Windows.Forms.Label
    Friend WithEvents CopyrightLabel As System.Windows.Forms.Label
    Friend WithEvents picon As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DragButton As System.Windows.Forms.Button
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bok As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents bclose As System.Windows.Forms.Button
End Class
