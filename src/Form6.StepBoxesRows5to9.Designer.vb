Partial Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown157 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown156 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown155 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown154 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown153 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown152 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown151 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown199 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown198 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown197 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown196 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown195 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown194 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown193 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown192 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown191 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown189 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown188 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown187 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown186 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown185 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown184 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown183 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown182 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown181 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown179 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown178 As System.Windows.Forms.DomainUpDown

End Class
