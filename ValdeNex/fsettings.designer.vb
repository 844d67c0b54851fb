<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fsettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fsettings))
        Me.bclose = New System.Windows.Forms.Button()
        Me.ltopic = New System.Windows.Forms.Label()
        Me.DragButton = New System.Windows.Forms.Button()
        Me.x = New System.Windows.Forms.TextBox()
        Me.y = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.rbcomp = New System.Windows.Forms.RadioButton()
        Me.rbnorm = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbMC = New System.Windows.Forms.RadioButton()
        Me.rbmload = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbnat = New System.Windows.Forms.RadioButton()
        Me.rb10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbrad = New System.Windows.Forms.RadioButton()
        Me.rbdeg = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.nmtop = New System.Windows.Forms.NumericUpDown()
        Me.nmleft = New System.Windows.Forms.NumericUpDown()
        Me.l2 = New System.Windows.Forms.Label()
        Me.l1 = New System.Windows.Forms.Label()
        Me.rbcustom = New System.Windows.Forms.RadioButton()
        Me.rblast = New System.Windows.Forms.RadioButton()
        Me.rbcenter = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Chkhotkey = New System.Windows.Forms.CheckBox()
        Me.chksound = New System.Windows.Forms.CheckBox()
        Me.chktop = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.bchange = New System.Windows.Forms.Button()
        Me.lpre = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.rbcusfont = New System.Windows.Forms.RadioButton()
        Me.rbdefault = New System.Windows.Forms.RadioButton()
        Me.bsave = New System.Windows.Forms.Button()
        Me.bcan = New System.Windows.Forms.Button()
        Me.bhelp = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.fontD = New System.Windows.Forms.FontDialog()
        Me.rightclkmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpDeskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nmtop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmleft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.rightclkmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bclose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.Location = New System.Drawing.Point(333, 4)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(18, 18)
        Me.bclose.TabIndex = 133
        Me.bclose.TabStop = False
        Me.bclose.UseVisualStyleBackColor = True
        '
        'ltopic
        '
        Me.ltopic.AutoSize = True
        Me.ltopic.BackColor = System.Drawing.Color.Transparent
        Me.ltopic.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltopic.ForeColor = System.Drawing.Color.Black
        Me.ltopic.Location = New System.Drawing.Point(0, 5)
        Me.ltopic.Name = "ltopic"
        Me.ltopic.Size = New System.Drawing.Size(100, 16)
        Me.ltopic.TabIndex = 132
        Me.ltopic.Text = "Settings Panel"
        '
        'DragButton
        '
        Me.DragButton.Location = New System.Drawing.Point(230, 5)
        Me.DragButton.Name = "DragButton"
        Me.DragButton.Size = New System.Drawing.Size(30, 23)
        Me.DragButton.TabIndex = 164
        Me.DragButton.Text = "test"
        Me.DragButton.UseVisualStyleBackColor = True
        Me.DragButton.Visible = False
        '
        'x
        '
        Me.x.Location = New System.Drawing.Point(73, 5)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(100, 20)
        Me.x.TabIndex = 162
        Me.x.Visible = False
        '
        'y
        '
        Me.y.Location = New System.Drawing.Point(144, 5)
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(100, 20)
        Me.y.TabIndex = 163
        Me.y.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(7, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(342, 317)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 165
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(334, 291)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Startup"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rbcomp)
        Me.GroupBox6.Controls.Add(Me.rbnorm)
        Me.GroupBox6.Location = New System.Drawing.Point(171, 208)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(157, 72)
        Me.GroupBox6.TabIndex = 235
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Mode"
        '
        'rbcomp
        '
        Me.rbcomp.AutoSize = True
        Me.rbcomp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbcomp.Location = New System.Drawing.Point(6, 43)
        Me.rbcomp.Name = "rbcomp"
        Me.rbcomp.Size = New System.Drawing.Size(140, 17)
        Me.rbcomp.TabIndex = 170
        Me.rbcomp.TabStop = True
        Me.rbcomp.Text = "Advanced, coplex mode"
        Me.rbcomp.UseVisualStyleBackColor = True
        '
        'rbnorm
        '
        Me.rbnorm.AutoSize = True
        Me.rbnorm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbnorm.Location = New System.Drawing.Point(6, 20)
        Me.rbnorm.Name = "rbnorm"
        Me.rbnorm.Size = New System.Drawing.Size(122, 17)
        Me.rbnorm.TabIndex = 169
        Me.rbnorm.TabStop = True
        Me.rbnorm.Text = "Normal, simple mode"
        Me.rbnorm.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbMC)
        Me.GroupBox4.Controls.Add(Me.rbmload)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 208)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(159, 72)
        Me.GroupBox4.TabIndex = 234
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Memory"
        '
        'rbMC
        '
        Me.rbMC.AutoSize = True
        Me.rbMC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbMC.Location = New System.Drawing.Point(6, 43)
        Me.rbMC.Name = "rbMC"
        Me.rbMC.Size = New System.Drawing.Size(106, 17)
        Me.rbMC.TabIndex = 170
        Me.rbMC.TabStop = True
        Me.rbMC.Text = "Clear the memory"
        Me.rbMC.UseVisualStyleBackColor = True
        '
        'rbmload
        '
        Me.rbmload.AutoSize = True
        Me.rbmload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbmload.Location = New System.Drawing.Point(6, 20)
        Me.rbmload.Name = "rbmload"
        Me.rbmload.Size = New System.Drawing.Size(151, 17)
        Me.rbmload.TabIndex = 169
        Me.rbmload.TabStop = True
        Me.rbmload.Text = "Load the last memory used"
        Me.rbmload.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbnat)
        Me.GroupBox3.Controls.Add(Me.rb10)
        Me.GroupBox3.Location = New System.Drawing.Point(171, 130)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(157, 72)
        Me.GroupBox3.TabIndex = 234
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Logarithm"
        '
        'rbnat
        '
        Me.rbnat.AutoSize = True
        Me.rbnat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbnat.Location = New System.Drawing.Point(6, 43)
        Me.rbnat.Name = "rbnat"
        Me.rbnat.Size = New System.Drawing.Size(59, 17)
        Me.rbnat.TabIndex = 170
        Me.rbnat.TabStop = True
        Me.rbnat.Text = "Natural"
        Me.rbnat.UseVisualStyleBackColor = True
        '
        'rb10
        '
        Me.rb10.AutoSize = True
        Me.rb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb10.Location = New System.Drawing.Point(6, 20)
        Me.rb10.Name = "rb10"
        Me.rb10.Size = New System.Drawing.Size(64, 17)
        Me.rb10.TabIndex = 169
        Me.rb10.TabStop = True
        Me.rb10.Text = "Base 10"
        Me.rb10.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbrad)
        Me.GroupBox2.Controls.Add(Me.rbdeg)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(159, 72)
        Me.GroupBox2.TabIndex = 233
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Triangulation"
        '
        'rbrad
        '
        Me.rbrad.AutoSize = True
        Me.rbrad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbrad.Location = New System.Drawing.Point(6, 43)
        Me.rbrad.Name = "rbrad"
        Me.rbrad.Size = New System.Drawing.Size(64, 17)
        Me.rbrad.TabIndex = 170
        Me.rbrad.TabStop = True
        Me.rbrad.Text = "Radians"
        Me.rbrad.UseVisualStyleBackColor = True
        '
        'rbdeg
        '
        Me.rbdeg.AutoSize = True
        Me.rbdeg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbdeg.Location = New System.Drawing.Point(6, 20)
        Me.rbdeg.Name = "rbdeg"
        Me.rbdeg.Size = New System.Drawing.Size(65, 17)
        Me.rbdeg.TabIndex = 169
        Me.rbdeg.TabStop = True
        Me.rbdeg.Text = "Degrees"
        Me.rbdeg.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nmtop)
        Me.GroupBox1.Controls.Add(Me.nmleft)
        Me.GroupBox1.Controls.Add(Me.l2)
        Me.GroupBox1.Controls.Add(Me.l1)
        Me.GroupBox1.Controls.Add(Me.rbcustom)
        Me.GroupBox1.Controls.Add(Me.rblast)
        Me.GroupBox1.Controls.Add(Me.rbcenter)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(322, 118)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Startup position"
        '
        'nmtop
        '
        Me.nmtop.Enabled = False
        Me.nmtop.Location = New System.Drawing.Point(205, 88)
        Me.nmtop.Name = "nmtop"
        Me.nmtop.Size = New System.Drawing.Size(61, 20)
        Me.nmtop.TabIndex = 232
        '
        'nmleft
        '
        Me.nmleft.Enabled = False
        Me.nmleft.Location = New System.Drawing.Point(70, 88)
        Me.nmleft.Name = "nmleft"
        Me.nmleft.Size = New System.Drawing.Size(61, 20)
        Me.nmleft.TabIndex = 169
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.BackColor = System.Drawing.Color.Transparent
        Me.l2.Enabled = False
        Me.l2.Location = New System.Drawing.Point(149, 90)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(48, 13)
        Me.l2.TabIndex = 231
        Me.l2.Text = "From top"
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.BackColor = System.Drawing.Color.Transparent
        Me.l1.Enabled = False
        Me.l1.Location = New System.Drawing.Point(14, 90)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(47, 13)
        Me.l1.TabIndex = 230
        Me.l1.Text = "From left"
        '
        'rbcustom
        '
        Me.rbcustom.AutoSize = True
        Me.rbcustom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbcustom.Location = New System.Drawing.Point(6, 66)
        Me.rbcustom.Name = "rbcustom"
        Me.rbcustom.Size = New System.Drawing.Size(140, 17)
        Me.rbcustom.TabIndex = 171
        Me.rbcustom.TabStop = True
        Me.rbcustom.Text = "Always start this location"
        Me.rbcustom.UseVisualStyleBackColor = True
        '
        'rblast
        '
        Me.rblast.AutoSize = True
        Me.rblast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rblast.Location = New System.Drawing.Point(6, 43)
        Me.rblast.Name = "rblast"
        Me.rblast.Size = New System.Drawing.Size(110, 17)
        Me.rblast.TabIndex = 170
        Me.rblast.TabStop = True
        Me.rblast.Text = "Last position used"
        Me.rblast.UseVisualStyleBackColor = True
        '
        'rbcenter
        '
        Me.rbcenter.AutoSize = True
        Me.rbcenter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbcenter.Location = New System.Drawing.Point(6, 20)
        Me.rbcenter.Name = "rbcenter"
        Me.rbcenter.Size = New System.Drawing.Size(121, 17)
        Me.rbcenter.TabIndex = 169
        Me.rbcenter.TabStop = True
        Me.rbcenter.Text = "Center of the screen"
        Me.rbcenter.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(334, 291)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Display"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Chkhotkey)
        Me.GroupBox9.Controls.Add(Me.chksound)
        Me.GroupBox9.Controls.Add(Me.chktop)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 126)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(322, 98)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "General settings"
        '
        'Chkhotkey
        '
        Me.Chkhotkey.AutoSize = True
        Me.Chkhotkey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chkhotkey.Location = New System.Drawing.Point(6, 66)
        Me.Chkhotkey.Name = "Chkhotkey"
        Me.Chkhotkey.Size = New System.Drawing.Size(151, 17)
        Me.Chkhotkey.TabIndex = 2
        Me.Chkhotkey.Text = "Always minimize to the tray"
        Me.Chkhotkey.UseVisualStyleBackColor = True
        '
        'chksound
        '
        Me.chksound.AutoSize = True
        Me.chksound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chksound.Location = New System.Drawing.Point(6, 43)
        Me.chksound.Name = "chksound"
        Me.chksound.Size = New System.Drawing.Size(140, 17)
        Me.chksound.TabIndex = 1
        Me.chksound.Text = "Play a beep for the keys"
        Me.chksound.UseVisualStyleBackColor = True
        '
        'chktop
        '
        Me.chktop.AutoSize = True
        Me.chktop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chktop.Location = New System.Drawing.Point(6, 20)
        Me.chktop.Name = "chktop"
        Me.chktop.Size = New System.Drawing.Size(160, 17)
        Me.chktop.TabIndex = 0
        Me.chktop.Text = "Always on the top, Top most"
        Me.chktop.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.bchange)
        Me.GroupBox5.Controls.Add(Me.lpre)
        Me.GroupBox5.Controls.Add(Me.l3)
        Me.GroupBox5.Controls.Add(Me.rbcusfont)
        Me.GroupBox5.Controls.Add(Me.rbdefault)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(322, 111)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Answer font"
        '
        'bchange
        '
        Me.bchange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bchange.Enabled = False
        Me.bchange.Location = New System.Drawing.Point(241, 43)
        Me.bchange.Name = "bchange"
        Me.bchange.Size = New System.Drawing.Size(75, 23)
        Me.bchange.TabIndex = 169
        Me.bchange.Text = "Change"
        Me.ToolTip1.SetToolTip(Me.bchange, "Change the font used in answer box")
        Me.bchange.UseVisualStyleBackColor = True
        '
        'lpre
        '
        Me.lpre.AutoSize = True
        Me.lpre.BackColor = System.Drawing.Color.Transparent
        Me.lpre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lpre.Enabled = False
        Me.lpre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpre.ForeColor = System.Drawing.Color.Black
        Me.lpre.Location = New System.Drawing.Point(82, 74)
        Me.lpre.Name = "lpre"
        Me.lpre.Size = New System.Drawing.Size(70, 18)
        Me.lpre.TabIndex = 169
        Me.lpre.Text = "1234 Font"
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.BackColor = System.Drawing.Color.Transparent
        Me.l3.Enabled = False
        Me.l3.Location = New System.Drawing.Point(20, 80)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(45, 13)
        Me.l3.TabIndex = 230
        Me.l3.Text = "Preview"
        '
        'rbcusfont
        '
        Me.rbcusfont.AutoSize = True
        Me.rbcusfont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbcusfont.Location = New System.Drawing.Point(6, 43)
        Me.rbcusfont.Name = "rbcusfont"
        Me.rbcusfont.Size = New System.Drawing.Size(111, 17)
        Me.rbcusfont.TabIndex = 170
        Me.rbcusfont.TabStop = True
        Me.rbcusfont.Text = "Use a custom font"
        Me.rbcusfont.UseVisualStyleBackColor = True
        '
        'rbdefault
        '
        Me.rbdefault.AutoSize = True
        Me.rbdefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbdefault.Location = New System.Drawing.Point(6, 20)
        Me.rbdefault.Name = "rbdefault"
        Me.rbdefault.Size = New System.Drawing.Size(118, 17)
        Me.rbdefault.TabIndex = 169
        Me.rbdefault.TabStop = True
        Me.rbdefault.Text = "Use the default font"
        Me.rbdefault.UseVisualStyleBackColor = True
        '
        'bsave
        '
        Me.bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsave.Location = New System.Drawing.Point(274, 353)
        Me.bsave.Name = "bsave"
        Me.bsave.Size = New System.Drawing.Size(75, 23)
        Me.bsave.TabIndex = 166
        Me.bsave.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.bsave, "Save settings")
        Me.bsave.UseVisualStyleBackColor = True
        '
        'bcan
        '
        Me.bcan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bcan.Location = New System.Drawing.Point(193, 353)
        Me.bcan.Name = "bcan"
        Me.bcan.Size = New System.Drawing.Size(75, 23)
        Me.bcan.TabIndex = 167
        Me.bcan.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.bcan, "Cancel settings")
        Me.bcan.UseVisualStyleBackColor = True
        '
        'bhelp
        '
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.Location = New System.Drawing.Point(7, 353)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 168
        Me.bhelp.Text = "Help"
        Me.ToolTip1.SetToolTip(Me.bhelp, "Get the help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.Controls.Add(Me.RadioButton2)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(322, 111)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Answer font"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(241, 71)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 169
        Me.Button1.Text = "Change"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(82, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 18)
        Me.Label3.TabIndex = 169
        Me.Label3.Text = "1234 Font"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Enabled = False
        Me.Label4.Location = New System.Drawing.Point(20, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 230
        Me.Label4.Text = "Preview"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.Location = New System.Drawing.Point(6, 43)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton1.TabIndex = 170
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Last position used"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton2.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(121, 17)
        Me.RadioButton2.TabIndex = 169
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Center of the screen"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button2)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.RadioButton3)
        Me.GroupBox8.Controls.Add(Me.RadioButton4)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(322, 111)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Answer font"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(241, 71)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 169
        Me.Button2.Text = "Change"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(82, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 18)
        Me.Label5.TabIndex = 169
        Me.Label5.Text = "1234 Font"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Enabled = False
        Me.Label6.Location = New System.Drawing.Point(20, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 230
        Me.Label6.Text = "Preview"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton3.Location = New System.Drawing.Point(6, 43)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton3.TabIndex = 170
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Last position used"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton4.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(121, 17)
        Me.RadioButton4.TabIndex = 169
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Center of the screen"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'rightclkmenu
        '
        Me.rightclkmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.rightclkmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpDeskToolStripMenuItem, Me.ToolStripSeparator1})
        Me.rightclkmenu.Name = "rightclkmenu"
        Me.rightclkmenu.ShowImageMargin = False
        Me.rightclkmenu.Size = New System.Drawing.Size(134, 54)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'HelpDeskToolStripMenuItem
        '
        Me.HelpDeskToolStripMenuItem.ForeColor = System.Drawing.Color.Black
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
        'fsettings
        '
        Me.AcceptButton = Me.bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Dragon_Glass
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bcan
        Me.ClientSize = New System.Drawing.Size(353, 382)
        Me.ContextMenuStrip = Me.rightclkmenu
        Me.Controls.Add(Me.bhelp)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.bsave)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DragButton)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.ltopic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fsettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings : ValdeNex"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nmtop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmleft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.rightclkmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents ltopic As System.Windows.Forms.Label
    Friend WithEvents DragButton As System.Windows.Forms.Button
    Friend WithEvents x As System.Windows.Forms.TextBox
    Friend WithEvents y As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents bsave As System.Windows.Forms.Button
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbcustom As System.Windows.Forms.RadioButton
    Friend WithEvents rblast As System.Windows.Forms.RadioButton
    Friend WithEvents rbcenter As System.Windows.Forms.RadioButton
    Friend WithEvents nmtop As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmleft As System.Windows.Forms.NumericUpDown
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnat As System.Windows.Forms.RadioButton
    Friend WithEvents rb10 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbrad As System.Windows.Forms.RadioButton
    Friend WithEvents rbdeg As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbMC As System.Windows.Forms.RadioButton
    Friend WithEvents rbmload As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rbcomp As System.Windows.Forms.RadioButton
    Friend WithEvents rbnorm As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents bchange As System.Windows.Forms.Button
    Friend WithEvents lpre As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents rbcusfont As System.Windows.Forms.RadioButton
    Friend WithEvents rbdefault As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents chktop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Chkhotkey As System.Windows.Forms.CheckBox
    Friend WithEvents chksound As System.Windows.Forms.CheckBox
    Friend WithEvents fontD As System.Windows.Forms.FontDialog
    Friend WithEvents rightclkmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpDeskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
