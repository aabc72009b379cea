<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonFinished As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents ButtonGuide As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Arrow101 As System.Windows.Forms.Label
    Friend WithEvents FinishedTip As System.Windows.Forms.Label
    Friend WithEvents CancelTip As System.Windows.Forms.Label
    Friend WithEvents ResetTip As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown111 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown112 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown113 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown114 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown116 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown115 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown119 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown118 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown117 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Arrow111 As System.Windows.Forms.Label
    Friend WithEvents Arrow113 As System.Windows.Forms.Label
    Friend WithEvents Arrow112 As System.Windows.Forms.Label
    Friend WithEvents Arrow117 As System.Windows.Forms.Label
    Friend WithEvents Arrow116 As System.Windows.Forms.Label
    Friend WithEvents Arrow115 As System.Windows.Forms.Label
    Friend WithEvents Arrow114 As System.Windows.Forms.Label
    Friend WithEvents Arrow118 As System.Windows.Forms.Label
    Friend WithEvents ArrowLossDown1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown101 As System.Windows.Forms.DomainUpDown
    Friend WithEvents ArrowUp112 As System.Windows.Forms.Label
    Friend WithEvents ArrowUp113 As System.Windows.Forms.Label
    Friend WithEvents ArrowUp114 As System.Windows.Forms.Label
    Friend WithEvents ArrowUp117 As System.Windows.Forms.Label
    Friend WithEvents ArrowUp116 As System.Windows.Forms.Label
    Friend WithEvents ArrowUp115 As System.Windows.Forms.Label
    Friend WithEvents ArrowUp119 As System.Windows.Forms.Label
    Friend WithEvents ArrowUp118 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown129 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown128 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown127 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown126 As System.Windows.Forms.DomainUpDown
End Class
