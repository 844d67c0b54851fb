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

    Friend WithEvents ltopic As System.Windows.Forms.Label
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents rightclkmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpDeskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents SystemButton As System.Windows.Forms.Button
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
    Friend WithEvents bbackspaca As System.Windows.Forms.Button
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
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents tmrtray As System.Windows.Forms.Timer
    Friend WithEvents ss2 As System.Windows.Forms.Button
    Friend WithEvents ss1 As System.Windows.Forms.Button
    Friend WithEvents AnswerBox As System.Windows.Forms.TextBox
    Friend WithEvents tfont As System.Windows.Forms.TextBox
    Friend WithEvents KeyLabel As System.Windows.Forms.Label
    Friend WithEvents tmrtrayup As System.Windows.Forms.Timer
End Class
