Partial Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown137 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown136 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown135 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown134 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown133 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown132 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown131 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown149 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown148 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown147 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown146 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown145 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown144 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown143 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown142 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown141 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown169 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown168 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown167 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown166 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown165 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown164 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown163 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown162 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown161 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown159 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown158 As System.Windows.Forms.DomainUpDown
End Class
