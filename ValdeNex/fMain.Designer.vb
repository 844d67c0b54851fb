<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.ltopic = New System.Windows.Forms.Label()
        Me.KeyLabel = New System.Windows.Forms.Label()
        Me.bOff = New System.Windows.Forms.Button()
        Me.bset = New System.Windows.Forms.Button()
        Me.bminimize = New System.Windows.Forms.Button()
        Me.btray = New System.Windows.Forms.Button()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.ExpressionBox = New System.Windows.Forms.TextBox()
        Me.DisplayBox = New System.Windows.Forms.TextBox()
        Me.MemoryRecallButton = New System.Windows.Forms.Button()
        Me.AnswerBox = New System.Windows.Forms.TextBox()
        Me.bmClear = New System.Windows.Forms.Button()
        Me.bmRecall = New System.Windows.Forms.Button()
        Me.bmPlus = New System.Windows.Forms.Button()
        Me.bmMinus = New System.Windows.Forms.Button()
        Me.ClearAllButton = New System.Windows.Forms.Button()
        Me.Digit7Button = New System.Windows.Forms.Button()
        Me.Digit8Button = New System.Windows.Forms.Button()
        Me.Digit9Button = New System.Windows.Forms.Button()
        Me.DivideButton = New System.Windows.Forms.Button()
        Me.bbackspace = New System.Windows.Forms.Button()
        Me.Digit4Button = New System.Windows.Forms.Button()
        Me.Digit5Button = New System.Windows.Forms.Button()
        Me.Digit6Button = New System.Windows.Forms.Button()
        Me.MultiplyButton = New System.Windows.Forms.Button()
        Me.bsize = New System.Windows.Forms.Button()
        Me.Digit1Button = New System.Windows.Forms.Button()
        Me.Digit2Button = New System.Windows.Forms.Button()
        Me.Digit3Button = New System.Windows.Forms.Button()
        Me.MinusButton = New System.Windows.Forms.Button()
        Me.bequal = New System.Windows.Forms.Button()
        Me.Digit0Button = New System.Windows.Forms.Button()
        Me.DecimalButton = New System.Windows.Forms.Button()
        Me.PlusButton = New System.Windows.Forms.Button()
        Me.SinButton = New System.Windows.Forms.Button()
        Me.CosButton = New System.Windows.Forms.Button()
        Me.TanButton = New System.Windows.Forms.Button()
        Me.Log10Button = New System.Windows.Forms.Button()
        Me.bsquar = New System.Windows.Forms.Button()
        Me.bpower = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DegreeRadio = New System.Windows.Forms.RadioButton()
        Me.rbr = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NaturalRadio = New System.Windows.Forms.RadioButton()
        Me.rb10 = New System.Windows.Forms.RadioButton()
        Me.bmath = New System.Windows.Forms.Button()
        Me.bfst = New System.Windows.Forms.Button()
        Me.bstart = New System.Windows.Forms.Button()
        Me.NewButton = New System.Windows.Forms.Button()
        Me.DragButton = New System.Windows.Forms.Button()
        Me.AddXButton = New System.Windows.Forms.Button()
        Me.bminx = New System.Windows.Forms.Button()
        Me.MultiplyXButton = New System.Windows.Forms.Button()
        Me.DivideXButton = New System.Windows.Forms.Button()
        Me.CosFunctionButton = New System.Windows.Forms.Button()
        Me.bsinx = New System.Windows.Forms.Button()
        Me.btanx = New System.Windows.Forms.Button()
        Me.blogx = New System.Windows.Forms.Button()
        Me.bsquarx = New System.Windows.Forms.Button()
        Me.bpowerx = New System.Windows.Forms.Button()
        Me.btring = New System.Windows.Forms.Button()
        Me.ss1 = New System.Windows.Forms.Button()
        Me.ss2 = New System.Windows.Forms.Button()
        Me.tplus1 = New System.Windows.Forms.TextBox()
        Me.tplus2 = New System.Windows.Forms.TextBox()
        Me.tplus3 = New System.Windows.Forms.TextBox()
        Me.tplus4 = New System.Windows.Forms.TextBox()
        Me.tplus5 = New System.Windows.Forms.TextBox()
        Me.tplus6 = New System.Windows.Forms.TextBox()
        Me.tplus7 = New System.Windows.Forms.TextBox()
        Me.tplus8 = New System.Windows.Forms.TextBox()
        Me.tplus9 = New System.Windows.Forms.TextBox()
        Me.tplus10 = New System.Windows.Forms.TextBox()
        Me.tmin1 = New System.Windows.Forms.TextBox()
        Me.tmin2 = New System.Windows.Forms.TextBox()
        Me.tmin3 = New System.Windows.Forms.TextBox()
        Me.tmin4 = New System.Windows.Forms.TextBox()
        Me.tmin5 = New System.Windows.Forms.TextBox()
        Me.tmin6 = New System.Windows.Forms.TextBox()
        Me.tmin7 = New System.Windows.Forms.TextBox()
        Me.tmin8 = New System.Windows.Forms.TextBox()
        Me.tmin9 = New System.Windows.Forms.TextBox()
        Me.tmin10 = New System.Windows.Forms.TextBox()
        Me.tmul1 = New System.Windows.Forms.TextBox()
        Me.tmul2 = New System.Windows.Forms.TextBox()
        Me.tmul3 = New System.Windows.Forms.TextBox()
        Me.tmul4 = New System.Windows.Forms.TextBox()
        Me.tmul5 = New System.Windows.Forms.TextBox()
        Me.tdiv1 = New System.Windows.Forms.TextBox()
        Me.tdiv2 = New System.Windows.Forms.TextBox()
        Me.tdiv3 = New System.Windows.Forms.TextBox()
        Me.tdiv4 = New System.Windows.Forms.TextBox()
        Me.tdiv5 = New System.Windows.Forms.TextBox()
        Me.ExponentBox = New System.Windows.Forms.TextBox()
        Me.MemoryBox = New System.Windows.Forms.TextBox()
        Me.XTextBox = New System.Windows.Forms.TextBox()
        Me.YTextBox = New System.Windows.Forms.TextBox()
        Me.tmem2 = New System.Windows.Forms.TextBox()
        Me.tfont = New System.Windows.Forms.TextBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.rightclkmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewCalculationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpDeskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tstart = New System.Windows.Forms.Timer(Me.components)
        Me.MemoryTimer = New System.Windows.Forms.Timer(Me.components)
        Me.tmrtray = New System.Windows.Forms.Timer(Me.components)
        Me.tmrtrayup = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.rightclkmenu.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ltopic
        '
        Me.ltopic.AutoSize = True
        Me.ltopic.BackColor = System.Drawing.Color.Transparent
        Me.ltopic.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltopic.Location = New System.Drawing.Point(6, 6)
        Me.ltopic.Name = "ltopic"
        Me.ltopic.Size = New System.Drawing.Size(67, 16)
        Me.ltopic.TabIndex = 8
        Me.ltopic.Text = "ValdeNex"
        '
        'KeyLabel
        '
        Me.KeyLabel.AutoSize = True
        Me.KeyLabel.BackColor = System.Drawing.Color.Transparent
        Me.KeyLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyLabel.ForeColor = System.Drawing.Color.Navy
        Me.KeyLabel.Location = New System.Drawing.Point(84, 8)
        Me.KeyLabel.Name = "KeyLabel"
        Me.KeyLabel.Size = New System.Drawing.Size(30, 13)
        Me.KeyLabel.TabIndex = 1
        Me.KeyLabel.Text = "Keys"
        Me.ToolTip1.SetToolTip(Me.KeyLabel, "Keyboard shortcuts")
        '
        'bOff
        '
        Me.bOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOff.Location = New System.Drawing.Point(118, 3)
        Me.bOff.Name = "bOff"
        Me.bOff.Size = New System.Drawing.Size(36, 20)
        Me.bOff.TabIndex = 2
        Me.bOff.Text = "Off"
        Me.ToolTip1.SetToolTip(Me.bOff, "Turn off")
        Me.bOff.UseVisualStyleBackColor = True
        '
        'bset
        '
        Me.bset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bset.Location = New System.Drawing.Point(156, 3)
        Me.bset.Name = "bset"
        Me.bset.Size = New System.Drawing.Size(42, 20)
        Me.bset.TabIndex = 3
        Me.bset.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.bset, "Settings")
        Me.bset.UseVisualStyleBackColor = True
        '
        'bminimize
        '
        Me.bminimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bminimize.Location = New System.Drawing.Point(200, 3)
        Me.bminimize.Name = "bminimize"
        Me.bminimize.Size = New System.Drawing.Size(20, 20)
        Me.bminimize.TabIndex = 4
        Me.bminimize.Text = "-"
        Me.ToolTip1.SetToolTip(Me.bminimize, "Minimize")
        Me.bminimize.UseVisualStyleBackColor = True
        '
        'btray
        '
        Me.btray.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btray.Location = New System.Drawing.Point(222, 3)
        Me.btray.Name = "btray"
        Me.btray.Size = New System.Drawing.Size(20, 20)
        Me.btray.TabIndex = 5
        Me.btray.Text = "X"
        Me.ToolTip1.SetToolTip(Me.btray, "Hide to the tray")
        Me.btray.UseVisualStyleBackColor = True
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.BackColor = System.Drawing.Color.Transparent
        Me.HintLabel.Location = New System.Drawing.Point(6, 27)
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Size = New System.Drawing.Size(153, 13)
        Me.HintLabel.TabIndex = 6
        Me.HintLabel.Text = "Insert a formula to calculate"
        '
        'ExpressionBox
        '
        Me.ExpressionBox.BackColor = System.Drawing.Color.White
        Me.ExpressionBox.Location = New System.Drawing.Point(6, 44)
        Me.ExpressionBox.Multiline = True
        Me.ExpressionBox.Name = "ExpressionBox"
        Me.ExpressionBox.ReadOnly = True
        Me.ExpressionBox.Size = New System.Drawing.Size(234, 21)
        Me.ExpressionBox.TabIndex = 7
        Me.ExpressionBox.TabStop = False
        '
        'DisplayBox
        '
        Me.DisplayBox.BackColor = System.Drawing.Color.White
        Me.DisplayBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayBox.Location = New System.Drawing.Point(6, 67)
        Me.DisplayBox.Name = "DisplayBox"
        Me.DisplayBox.ReadOnly = True
        Me.DisplayBox.Size = New System.Drawing.Size(234, 22)
        Me.DisplayBox.TabIndex = 0
        Me.DisplayBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MemoryRecallButton
        '
        Me.MemoryRecallButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MemoryRecallButton.Location = New System.Drawing.Point(8, 94)
        Me.MemoryRecallButton.Name = "MemoryRecallButton"
        Me.MemoryRecallButton.Size = New System.Drawing.Size(24, 23)
        Me.MemoryRecallButton.TabIndex = 9
        Me.MemoryRecallButton.Text = "M"
        Me.ToolTip1.SetToolTip(Me.MemoryRecallButton, "Show the memory")
        Me.MemoryRecallButton.UseVisualStyleBackColor = True
        Me.MemoryRecallButton.Visible = False
        '
        'AnswerBox
        '
        Me.AnswerBox.BackColor = System.Drawing.Color.White
        Me.AnswerBox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBox.Location = New System.Drawing.Point(6, 91)
        Me.AnswerBox.Name = "AnswerBox"
        Me.AnswerBox.ReadOnly = True
        Me.AnswerBox.Size = New System.Drawing.Size(234, 29)
        Me.AnswerBox.TabIndex = 10
        Me.AnswerBox.TabStop = False
        Me.AnswerBox.Text = "0"
        Me.AnswerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'bmClear
        '
        Me.bmClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bmClear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmClear.Location = New System.Drawing.Point(6, 124)
        Me.bmClear.Name = "bmClear"
        Me.bmClear.Size = New System.Drawing.Size(44, 28)
        Me.bmClear.TabIndex = 11
        Me.bmClear.Text = "MC"
        Me.bmClear.UseVisualStyleBackColor = True
        '
        'bmRecall
        '
        Me.bmRecall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bmRecall.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmRecall.Location = New System.Drawing.Point(52, 124)
        Me.bmRecall.Name = "bmRecall"
        Me.bmRecall.Size = New System.Drawing.Size(44, 28)
        Me.bmRecall.TabIndex = 12
        Me.bmRecall.Text = "MR"
        Me.bmRecall.UseVisualStyleBackColor = True
        '
        'bmPlus
        '
        Me.bmPlus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bmPlus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmPlus.Location = New System.Drawing.Point(98, 124)
        Me.bmPlus.Name = "bmPlus"
        Me.bmPlus.Size = New System.Drawing.Size(44, 28)
        Me.bmPlus.TabIndex = 13
        Me.bmPlus.Text = "M+"
        Me.bmPlus.UseVisualStyleBackColor = True
        '
        'bmMinus
        '
        Me.bmMinus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bmMinus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmMinus.Location = New System.Drawing.Point(144, 124)
        Me.bmMinus.Name = "bmMinus"
        Me.bmMinus.Size = New System.Drawing.Size(44, 28)
        Me.bmMinus.TabIndex = 14
        Me.bmMinus.Text = "M-"
        Me.bmMinus.UseVisualStyleBackColor = True
        '
        'ClearAllButton
        '
        Me.ClearAllButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearAllButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllButton.Location = New System.Drawing.Point(190, 124)
        Me.ClearAllButton.Name = "ClearAllButton"
        Me.ClearAllButton.Size = New System.Drawing.Size(44, 28)
        Me.ClearAllButton.TabIndex = 15
        Me.ClearAllButton.Text = "AC"
        Me.ToolTip1.SetToolTip(Me.ClearAllButton, "Clear all")
        Me.ClearAllButton.UseVisualStyleBackColor = True
        '
        'Digit7Button
        '
        Me.Digit7Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit7Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit7Button.Location = New System.Drawing.Point(6, 154)
        Me.Digit7Button.Name = "Digit7Button"
        Me.Digit7Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit7Button.TabIndex = 16
        Me.Digit7Button.Text = "7"
        Me.Digit7Button.UseVisualStyleBackColor = True
        '
        'Digit8Button
        '
        Me.Digit8Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit8Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit8Button.Location = New System.Drawing.Point(52, 154)
        Me.Digit8Button.Name = "Digit8Button"
        Me.Digit8Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit8Button.TabIndex = 17
        Me.Digit8Button.Text = "8"
        Me.Digit8Button.UseVisualStyleBackColor = True
        '
        'Digit9Button
        '
        Me.Digit9Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit9Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit9Button.Location = New System.Drawing.Point(98, 154)
        Me.Digit9Button.Name = "Digit9Button"
        Me.Digit9Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit9Button.TabIndex = 18
        Me.Digit9Button.Text = "9"
        Me.Digit9Button.UseVisualStyleBackColor = True
        '
        'DivideButton
        '
        Me.DivideButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DivideButton.Enabled = False
        Me.DivideButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivideButton.Location = New System.Drawing.Point(144, 154)
        Me.DivideButton.Name = "DivideButton"
        Me.DivideButton.Size = New System.Drawing.Size(44, 28)
        Me.DivideButton.TabIndex = 19
        Me.DivideButton.Text = "/"
        Me.DivideButton.UseVisualStyleBackColor = True
        '
        'bbackspace
        '
        Me.bbackspace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bbackspace.Enabled = False
        Me.bbackspace.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbackspace.Location = New System.Drawing.Point(190, 154)
        Me.bbackspace.Name = "bbackspace"
        Me.bbackspace.Size = New System.Drawing.Size(44, 28)
        Me.bbackspace.TabIndex = 20
        Me.bbackspace.Text = "←"
        Me.ToolTip1.SetToolTip(Me.bbackspace, "Backspace")
        Me.bbackspace.UseVisualStyleBackColor = True
        '
        'Digit4Button
        '
        Me.Digit4Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit4Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit4Button.Location = New System.Drawing.Point(6, 184)
        Me.Digit4Button.Name = "Digit4Button"
        Me.Digit4Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit4Button.TabIndex = 21
        Me.Digit4Button.Text = "4"
        Me.Digit4Button.UseVisualStyleBackColor = True
        '
        'Digit5Button
        '
        Me.Digit5Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit5Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit5Button.Location = New System.Drawing.Point(52, 184)
        Me.Digit5Button.Name = "Digit5Button"
        Me.Digit5Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit5Button.TabIndex = 22
        Me.Digit5Button.Text = "5"
        Me.Digit5Button.UseVisualStyleBackColor = True
        '
        'Digit6Button
        '
        Me.Digit6Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit6Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit6Button.Location = New System.Drawing.Point(98, 184)
        Me.Digit6Button.Name = "Digit6Button"
        Me.Digit6Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit6Button.TabIndex = 23
        Me.Digit6Button.Text = "6"
        Me.Digit6Button.UseVisualStyleBackColor = True
        '
        'MultiplyButton
        '
        Me.MultiplyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MultiplyButton.Enabled = False
        Me.MultiplyButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiplyButton.Location = New System.Drawing.Point(144, 184)
        Me.MultiplyButton.Name = "MultiplyButton"
        Me.MultiplyButton.Size = New System.Drawing.Size(44, 28)
        Me.MultiplyButton.TabIndex = 24
        Me.MultiplyButton.Text = "*"
        Me.MultiplyButton.UseVisualStyleBackColor = True
        '
        'bsize
        '
        Me.bsize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsize.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsize.Location = New System.Drawing.Point(190, 184)
        Me.bsize.Name = "bsize"
        Me.bsize.Size = New System.Drawing.Size(44, 28)
        Me.bsize.TabIndex = 25
        Me.bsize.Text = "A"
        Me.ToolTip1.SetToolTip(Me.bsize, "Expanded mode")
        Me.bsize.UseVisualStyleBackColor = True
        '
        'Digit1Button
        '
        Me.Digit1Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit1Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit1Button.Location = New System.Drawing.Point(6, 214)
        Me.Digit1Button.Name = "Digit1Button"
        Me.Digit1Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit1Button.TabIndex = 26
        Me.Digit1Button.Text = "1"
        Me.Digit1Button.UseVisualStyleBackColor = True
        '
        'Digit2Button
        '
        Me.Digit2Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit2Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit2Button.Location = New System.Drawing.Point(52, 214)
        Me.Digit2Button.Name = "Digit2Button"
        Me.Digit2Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit2Button.TabIndex = 27
        Me.Digit2Button.Text = "2"
        Me.Digit2Button.UseVisualStyleBackColor = True
        '
        'Digit3Button
        '
        Me.Digit3Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit3Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit3Button.Location = New System.Drawing.Point(98, 214)
        Me.Digit3Button.Name = "Digit3Button"
        Me.Digit3Button.Size = New System.Drawing.Size(44, 28)
        Me.Digit3Button.TabIndex = 28
        Me.Digit3Button.Text = "3"
        Me.Digit3Button.UseVisualStyleBackColor = True
        '
        'MinusButton
        '
        Me.MinusButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinusButton.Enabled = False
        Me.MinusButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinusButton.Location = New System.Drawing.Point(144, 214)
        Me.MinusButton.Name = "MinusButton"
        Me.MinusButton.Size = New System.Drawing.Size(44, 28)
        Me.MinusButton.TabIndex = 29
        Me.MinusButton.Text = "-"
        Me.MinusButton.UseVisualStyleBackColor = True
        '
        'bequal
        '
        Me.bequal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bequal.Enabled = False
        Me.bequal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bequal.Location = New System.Drawing.Point(190, 214)
        Me.bequal.Name = "bequal"
        Me.bequal.Size = New System.Drawing.Size(44, 58)
        Me.bequal.TabIndex = 30
        Me.bequal.Text = "="
        Me.bequal.UseVisualStyleBackColor = True
        '
        'Digit0Button
        '
        Me.Digit0Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Digit0Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digit0Button.Location = New System.Drawing.Point(6, 244)
        Me.Digit0Button.Name = "Digit0Button"
        Me.Digit0Button.Size = New System.Drawing.Size(90, 28)
        Me.Digit0Button.TabIndex = 31
        Me.Digit0Button.Text = "0"
        Me.Digit0Button.UseVisualStyleBackColor = True
        '
        'DecimalButton
        '
        Me.DecimalButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DecimalButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalButton.Location = New System.Drawing.Point(98, 244)
        Me.DecimalButton.Name = "DecimalButton"
        Me.DecimalButton.Size = New System.Drawing.Size(44, 28)
        Me.DecimalButton.TabIndex = 32
        Me.DecimalButton.Text = "."
        Me.DecimalButton.UseVisualStyleBackColor = True
        '
        'PlusButton
        '
        Me.PlusButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlusButton.Enabled = False
        Me.PlusButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlusButton.Location = New System.Drawing.Point(144, 244)
        Me.PlusButton.Name = "PlusButton"
        Me.PlusButton.Size = New System.Drawing.Size(44, 28)
        Me.PlusButton.TabIndex = 33
        Me.PlusButton.Text = "+"
        Me.PlusButton.UseVisualStyleBackColor = True
        '
        'SinButton
        '
        Me.SinButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SinButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SinButton.Location = New System.Drawing.Point(252, 124)
        Me.SinButton.Name = "SinButton"
        Me.SinButton.Size = New System.Drawing.Size(72, 28)
        Me.SinButton.TabIndex = 34
        Me.SinButton.Text = "sin"
        Me.SinButton.UseVisualStyleBackColor = True
        '
        'CosButton
        '
        Me.CosButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CosButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CosButton.Location = New System.Drawing.Point(330, 124)
        Me.CosButton.Name = "CosButton"
        Me.CosButton.Size = New System.Drawing.Size(72, 28)
        Me.CosButton.TabIndex = 35
        Me.CosButton.Text = "cos"
        Me.CosButton.UseVisualStyleBackColor = True
        '
        'TanButton
        '
        Me.TanButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TanButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TanButton.Location = New System.Drawing.Point(408, 124)
        Me.TanButton.Name = "TanButton"
        Me.TanButton.Size = New System.Drawing.Size(72, 28)
        Me.TanButton.TabIndex = 36
        Me.TanButton.Text = "tan"
        Me.TanButton.UseVisualStyleBackColor = True
        '
        'Log10Button
        '
        Me.Log10Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Log10Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log10Button.Location = New System.Drawing.Point(252, 154)
        Me.Log10Button.Name = "Log10Button"
        Me.Log10Button.Size = New System.Drawing.Size(72, 28)
        Me.Log10Button.TabIndex = 37
        Me.Log10Button.Text = "log"
        Me.Log10Button.UseVisualStyleBackColor = True
        '
        'bsquar
        '
        Me.bsquar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsquar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsquar.Location = New System.Drawing.Point(330, 154)
        Me.bsquar.Name = "bsquar"
        Me.bsquar.Size = New System.Drawing.Size(72, 28)
        Me.bsquar.TabIndex = 38
        Me.bsquar.Text = "√"
        Me.bsquar.UseVisualStyleBackColor = True
        '
        'bpower
        '
        Me.bpower.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bpower.Enabled = False
        Me.bpower.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bpower.Location = New System.Drawing.Point(408, 154)
        Me.bpower.Name = "bpower"
        Me.bpower.Size = New System.Drawing.Size(72, 28)
        Me.bpower.TabIndex = 39
        Me.bpower.Text = "^"
        Me.bpower.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DegreeRadio)
        Me.GroupBox1.Controls.Add(Me.rbr)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Location = New System.Drawing.Point(252, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(114, 74)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Angle"
        '
        'DegreeRadio
        '
        Me.DegreeRadio.AutoSize = True
        Me.DegreeRadio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DegreeRadio.Location = New System.Drawing.Point(8, 20)
        Me.DegreeRadio.Name = "DegreeRadio"
        Me.DegreeRadio.Size = New System.Drawing.Size(65, 17)
        Me.DegreeRadio.TabIndex = 41
        Me.DegreeRadio.TabStop = True
        Me.DegreeRadio.Text = "Degrees"
        Me.DegreeRadio.UseVisualStyleBackColor = True
        '
        'rbr
        '
        Me.rbr.AutoSize = True
        Me.rbr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbr.Location = New System.Drawing.Point(8, 44)
        Me.rbr.Name = "rbr"
        Me.rbr.Size = New System.Drawing.Size(65, 17)
        Me.rbr.TabIndex = 42
        Me.rbr.TabStop = True
        Me.rbr.Text = "Radians"
        Me.rbr.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NaturalRadio)
        Me.GroupBox2.Controls.Add(Me.rb10)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Location = New System.Drawing.Point(372, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(114, 74)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Logarithm"
        '
        'NaturalRadio
        '
        Me.NaturalRadio.AutoSize = True
        Me.NaturalRadio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NaturalRadio.Location = New System.Drawing.Point(8, 20)
        Me.NaturalRadio.Name = "NaturalRadio"
        Me.NaturalRadio.Size = New System.Drawing.Size(65, 17)
        Me.NaturalRadio.TabIndex = 44
        Me.NaturalRadio.TabStop = True
        Me.NaturalRadio.Text = "Natural"
        Me.NaturalRadio.UseVisualStyleBackColor = True
        '
        'rb10
        '
        Me.rb10.AutoSize = True
        Me.rb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb10.Location = New System.Drawing.Point(8, 44)
        Me.rb10.Name = "rb10"
        Me.rb10.Size = New System.Drawing.Size(65, 17)
        Me.rb10.TabIndex = 45
        Me.rb10.TabStop = True
        Me.rb10.Text = "Base 10"
        Me.rb10.UseVisualStyleBackColor = True
        '
        'bmath
        '
        Me.bmath.Location = New System.Drawing.Point(252, 190)
        Me.bmath.Name = "bmath"
        Me.bmath.Size = New System.Drawing.Size(28, 20)
        Me.bmath.TabIndex = 46
        Me.bmath.Text = "bmath"
        Me.bmath.UseVisualStyleBackColor = True
        Me.bmath.Visible = False
        '
        'bfst
        '
        Me.bfst.Location = New System.Drawing.Point(282, 190)
        Me.bfst.Name = "bfst"
        Me.bfst.Size = New System.Drawing.Size(28, 20)
        Me.bfst.TabIndex = 47
        Me.bfst.Text = "bfst"
        Me.bfst.UseVisualStyleBackColor = True
        Me.bfst.Visible = False
        '
        'bstart
        '
        Me.bstart.Location = New System.Drawing.Point(312, 190)
        Me.bstart.Name = "bstart"
        Me.bstart.Size = New System.Drawing.Size(28, 20)
        Me.bstart.TabIndex = 48
        Me.bstart.Text = "bstart"
        Me.bstart.UseVisualStyleBackColor = True
        Me.bstart.Visible = False
        '
        'NewButton
        '
        Me.NewButton.Location = New System.Drawing.Point(342, 190)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(28, 20)
        Me.NewButton.TabIndex = 49
        Me.NewButton.Text = "NewButton"
        Me.NewButton.UseVisualStyleBackColor = True
        Me.NewButton.Visible = False
        '
        'DragButton
        '
        Me.DragButton.Location = New System.Drawing.Point(372, 190)
        Me.DragButton.Name = "DragButton"
        Me.DragButton.Size = New System.Drawing.Size(28, 20)
        Me.DragButton.TabIndex = 50
        Me.DragButton.Text = "DragButton"
        Me.DragButton.UseVisualStyleBackColor = True
        Me.DragButton.Visible = False
        '
        'AddXButton
        '
        Me.AddXButton.Enabled = False
        Me.AddXButton.Location = New System.Drawing.Point(402, 190)
        Me.AddXButton.Name = "AddXButton"
        Me.AddXButton.Size = New System.Drawing.Size(28, 20)
        Me.AddXButton.TabIndex = 51
        Me.AddXButton.Text = "AddXButton"
        Me.AddXButton.UseVisualStyleBackColor = True
        Me.AddXButton.Visible = False
        '
        'bminx
        '
        Me.bminx.Enabled = False
        Me.bminx.Location = New System.Drawing.Point(432, 190)
        Me.bminx.Name = "bminx"
        Me.bminx.Size = New System.Drawing.Size(28, 20)
        Me.bminx.TabIndex = 52
        Me.bminx.Text = "bminx"
        Me.bminx.UseVisualStyleBackColor = True
        Me.bminx.Visible = False
        '
        'MultiplyXButton
        '
        Me.MultiplyXButton.Enabled = False
        Me.MultiplyXButton.Location = New System.Drawing.Point(462, 190)
        Me.MultiplyXButton.Name = "MultiplyXButton"
        Me.MultiplyXButton.Size = New System.Drawing.Size(28, 20)
        Me.MultiplyXButton.TabIndex = 53
        Me.MultiplyXButton.Text = "MultiplyXButton"
        Me.MultiplyXButton.UseVisualStyleBackColor = True
        Me.MultiplyXButton.Visible = False
        '
        'DivideXButton
        '
        Me.DivideXButton.Enabled = False
        Me.DivideXButton.Location = New System.Drawing.Point(252, 212)
        Me.DivideXButton.Name = "DivideXButton"
        Me.DivideXButton.Size = New System.Drawing.Size(28, 20)
        Me.DivideXButton.TabIndex = 54
        Me.DivideXButton.Text = "DivideXButton"
        Me.DivideXButton.UseVisualStyleBackColor = True
        Me.DivideXButton.Visible = False
        '
        'CosFunctionButton
        '
        Me.CosFunctionButton.Enabled = False
        Me.CosFunctionButton.Location = New System.Drawing.Point(282, 212)
        Me.CosFunctionButton.Name = "CosFunctionButton"
        Me.CosFunctionButton.Size = New System.Drawing.Size(28, 20)
        Me.CosFunctionButton.TabIndex = 55
        Me.CosFunctionButton.Text = "CosFunctionButton"
        Me.CosFunctionButton.UseVisualStyleBackColor = True
        Me.CosFunctionButton.Visible = False
        '
        'bsinx
        '
        Me.bsinx.Enabled = False
        Me.bsinx.Location = New System.Drawing.Point(312, 212)
        Me.bsinx.Name = "bsinx"
        Me.bsinx.Size = New System.Drawing.Size(28, 20)
        Me.bsinx.TabIndex = 56
        Me.bsinx.Text = "bsinx"
        Me.bsinx.UseVisualStyleBackColor = True
        Me.bsinx.Visible = False
        '
        'btanx
        '
        Me.btanx.Enabled = False
        Me.btanx.Location = New System.Drawing.Point(342, 212)
        Me.btanx.Name = "btanx"
        Me.btanx.Size = New System.Drawing.Size(28, 20)
        Me.btanx.TabIndex = 57
        Me.btanx.Text = "btanx"
        Me.btanx.UseVisualStyleBackColor = True
        Me.btanx.Visible = False
        '
        'blogx
        '
        Me.blogx.Enabled = False
        Me.blogx.Location = New System.Drawing.Point(372, 212)
        Me.blogx.Name = "blogx"
        Me.blogx.Size = New System.Drawing.Size(28, 20)
        Me.blogx.TabIndex = 58
        Me.blogx.Text = "blogx"
        Me.blogx.UseVisualStyleBackColor = True
        Me.blogx.Visible = False
        '
        'bsquarx
        '
        Me.bsquarx.Enabled = False
        Me.bsquarx.Location = New System.Drawing.Point(402, 212)
        Me.bsquarx.Name = "bsquarx"
        Me.bsquarx.Size = New System.Drawing.Size(28, 20)
        Me.bsquarx.TabIndex = 59
        Me.bsquarx.Text = "bsquarx"
        Me.bsquarx.UseVisualStyleBackColor = True
        Me.bsquarx.Visible = False
        '
        'bpowerx
        '
        Me.bpowerx.Enabled = False
        Me.bpowerx.Location = New System.Drawing.Point(432, 212)
        Me.bpowerx.Name = "bpowerx"
        Me.bpowerx.Size = New System.Drawing.Size(28, 20)
        Me.bpowerx.TabIndex = 60
        Me.bpowerx.Text = "bpowerx"
        Me.bpowerx.UseVisualStyleBackColor = True
        Me.bpowerx.Visible = False
        '
        'btring
        '
        Me.btring.Location = New System.Drawing.Point(462, 212)
        Me.btring.Name = "btring"
        Me.btring.Size = New System.Drawing.Size(28, 20)
        Me.btring.TabIndex = 61
        Me.btring.Text = "btring"
        Me.btring.UseVisualStyleBackColor = True
        Me.btring.Visible = False
        '
        'ss1
        '
        Me.ss1.Location = New System.Drawing.Point(252, 234)
        Me.ss1.Name = "ss1"
        Me.ss1.Size = New System.Drawing.Size(28, 20)
        Me.ss1.TabIndex = 62
        Me.ss1.Text = "ss1"
        Me.ss1.UseVisualStyleBackColor = True
        Me.ss1.Visible = False
        '
        'ss2
        '
        Me.ss2.Location = New System.Drawing.Point(282, 234)
        Me.ss2.Name = "ss2"
        Me.ss2.Size = New System.Drawing.Size(28, 20)
        Me.ss2.TabIndex = 63
        Me.ss2.Text = "ss2"
        Me.ss2.UseVisualStyleBackColor = True
        Me.ss2.Visible = False
        '
        'tplus1
        '
        Me.tplus1.Location = New System.Drawing.Point(312, 234)
        Me.tplus1.Name = "tplus1"
        Me.tplus1.Size = New System.Drawing.Size(28, 20)
        Me.tplus1.TabIndex = 64
        Me.tplus1.Visible = False
        '
        'tplus2
        '
        Me.tplus2.Location = New System.Drawing.Point(342, 234)
        Me.tplus2.Name = "tplus2"
        Me.tplus2.Size = New System.Drawing.Size(28, 20)
        Me.tplus2.TabIndex = 65
        Me.tplus2.Visible = False
        '
        'tplus3
        '
        Me.tplus3.Location = New System.Drawing.Point(372, 234)
        Me.tplus3.Name = "tplus3"
        Me.tplus3.Size = New System.Drawing.Size(28, 20)
        Me.tplus3.TabIndex = 66
        Me.tplus3.Visible = False
        '
        'tplus4
        '
        Me.tplus4.Location = New System.Drawing.Point(402, 234)
        Me.tplus4.Name = "tplus4"
        Me.tplus4.Size = New System.Drawing.Size(28, 20)
        Me.tplus4.TabIndex = 67
        Me.tplus4.Visible = False
        '
        'tplus5
        '
        Me.tplus5.Location = New System.Drawing.Point(432, 234)
        Me.tplus5.Name = "tplus5"
        Me.tplus5.Size = New System.Drawing.Size(28, 20)
        Me.tplus5.TabIndex = 68
        Me.tplus5.Visible = False
        '
        'tplus6
        '
        Me.tplus6.Location = New System.Drawing.Point(462, 234)
        Me.tplus6.Name = "tplus6"
        Me.tplus6.Size = New System.Drawing.Size(28, 20)
        Me.tplus6.TabIndex = 69
        Me.tplus6.Visible = False
        '
        'tplus7
        '
        Me.tplus7.Location = New System.Drawing.Point(252, 256)
        Me.tplus7.Name = "tplus7"
        Me.tplus7.Size = New System.Drawing.Size(28, 20)
        Me.tplus7.TabIndex = 70
        Me.tplus7.Visible = False
        '
        'tplus8
        '
        Me.tplus8.Location = New System.Drawing.Point(282, 256)
        Me.tplus8.Name = "tplus8"
        Me.tplus8.Size = New System.Drawing.Size(28, 20)
        Me.tplus8.TabIndex = 71
        Me.tplus8.Visible = False
        '
        'tplus9
        '
        Me.tplus9.Location = New System.Drawing.Point(312, 256)
        Me.tplus9.Name = "tplus9"
        Me.tplus9.Size = New System.Drawing.Size(28, 20)
        Me.tplus9.TabIndex = 72
        Me.tplus9.Visible = False
        '
        'tplus10
        '
        Me.tplus10.Location = New System.Drawing.Point(342, 256)
        Me.tplus10.Name = "tplus10"
        Me.tplus10.Size = New System.Drawing.Size(28, 20)
        Me.tplus10.TabIndex = 73
        Me.tplus10.Visible = False
        '
        'tmin1
        '
        Me.tmin1.Location = New System.Drawing.Point(372, 256)
        Me.tmin1.Name = "tmin1"
        Me.tmin1.Size = New System.Drawing.Size(28, 20)
        Me.tmin1.TabIndex = 74
        Me.tmin1.Visible = False
        '
        'tmin2
        '
        Me.tmin2.Location = New System.Drawing.Point(402, 256)
        Me.tmin2.Name = "tmin2"
        Me.tmin2.Size = New System.Drawing.Size(28, 20)
        Me.tmin2.TabIndex = 75
        Me.tmin2.Visible = False
        '
        'tmin3
        '
        Me.tmin3.Location = New System.Drawing.Point(432, 256)
        Me.tmin3.Name = "tmin3"
        Me.tmin3.Size = New System.Drawing.Size(28, 20)
        Me.tmin3.TabIndex = 76
        Me.tmin3.Visible = False
        '
        'tmin4
        '
        Me.tmin4.Location = New System.Drawing.Point(462, 256)
        Me.tmin4.Name = "tmin4"
        Me.tmin4.Size = New System.Drawing.Size(28, 20)
        Me.tmin4.TabIndex = 77
        Me.tmin4.Visible = False
        '
        'tmin5
        '
        Me.tmin5.Location = New System.Drawing.Point(252, 278)
        Me.tmin5.Name = "tmin5"
        Me.tmin5.Size = New System.Drawing.Size(28, 20)
        Me.tmin5.TabIndex = 78
        Me.tmin5.Visible = False
        '
        'tmin6
        '
        Me.tmin6.Location = New System.Drawing.Point(282, 278)
        Me.tmin6.Name = "tmin6"
        Me.tmin6.Size = New System.Drawing.Size(28, 20)
        Me.tmin6.TabIndex = 79
        Me.tmin6.Visible = False
        '
        'tmin7
        '
        Me.tmin7.Location = New System.Drawing.Point(312, 278)
        Me.tmin7.Name = "tmin7"
        Me.tmin7.Size = New System.Drawing.Size(28, 20)
        Me.tmin7.TabIndex = 80
        Me.tmin7.Visible = False
        '
        'tmin8
        '
        Me.tmin8.Location = New System.Drawing.Point(342, 278)
        Me.tmin8.Name = "tmin8"
        Me.tmin8.Size = New System.Drawing.Size(28, 20)
        Me.tmin8.TabIndex = 81
        Me.tmin8.Visible = False
        '
        'tmin9
        '
        Me.tmin9.Location = New System.Drawing.Point(372, 278)
        Me.tmin9.Name = "tmin9"
        Me.tmin9.Size = New System.Drawing.Size(28, 20)
        Me.tmin9.TabIndex = 82
        Me.tmin9.Visible = False
        '
        'tmin10
        '
        Me.tmin10.Location = New System.Drawing.Point(402, 278)
        Me.tmin10.Name = "tmin10"
        Me.tmin10.Size = New System.Drawing.Size(28, 20)
        Me.tmin10.TabIndex = 83
        Me.tmin10.Visible = False
        '
        'tmul1
        '
        Me.tmul1.Location = New System.Drawing.Point(432, 278)
        Me.tmul1.Name = "tmul1"
        Me.tmul1.Size = New System.Drawing.Size(28, 20)
        Me.tmul1.TabIndex = 84
        Me.tmul1.Visible = False
        '
        'tmul2
        '
        Me.tmul2.Location = New System.Drawing.Point(462, 278)
        Me.tmul2.Name = "tmul2"
        Me.tmul2.Size = New System.Drawing.Size(28, 20)
        Me.tmul2.TabIndex = 85
        Me.tmul2.Visible = False
        '
        'tmul3
        '
        Me.tmul3.Location = New System.Drawing.Point(252, 300)
        Me.tmul3.Name = "tmul3"
        Me.tmul3.Size = New System.Drawing.Size(28, 20)
        Me.tmul3.TabIndex = 86
        Me.tmul3.Visible = False
        '
        'tmul4
        '
        Me.tmul4.Location = New System.Drawing.Point(282, 300)
        Me.tmul4.Name = "tmul4"
        Me.tmul4.Size = New System.Drawing.Size(28, 20)
        Me.tmul4.TabIndex = 87
        Me.tmul4.Visible = False
        '
        'tmul5
        '
        Me.tmul5.Location = New System.Drawing.Point(312, 300)
        Me.tmul5.Name = "tmul5"
        Me.tmul5.Size = New System.Drawing.Size(28, 20)
        Me.tmul5.TabIndex = 88
        Me.tmul5.Visible = False
        '
        'tdiv1
        '
        Me.tdiv1.Location = New System.Drawing.Point(342, 300)
        Me.tdiv1.Name = "tdiv1"
        Me.tdiv1.Size = New System.Drawing.Size(28, 20)
        Me.tdiv1.TabIndex = 89
        Me.tdiv1.Visible = False
        '
        'tdiv2
        '
        Me.tdiv2.Location = New System.Drawing.Point(372, 300)
        Me.tdiv2.Name = "tdiv2"
        Me.tdiv2.Size = New System.Drawing.Size(28, 20)
        Me.tdiv2.TabIndex = 90
        Me.tdiv2.Visible = False
        '
        'tdiv3
        '
        Me.tdiv3.Location = New System.Drawing.Point(402, 300)
        Me.tdiv3.Name = "tdiv3"
        Me.tdiv3.Size = New System.Drawing.Size(28, 20)
        Me.tdiv3.TabIndex = 91
        Me.tdiv3.Visible = False
        '
        'tdiv4
        '
        Me.tdiv4.Location = New System.Drawing.Point(432, 300)
        Me.tdiv4.Name = "tdiv4"
        Me.tdiv4.Size = New System.Drawing.Size(28, 20)
        Me.tdiv4.TabIndex = 92
        Me.tdiv4.Visible = False
        '
        'tdiv5
        '
        Me.tdiv5.Location = New System.Drawing.Point(462, 300)
        Me.tdiv5.Name = "tdiv5"
        Me.tdiv5.Size = New System.Drawing.Size(28, 20)
        Me.tdiv5.TabIndex = 93
        Me.tdiv5.Visible = False
        '
        'ExponentBox
        '
        Me.ExponentBox.Location = New System.Drawing.Point(252, 322)
        Me.ExponentBox.Name = "ExponentBox"
        Me.ExponentBox.Size = New System.Drawing.Size(28, 20)
        Me.ExponentBox.TabIndex = 94
        Me.ExponentBox.Visible = False
        '
        'MemoryBox
        '
        Me.MemoryBox.Location = New System.Drawing.Point(282, 322)
        Me.MemoryBox.Name = "MemoryBox"
        Me.MemoryBox.Size = New System.Drawing.Size(28, 20)
        Me.MemoryBox.TabIndex = 95
        Me.MemoryBox.Text = "0"
        Me.MemoryBox.Visible = False
        '
        'XTextBox
        '
        Me.XTextBox.Location = New System.Drawing.Point(312, 322)
        Me.XTextBox.Name = "XTextBox"
        Me.XTextBox.Size = New System.Drawing.Size(28, 20)
        Me.XTextBox.TabIndex = 96
        Me.XTextBox.Visible = False
        '
        'YTextBox
        '
        Me.YTextBox.Location = New System.Drawing.Point(342, 322)
        Me.YTextBox.Name = "YTextBox"
        Me.YTextBox.Size = New System.Drawing.Size(28, 20)
        Me.YTextBox.TabIndex = 97
        Me.YTextBox.Visible = False
        '
        'tmem2
        '
        Me.tmem2.Location = New System.Drawing.Point(372, 322)
        Me.tmem2.Name = "tmem2"
        Me.tmem2.Size = New System.Drawing.Size(28, 20)
        Me.tmem2.TabIndex = 98
        Me.tmem2.Visible = False
        '
        'tfont
        '
        Me.tfont.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfont.Location = New System.Drawing.Point(402, 322)
        Me.tfont.Name = "tfont"
        Me.tfont.Size = New System.Drawing.Size(28, 20)
        Me.tfont.TabIndex = 99
        Me.tfont.Visible = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.rightclkmenu
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "ValdeNex"
        Me.NotifyIcon1.Visible = True
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'NewCalculationToolStripMenuItem
        '
        Me.NewCalculationToolStripMenuItem.Name = "NewCalculationToolStripMenuItem"
        Me.NewCalculationToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewCalculationToolStripMenuItem.Text = "New calculation"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings..."
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MinimizeToolStripMenuItem.Text = "Minimize"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'HelpDeskToolStripMenuItem
        '
        Me.HelpDeskToolStripMenuItem.Name = "HelpDeskToolStripMenuItem"
        Me.HelpDeskToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpDeskToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HelpDeskToolStripMenuItem.Text = "Help Desk..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'rightclkmenu
        '
        Me.rightclkmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.NewCalculationToolStripMenuItem, Me.ToolStripSeparator1, Me.SettingsToolStripMenuItem, Me.MinimizeToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpDeskToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.rightclkmenu.Name = "rightclkmenu"
        Me.rightclkmenu.ShowImageMargin = False
        Me.rightclkmenu.Size = New System.Drawing.Size(153, 170)
        '
        'tstart
        '
        Me.tstart.Interval = 50
        '
        'MemoryTimer
        '
        Me.MemoryTimer.Interval = 1500
        '
        'tmrtray
        '
        Me.tmrtray.Interval = 500
        '
        'tmrtrayup
        '
        Me.tmrtrayup.Interval = 500
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(246, 275)
        Me.ContextMenuStrip = Me.rightclkmenu
        Me.Controls.Add(Me.ltopic)
        Me.Controls.Add(Me.KeyLabel)
        Me.Controls.Add(Me.bOff)
        Me.Controls.Add(Me.bset)
        Me.Controls.Add(Me.bminimize)
        Me.Controls.Add(Me.btray)
        Me.Controls.Add(Me.HintLabel)
        Me.Controls.Add(Me.ExpressionBox)
        Me.Controls.Add(Me.DisplayBox)
        Me.Controls.Add(Me.MemoryRecallButton)
        Me.Controls.Add(Me.AnswerBox)
        Me.Controls.Add(Me.bmClear)
        Me.Controls.Add(Me.bmRecall)
        Me.Controls.Add(Me.bmPlus)
        Me.Controls.Add(Me.bmMinus)
        Me.Controls.Add(Me.ClearAllButton)
        Me.Controls.Add(Me.Digit7Button)
        Me.Controls.Add(Me.Digit8Button)
        Me.Controls.Add(Me.Digit9Button)
        Me.Controls.Add(Me.DivideButton)
        Me.Controls.Add(Me.bbackspace)
        Me.Controls.Add(Me.Digit4Button)
        Me.Controls.Add(Me.Digit5Button)
        Me.Controls.Add(Me.Digit6Button)
        Me.Controls.Add(Me.MultiplyButton)
        Me.Controls.Add(Me.bsize)
        Me.Controls.Add(Me.Digit1Button)
        Me.Controls.Add(Me.Digit2Button)
        Me.Controls.Add(Me.Digit3Button)
        Me.Controls.Add(Me.MinusButton)
        Me.Controls.Add(Me.bequal)
        Me.Controls.Add(Me.Digit0Button)
        Me.Controls.Add(Me.DecimalButton)
        Me.Controls.Add(Me.PlusButton)
        Me.Controls.Add(Me.SinButton)
        Me.Controls.Add(Me.CosButton)
        Me.Controls.Add(Me.TanButton)
        Me.Controls.Add(Me.Log10Button)
        Me.Controls.Add(Me.bsquar)
        Me.Controls.Add(Me.bpower)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.bmath)
        Me.Controls.Add(Me.bfst)
        Me.Controls.Add(Me.bstart)
        Me.Controls.Add(Me.NewButton)
        Me.Controls.Add(Me.DragButton)
        Me.Controls.Add(Me.AddXButton)
        Me.Controls.Add(Me.bminx)
        Me.Controls.Add(Me.MultiplyXButton)
        Me.Controls.Add(Me.DivideXButton)
        Me.Controls.Add(Me.CosFunctionButton)
        Me.Controls.Add(Me.bsinx)
        Me.Controls.Add(Me.btanx)
        Me.Controls.Add(Me.blogx)
        Me.Controls.Add(Me.bsquarx)
        Me.Controls.Add(Me.bpowerx)
        Me.Controls.Add(Me.btring)
        Me.Controls.Add(Me.ss1)
        Me.Controls.Add(Me.ss2)
        Me.Controls.Add(Me.tplus1)
        Me.Controls.Add(Me.tplus2)
        Me.Controls.Add(Me.tplus3)
        Me.Controls.Add(Me.tplus4)
        Me.Controls.Add(Me.tplus5)
        Me.Controls.Add(Me.tplus6)
        Me.Controls.Add(Me.tplus7)
        Me.Controls.Add(Me.tplus8)
        Me.Controls.Add(Me.tplus9)
        Me.Controls.Add(Me.tplus10)
        Me.Controls.Add(Me.tmin1)
        Me.Controls.Add(Me.tmin2)
        Me.Controls.Add(Me.tmin3)
        Me.Controls.Add(Me.tmin4)
        Me.Controls.Add(Me.tmin5)
        Me.Controls.Add(Me.tmin6)
        Me.Controls.Add(Me.tmin7)
        Me.Controls.Add(Me.tmin8)
        Me.Controls.Add(Me.tmin9)
        Me.Controls.Add(Me.tmin10)
        Me.Controls.Add(Me.tmul1)
        Me.Controls.Add(Me.tmul2)
        Me.Controls.Add(Me.tmul3)
        Me.Controls.Add(Me.tmul4)
        Me.Controls.Add(Me.tmul5)
        Me.Controls.Add(Me.tdiv1)
        Me.Controls.Add(Me.tdiv2)
        Me.Controls.Add(Me.tdiv3)
        Me.Controls.Add(Me.tdiv4)
        Me.Controls.Add(Me.tdiv5)
        Me.Controls.Add(Me.ExponentBox)
        Me.Controls.Add(Me.MemoryBox)
        Me.Controls.Add(Me.XTextBox)
        Me.Controls.Add(Me.YTextBox)
        Me.Controls.Add(Me.tmem2)
        Me.Controls.Add(Me.tfont)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ValdeNex"
        Me.rightclkmenu.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ltopic As System.Windows.Forms.Label
    Friend WithEvents bminimize As System.Windows.Forms.Button
    Friend WithEvents btray As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents rightclkmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MinimizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Digit9Button As System.Windows.Forms.Button
    Friend WithEvents Digit6Button As System.Windows.Forms.Button
    Friend WithEvents Digit3Button As System.Windows.Forms.Button
    Friend WithEvents bequal As System.Windows.Forms.Button
    Friend WithEvents Digit0Button As System.Windows.Forms.Button
    Friend WithEvents Digit2Button As System.Windows.Forms.Button
    Friend WithEvents Digit5Button As System.Windows.Forms.Button
    Friend WithEvents Digit8Button As System.Windows.Forms.Button
    Friend WithEvents Digit1Button As System.Windows.Forms.Button
    Friend WithEvents Digit4Button As System.Windows.Forms.Button
    Friend WithEvents Digit7Button As System.Windows.Forms.Button
    Friend WithEvents PlusButton As System.Windows.Forms.Button
    Friend WithEvents MinusButton As System.Windows.Forms.Button
    Friend WithEvents MultiplyButton As System.Windows.Forms.Button
    Friend WithEvents DivideButton As System.Windows.Forms.Button
    Friend WithEvents bsquar As System.Windows.Forms.Button
    Friend WithEvents ClearAllButton As System.Windows.Forms.Button
    Friend WithEvents DecimalButton As System.Windows.Forms.Button
    Friend WithEvents bsize As System.Windows.Forms.Button
    Friend WithEvents DragButton As System.Windows.Forms.Button
    Friend WithEvents YTextBox As System.Windows.Forms.TextBox
    Friend WithEvents XTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddXButton As System.Windows.Forms.Button
    Friend WithEvents bminx As System.Windows.Forms.Button
    Friend WithEvents MultiplyXButton As System.Windows.Forms.Button
    Friend WithEvents DivideXButton As System.Windows.Forms.Button
    Friend WithEvents tplus1 As System.Windows.Forms.TextBox
    Friend WithEvents tplus2 As System.Windows.Forms.TextBox
    Friend WithEvents tplus3 As System.Windows.Forms.TextBox
    Friend WithEvents tplus6 As System.Windows.Forms.TextBox
    Friend WithEvents tplus5 As System.Windows.Forms.TextBox
    Friend WithEvents tplus4 As System.Windows.Forms.TextBox
    Friend WithEvents tplus7 As System.Windows.Forms.TextBox
    Friend WithEvents tplus8 As System.Windows.Forms.TextBox
    Friend WithEvents tplus9 As System.Windows.Forms.TextBox
    Friend WithEvents tplus10 As System.Windows.Forms.TextBox
    Friend WithEvents tmin10 As System.Windows.Forms.TextBox
    Friend WithEvents tmin9 As System.Windows.Forms.TextBox
    Friend WithEvents tmin8 As System.Windows.Forms.TextBox
    Friend WithEvents tmin7 As System.Windows.Forms.TextBox
    Friend WithEvents tmin6 As System.Windows.Forms.TextBox
    Friend WithEvents tmin5 As System.Windows.Forms.TextBox
    Friend WithEvents tmin4 As System.Windows.Forms.TextBox
    Friend WithEvents tmin3 As System.Windows.Forms.TextBox
    Friend WithEvents tmin2 As System.Windows.Forms.TextBox
    Friend WithEvents tmin1 As System.Windows.Forms.TextBox
    Friend WithEvents tdiv5 As System.Windows.Forms.TextBox
    Friend WithEvents tdiv4 As System.Windows.Forms.TextBox
    Friend WithEvents tdiv3 As System.Windows.Forms.TextBox
    Friend WithEvents tdiv2 As System.Windows.Forms.TextBox
    Friend WithEvents tdiv1 As System.Windows.Forms.TextBox
    Friend WithEvents tmul5 As System.Windows.Forms.TextBox
    Friend WithEvents tmul4 As System.Windows.Forms.TextBox
    Friend WithEvents tmul3 As System.Windows.Forms.TextBox
    Friend WithEvents tmul2 As System.Windows.Forms.TextBox
    Friend WithEvents tmul1 As System.Windows.Forms.TextBox
    Friend WithEvents bmath As System.Windows.Forms.Button
    Friend WithEvents bfst As System.Windows.Forms.Button
    Friend WithEvents DisplayBox As System.Windows.Forms.TextBox
    Friend WithEvents bstart As System.Windows.Forms.Button
    Friend WithEvents NewButton As System.Windows.Forms.Button
    Friend WithEvents bbackspace As System.Windows.Forms.Button
    Friend WithEvents bpower As System.Windows.Forms.Button
    Friend WithEvents ExponentBox As System.Windows.Forms.TextBox
    Friend WithEvents bmRecall As System.Windows.Forms.Button
    Friend WithEvents bmPlus As System.Windows.Forms.Button
    Friend WithEvents MemoryBox As System.Windows.Forms.TextBox
    Friend WithEvents bmClear As System.Windows.Forms.Button
    Friend WithEvents bmMinus As System.Windows.Forms.Button
    Friend WithEvents CosButton As System.Windows.Forms.Button
    Friend WithEvents SinButton As System.Windows.Forms.Button
    Friend WithEvents TanButton As System.Windows.Forms.Button
    Friend WithEvents btanx As System.Windows.Forms.Button
    Friend WithEvents bsinx As System.Windows.Forms.Button
    Friend WithEvents CosFunctionButton As System.Windows.Forms.Button
    Friend WithEvents btring As System.Windows.Forms.Button
    Friend WithEvents DegreeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents rbr As System.Windows.Forms.RadioButton
    Friend WithEvents Log10Button As System.Windows.Forms.Button
    Friend WithEvents blogx As System.Windows.Forms.Button
    Friend WithEvents NaturalRadio As System.Windows.Forms.RadioButton
    Friend WithEvents rb10 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bset As System.Windows.Forms.Button
    Friend WithEvents bsquarx As System.Windows.Forms.Button
    Friend WithEvents bOff As System.Windows.Forms.Button
    Friend WithEvents bpowerx As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MemoryRecallButton As System.Windows.Forms.Button
    Friend WithEvents MemoryTimer As System.Windows.Forms.Timer
    Friend WithEvents tmem2 As System.Windows.Forms.TextBox
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewCalculationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpDeskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents tmrtray As System.Windows.Forms.Timer
    Friend WithEvents ss2 As System.Windows.Forms.Button
    Friend WithEvents ss1 As System.Windows.Forms.Button
    Friend WithEvents AnswerBox As System.Windows.Forms.TextBox
    Friend WithEvents tfont As System.Windows.Forms.TextBox
    Friend WithEvents KeyLabel As System.Windows.Forms.Label
    Friend WithEvents tmrtrayup As System.Windows.Forms.Timer
End Class
