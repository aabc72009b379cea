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

    'The steps' lists: the amounts 290 down to 1, then "To Start" (not on the start bet, step 101).
    Private Shared Function StepAmounts(ByVal toStart As Boolean) As Object()
        Dim items(289) As Object
        If toStart Then
            ReDim items(290)
            items(290) = "To Start"
        End If
        For index As Integer = 0 To 289
            items(index) = CStr(290 - index)
        Next
        Return items
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NumericUpDown101 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow101 = New System.Windows.Forms.Label()
        Me.NumericUpDown111 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow111 = New System.Windows.Forms.Label()
        Me.Line111 = New System.Windows.Forms.Panel()
        Me.NumericUpDown112 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow112 = New System.Windows.Forms.Label()
        Me.Line112 = New System.Windows.Forms.Panel()
        Me.ArrowUp112 = New System.Windows.Forms.Label()
        Me.NumericUpDown113 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow113 = New System.Windows.Forms.Label()
        Me.Line113 = New System.Windows.Forms.Panel()
        Me.ArrowUp113 = New System.Windows.Forms.Label()
        Me.NumericUpDown114 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow114 = New System.Windows.Forms.Label()
        Me.Line114 = New System.Windows.Forms.Panel()
        Me.ArrowUp114 = New System.Windows.Forms.Label()
        Me.NumericUpDown115 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow115 = New System.Windows.Forms.Label()
        Me.Line115 = New System.Windows.Forms.Panel()
        Me.ArrowUp115 = New System.Windows.Forms.Label()
        Me.NumericUpDown116 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow116 = New System.Windows.Forms.Label()
        Me.Line116 = New System.Windows.Forms.Panel()
        Me.ArrowUp116 = New System.Windows.Forms.Label()
        Me.NumericUpDown117 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow117 = New System.Windows.Forms.Label()
        Me.Line117 = New System.Windows.Forms.Panel()
        Me.ArrowUp117 = New System.Windows.Forms.Label()
        Me.NumericUpDown118 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow118 = New System.Windows.Forms.Label()
        Me.Line118 = New System.Windows.Forms.Panel()
        Me.ArrowUp118 = New System.Windows.Forms.Label()
        Me.NumericUpDown119 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow119 = New System.Windows.Forms.Label()
        Me.Line119 = New System.Windows.Forms.Panel()
        Me.ArrowUp119 = New System.Windows.Forms.Label()
        Me.LineLoss1 = New System.Windows.Forms.Panel()
        Me.LineLossDown1 = New System.Windows.Forms.Panel()
        Me.ArrowLossDown1 = New System.Windows.Forms.Label()
        Me.LabelToStart1 = New System.Windows.Forms.Label()
        Me.LineUpToStart1 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp1 = New System.Windows.Forms.Label()
        Me.NumericUpDown102 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow102 = New System.Windows.Forms.Label()
        Me.NumericUpDown121 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow121 = New System.Windows.Forms.Label()
        Me.Line121 = New System.Windows.Forms.Panel()
        Me.NumericUpDown122 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow122 = New System.Windows.Forms.Label()
        Me.Line122 = New System.Windows.Forms.Panel()
        Me.ArrowUp122 = New System.Windows.Forms.Label()
        Me.NumericUpDown123 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow123 = New System.Windows.Forms.Label()
        Me.Line123 = New System.Windows.Forms.Panel()
        Me.ArrowUp123 = New System.Windows.Forms.Label()
        Me.NumericUpDown124 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow124 = New System.Windows.Forms.Label()
        Me.Line124 = New System.Windows.Forms.Panel()
        Me.ArrowUp124 = New System.Windows.Forms.Label()
        Me.NumericUpDown125 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow125 = New System.Windows.Forms.Label()
        Me.Line125 = New System.Windows.Forms.Panel()
        Me.ArrowUp125 = New System.Windows.Forms.Label()
        Me.NumericUpDown126 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow126 = New System.Windows.Forms.Label()
        Me.Line126 = New System.Windows.Forms.Panel()
        Me.ArrowUp126 = New System.Windows.Forms.Label()
        Me.NumericUpDown127 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow127 = New System.Windows.Forms.Label()
        Me.Line127 = New System.Windows.Forms.Panel()
        Me.ArrowUp127 = New System.Windows.Forms.Label()
        Me.NumericUpDown128 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow128 = New System.Windows.Forms.Label()
        Me.Line128 = New System.Windows.Forms.Panel()
        Me.ArrowUp128 = New System.Windows.Forms.Label()
        Me.NumericUpDown129 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow129 = New System.Windows.Forms.Label()
        Me.Line129 = New System.Windows.Forms.Panel()
        Me.ArrowUp129 = New System.Windows.Forms.Label()
        Me.LineLoss2 = New System.Windows.Forms.Panel()
        Me.LineLossDown2 = New System.Windows.Forms.Panel()
        Me.ArrowLossDown2 = New System.Windows.Forms.Label()
        Me.LabelToStart2 = New System.Windows.Forms.Label()
        Me.LineUpToStart2 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp2 = New System.Windows.Forms.Label()
        Me.NumericUpDown103 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow103 = New System.Windows.Forms.Label()
        Me.NumericUpDown131 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow131 = New System.Windows.Forms.Label()
        Me.Line131 = New System.Windows.Forms.Panel()
        Me.NumericUpDown132 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow132 = New System.Windows.Forms.Label()
        Me.Line132 = New System.Windows.Forms.Panel()
        Me.ArrowUp132 = New System.Windows.Forms.Label()
        Me.NumericUpDown133 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow133 = New System.Windows.Forms.Label()
        Me.Line133 = New System.Windows.Forms.Panel()
        Me.ArrowUp133 = New System.Windows.Forms.Label()
        Me.NumericUpDown134 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow134 = New System.Windows.Forms.Label()
        Me.Line134 = New System.Windows.Forms.Panel()
        Me.ArrowUp134 = New System.Windows.Forms.Label()
        Me.NumericUpDown135 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow135 = New System.Windows.Forms.Label()
        Me.Line135 = New System.Windows.Forms.Panel()
        Me.ArrowUp135 = New System.Windows.Forms.Label()
        Me.NumericUpDown136 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow136 = New System.Windows.Forms.Label()
        Me.Line136 = New System.Windows.Forms.Panel()
        Me.ArrowUp136 = New System.Windows.Forms.Label()
        Me.NumericUpDown137 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow137 = New System.Windows.Forms.Label()
        Me.Line137 = New System.Windows.Forms.Panel()
        Me.ArrowUp137 = New System.Windows.Forms.Label()
        Me.NumericUpDown138 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow138 = New System.Windows.Forms.Label()
        Me.Line138 = New System.Windows.Forms.Panel()
        Me.ArrowUp138 = New System.Windows.Forms.Label()
        Me.NumericUpDown139 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow139 = New System.Windows.Forms.Label()
        Me.Line139 = New System.Windows.Forms.Panel()
        Me.ArrowUp139 = New System.Windows.Forms.Label()
        Me.LineLoss3 = New System.Windows.Forms.Panel()
        Me.LineLossDown3 = New System.Windows.Forms.Panel()
        Me.ArrowLossDown3 = New System.Windows.Forms.Label()
        Me.LabelToStart3 = New System.Windows.Forms.Label()
        Me.LineUpToStart3 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp3 = New System.Windows.Forms.Label()
        Me.NumericUpDown104 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow104 = New System.Windows.Forms.Label()
        Me.NumericUpDown141 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow141 = New System.Windows.Forms.Label()
        Me.Line141 = New System.Windows.Forms.Panel()
        Me.NumericUpDown142 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow142 = New System.Windows.Forms.Label()
        Me.Line142 = New System.Windows.Forms.Panel()
        Me.ArrowUp142 = New System.Windows.Forms.Label()
        Me.NumericUpDown143 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow143 = New System.Windows.Forms.Label()
        Me.Line143 = New System.Windows.Forms.Panel()
        Me.ArrowUp143 = New System.Windows.Forms.Label()
        Me.NumericUpDown144 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow144 = New System.Windows.Forms.Label()
        Me.Line144 = New System.Windows.Forms.Panel()
        Me.ArrowUp144 = New System.Windows.Forms.Label()
        Me.NumericUpDown145 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow145 = New System.Windows.Forms.Label()
        Me.Line145 = New System.Windows.Forms.Panel()
        Me.ArrowUp145 = New System.Windows.Forms.Label()
        Me.NumericUpDown146 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow146 = New System.Windows.Forms.Label()
        Me.Line146 = New System.Windows.Forms.Panel()
        Me.ArrowUp146 = New System.Windows.Forms.Label()
        Me.NumericUpDown147 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow147 = New System.Windows.Forms.Label()
        Me.Line147 = New System.Windows.Forms.Panel()
        Me.ArrowUp147 = New System.Windows.Forms.Label()
        Me.NumericUpDown148 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow148 = New System.Windows.Forms.Label()
        Me.Line148 = New System.Windows.Forms.Panel()
        Me.ArrowUp148 = New System.Windows.Forms.Label()
        Me.NumericUpDown149 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow149 = New System.Windows.Forms.Label()
        Me.Line149 = New System.Windows.Forms.Panel()
        Me.ArrowUp149 = New System.Windows.Forms.Label()
        Me.LineLoss4 = New System.Windows.Forms.Panel()
        Me.LineLossDown4 = New System.Windows.Forms.Panel()
        Me.ArrowLossDown4 = New System.Windows.Forms.Label()
        Me.LabelToStart4 = New System.Windows.Forms.Label()
        Me.LineUpToStart4 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp4 = New System.Windows.Forms.Label()
        Me.NumericUpDown105 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow105 = New System.Windows.Forms.Label()
        Me.NumericUpDown151 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow151 = New System.Windows.Forms.Label()
        Me.Line151 = New System.Windows.Forms.Panel()
        Me.NumericUpDown152 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow152 = New System.Windows.Forms.Label()
        Me.Line152 = New System.Windows.Forms.Panel()
        Me.ArrowUp152 = New System.Windows.Forms.Label()
        Me.NumericUpDown153 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow153 = New System.Windows.Forms.Label()
        Me.Line153 = New System.Windows.Forms.Panel()
        Me.ArrowUp153 = New System.Windows.Forms.Label()
        Me.NumericUpDown154 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow154 = New System.Windows.Forms.Label()
        Me.Line154 = New System.Windows.Forms.Panel()
        Me.ArrowUp154 = New System.Windows.Forms.Label()
        Me.NumericUpDown155 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow155 = New System.Windows.Forms.Label()
        Me.Line155 = New System.Windows.Forms.Panel()
        Me.ArrowUp155 = New System.Windows.Forms.Label()
        Me.NumericUpDown156 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow156 = New System.Windows.Forms.Label()
        Me.Line156 = New System.Windows.Forms.Panel()
        Me.ArrowUp156 = New System.Windows.Forms.Label()
        Me.NumericUpDown157 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow157 = New System.Windows.Forms.Label()
        Me.Line157 = New System.Windows.Forms.Panel()
        Me.ArrowUp157 = New System.Windows.Forms.Label()
        Me.NumericUpDown158 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow158 = New System.Windows.Forms.Label()
        Me.Line158 = New System.Windows.Forms.Panel()
        Me.ArrowUp158 = New System.Windows.Forms.Label()
        Me.NumericUpDown159 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow159 = New System.Windows.Forms.Label()
        Me.Line159 = New System.Windows.Forms.Panel()
        Me.ArrowUp159 = New System.Windows.Forms.Label()
        Me.LineLoss5 = New System.Windows.Forms.Panel()
        Me.LineLossDown5 = New System.Windows.Forms.Panel()
        Me.ArrowLossDown5 = New System.Windows.Forms.Label()
        Me.LabelToStart5 = New System.Windows.Forms.Label()
        Me.LineUpToStart5 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp5 = New System.Windows.Forms.Label()
        Me.NumericUpDown106 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow106 = New System.Windows.Forms.Label()
        Me.NumericUpDown161 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow161 = New System.Windows.Forms.Label()
        Me.Line161 = New System.Windows.Forms.Panel()
        Me.NumericUpDown162 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow162 = New System.Windows.Forms.Label()
        Me.Line162 = New System.Windows.Forms.Panel()
        Me.ArrowUp162 = New System.Windows.Forms.Label()
        Me.NumericUpDown163 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow163 = New System.Windows.Forms.Label()
        Me.Line163 = New System.Windows.Forms.Panel()
        Me.ArrowUp163 = New System.Windows.Forms.Label()
        Me.NumericUpDown164 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow164 = New System.Windows.Forms.Label()
        Me.Line164 = New System.Windows.Forms.Panel()
        Me.ArrowUp164 = New System.Windows.Forms.Label()
        Me.NumericUpDown165 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow165 = New System.Windows.Forms.Label()
        Me.Line165 = New System.Windows.Forms.Panel()
        Me.ArrowUp165 = New System.Windows.Forms.Label()
        Me.NumericUpDown166 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow166 = New System.Windows.Forms.Label()
        Me.Line166 = New System.Windows.Forms.Panel()
        Me.ArrowUp166 = New System.Windows.Forms.Label()
        Me.NumericUpDown167 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow167 = New System.Windows.Forms.Label()
        Me.Line167 = New System.Windows.Forms.Panel()
        Me.ArrowUp167 = New System.Windows.Forms.Label()
        Me.NumericUpDown168 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow168 = New System.Windows.Forms.Label()
        Me.Line168 = New System.Windows.Forms.Panel()
        Me.ArrowUp168 = New System.Windows.Forms.Label()
        Me.NumericUpDown169 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow169 = New System.Windows.Forms.Label()
        Me.Line169 = New System.Windows.Forms.Panel()
        Me.ArrowUp169 = New System.Windows.Forms.Label()
        Me.LineLoss6 = New System.Windows.Forms.Panel()
        Me.LineLossDown6 = New System.Windows.Forms.Panel()
        Me.ArrowLossDown6 = New System.Windows.Forms.Label()
        Me.LabelToStart6 = New System.Windows.Forms.Label()
        Me.LineUpToStart6 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp6 = New System.Windows.Forms.Label()
        Me.NumericUpDown107 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow107 = New System.Windows.Forms.Label()
        Me.NumericUpDown171 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow171 = New System.Windows.Forms.Label()
        Me.Line171 = New System.Windows.Forms.Panel()
        Me.NumericUpDown172 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow172 = New System.Windows.Forms.Label()
        Me.Line172 = New System.Windows.Forms.Panel()
        Me.ArrowUp172 = New System.Windows.Forms.Label()
        Me.NumericUpDown173 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow173 = New System.Windows.Forms.Label()
        Me.Line173 = New System.Windows.Forms.Panel()
        Me.ArrowUp173 = New System.Windows.Forms.Label()
        Me.NumericUpDown174 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow174 = New System.Windows.Forms.Label()
        Me.Line174 = New System.Windows.Forms.Panel()
        Me.ArrowUp174 = New System.Windows.Forms.Label()
        Me.NumericUpDown175 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow175 = New System.Windows.Forms.Label()
        Me.Line175 = New System.Windows.Forms.Panel()
        Me.ArrowUp175 = New System.Windows.Forms.Label()
        Me.NumericUpDown176 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow176 = New System.Windows.Forms.Label()
        Me.Line176 = New System.Windows.Forms.Panel()
        Me.ArrowUp176 = New System.Windows.Forms.Label()
        Me.NumericUpDown177 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow177 = New System.Windows.Forms.Label()
        Me.Line177 = New System.Windows.Forms.Panel()
        Me.ArrowUp177 = New System.Windows.Forms.Label()
        Me.NumericUpDown178 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow178 = New System.Windows.Forms.Label()
        Me.Line178 = New System.Windows.Forms.Panel()
        Me.ArrowUp178 = New System.Windows.Forms.Label()
        Me.NumericUpDown179 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow179 = New System.Windows.Forms.Label()
        Me.Line179 = New System.Windows.Forms.Panel()
        Me.ArrowUp179 = New System.Windows.Forms.Label()
        Me.LineLoss7 = New System.Windows.Forms.Panel()
        Me.LineLossDown7 = New System.Windows.Forms.Panel()
        Me.ArrowLossDown7 = New System.Windows.Forms.Label()
        Me.LabelToStart7 = New System.Windows.Forms.Label()
        Me.LineUpToStart7 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp7 = New System.Windows.Forms.Label()
        Me.NumericUpDown108 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow108 = New System.Windows.Forms.Label()
        Me.NumericUpDown181 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow181 = New System.Windows.Forms.Label()
        Me.Line181 = New System.Windows.Forms.Panel()
        Me.NumericUpDown182 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow182 = New System.Windows.Forms.Label()
        Me.Line182 = New System.Windows.Forms.Panel()
        Me.ArrowUp182 = New System.Windows.Forms.Label()
        Me.NumericUpDown183 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow183 = New System.Windows.Forms.Label()
        Me.Line183 = New System.Windows.Forms.Panel()
        Me.ArrowUp183 = New System.Windows.Forms.Label()
        Me.NumericUpDown184 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow184 = New System.Windows.Forms.Label()
        Me.Line184 = New System.Windows.Forms.Panel()
        Me.ArrowUp184 = New System.Windows.Forms.Label()
        Me.NumericUpDown185 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow185 = New System.Windows.Forms.Label()
        Me.Line185 = New System.Windows.Forms.Panel()
        Me.ArrowUp185 = New System.Windows.Forms.Label()
        Me.NumericUpDown186 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow186 = New System.Windows.Forms.Label()
        Me.Line186 = New System.Windows.Forms.Panel()
        Me.ArrowUp186 = New System.Windows.Forms.Label()
        Me.NumericUpDown187 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow187 = New System.Windows.Forms.Label()
        Me.Line187 = New System.Windows.Forms.Panel()
        Me.ArrowUp187 = New System.Windows.Forms.Label()
        Me.NumericUpDown188 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow188 = New System.Windows.Forms.Label()
        Me.Line188 = New System.Windows.Forms.Panel()
        Me.ArrowUp188 = New System.Windows.Forms.Label()
        Me.NumericUpDown189 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow189 = New System.Windows.Forms.Label()
        Me.Line189 = New System.Windows.Forms.Panel()
        Me.ArrowUp189 = New System.Windows.Forms.Label()
        Me.LineLoss8 = New System.Windows.Forms.Panel()
        Me.LineLossDown8 = New System.Windows.Forms.Panel()
        Me.ArrowLossDown8 = New System.Windows.Forms.Label()
        Me.LabelToStart8 = New System.Windows.Forms.Label()
        Me.LineUpToStart8 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp8 = New System.Windows.Forms.Label()
        Me.NumericUpDown109 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow109 = New System.Windows.Forms.Label()
        Me.NumericUpDown191 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow191 = New System.Windows.Forms.Label()
        Me.Line191 = New System.Windows.Forms.Panel()
        Me.ArrowUp191 = New System.Windows.Forms.Label()
        Me.NumericUpDown192 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow192 = New System.Windows.Forms.Label()
        Me.Line192 = New System.Windows.Forms.Panel()
        Me.ArrowUp192 = New System.Windows.Forms.Label()
        Me.NumericUpDown193 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow193 = New System.Windows.Forms.Label()
        Me.Line193 = New System.Windows.Forms.Panel()
        Me.ArrowUp193 = New System.Windows.Forms.Label()
        Me.NumericUpDown194 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow194 = New System.Windows.Forms.Label()
        Me.Line194 = New System.Windows.Forms.Panel()
        Me.ArrowUp194 = New System.Windows.Forms.Label()
        Me.NumericUpDown195 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow195 = New System.Windows.Forms.Label()
        Me.Line195 = New System.Windows.Forms.Panel()
        Me.ArrowUp195 = New System.Windows.Forms.Label()
        Me.NumericUpDown196 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow196 = New System.Windows.Forms.Label()
        Me.Line196 = New System.Windows.Forms.Panel()
        Me.ArrowUp196 = New System.Windows.Forms.Label()
        Me.NumericUpDown197 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow197 = New System.Windows.Forms.Label()
        Me.Line197 = New System.Windows.Forms.Panel()
        Me.ArrowUp197 = New System.Windows.Forms.Label()
        Me.NumericUpDown198 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow198 = New System.Windows.Forms.Label()
        Me.Line198 = New System.Windows.Forms.Panel()
        Me.ArrowUp198 = New System.Windows.Forms.Label()
        Me.NumericUpDown199 = New System.Windows.Forms.DomainUpDown()
        Me.Arrow199 = New System.Windows.Forms.Label()
        Me.Line199 = New System.Windows.Forms.Panel()
        Me.ArrowUp199 = New System.Windows.Forms.Label()
        Me.LineLoss9 = New System.Windows.Forms.Panel()
        Me.LineLossDown9 = New System.Windows.Forms.Panel()
        Me.LabelToStart9 = New System.Windows.Forms.Label()
        Me.LineUpToStart9 = New System.Windows.Forms.Panel()
        Me.ArrowLossUp9 = New System.Windows.Forms.Label()
        Me.PanelLoss1 = New System.Windows.Forms.Panel()
        Me.LineLossLeft1 = New System.Windows.Forms.Panel()
        Me.ArrowLossLeft1 = New System.Windows.Forms.Label()
        Me.LineLoss111 = New System.Windows.Forms.Panel()
        Me.LineLoss112 = New System.Windows.Forms.Panel()
        Me.LineLoss113 = New System.Windows.Forms.Panel()
        Me.LineLoss114 = New System.Windows.Forms.Panel()
        Me.LineLoss115 = New System.Windows.Forms.Panel()
        Me.LineLoss116 = New System.Windows.Forms.Panel()
        Me.LineLoss117 = New System.Windows.Forms.Panel()
        Me.LineLoss118 = New System.Windows.Forms.Panel()
        Me.LineLoss119 = New System.Windows.Forms.Panel()
        Me.PanelLoss2 = New System.Windows.Forms.Panel()
        Me.LineLossLeft2 = New System.Windows.Forms.Panel()
        Me.ArrowLossLeft2 = New System.Windows.Forms.Label()
        Me.LineLoss211 = New System.Windows.Forms.Panel()
        Me.LineLoss212 = New System.Windows.Forms.Panel()
        Me.LineLoss213 = New System.Windows.Forms.Panel()
        Me.LineLoss214 = New System.Windows.Forms.Panel()
        Me.LineLoss215 = New System.Windows.Forms.Panel()
        Me.LineLoss216 = New System.Windows.Forms.Panel()
        Me.LineLoss217 = New System.Windows.Forms.Panel()
        Me.LineLoss218 = New System.Windows.Forms.Panel()
        Me.LineLoss219 = New System.Windows.Forms.Panel()
        Me.PanelLoss3 = New System.Windows.Forms.Panel()
        Me.LineLossLeft3 = New System.Windows.Forms.Panel()
        Me.ArrowLossLeft3 = New System.Windows.Forms.Label()
        Me.LineLoss311 = New System.Windows.Forms.Panel()
        Me.LineLoss312 = New System.Windows.Forms.Panel()
        Me.LineLoss313 = New System.Windows.Forms.Panel()
        Me.LineLoss314 = New System.Windows.Forms.Panel()
        Me.LineLoss315 = New System.Windows.Forms.Panel()
        Me.LineLoss316 = New System.Windows.Forms.Panel()
        Me.LineLoss317 = New System.Windows.Forms.Panel()
        Me.LineLoss318 = New System.Windows.Forms.Panel()
        Me.LineLoss319 = New System.Windows.Forms.Panel()
        Me.PanelLoss4 = New System.Windows.Forms.Panel()
        Me.LineLossLeft4 = New System.Windows.Forms.Panel()
        Me.ArrowLossLeft4 = New System.Windows.Forms.Label()
        Me.LineLoss411 = New System.Windows.Forms.Panel()
        Me.LineLoss412 = New System.Windows.Forms.Panel()
        Me.LineLoss413 = New System.Windows.Forms.Panel()
        Me.LineLoss414 = New System.Windows.Forms.Panel()
        Me.LineLoss415 = New System.Windows.Forms.Panel()
        Me.LineLoss416 = New System.Windows.Forms.Panel()
        Me.LineLoss417 = New System.Windows.Forms.Panel()
        Me.LineLoss418 = New System.Windows.Forms.Panel()
        Me.LineLoss419 = New System.Windows.Forms.Panel()
        Me.PanelLoss5 = New System.Windows.Forms.Panel()
        Me.LineLossLeft5 = New System.Windows.Forms.Panel()
        Me.ArrowLossLeft5 = New System.Windows.Forms.Label()
        Me.LineLoss511 = New System.Windows.Forms.Panel()
        Me.LineLoss512 = New System.Windows.Forms.Panel()
        Me.LineLoss513 = New System.Windows.Forms.Panel()
        Me.LineLoss514 = New System.Windows.Forms.Panel()
        Me.LineLoss515 = New System.Windows.Forms.Panel()
        Me.LineLoss516 = New System.Windows.Forms.Panel()
        Me.LineLoss517 = New System.Windows.Forms.Panel()
        Me.LineLoss518 = New System.Windows.Forms.Panel()
        Me.LineLoss519 = New System.Windows.Forms.Panel()
        Me.PanelLoss6 = New System.Windows.Forms.Panel()
        Me.LineLossLeft6 = New System.Windows.Forms.Panel()
        Me.ArrowLossLeft6 = New System.Windows.Forms.Label()
        Me.LineLoss611 = New System.Windows.Forms.Panel()
        Me.LineLoss612 = New System.Windows.Forms.Panel()
        Me.LineLoss613 = New System.Windows.Forms.Panel()
        Me.LineLoss614 = New System.Windows.Forms.Panel()
        Me.LineLoss615 = New System.Windows.Forms.Panel()
        Me.LineLoss616 = New System.Windows.Forms.Panel()
        Me.LineLoss617 = New System.Windows.Forms.Panel()
        Me.LineLoss618 = New System.Windows.Forms.Panel()
        Me.LineLoss619 = New System.Windows.Forms.Panel()
        Me.PanelLoss7 = New System.Windows.Forms.Panel()
        Me.LineLossLeft7 = New System.Windows.Forms.Panel()
        Me.ArrowLossLeft7 = New System.Windows.Forms.Label()
        Me.LineLoss711 = New System.Windows.Forms.Panel()
        Me.LineLoss712 = New System.Windows.Forms.Panel()
        Me.LineLoss713 = New System.Windows.Forms.Panel()
        Me.LineLoss714 = New System.Windows.Forms.Panel()
        Me.LineLoss715 = New System.Windows.Forms.Panel()
        Me.LineLoss716 = New System.Windows.Forms.Panel()
        Me.LineLoss717 = New System.Windows.Forms.Panel()
        Me.LineLoss718 = New System.Windows.Forms.Panel()
        Me.LineLoss719 = New System.Windows.Forms.Panel()
        Me.PanelLoss8 = New System.Windows.Forms.Panel()
        Me.LineLossLeft8 = New System.Windows.Forms.Panel()
        Me.ArrowLossLeft8 = New System.Windows.Forms.Label()
        Me.LineLoss811 = New System.Windows.Forms.Panel()
        Me.LineLoss812 = New System.Windows.Forms.Panel()
        Me.LineLoss813 = New System.Windows.Forms.Panel()
        Me.LineLoss814 = New System.Windows.Forms.Panel()
        Me.LineLoss815 = New System.Windows.Forms.Panel()
        Me.LineLoss816 = New System.Windows.Forms.Panel()
        Me.LineLoss817 = New System.Windows.Forms.Panel()
        Me.LineLoss818 = New System.Windows.Forms.Panel()
        Me.LineLoss819 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Question1 = New System.Windows.Forms.Button()
        Me.HelpTip1 = New System.Windows.Forms.Label()
        Me.Question2 = New System.Windows.Forms.Button()
        Me.HelpTip2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Question1HelpPanel = New System.Windows.Forms.Panel()
        Me.Question1Help = New System.Windows.Forms.Label()
        Me.Question1Close = New System.Windows.Forms.Label()
        Me.Question2HelpPanel = New System.Windows.Forms.Panel()
        Me.Question2Help = New System.Windows.Forms.Label()
        Me.Question2Close = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.ButtonFinished = New System.Windows.Forms.Button()
        Me.CancelTip = New System.Windows.Forms.Label()
        Me.ResetTip = New System.Windows.Forms.Label()
        Me.FinishedTip = New System.Windows.Forms.Label()
        Me.PanelLoss1.SuspendLayout()
        Me.PanelLoss2.SuspendLayout()
        Me.PanelLoss3.SuspendLayout()
        Me.PanelLoss4.SuspendLayout()
        Me.PanelLoss5.SuspendLayout()
        Me.PanelLoss6.SuspendLayout()
        Me.PanelLoss7.SuspendLayout()
        Me.PanelLoss8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Question1HelpPanel.SuspendLayout()
        Me.Question2HelpPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Items.AddRange(StepAmounts(False))
        Me.NumericUpDown101.ReadOnly = True
        Me.NumericUpDown101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown101.Location = New System.Drawing.Point(1, 118)
        Me.NumericUpDown101.Size = New System.Drawing.Size(62, 22)
        Me.Controls.Add(Me.NumericUpDown101)
        '
        'Arrow101
        '
        Me.Arrow101.Name = "Arrow101"
        Me.Arrow101.Location = New System.Drawing.Point(64, 120)
        Me.Arrow101.Size = New System.Drawing.Size(22, 18)
        Me.Arrow101.Text = "►"
        Me.Arrow101.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow101)
        '
        'NumericUpDown111
        '
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.NumericUpDown111.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown111.ReadOnly = True
        Me.NumericUpDown111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown111.Location = New System.Drawing.Point(87, 118)
        Me.NumericUpDown111.Size = New System.Drawing.Size(62, 22)
        Me.Controls.Add(Me.NumericUpDown111)
        '
        'Arrow111
        '
        Me.Arrow111.Name = "Arrow111"
        Me.Arrow111.Location = New System.Drawing.Point(150, 120)
        Me.Arrow111.Size = New System.Drawing.Size(22, 18)
        Me.Arrow111.Text = "►"
        Me.Arrow111.Visible = False
        Me.Arrow111.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow111)
        '
        'Line111
        '
        Me.Line111.Name = "Line111"
        Me.Line111.Location = New System.Drawing.Point(117, 140)
        Me.Line111.Size = New System.Drawing.Size(2, 8)
        Me.Line111.BackColor = System.Drawing.Color.Red
        Me.Line111.Visible = False
        Me.Controls.Add(Me.Line111)
        '
        'NumericUpDown112
        '
        Me.NumericUpDown112.Name = "NumericUpDown112"
        Me.NumericUpDown112.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown112.ReadOnly = True
        Me.NumericUpDown112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown112.Location = New System.Drawing.Point(173, 118)
        Me.NumericUpDown112.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown112.Visible = False
        Me.Controls.Add(Me.NumericUpDown112)
        '
        'Arrow112
        '
        Me.Arrow112.Name = "Arrow112"
        Me.Arrow112.Location = New System.Drawing.Point(236, 120)
        Me.Arrow112.Size = New System.Drawing.Size(22, 18)
        Me.Arrow112.Text = "►"
        Me.Arrow112.Visible = False
        Me.Arrow112.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow112)
        '
        'Line112
        '
        Me.Line112.Name = "Line112"
        Me.Line112.Location = New System.Drawing.Point(203, 140)
        Me.Line112.Size = New System.Drawing.Size(2, 8)
        Me.Line112.BackColor = System.Drawing.Color.Red
        Me.Line112.Visible = False
        Me.Controls.Add(Me.Line112)
        '
        'ArrowUp112
        '
        Me.ArrowUp112.Name = "ArrowUp112"
        Me.ArrowUp112.Location = New System.Drawing.Point(197, 139)
        Me.ArrowUp112.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp112.Text = "▲"
        Me.ArrowUp112.Visible = False
        Me.ArrowUp112.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp112.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp112)
        '
        'NumericUpDown113
        '
        Me.NumericUpDown113.Name = "NumericUpDown113"
        Me.NumericUpDown113.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown113.ReadOnly = True
        Me.NumericUpDown113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown113.Location = New System.Drawing.Point(259, 118)
        Me.NumericUpDown113.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown113.Visible = False
        Me.Controls.Add(Me.NumericUpDown113)
        '
        'Arrow113
        '
        Me.Arrow113.Name = "Arrow113"
        Me.Arrow113.Location = New System.Drawing.Point(322, 120)
        Me.Arrow113.Size = New System.Drawing.Size(22, 18)
        Me.Arrow113.Text = "►"
        Me.Arrow113.Visible = False
        Me.Arrow113.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow113)
        '
        'Line113
        '
        Me.Line113.Name = "Line113"
        Me.Line113.Location = New System.Drawing.Point(289, 140)
        Me.Line113.Size = New System.Drawing.Size(2, 8)
        Me.Line113.BackColor = System.Drawing.Color.Red
        Me.Line113.Visible = False
        Me.Controls.Add(Me.Line113)
        '
        'ArrowUp113
        '
        Me.ArrowUp113.Name = "ArrowUp113"
        Me.ArrowUp113.Location = New System.Drawing.Point(283, 139)
        Me.ArrowUp113.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp113.Text = "▲"
        Me.ArrowUp113.Visible = False
        Me.ArrowUp113.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp113.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp113)
        '
        'NumericUpDown114
        '
        Me.NumericUpDown114.Name = "NumericUpDown114"
        Me.NumericUpDown114.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown114.ReadOnly = True
        Me.NumericUpDown114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown114.Location = New System.Drawing.Point(345, 118)
        Me.NumericUpDown114.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown114.Visible = False
        Me.Controls.Add(Me.NumericUpDown114)
        '
        'Arrow114
        '
        Me.Arrow114.Name = "Arrow114"
        Me.Arrow114.Location = New System.Drawing.Point(408, 120)
        Me.Arrow114.Size = New System.Drawing.Size(22, 18)
        Me.Arrow114.Text = "►"
        Me.Arrow114.Visible = False
        Me.Arrow114.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow114)
        '
        'Line114
        '
        Me.Line114.Name = "Line114"
        Me.Line114.Location = New System.Drawing.Point(375, 140)
        Me.Line114.Size = New System.Drawing.Size(2, 8)
        Me.Line114.BackColor = System.Drawing.Color.Red
        Me.Line114.Visible = False
        Me.Controls.Add(Me.Line114)
        '
        'ArrowUp114
        '
        Me.ArrowUp114.Name = "ArrowUp114"
        Me.ArrowUp114.Location = New System.Drawing.Point(369, 139)
        Me.ArrowUp114.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp114.Text = "▲"
        Me.ArrowUp114.Visible = False
        Me.ArrowUp114.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp114.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp114)
        '
        'NumericUpDown115
        '
        Me.NumericUpDown115.Name = "NumericUpDown115"
        Me.NumericUpDown115.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown115.ReadOnly = True
        Me.NumericUpDown115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown115.Location = New System.Drawing.Point(431, 118)
        Me.NumericUpDown115.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown115.Visible = False
        Me.Controls.Add(Me.NumericUpDown115)
        '
        'Arrow115
        '
        Me.Arrow115.Name = "Arrow115"
        Me.Arrow115.Location = New System.Drawing.Point(494, 120)
        Me.Arrow115.Size = New System.Drawing.Size(22, 18)
        Me.Arrow115.Text = "►"
        Me.Arrow115.Visible = False
        Me.Arrow115.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow115)
        '
        'Line115
        '
        Me.Line115.Name = "Line115"
        Me.Line115.Location = New System.Drawing.Point(461, 140)
        Me.Line115.Size = New System.Drawing.Size(2, 8)
        Me.Line115.BackColor = System.Drawing.Color.Red
        Me.Line115.Visible = False
        Me.Controls.Add(Me.Line115)
        '
        'ArrowUp115
        '
        Me.ArrowUp115.Name = "ArrowUp115"
        Me.ArrowUp115.Location = New System.Drawing.Point(455, 139)
        Me.ArrowUp115.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp115.Text = "▲"
        Me.ArrowUp115.Visible = False
        Me.ArrowUp115.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp115.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp115)
        '
        'NumericUpDown116
        '
        Me.NumericUpDown116.Name = "NumericUpDown116"
        Me.NumericUpDown116.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown116.ReadOnly = True
        Me.NumericUpDown116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown116.Location = New System.Drawing.Point(517, 118)
        Me.NumericUpDown116.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown116.Visible = False
        Me.Controls.Add(Me.NumericUpDown116)
        '
        'Arrow116
        '
        Me.Arrow116.Name = "Arrow116"
        Me.Arrow116.Location = New System.Drawing.Point(580, 120)
        Me.Arrow116.Size = New System.Drawing.Size(22, 18)
        Me.Arrow116.Text = "►"
        Me.Arrow116.Visible = False
        Me.Arrow116.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow116)
        '
        'Line116
        '
        Me.Line116.Name = "Line116"
        Me.Line116.Location = New System.Drawing.Point(547, 140)
        Me.Line116.Size = New System.Drawing.Size(2, 8)
        Me.Line116.BackColor = System.Drawing.Color.Red
        Me.Line116.Visible = False
        Me.Controls.Add(Me.Line116)
        '
        'ArrowUp116
        '
        Me.ArrowUp116.Name = "ArrowUp116"
        Me.ArrowUp116.Location = New System.Drawing.Point(541, 139)
        Me.ArrowUp116.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp116.Text = "▲"
        Me.ArrowUp116.Visible = False
        Me.ArrowUp116.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp116.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp116)
        '
        'NumericUpDown117
        '
        Me.NumericUpDown117.Name = "NumericUpDown117"
        Me.NumericUpDown117.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown117.ReadOnly = True
        Me.NumericUpDown117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown117.Location = New System.Drawing.Point(603, 118)
        Me.NumericUpDown117.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown117.Visible = False
        Me.Controls.Add(Me.NumericUpDown117)
        '
        'Arrow117
        '
        Me.Arrow117.Name = "Arrow117"
        Me.Arrow117.Location = New System.Drawing.Point(666, 120)
        Me.Arrow117.Size = New System.Drawing.Size(22, 18)
        Me.Arrow117.Text = "►"
        Me.Arrow117.Visible = False
        Me.Arrow117.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow117)
        '
        'Line117
        '
        Me.Line117.Name = "Line117"
        Me.Line117.Location = New System.Drawing.Point(633, 140)
        Me.Line117.Size = New System.Drawing.Size(2, 8)
        Me.Line117.BackColor = System.Drawing.Color.Red
        Me.Line117.Visible = False
        Me.Controls.Add(Me.Line117)
        '
        'ArrowUp117
        '
        Me.ArrowUp117.Name = "ArrowUp117"
        Me.ArrowUp117.Location = New System.Drawing.Point(627, 139)
        Me.ArrowUp117.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp117.Text = "▲"
        Me.ArrowUp117.Visible = False
        Me.ArrowUp117.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp117.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp117)
        '
        'NumericUpDown118
        '
        Me.NumericUpDown118.Name = "NumericUpDown118"
        Me.NumericUpDown118.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown118.ReadOnly = True
        Me.NumericUpDown118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown118.Location = New System.Drawing.Point(689, 118)
        Me.NumericUpDown118.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown118.Visible = False
        Me.Controls.Add(Me.NumericUpDown118)
        '
        'Arrow118
        '
        Me.Arrow118.Name = "Arrow118"
        Me.Arrow118.Location = New System.Drawing.Point(752, 120)
        Me.Arrow118.Size = New System.Drawing.Size(22, 18)
        Me.Arrow118.Text = "►"
        Me.Arrow118.Visible = False
        Me.Arrow118.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow118)
        '
        'Line118
        '
        Me.Line118.Name = "Line118"
        Me.Line118.Location = New System.Drawing.Point(719, 140)
        Me.Line118.Size = New System.Drawing.Size(2, 8)
        Me.Line118.BackColor = System.Drawing.Color.Red
        Me.Line118.Visible = False
        Me.Controls.Add(Me.Line118)
        '
        'ArrowUp118
        '
        Me.ArrowUp118.Name = "ArrowUp118"
        Me.ArrowUp118.Location = New System.Drawing.Point(713, 139)
        Me.ArrowUp118.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp118.Text = "▲"
        Me.ArrowUp118.Visible = False
        Me.ArrowUp118.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp118.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp118)
        '
        'NumericUpDown119
        '
        Me.NumericUpDown119.Name = "NumericUpDown119"
        Me.NumericUpDown119.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown119.ReadOnly = True
        Me.NumericUpDown119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown119.Location = New System.Drawing.Point(775, 118)
        Me.NumericUpDown119.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown119.Visible = False
        Me.Controls.Add(Me.NumericUpDown119)
        '
        'Arrow119
        '
        Me.Arrow119.Name = "Arrow119"
        Me.Arrow119.Location = New System.Drawing.Point(838, 120)
        Me.Arrow119.Size = New System.Drawing.Size(22, 18)
        Me.Arrow119.Text = "►"
        Me.Arrow119.Visible = False
        Me.Arrow119.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow119)
        '
        'Line119
        '
        Me.Line119.Name = "Line119"
        Me.Line119.Location = New System.Drawing.Point(805, 140)
        Me.Line119.Size = New System.Drawing.Size(2, 8)
        Me.Line119.BackColor = System.Drawing.Color.Red
        Me.Line119.Visible = False
        Me.Controls.Add(Me.Line119)
        '
        'ArrowUp119
        '
        Me.ArrowUp119.Name = "ArrowUp119"
        Me.ArrowUp119.Location = New System.Drawing.Point(799, 139)
        Me.ArrowUp119.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp119.Text = "▲"
        Me.ArrowUp119.Visible = False
        Me.ArrowUp119.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp119.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp119)
        '
        'LineLoss1
        '
        Me.LineLoss1.Name = "LineLoss1"
        Me.LineLoss1.Location = New System.Drawing.Point(35, 148)
        Me.LineLoss1.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss1.BackColor = System.Drawing.Color.Red
        Me.LineLoss1.Visible = False
        Me.Controls.Add(Me.LineLoss1)
        '
        'LineLossDown1
        '
        Me.LineLossDown1.Name = "LineLossDown1"
        Me.LineLossDown1.Location = New System.Drawing.Point(31, 148)
        Me.LineLossDown1.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown1.BackColor = System.Drawing.Color.Red
        Me.LineLossDown1.Visible = False
        Me.Controls.Add(Me.LineLossDown1)
        '
        'ArrowLossDown1
        '
        Me.ArrowLossDown1.Name = "ArrowLossDown1"
        Me.ArrowLossDown1.Location = New System.Drawing.Point(25, 156)
        Me.ArrowLossDown1.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossDown1.Text = "▼"
        Me.ArrowLossDown1.Visible = False
        Me.ArrowLossDown1.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossDown1.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossDown1)
        '
        'LabelToStart1
        '
        Me.LabelToStart1.Name = "LabelToStart1"
        Me.LabelToStart1.Location = New System.Drawing.Point(870, 142)
        Me.LabelToStart1.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart1.Text = "To Start"
        Me.LabelToStart1.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart1.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart1)
        '
        'LineUpToStart1
        '
        Me.LineUpToStart1.Name = "LineUpToStart1"
        Me.LineUpToStart1.Location = New System.Drawing.Point(866, 126)
        Me.LineUpToStart1.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart1.BackColor = System.Drawing.Color.Red
        Me.Controls.Add(Me.LineUpToStart1)
        '
        'ArrowLossUp1
        '
        Me.ArrowLossUp1.Name = "ArrowLossUp1"
        Me.ArrowLossUp1.Location = New System.Drawing.Point(860, 116)
        Me.ArrowLossUp1.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp1.Text = "▲"
        Me.ArrowLossUp1.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp1.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp1)
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown102.ReadOnly = True
        Me.NumericUpDown102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown102.Location = New System.Drawing.Point(1, 168)
        Me.NumericUpDown102.Size = New System.Drawing.Size(62, 22)
        Me.Controls.Add(Me.NumericUpDown102)
        '
        'Arrow102
        '
        Me.Arrow102.Name = "Arrow102"
        Me.Arrow102.Location = New System.Drawing.Point(64, 170)
        Me.Arrow102.Size = New System.Drawing.Size(22, 18)
        Me.Arrow102.Text = "►"
        Me.Arrow102.Visible = False
        Me.Arrow102.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow102)
        '
        'NumericUpDown121
        '
        Me.NumericUpDown121.Name = "NumericUpDown121"
        Me.NumericUpDown121.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown121.ReadOnly = True
        Me.NumericUpDown121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown121.Location = New System.Drawing.Point(87, 168)
        Me.NumericUpDown121.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown121.Visible = False
        Me.Controls.Add(Me.NumericUpDown121)
        '
        'Arrow121
        '
        Me.Arrow121.Name = "Arrow121"
        Me.Arrow121.Location = New System.Drawing.Point(150, 170)
        Me.Arrow121.Size = New System.Drawing.Size(22, 18)
        Me.Arrow121.Text = "►"
        Me.Arrow121.Visible = False
        Me.Arrow121.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow121)
        '
        'Line121
        '
        Me.Line121.Name = "Line121"
        Me.Line121.Location = New System.Drawing.Point(117, 190)
        Me.Line121.Size = New System.Drawing.Size(2, 8)
        Me.Line121.BackColor = System.Drawing.Color.Red
        Me.Line121.Visible = False
        Me.Controls.Add(Me.Line121)
        '
        'NumericUpDown122
        '
        Me.NumericUpDown122.Name = "NumericUpDown122"
        Me.NumericUpDown122.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown122.ReadOnly = True
        Me.NumericUpDown122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown122.Location = New System.Drawing.Point(173, 168)
        Me.NumericUpDown122.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown122.Visible = False
        Me.Controls.Add(Me.NumericUpDown122)
        '
        'Arrow122
        '
        Me.Arrow122.Name = "Arrow122"
        Me.Arrow122.Location = New System.Drawing.Point(236, 170)
        Me.Arrow122.Size = New System.Drawing.Size(22, 18)
        Me.Arrow122.Text = "►"
        Me.Arrow122.Visible = False
        Me.Arrow122.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow122)
        '
        'Line122
        '
        Me.Line122.Name = "Line122"
        Me.Line122.Location = New System.Drawing.Point(203, 190)
        Me.Line122.Size = New System.Drawing.Size(2, 8)
        Me.Line122.BackColor = System.Drawing.Color.Red
        Me.Line122.Visible = False
        Me.Controls.Add(Me.Line122)
        '
        'ArrowUp122
        '
        Me.ArrowUp122.Name = "ArrowUp122"
        Me.ArrowUp122.Location = New System.Drawing.Point(197, 189)
        Me.ArrowUp122.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp122.Text = "▲"
        Me.ArrowUp122.Visible = False
        Me.ArrowUp122.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp122.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp122)
        '
        'NumericUpDown123
        '
        Me.NumericUpDown123.Name = "NumericUpDown123"
        Me.NumericUpDown123.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown123.ReadOnly = True
        Me.NumericUpDown123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown123.Location = New System.Drawing.Point(259, 168)
        Me.NumericUpDown123.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown123.Visible = False
        Me.Controls.Add(Me.NumericUpDown123)
        '
        'Arrow123
        '
        Me.Arrow123.Name = "Arrow123"
        Me.Arrow123.Location = New System.Drawing.Point(322, 170)
        Me.Arrow123.Size = New System.Drawing.Size(22, 18)
        Me.Arrow123.Text = "►"
        Me.Arrow123.Visible = False
        Me.Arrow123.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow123)
        '
        'Line123
        '
        Me.Line123.Name = "Line123"
        Me.Line123.Location = New System.Drawing.Point(289, 190)
        Me.Line123.Size = New System.Drawing.Size(2, 8)
        Me.Line123.BackColor = System.Drawing.Color.Red
        Me.Line123.Visible = False
        Me.Controls.Add(Me.Line123)
        '
        'ArrowUp123
        '
        Me.ArrowUp123.Name = "ArrowUp123"
        Me.ArrowUp123.Location = New System.Drawing.Point(283, 189)
        Me.ArrowUp123.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp123.Text = "▲"
        Me.ArrowUp123.Visible = False
        Me.ArrowUp123.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp123.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp123)
        '
        'NumericUpDown124
        '
        Me.NumericUpDown124.Name = "NumericUpDown124"
        Me.NumericUpDown124.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown124.ReadOnly = True
        Me.NumericUpDown124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown124.Location = New System.Drawing.Point(345, 168)
        Me.NumericUpDown124.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown124.Visible = False
        Me.Controls.Add(Me.NumericUpDown124)
        '
        'Arrow124
        '
        Me.Arrow124.Name = "Arrow124"
        Me.Arrow124.Location = New System.Drawing.Point(408, 170)
        Me.Arrow124.Size = New System.Drawing.Size(22, 18)
        Me.Arrow124.Text = "►"
        Me.Arrow124.Visible = False
        Me.Arrow124.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow124)
        '
        'Line124
        '
        Me.Line124.Name = "Line124"
        Me.Line124.Location = New System.Drawing.Point(375, 190)
        Me.Line124.Size = New System.Drawing.Size(2, 8)
        Me.Line124.BackColor = System.Drawing.Color.Red
        Me.Line124.Visible = False
        Me.Controls.Add(Me.Line124)
        '
        'ArrowUp124
        '
        Me.ArrowUp124.Name = "ArrowUp124"
        Me.ArrowUp124.Location = New System.Drawing.Point(369, 189)
        Me.ArrowUp124.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp124.Text = "▲"
        Me.ArrowUp124.Visible = False
        Me.ArrowUp124.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp124.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp124)
        '
        'NumericUpDown125
        '
        Me.NumericUpDown125.Name = "NumericUpDown125"
        Me.NumericUpDown125.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown125.ReadOnly = True
        Me.NumericUpDown125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown125.Location = New System.Drawing.Point(431, 168)
        Me.NumericUpDown125.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown125.Visible = False
        Me.Controls.Add(Me.NumericUpDown125)
        '
        'Arrow125
        '
        Me.Arrow125.Name = "Arrow125"
        Me.Arrow125.Location = New System.Drawing.Point(494, 170)
        Me.Arrow125.Size = New System.Drawing.Size(22, 18)
        Me.Arrow125.Text = "►"
        Me.Arrow125.Visible = False
        Me.Arrow125.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow125)
        '
        'Line125
        '
        Me.Line125.Name = "Line125"
        Me.Line125.Location = New System.Drawing.Point(461, 190)
        Me.Line125.Size = New System.Drawing.Size(2, 8)
        Me.Line125.BackColor = System.Drawing.Color.Red
        Me.Line125.Visible = False
        Me.Controls.Add(Me.Line125)
        '
        'ArrowUp125
        '
        Me.ArrowUp125.Name = "ArrowUp125"
        Me.ArrowUp125.Location = New System.Drawing.Point(455, 189)
        Me.ArrowUp125.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp125.Text = "▲"
        Me.ArrowUp125.Visible = False
        Me.ArrowUp125.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp125.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp125)
        '
        'NumericUpDown126
        '
        Me.NumericUpDown126.Name = "NumericUpDown126"
        Me.NumericUpDown126.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown126.ReadOnly = True
        Me.NumericUpDown126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown126.Location = New System.Drawing.Point(517, 168)
        Me.NumericUpDown126.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown126.Visible = False
        Me.Controls.Add(Me.NumericUpDown126)
        '
        'Arrow126
        '
        Me.Arrow126.Name = "Arrow126"
        Me.Arrow126.Location = New System.Drawing.Point(580, 170)
        Me.Arrow126.Size = New System.Drawing.Size(22, 18)
        Me.Arrow126.Text = "►"
        Me.Arrow126.Visible = False
        Me.Arrow126.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow126)
        '
        'Line126
        '
        Me.Line126.Name = "Line126"
        Me.Line126.Location = New System.Drawing.Point(547, 190)
        Me.Line126.Size = New System.Drawing.Size(2, 8)
        Me.Line126.BackColor = System.Drawing.Color.Red
        Me.Line126.Visible = False
        Me.Controls.Add(Me.Line126)
        '
        'ArrowUp126
        '
        Me.ArrowUp126.Name = "ArrowUp126"
        Me.ArrowUp126.Location = New System.Drawing.Point(541, 189)
        Me.ArrowUp126.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp126.Text = "▲"
        Me.ArrowUp126.Visible = False
        Me.ArrowUp126.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp126.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp126)
        '
        'NumericUpDown127
        '
        Me.NumericUpDown127.Name = "NumericUpDown127"
        Me.NumericUpDown127.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown127.ReadOnly = True
        Me.NumericUpDown127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown127.Location = New System.Drawing.Point(603, 168)
        Me.NumericUpDown127.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown127.Visible = False
        Me.Controls.Add(Me.NumericUpDown127)
        '
        'Arrow127
        '
        Me.Arrow127.Name = "Arrow127"
        Me.Arrow127.Location = New System.Drawing.Point(666, 170)
        Me.Arrow127.Size = New System.Drawing.Size(22, 18)
        Me.Arrow127.Text = "►"
        Me.Arrow127.Visible = False
        Me.Arrow127.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow127)
        '
        'Line127
        '
        Me.Line127.Name = "Line127"
        Me.Line127.Location = New System.Drawing.Point(633, 190)
        Me.Line127.Size = New System.Drawing.Size(2, 8)
        Me.Line127.BackColor = System.Drawing.Color.Red
        Me.Line127.Visible = False
        Me.Controls.Add(Me.Line127)
        '
        'ArrowUp127
        '
        Me.ArrowUp127.Name = "ArrowUp127"
        Me.ArrowUp127.Location = New System.Drawing.Point(627, 189)
        Me.ArrowUp127.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp127.Text = "▲"
        Me.ArrowUp127.Visible = False
        Me.ArrowUp127.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp127.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp127)
        '
        'NumericUpDown128
        '
        Me.NumericUpDown128.Name = "NumericUpDown128"
        Me.NumericUpDown128.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown128.ReadOnly = True
        Me.NumericUpDown128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown128.Location = New System.Drawing.Point(689, 168)
        Me.NumericUpDown128.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown128.Visible = False
        Me.Controls.Add(Me.NumericUpDown128)
        '
        'Arrow128
        '
        Me.Arrow128.Name = "Arrow128"
        Me.Arrow128.Location = New System.Drawing.Point(752, 170)
        Me.Arrow128.Size = New System.Drawing.Size(22, 18)
        Me.Arrow128.Text = "►"
        Me.Arrow128.Visible = False
        Me.Arrow128.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow128)
        '
        'Line128
        '
        Me.Line128.Name = "Line128"
        Me.Line128.Location = New System.Drawing.Point(719, 190)
        Me.Line128.Size = New System.Drawing.Size(2, 8)
        Me.Line128.BackColor = System.Drawing.Color.Red
        Me.Line128.Visible = False
        Me.Controls.Add(Me.Line128)
        '
        'ArrowUp128
        '
        Me.ArrowUp128.Name = "ArrowUp128"
        Me.ArrowUp128.Location = New System.Drawing.Point(713, 189)
        Me.ArrowUp128.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp128.Text = "▲"
        Me.ArrowUp128.Visible = False
        Me.ArrowUp128.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp128.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp128)
        '
        'NumericUpDown129
        '
        Me.NumericUpDown129.Name = "NumericUpDown129"
        Me.NumericUpDown129.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown129.ReadOnly = True
        Me.NumericUpDown129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown129.Location = New System.Drawing.Point(775, 168)
        Me.NumericUpDown129.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown129.Visible = False
        Me.Controls.Add(Me.NumericUpDown129)
        '
        'Arrow129
        '
        Me.Arrow129.Name = "Arrow129"
        Me.Arrow129.Location = New System.Drawing.Point(838, 170)
        Me.Arrow129.Size = New System.Drawing.Size(22, 18)
        Me.Arrow129.Text = "►"
        Me.Arrow129.Visible = False
        Me.Arrow129.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow129)
        '
        'Line129
        '
        Me.Line129.Name = "Line129"
        Me.Line129.Location = New System.Drawing.Point(805, 190)
        Me.Line129.Size = New System.Drawing.Size(2, 8)
        Me.Line129.BackColor = System.Drawing.Color.Red
        Me.Line129.Visible = False
        Me.Controls.Add(Me.Line129)
        '
        'ArrowUp129
        '
        Me.ArrowUp129.Name = "ArrowUp129"
        Me.ArrowUp129.Location = New System.Drawing.Point(799, 189)
        Me.ArrowUp129.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp129.Text = "▲"
        Me.ArrowUp129.Visible = False
        Me.ArrowUp129.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp129.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp129)
        '
        'LineLoss2
        '
        Me.LineLoss2.Name = "LineLoss2"
        Me.LineLoss2.Location = New System.Drawing.Point(35, 198)
        Me.LineLoss2.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss2.BackColor = System.Drawing.Color.Red
        Me.LineLoss2.Visible = False
        Me.Controls.Add(Me.LineLoss2)
        '
        'LineLossDown2
        '
        Me.LineLossDown2.Name = "LineLossDown2"
        Me.LineLossDown2.Location = New System.Drawing.Point(31, 198)
        Me.LineLossDown2.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown2.BackColor = System.Drawing.Color.Red
        Me.LineLossDown2.Visible = False
        Me.Controls.Add(Me.LineLossDown2)
        '
        'ArrowLossDown2
        '
        Me.ArrowLossDown2.Name = "ArrowLossDown2"
        Me.ArrowLossDown2.Location = New System.Drawing.Point(25, 206)
        Me.ArrowLossDown2.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossDown2.Text = "▼"
        Me.ArrowLossDown2.Visible = False
        Me.ArrowLossDown2.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossDown2.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossDown2)
        '
        'LabelToStart2
        '
        Me.LabelToStart2.Name = "LabelToStart2"
        Me.LabelToStart2.Location = New System.Drawing.Point(870, 192)
        Me.LabelToStart2.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart2.Text = "To Start"
        Me.LabelToStart2.Visible = False
        Me.LabelToStart2.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart2.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart2)
        '
        'LineUpToStart2
        '
        Me.LineUpToStart2.Name = "LineUpToStart2"
        Me.LineUpToStart2.Location = New System.Drawing.Point(866, 176)
        Me.LineUpToStart2.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart2.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart2.Visible = False
        Me.Controls.Add(Me.LineUpToStart2)
        '
        'ArrowLossUp2
        '
        Me.ArrowLossUp2.Name = "ArrowLossUp2"
        Me.ArrowLossUp2.Location = New System.Drawing.Point(860, 166)
        Me.ArrowLossUp2.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp2.Text = "▲"
        Me.ArrowLossUp2.Visible = False
        Me.ArrowLossUp2.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp2.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp2)
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown103.ReadOnly = True
        Me.NumericUpDown103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown103.Location = New System.Drawing.Point(1, 218)
        Me.NumericUpDown103.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown103.Visible = False
        Me.Controls.Add(Me.NumericUpDown103)
        '
        'Arrow103
        '
        Me.Arrow103.Name = "Arrow103"
        Me.Arrow103.Location = New System.Drawing.Point(64, 220)
        Me.Arrow103.Size = New System.Drawing.Size(22, 18)
        Me.Arrow103.Text = "►"
        Me.Arrow103.Visible = False
        Me.Arrow103.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow103)
        '
        'NumericUpDown131
        '
        Me.NumericUpDown131.Name = "NumericUpDown131"
        Me.NumericUpDown131.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown131.ReadOnly = True
        Me.NumericUpDown131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown131.Location = New System.Drawing.Point(87, 218)
        Me.NumericUpDown131.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown131.Visible = False
        Me.Controls.Add(Me.NumericUpDown131)
        '
        'Arrow131
        '
        Me.Arrow131.Name = "Arrow131"
        Me.Arrow131.Location = New System.Drawing.Point(150, 220)
        Me.Arrow131.Size = New System.Drawing.Size(22, 18)
        Me.Arrow131.Text = "►"
        Me.Arrow131.Visible = False
        Me.Arrow131.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow131)
        '
        'Line131
        '
        Me.Line131.Name = "Line131"
        Me.Line131.Location = New System.Drawing.Point(117, 240)
        Me.Line131.Size = New System.Drawing.Size(2, 8)
        Me.Line131.BackColor = System.Drawing.Color.Red
        Me.Line131.Visible = False
        Me.Controls.Add(Me.Line131)
        '
        'NumericUpDown132
        '
        Me.NumericUpDown132.Name = "NumericUpDown132"
        Me.NumericUpDown132.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown132.ReadOnly = True
        Me.NumericUpDown132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown132.Location = New System.Drawing.Point(173, 218)
        Me.NumericUpDown132.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown132.Visible = False
        Me.Controls.Add(Me.NumericUpDown132)
        '
        'Arrow132
        '
        Me.Arrow132.Name = "Arrow132"
        Me.Arrow132.Location = New System.Drawing.Point(236, 220)
        Me.Arrow132.Size = New System.Drawing.Size(22, 18)
        Me.Arrow132.Text = "►"
        Me.Arrow132.Visible = False
        Me.Arrow132.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow132)
        '
        'Line132
        '
        Me.Line132.Name = "Line132"
        Me.Line132.Location = New System.Drawing.Point(203, 240)
        Me.Line132.Size = New System.Drawing.Size(2, 8)
        Me.Line132.BackColor = System.Drawing.Color.Red
        Me.Line132.Visible = False
        Me.Controls.Add(Me.Line132)
        '
        'ArrowUp132
        '
        Me.ArrowUp132.Name = "ArrowUp132"
        Me.ArrowUp132.Location = New System.Drawing.Point(197, 239)
        Me.ArrowUp132.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp132.Text = "▲"
        Me.ArrowUp132.Visible = False
        Me.ArrowUp132.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp132.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp132)
        '
        'NumericUpDown133
        '
        Me.NumericUpDown133.Name = "NumericUpDown133"
        Me.NumericUpDown133.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown133.ReadOnly = True
        Me.NumericUpDown133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown133.Location = New System.Drawing.Point(259, 218)
        Me.NumericUpDown133.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown133.Visible = False
        Me.Controls.Add(Me.NumericUpDown133)
        '
        'Arrow133
        '
        Me.Arrow133.Name = "Arrow133"
        Me.Arrow133.Location = New System.Drawing.Point(322, 220)
        Me.Arrow133.Size = New System.Drawing.Size(22, 18)
        Me.Arrow133.Text = "►"
        Me.Arrow133.Visible = False
        Me.Arrow133.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow133)
        '
        'Line133
        '
        Me.Line133.Name = "Line133"
        Me.Line133.Location = New System.Drawing.Point(289, 240)
        Me.Line133.Size = New System.Drawing.Size(2, 8)
        Me.Line133.BackColor = System.Drawing.Color.Red
        Me.Line133.Visible = False
        Me.Controls.Add(Me.Line133)
        '
        'ArrowUp133
        '
        Me.ArrowUp133.Name = "ArrowUp133"
        Me.ArrowUp133.Location = New System.Drawing.Point(283, 239)
        Me.ArrowUp133.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp133.Text = "▲"
        Me.ArrowUp133.Visible = False
        Me.ArrowUp133.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp133.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp133)
        '
        'NumericUpDown134
        '
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown134.ReadOnly = True
        Me.NumericUpDown134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown134.Location = New System.Drawing.Point(345, 218)
        Me.NumericUpDown134.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown134.Visible = False
        Me.Controls.Add(Me.NumericUpDown134)
        '
        'Arrow134
        '
        Me.Arrow134.Name = "Arrow134"
        Me.Arrow134.Location = New System.Drawing.Point(408, 220)
        Me.Arrow134.Size = New System.Drawing.Size(22, 18)
        Me.Arrow134.Text = "►"
        Me.Arrow134.Visible = False
        Me.Arrow134.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow134)
        '
        'Line134
        '
        Me.Line134.Name = "Line134"
        Me.Line134.Location = New System.Drawing.Point(375, 240)
        Me.Line134.Size = New System.Drawing.Size(2, 8)
        Me.Line134.BackColor = System.Drawing.Color.Red
        Me.Line134.Visible = False
        Me.Controls.Add(Me.Line134)
        '
        'ArrowUp134
        '
        Me.ArrowUp134.Name = "ArrowUp134"
        Me.ArrowUp134.Location = New System.Drawing.Point(369, 239)
        Me.ArrowUp134.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp134.Text = "▲"
        Me.ArrowUp134.Visible = False
        Me.ArrowUp134.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp134.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp134)
        '
        'NumericUpDown135
        '
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown135.ReadOnly = True
        Me.NumericUpDown135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown135.Location = New System.Drawing.Point(431, 218)
        Me.NumericUpDown135.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown135.Visible = False
        Me.Controls.Add(Me.NumericUpDown135)
        '
        'Arrow135
        '
        Me.Arrow135.Name = "Arrow135"
        Me.Arrow135.Location = New System.Drawing.Point(494, 220)
        Me.Arrow135.Size = New System.Drawing.Size(22, 18)
        Me.Arrow135.Text = "►"
        Me.Arrow135.Visible = False
        Me.Arrow135.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow135)
        '
        'Line135
        '
        Me.Line135.Name = "Line135"
        Me.Line135.Location = New System.Drawing.Point(461, 240)
        Me.Line135.Size = New System.Drawing.Size(2, 8)
        Me.Line135.BackColor = System.Drawing.Color.Red
        Me.Line135.Visible = False
        Me.Controls.Add(Me.Line135)
        '
        'ArrowUp135
        '
        Me.ArrowUp135.Name = "ArrowUp135"
        Me.ArrowUp135.Location = New System.Drawing.Point(455, 239)
        Me.ArrowUp135.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp135.Text = "▲"
        Me.ArrowUp135.Visible = False
        Me.ArrowUp135.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp135.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp135)
        '
        'NumericUpDown136
        '
        Me.NumericUpDown136.Name = "NumericUpDown136"
        Me.NumericUpDown136.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown136.ReadOnly = True
        Me.NumericUpDown136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown136.Location = New System.Drawing.Point(517, 218)
        Me.NumericUpDown136.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown136.Visible = False
        Me.Controls.Add(Me.NumericUpDown136)
        '
        'Arrow136
        '
        Me.Arrow136.Name = "Arrow136"
        Me.Arrow136.Location = New System.Drawing.Point(580, 220)
        Me.Arrow136.Size = New System.Drawing.Size(22, 18)
        Me.Arrow136.Text = "►"
        Me.Arrow136.Visible = False
        Me.Arrow136.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow136)
        '
        'Line136
        '
        Me.Line136.Name = "Line136"
        Me.Line136.Location = New System.Drawing.Point(547, 240)
        Me.Line136.Size = New System.Drawing.Size(2, 8)
        Me.Line136.BackColor = System.Drawing.Color.Red
        Me.Line136.Visible = False
        Me.Controls.Add(Me.Line136)
        '
        'ArrowUp136
        '
        Me.ArrowUp136.Name = "ArrowUp136"
        Me.ArrowUp136.Location = New System.Drawing.Point(541, 239)
        Me.ArrowUp136.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp136.Text = "▲"
        Me.ArrowUp136.Visible = False
        Me.ArrowUp136.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp136.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp136)
        '
        'NumericUpDown137
        '
        Me.NumericUpDown137.Name = "NumericUpDown137"
        Me.NumericUpDown137.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown137.ReadOnly = True
        Me.NumericUpDown137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown137.Location = New System.Drawing.Point(603, 218)
        Me.NumericUpDown137.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown137.Visible = False
        Me.Controls.Add(Me.NumericUpDown137)
        '
        'Arrow137
        '
        Me.Arrow137.Name = "Arrow137"
        Me.Arrow137.Location = New System.Drawing.Point(666, 220)
        Me.Arrow137.Size = New System.Drawing.Size(22, 18)
        Me.Arrow137.Text = "►"
        Me.Arrow137.Visible = False
        Me.Arrow137.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow137)
        '
        'Line137
        '
        Me.Line137.Name = "Line137"
        Me.Line137.Location = New System.Drawing.Point(633, 240)
        Me.Line137.Size = New System.Drawing.Size(2, 8)
        Me.Line137.BackColor = System.Drawing.Color.Red
        Me.Line137.Visible = False
        Me.Controls.Add(Me.Line137)
        '
        'ArrowUp137
        '
        Me.ArrowUp137.Name = "ArrowUp137"
        Me.ArrowUp137.Location = New System.Drawing.Point(627, 239)
        Me.ArrowUp137.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp137.Text = "▲"
        Me.ArrowUp137.Visible = False
        Me.ArrowUp137.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp137.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp137)
        '
        'NumericUpDown138
        '
        Me.NumericUpDown138.Name = "NumericUpDown138"
        Me.NumericUpDown138.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown138.ReadOnly = True
        Me.NumericUpDown138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown138.Location = New System.Drawing.Point(689, 218)
        Me.NumericUpDown138.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown138.Visible = False
        Me.Controls.Add(Me.NumericUpDown138)
        '
        'Arrow138
        '
        Me.Arrow138.Name = "Arrow138"
        Me.Arrow138.Location = New System.Drawing.Point(752, 220)
        Me.Arrow138.Size = New System.Drawing.Size(22, 18)
        Me.Arrow138.Text = "►"
        Me.Arrow138.Visible = False
        Me.Arrow138.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow138)
        '
        'Line138
        '
        Me.Line138.Name = "Line138"
        Me.Line138.Location = New System.Drawing.Point(719, 240)
        Me.Line138.Size = New System.Drawing.Size(2, 8)
        Me.Line138.BackColor = System.Drawing.Color.Red
        Me.Line138.Visible = False
        Me.Controls.Add(Me.Line138)
        '
        'ArrowUp138
        '
        Me.ArrowUp138.Name = "ArrowUp138"
        Me.ArrowUp138.Location = New System.Drawing.Point(713, 239)
        Me.ArrowUp138.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp138.Text = "▲"
        Me.ArrowUp138.Visible = False
        Me.ArrowUp138.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp138.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp138)
        '
        'NumericUpDown139
        '
        Me.NumericUpDown139.Name = "NumericUpDown139"
        Me.NumericUpDown139.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown139.ReadOnly = True
        Me.NumericUpDown139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown139.Location = New System.Drawing.Point(775, 218)
        Me.NumericUpDown139.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown139.Visible = False
        Me.Controls.Add(Me.NumericUpDown139)
        '
        'Arrow139
        '
        Me.Arrow139.Name = "Arrow139"
        Me.Arrow139.Location = New System.Drawing.Point(838, 220)
        Me.Arrow139.Size = New System.Drawing.Size(22, 18)
        Me.Arrow139.Text = "►"
        Me.Arrow139.Visible = False
        Me.Arrow139.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow139)
        '
        'Line139
        '
        Me.Line139.Name = "Line139"
        Me.Line139.Location = New System.Drawing.Point(805, 240)
        Me.Line139.Size = New System.Drawing.Size(2, 8)
        Me.Line139.BackColor = System.Drawing.Color.Red
        Me.Line139.Visible = False
        Me.Controls.Add(Me.Line139)
        '
        'ArrowUp139
        '
        Me.ArrowUp139.Name = "ArrowUp139"
        Me.ArrowUp139.Location = New System.Drawing.Point(799, 239)
        Me.ArrowUp139.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp139.Text = "▲"
        Me.ArrowUp139.Visible = False
        Me.ArrowUp139.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp139.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp139)
        '
        'LineLoss3
        '
        Me.LineLoss3.Name = "LineLoss3"
        Me.LineLoss3.Location = New System.Drawing.Point(35, 248)
        Me.LineLoss3.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss3.BackColor = System.Drawing.Color.Red
        Me.LineLoss3.Visible = False
        Me.Controls.Add(Me.LineLoss3)
        '
        'LineLossDown3
        '
        Me.LineLossDown3.Name = "LineLossDown3"
        Me.LineLossDown3.Location = New System.Drawing.Point(31, 248)
        Me.LineLossDown3.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown3.BackColor = System.Drawing.Color.Red
        Me.LineLossDown3.Visible = False
        Me.Controls.Add(Me.LineLossDown3)
        '
        'ArrowLossDown3
        '
        Me.ArrowLossDown3.Name = "ArrowLossDown3"
        Me.ArrowLossDown3.Location = New System.Drawing.Point(25, 256)
        Me.ArrowLossDown3.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossDown3.Text = "▼"
        Me.ArrowLossDown3.Visible = False
        Me.ArrowLossDown3.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossDown3.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossDown3)
        '
        'LabelToStart3
        '
        Me.LabelToStart3.Name = "LabelToStart3"
        Me.LabelToStart3.Location = New System.Drawing.Point(870, 242)
        Me.LabelToStart3.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart3.Text = "To Start"
        Me.LabelToStart3.Visible = False
        Me.LabelToStart3.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart3.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart3)
        '
        'LineUpToStart3
        '
        Me.LineUpToStart3.Name = "LineUpToStart3"
        Me.LineUpToStart3.Location = New System.Drawing.Point(866, 226)
        Me.LineUpToStart3.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart3.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart3.Visible = False
        Me.Controls.Add(Me.LineUpToStart3)
        '
        'ArrowLossUp3
        '
        Me.ArrowLossUp3.Name = "ArrowLossUp3"
        Me.ArrowLossUp3.Location = New System.Drawing.Point(860, 216)
        Me.ArrowLossUp3.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp3.Text = "▲"
        Me.ArrowLossUp3.Visible = False
        Me.ArrowLossUp3.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp3.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp3)
        '
        'NumericUpDown104
        '
        Me.NumericUpDown104.Name = "NumericUpDown104"
        Me.NumericUpDown104.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown104.ReadOnly = True
        Me.NumericUpDown104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown104.Location = New System.Drawing.Point(1, 268)
        Me.NumericUpDown104.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown104.Visible = False
        Me.Controls.Add(Me.NumericUpDown104)
        '
        'Arrow104
        '
        Me.Arrow104.Name = "Arrow104"
        Me.Arrow104.Location = New System.Drawing.Point(64, 270)
        Me.Arrow104.Size = New System.Drawing.Size(22, 18)
        Me.Arrow104.Text = "►"
        Me.Arrow104.Visible = False
        Me.Arrow104.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow104)
        '
        'NumericUpDown141
        '
        Me.NumericUpDown141.Name = "NumericUpDown141"
        Me.NumericUpDown141.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown141.ReadOnly = True
        Me.NumericUpDown141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown141.Location = New System.Drawing.Point(87, 268)
        Me.NumericUpDown141.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown141.Visible = False
        Me.Controls.Add(Me.NumericUpDown141)
        '
        'Arrow141
        '
        Me.Arrow141.Name = "Arrow141"
        Me.Arrow141.Location = New System.Drawing.Point(150, 270)
        Me.Arrow141.Size = New System.Drawing.Size(22, 18)
        Me.Arrow141.Text = "►"
        Me.Arrow141.Visible = False
        Me.Arrow141.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow141)
        '
        'Line141
        '
        Me.Line141.Name = "Line141"
        Me.Line141.Location = New System.Drawing.Point(117, 290)
        Me.Line141.Size = New System.Drawing.Size(2, 8)
        Me.Line141.BackColor = System.Drawing.Color.Red
        Me.Line141.Visible = False
        Me.Controls.Add(Me.Line141)
        '
        'NumericUpDown142
        '
        Me.NumericUpDown142.Name = "NumericUpDown142"
        Me.NumericUpDown142.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown142.ReadOnly = True
        Me.NumericUpDown142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown142.Location = New System.Drawing.Point(173, 268)
        Me.NumericUpDown142.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown142.Visible = False
        Me.Controls.Add(Me.NumericUpDown142)
        '
        'Arrow142
        '
        Me.Arrow142.Name = "Arrow142"
        Me.Arrow142.Location = New System.Drawing.Point(236, 270)
        Me.Arrow142.Size = New System.Drawing.Size(22, 18)
        Me.Arrow142.Text = "►"
        Me.Arrow142.Visible = False
        Me.Arrow142.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow142)
        '
        'Line142
        '
        Me.Line142.Name = "Line142"
        Me.Line142.Location = New System.Drawing.Point(203, 290)
        Me.Line142.Size = New System.Drawing.Size(2, 8)
        Me.Line142.BackColor = System.Drawing.Color.Red
        Me.Line142.Visible = False
        Me.Controls.Add(Me.Line142)
        '
        'ArrowUp142
        '
        Me.ArrowUp142.Name = "ArrowUp142"
        Me.ArrowUp142.Location = New System.Drawing.Point(197, 289)
        Me.ArrowUp142.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp142.Text = "▲"
        Me.ArrowUp142.Visible = False
        Me.ArrowUp142.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp142.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp142)
        '
        'NumericUpDown143
        '
        Me.NumericUpDown143.Name = "NumericUpDown143"
        Me.NumericUpDown143.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown143.ReadOnly = True
        Me.NumericUpDown143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown143.Location = New System.Drawing.Point(259, 268)
        Me.NumericUpDown143.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown143.Visible = False
        Me.Controls.Add(Me.NumericUpDown143)
        '
        'Arrow143
        '
        Me.Arrow143.Name = "Arrow143"
        Me.Arrow143.Location = New System.Drawing.Point(322, 270)
        Me.Arrow143.Size = New System.Drawing.Size(22, 18)
        Me.Arrow143.Text = "►"
        Me.Arrow143.Visible = False
        Me.Arrow143.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow143)
        '
        'Line143
        '
        Me.Line143.Name = "Line143"
        Me.Line143.Location = New System.Drawing.Point(289, 290)
        Me.Line143.Size = New System.Drawing.Size(2, 8)
        Me.Line143.BackColor = System.Drawing.Color.Red
        Me.Line143.Visible = False
        Me.Controls.Add(Me.Line143)
        '
        'ArrowUp143
        '
        Me.ArrowUp143.Name = "ArrowUp143"
        Me.ArrowUp143.Location = New System.Drawing.Point(283, 289)
        Me.ArrowUp143.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp143.Text = "▲"
        Me.ArrowUp143.Visible = False
        Me.ArrowUp143.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp143.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp143)
        '
        'NumericUpDown144
        '
        Me.NumericUpDown144.Name = "NumericUpDown144"
        Me.NumericUpDown144.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown144.ReadOnly = True
        Me.NumericUpDown144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown144.Location = New System.Drawing.Point(345, 268)
        Me.NumericUpDown144.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown144.Visible = False
        Me.Controls.Add(Me.NumericUpDown144)
        '
        'Arrow144
        '
        Me.Arrow144.Name = "Arrow144"
        Me.Arrow144.Location = New System.Drawing.Point(408, 270)
        Me.Arrow144.Size = New System.Drawing.Size(22, 18)
        Me.Arrow144.Text = "►"
        Me.Arrow144.Visible = False
        Me.Arrow144.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow144)
        '
        'Line144
        '
        Me.Line144.Name = "Line144"
        Me.Line144.Location = New System.Drawing.Point(375, 290)
        Me.Line144.Size = New System.Drawing.Size(2, 8)
        Me.Line144.BackColor = System.Drawing.Color.Red
        Me.Line144.Visible = False
        Me.Controls.Add(Me.Line144)
        '
        'ArrowUp144
        '
        Me.ArrowUp144.Name = "ArrowUp144"
        Me.ArrowUp144.Location = New System.Drawing.Point(369, 289)
        Me.ArrowUp144.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp144.Text = "▲"
        Me.ArrowUp144.Visible = False
        Me.ArrowUp144.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp144.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp144)
        '
        'NumericUpDown145
        '
        Me.NumericUpDown145.Name = "NumericUpDown145"
        Me.NumericUpDown145.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown145.ReadOnly = True
        Me.NumericUpDown145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown145.Location = New System.Drawing.Point(431, 268)
        Me.NumericUpDown145.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown145.Visible = False
        Me.Controls.Add(Me.NumericUpDown145)
        '
        'Arrow145
        '
        Me.Arrow145.Name = "Arrow145"
        Me.Arrow145.Location = New System.Drawing.Point(494, 270)
        Me.Arrow145.Size = New System.Drawing.Size(22, 18)
        Me.Arrow145.Text = "►"
        Me.Arrow145.Visible = False
        Me.Arrow145.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow145)
        '
        'Line145
        '
        Me.Line145.Name = "Line145"
        Me.Line145.Location = New System.Drawing.Point(461, 290)
        Me.Line145.Size = New System.Drawing.Size(2, 8)
        Me.Line145.BackColor = System.Drawing.Color.Red
        Me.Line145.Visible = False
        Me.Controls.Add(Me.Line145)
        '
        'ArrowUp145
        '
        Me.ArrowUp145.Name = "ArrowUp145"
        Me.ArrowUp145.Location = New System.Drawing.Point(455, 289)
        Me.ArrowUp145.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp145.Text = "▲"
        Me.ArrowUp145.Visible = False
        Me.ArrowUp145.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp145.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp145)
        '
        'NumericUpDown146
        '
        Me.NumericUpDown146.Name = "NumericUpDown146"
        Me.NumericUpDown146.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown146.ReadOnly = True
        Me.NumericUpDown146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown146.Location = New System.Drawing.Point(517, 268)
        Me.NumericUpDown146.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown146.Visible = False
        Me.Controls.Add(Me.NumericUpDown146)
        '
        'Arrow146
        '
        Me.Arrow146.Name = "Arrow146"
        Me.Arrow146.Location = New System.Drawing.Point(580, 270)
        Me.Arrow146.Size = New System.Drawing.Size(22, 18)
        Me.Arrow146.Text = "►"
        Me.Arrow146.Visible = False
        Me.Arrow146.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow146)
        '
        'Line146
        '
        Me.Line146.Name = "Line146"
        Me.Line146.Location = New System.Drawing.Point(547, 290)
        Me.Line146.Size = New System.Drawing.Size(2, 8)
        Me.Line146.BackColor = System.Drawing.Color.Red
        Me.Line146.Visible = False
        Me.Controls.Add(Me.Line146)
        '
        'ArrowUp146
        '
        Me.ArrowUp146.Name = "ArrowUp146"
        Me.ArrowUp146.Location = New System.Drawing.Point(541, 289)
        Me.ArrowUp146.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp146.Text = "▲"
        Me.ArrowUp146.Visible = False
        Me.ArrowUp146.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp146.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp146)
        '
        'NumericUpDown147
        '
        Me.NumericUpDown147.Name = "NumericUpDown147"
        Me.NumericUpDown147.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown147.ReadOnly = True
        Me.NumericUpDown147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown147.Location = New System.Drawing.Point(603, 268)
        Me.NumericUpDown147.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown147.Visible = False
        Me.Controls.Add(Me.NumericUpDown147)
        '
        'Arrow147
        '
        Me.Arrow147.Name = "Arrow147"
        Me.Arrow147.Location = New System.Drawing.Point(666, 270)
        Me.Arrow147.Size = New System.Drawing.Size(22, 18)
        Me.Arrow147.Text = "►"
        Me.Arrow147.Visible = False
        Me.Arrow147.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow147)
        '
        'Line147
        '
        Me.Line147.Name = "Line147"
        Me.Line147.Location = New System.Drawing.Point(633, 290)
        Me.Line147.Size = New System.Drawing.Size(2, 8)
        Me.Line147.BackColor = System.Drawing.Color.Red
        Me.Line147.Visible = False
        Me.Controls.Add(Me.Line147)
        '
        'ArrowUp147
        '
        Me.ArrowUp147.Name = "ArrowUp147"
        Me.ArrowUp147.Location = New System.Drawing.Point(627, 289)
        Me.ArrowUp147.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp147.Text = "▲"
        Me.ArrowUp147.Visible = False
        Me.ArrowUp147.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp147.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp147)
        '
        'NumericUpDown148
        '
        Me.NumericUpDown148.Name = "NumericUpDown148"
        Me.NumericUpDown148.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown148.ReadOnly = True
        Me.NumericUpDown148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown148.Location = New System.Drawing.Point(689, 268)
        Me.NumericUpDown148.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown148.Visible = False
        Me.Controls.Add(Me.NumericUpDown148)
        '
        'Arrow148
        '
        Me.Arrow148.Name = "Arrow148"
        Me.Arrow148.Location = New System.Drawing.Point(752, 270)
        Me.Arrow148.Size = New System.Drawing.Size(22, 18)
        Me.Arrow148.Text = "►"
        Me.Arrow148.Visible = False
        Me.Arrow148.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow148)
        '
        'Line148
        '
        Me.Line148.Name = "Line148"
        Me.Line148.Location = New System.Drawing.Point(719, 290)
        Me.Line148.Size = New System.Drawing.Size(2, 8)
        Me.Line148.BackColor = System.Drawing.Color.Red
        Me.Line148.Visible = False
        Me.Controls.Add(Me.Line148)
        '
        'ArrowUp148
        '
        Me.ArrowUp148.Name = "ArrowUp148"
        Me.ArrowUp148.Location = New System.Drawing.Point(713, 289)
        Me.ArrowUp148.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp148.Text = "▲"
        Me.ArrowUp148.Visible = False
        Me.ArrowUp148.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp148.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp148)
        '
        'NumericUpDown149
        '
        Me.NumericUpDown149.Name = "NumericUpDown149"
        Me.NumericUpDown149.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown149.ReadOnly = True
        Me.NumericUpDown149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown149.Location = New System.Drawing.Point(775, 268)
        Me.NumericUpDown149.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown149.Visible = False
        Me.Controls.Add(Me.NumericUpDown149)
        '
        'Arrow149
        '
        Me.Arrow149.Name = "Arrow149"
        Me.Arrow149.Location = New System.Drawing.Point(838, 270)
        Me.Arrow149.Size = New System.Drawing.Size(22, 18)
        Me.Arrow149.Text = "►"
        Me.Arrow149.Visible = False
        Me.Arrow149.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow149)
        '
        'Line149
        '
        Me.Line149.Name = "Line149"
        Me.Line149.Location = New System.Drawing.Point(805, 290)
        Me.Line149.Size = New System.Drawing.Size(2, 8)
        Me.Line149.BackColor = System.Drawing.Color.Red
        Me.Line149.Visible = False
        Me.Controls.Add(Me.Line149)
        '
        'ArrowUp149
        '
        Me.ArrowUp149.Name = "ArrowUp149"
        Me.ArrowUp149.Location = New System.Drawing.Point(799, 289)
        Me.ArrowUp149.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp149.Text = "▲"
        Me.ArrowUp149.Visible = False
        Me.ArrowUp149.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp149.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp149)
        '
        'LineLoss4
        '
        Me.LineLoss4.Name = "LineLoss4"
        Me.LineLoss4.Location = New System.Drawing.Point(35, 298)
        Me.LineLoss4.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss4.BackColor = System.Drawing.Color.Red
        Me.LineLoss4.Visible = False
        Me.Controls.Add(Me.LineLoss4)
        '
        'LineLossDown4
        '
        Me.LineLossDown4.Name = "LineLossDown4"
        Me.LineLossDown4.Location = New System.Drawing.Point(31, 298)
        Me.LineLossDown4.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown4.BackColor = System.Drawing.Color.Red
        Me.LineLossDown4.Visible = False
        Me.Controls.Add(Me.LineLossDown4)
        '
        'ArrowLossDown4
        '
        Me.ArrowLossDown4.Name = "ArrowLossDown4"
        Me.ArrowLossDown4.Location = New System.Drawing.Point(25, 306)
        Me.ArrowLossDown4.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossDown4.Text = "▼"
        Me.ArrowLossDown4.Visible = False
        Me.ArrowLossDown4.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossDown4.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossDown4)
        '
        'LabelToStart4
        '
        Me.LabelToStart4.Name = "LabelToStart4"
        Me.LabelToStart4.Location = New System.Drawing.Point(870, 292)
        Me.LabelToStart4.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart4.Text = "To Start"
        Me.LabelToStart4.Visible = False
        Me.LabelToStart4.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart4.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart4)
        '
        'LineUpToStart4
        '
        Me.LineUpToStart4.Name = "LineUpToStart4"
        Me.LineUpToStart4.Location = New System.Drawing.Point(866, 276)
        Me.LineUpToStart4.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart4.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart4.Visible = False
        Me.Controls.Add(Me.LineUpToStart4)
        '
        'ArrowLossUp4
        '
        Me.ArrowLossUp4.Name = "ArrowLossUp4"
        Me.ArrowLossUp4.Location = New System.Drawing.Point(860, 266)
        Me.ArrowLossUp4.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp4.Text = "▲"
        Me.ArrowLossUp4.Visible = False
        Me.ArrowLossUp4.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp4.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp4)
        '
        'NumericUpDown105
        '
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown105.ReadOnly = True
        Me.NumericUpDown105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown105.Location = New System.Drawing.Point(1, 318)
        Me.NumericUpDown105.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown105.Visible = False
        Me.Controls.Add(Me.NumericUpDown105)
        '
        'Arrow105
        '
        Me.Arrow105.Name = "Arrow105"
        Me.Arrow105.Location = New System.Drawing.Point(64, 320)
        Me.Arrow105.Size = New System.Drawing.Size(22, 18)
        Me.Arrow105.Text = "►"
        Me.Arrow105.Visible = False
        Me.Arrow105.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow105)
        '
        'NumericUpDown151
        '
        Me.NumericUpDown151.Name = "NumericUpDown151"
        Me.NumericUpDown151.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown151.ReadOnly = True
        Me.NumericUpDown151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown151.Location = New System.Drawing.Point(87, 318)
        Me.NumericUpDown151.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown151.Visible = False
        Me.Controls.Add(Me.NumericUpDown151)
        '
        'Arrow151
        '
        Me.Arrow151.Name = "Arrow151"
        Me.Arrow151.Location = New System.Drawing.Point(150, 320)
        Me.Arrow151.Size = New System.Drawing.Size(22, 18)
        Me.Arrow151.Text = "►"
        Me.Arrow151.Visible = False
        Me.Arrow151.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow151)
        '
        'Line151
        '
        Me.Line151.Name = "Line151"
        Me.Line151.Location = New System.Drawing.Point(117, 340)
        Me.Line151.Size = New System.Drawing.Size(2, 8)
        Me.Line151.BackColor = System.Drawing.Color.Red
        Me.Line151.Visible = False
        Me.Controls.Add(Me.Line151)
        '
        'NumericUpDown152
        '
        Me.NumericUpDown152.Name = "NumericUpDown152"
        Me.NumericUpDown152.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown152.ReadOnly = True
        Me.NumericUpDown152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown152.Location = New System.Drawing.Point(173, 318)
        Me.NumericUpDown152.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown152.Visible = False
        Me.Controls.Add(Me.NumericUpDown152)
        '
        'Arrow152
        '
        Me.Arrow152.Name = "Arrow152"
        Me.Arrow152.Location = New System.Drawing.Point(236, 320)
        Me.Arrow152.Size = New System.Drawing.Size(22, 18)
        Me.Arrow152.Text = "►"
        Me.Arrow152.Visible = False
        Me.Arrow152.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow152)
        '
        'Line152
        '
        Me.Line152.Name = "Line152"
        Me.Line152.Location = New System.Drawing.Point(203, 340)
        Me.Line152.Size = New System.Drawing.Size(2, 8)
        Me.Line152.BackColor = System.Drawing.Color.Red
        Me.Line152.Visible = False
        Me.Controls.Add(Me.Line152)
        '
        'ArrowUp152
        '
        Me.ArrowUp152.Name = "ArrowUp152"
        Me.ArrowUp152.Location = New System.Drawing.Point(197, 339)
        Me.ArrowUp152.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp152.Text = "▲"
        Me.ArrowUp152.Visible = False
        Me.ArrowUp152.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp152.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp152)
        '
        'NumericUpDown153
        '
        Me.NumericUpDown153.Name = "NumericUpDown153"
        Me.NumericUpDown153.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown153.ReadOnly = True
        Me.NumericUpDown153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown153.Location = New System.Drawing.Point(259, 318)
        Me.NumericUpDown153.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown153.Visible = False
        Me.Controls.Add(Me.NumericUpDown153)
        '
        'Arrow153
        '
        Me.Arrow153.Name = "Arrow153"
        Me.Arrow153.Location = New System.Drawing.Point(322, 320)
        Me.Arrow153.Size = New System.Drawing.Size(22, 18)
        Me.Arrow153.Text = "►"
        Me.Arrow153.Visible = False
        Me.Arrow153.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow153)
        '
        'Line153
        '
        Me.Line153.Name = "Line153"
        Me.Line153.Location = New System.Drawing.Point(289, 340)
        Me.Line153.Size = New System.Drawing.Size(2, 8)
        Me.Line153.BackColor = System.Drawing.Color.Red
        Me.Line153.Visible = False
        Me.Controls.Add(Me.Line153)
        '
        'ArrowUp153
        '
        Me.ArrowUp153.Name = "ArrowUp153"
        Me.ArrowUp153.Location = New System.Drawing.Point(283, 339)
        Me.ArrowUp153.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp153.Text = "▲"
        Me.ArrowUp153.Visible = False
        Me.ArrowUp153.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp153.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp153)
        '
        'NumericUpDown154
        '
        Me.NumericUpDown154.Name = "NumericUpDown154"
        Me.NumericUpDown154.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown154.ReadOnly = True
        Me.NumericUpDown154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown154.Location = New System.Drawing.Point(345, 318)
        Me.NumericUpDown154.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown154.Visible = False
        Me.Controls.Add(Me.NumericUpDown154)
        '
        'Arrow154
        '
        Me.Arrow154.Name = "Arrow154"
        Me.Arrow154.Location = New System.Drawing.Point(408, 320)
        Me.Arrow154.Size = New System.Drawing.Size(22, 18)
        Me.Arrow154.Text = "►"
        Me.Arrow154.Visible = False
        Me.Arrow154.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow154)
        '
        'Line154
        '
        Me.Line154.Name = "Line154"
        Me.Line154.Location = New System.Drawing.Point(375, 340)
        Me.Line154.Size = New System.Drawing.Size(2, 8)
        Me.Line154.BackColor = System.Drawing.Color.Red
        Me.Line154.Visible = False
        Me.Controls.Add(Me.Line154)
        '
        'ArrowUp154
        '
        Me.ArrowUp154.Name = "ArrowUp154"
        Me.ArrowUp154.Location = New System.Drawing.Point(369, 339)
        Me.ArrowUp154.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp154.Text = "▲"
        Me.ArrowUp154.Visible = False
        Me.ArrowUp154.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp154.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp154)
        '
        'NumericUpDown155
        '
        Me.NumericUpDown155.Name = "NumericUpDown155"
        Me.NumericUpDown155.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown155.ReadOnly = True
        Me.NumericUpDown155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown155.Location = New System.Drawing.Point(431, 318)
        Me.NumericUpDown155.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown155.Visible = False
        Me.Controls.Add(Me.NumericUpDown155)
        '
        'Arrow155
        '
        Me.Arrow155.Name = "Arrow155"
        Me.Arrow155.Location = New System.Drawing.Point(494, 320)
        Me.Arrow155.Size = New System.Drawing.Size(22, 18)
        Me.Arrow155.Text = "►"
        Me.Arrow155.Visible = False
        Me.Arrow155.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow155)
        '
        'Line155
        '
        Me.Line155.Name = "Line155"
        Me.Line155.Location = New System.Drawing.Point(461, 340)
        Me.Line155.Size = New System.Drawing.Size(2, 8)
        Me.Line155.BackColor = System.Drawing.Color.Red
        Me.Line155.Visible = False
        Me.Controls.Add(Me.Line155)
        '
        'ArrowUp155
        '
        Me.ArrowUp155.Name = "ArrowUp155"
        Me.ArrowUp155.Location = New System.Drawing.Point(455, 339)
        Me.ArrowUp155.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp155.Text = "▲"
        Me.ArrowUp155.Visible = False
        Me.ArrowUp155.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp155.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp155)
        '
        'NumericUpDown156
        '
        Me.NumericUpDown156.Name = "NumericUpDown156"
        Me.NumericUpDown156.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown156.ReadOnly = True
        Me.NumericUpDown156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown156.Location = New System.Drawing.Point(517, 318)
        Me.NumericUpDown156.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown156.Visible = False
        Me.Controls.Add(Me.NumericUpDown156)
        '
        'Arrow156
        '
        Me.Arrow156.Name = "Arrow156"
        Me.Arrow156.Location = New System.Drawing.Point(580, 320)
        Me.Arrow156.Size = New System.Drawing.Size(22, 18)
        Me.Arrow156.Text = "►"
        Me.Arrow156.Visible = False
        Me.Arrow156.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow156)
        '
        'Line156
        '
        Me.Line156.Name = "Line156"
        Me.Line156.Location = New System.Drawing.Point(547, 340)
        Me.Line156.Size = New System.Drawing.Size(2, 8)
        Me.Line156.BackColor = System.Drawing.Color.Red
        Me.Line156.Visible = False
        Me.Controls.Add(Me.Line156)
        '
        'ArrowUp156
        '
        Me.ArrowUp156.Name = "ArrowUp156"
        Me.ArrowUp156.Location = New System.Drawing.Point(541, 339)
        Me.ArrowUp156.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp156.Text = "▲"
        Me.ArrowUp156.Visible = False
        Me.ArrowUp156.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp156.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp156)
        '
        'NumericUpDown157
        '
        Me.NumericUpDown157.Name = "NumericUpDown157"
        Me.NumericUpDown157.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown157.ReadOnly = True
        Me.NumericUpDown157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown157.Location = New System.Drawing.Point(603, 318)
        Me.NumericUpDown157.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown157.Visible = False
        Me.Controls.Add(Me.NumericUpDown157)
        '
        'Arrow157
        '
        Me.Arrow157.Name = "Arrow157"
        Me.Arrow157.Location = New System.Drawing.Point(666, 320)
        Me.Arrow157.Size = New System.Drawing.Size(22, 18)
        Me.Arrow157.Text = "►"
        Me.Arrow157.Visible = False
        Me.Arrow157.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow157)
        '
        'Line157
        '
        Me.Line157.Name = "Line157"
        Me.Line157.Location = New System.Drawing.Point(633, 340)
        Me.Line157.Size = New System.Drawing.Size(2, 8)
        Me.Line157.BackColor = System.Drawing.Color.Red
        Me.Line157.Visible = False
        Me.Controls.Add(Me.Line157)
        '
        'ArrowUp157
        '
        Me.ArrowUp157.Name = "ArrowUp157"
        Me.ArrowUp157.Location = New System.Drawing.Point(627, 339)
        Me.ArrowUp157.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp157.Text = "▲"
        Me.ArrowUp157.Visible = False
        Me.ArrowUp157.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp157.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp157)
        '
        'NumericUpDown158
        '
        Me.NumericUpDown158.Name = "NumericUpDown158"
        Me.NumericUpDown158.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown158.ReadOnly = True
        Me.NumericUpDown158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown158.Location = New System.Drawing.Point(689, 318)
        Me.NumericUpDown158.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown158.Visible = False
        Me.Controls.Add(Me.NumericUpDown158)
        '
        'Arrow158
        '
        Me.Arrow158.Name = "Arrow158"
        Me.Arrow158.Location = New System.Drawing.Point(752, 320)
        Me.Arrow158.Size = New System.Drawing.Size(22, 18)
        Me.Arrow158.Text = "►"
        Me.Arrow158.Visible = False
        Me.Arrow158.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow158)
        '
        'Line158
        '
        Me.Line158.Name = "Line158"
        Me.Line158.Location = New System.Drawing.Point(719, 340)
        Me.Line158.Size = New System.Drawing.Size(2, 8)
        Me.Line158.BackColor = System.Drawing.Color.Red
        Me.Line158.Visible = False
        Me.Controls.Add(Me.Line158)
        '
        'ArrowUp158
        '
        Me.ArrowUp158.Name = "ArrowUp158"
        Me.ArrowUp158.Location = New System.Drawing.Point(713, 339)
        Me.ArrowUp158.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp158.Text = "▲"
        Me.ArrowUp158.Visible = False
        Me.ArrowUp158.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp158.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp158)
        '
        'NumericUpDown159
        '
        Me.NumericUpDown159.Name = "NumericUpDown159"
        Me.NumericUpDown159.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown159.ReadOnly = True
        Me.NumericUpDown159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown159.Location = New System.Drawing.Point(775, 318)
        Me.NumericUpDown159.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown159.Visible = False
        Me.Controls.Add(Me.NumericUpDown159)
        '
        'Arrow159
        '
        Me.Arrow159.Name = "Arrow159"
        Me.Arrow159.Location = New System.Drawing.Point(838, 320)
        Me.Arrow159.Size = New System.Drawing.Size(22, 18)
        Me.Arrow159.Text = "►"
        Me.Arrow159.Visible = False
        Me.Arrow159.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow159)
        '
        'Line159
        '
        Me.Line159.Name = "Line159"
        Me.Line159.Location = New System.Drawing.Point(805, 340)
        Me.Line159.Size = New System.Drawing.Size(2, 8)
        Me.Line159.BackColor = System.Drawing.Color.Red
        Me.Line159.Visible = False
        Me.Controls.Add(Me.Line159)
        '
        'ArrowUp159
        '
        Me.ArrowUp159.Name = "ArrowUp159"
        Me.ArrowUp159.Location = New System.Drawing.Point(799, 339)
        Me.ArrowUp159.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp159.Text = "▲"
        Me.ArrowUp159.Visible = False
        Me.ArrowUp159.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp159.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp159)
        '
        'LineLoss5
        '
        Me.LineLoss5.Name = "LineLoss5"
        Me.LineLoss5.Location = New System.Drawing.Point(35, 348)
        Me.LineLoss5.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss5.BackColor = System.Drawing.Color.Red
        Me.LineLoss5.Visible = False
        Me.Controls.Add(Me.LineLoss5)
        '
        'LineLossDown5
        '
        Me.LineLossDown5.Name = "LineLossDown5"
        Me.LineLossDown5.Location = New System.Drawing.Point(31, 348)
        Me.LineLossDown5.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown5.BackColor = System.Drawing.Color.Red
        Me.LineLossDown5.Visible = False
        Me.Controls.Add(Me.LineLossDown5)
        '
        'ArrowLossDown5
        '
        Me.ArrowLossDown5.Name = "ArrowLossDown5"
        Me.ArrowLossDown5.Location = New System.Drawing.Point(25, 356)
        Me.ArrowLossDown5.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossDown5.Text = "▼"
        Me.ArrowLossDown5.Visible = False
        Me.ArrowLossDown5.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossDown5.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossDown5)
        '
        'LabelToStart5
        '
        Me.LabelToStart5.Name = "LabelToStart5"
        Me.LabelToStart5.Location = New System.Drawing.Point(870, 342)
        Me.LabelToStart5.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart5.Text = "To Start"
        Me.LabelToStart5.Visible = False
        Me.LabelToStart5.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart5.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart5)
        '
        'LineUpToStart5
        '
        Me.LineUpToStart5.Name = "LineUpToStart5"
        Me.LineUpToStart5.Location = New System.Drawing.Point(866, 326)
        Me.LineUpToStart5.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart5.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart5.Visible = False
        Me.Controls.Add(Me.LineUpToStart5)
        '
        'ArrowLossUp5
        '
        Me.ArrowLossUp5.Name = "ArrowLossUp5"
        Me.ArrowLossUp5.Location = New System.Drawing.Point(860, 316)
        Me.ArrowLossUp5.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp5.Text = "▲"
        Me.ArrowLossUp5.Visible = False
        Me.ArrowLossUp5.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp5.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp5)
        '
        'NumericUpDown106
        '
        Me.NumericUpDown106.Name = "NumericUpDown106"
        Me.NumericUpDown106.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown106.ReadOnly = True
        Me.NumericUpDown106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown106.Location = New System.Drawing.Point(1, 368)
        Me.NumericUpDown106.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown106.Visible = False
        Me.Controls.Add(Me.NumericUpDown106)
        '
        'Arrow106
        '
        Me.Arrow106.Name = "Arrow106"
        Me.Arrow106.Location = New System.Drawing.Point(64, 370)
        Me.Arrow106.Size = New System.Drawing.Size(22, 18)
        Me.Arrow106.Text = "►"
        Me.Arrow106.Visible = False
        Me.Arrow106.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow106)
        '
        'NumericUpDown161
        '
        Me.NumericUpDown161.Name = "NumericUpDown161"
        Me.NumericUpDown161.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown161.ReadOnly = True
        Me.NumericUpDown161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown161.Location = New System.Drawing.Point(87, 368)
        Me.NumericUpDown161.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown161.Visible = False
        Me.Controls.Add(Me.NumericUpDown161)
        '
        'Arrow161
        '
        Me.Arrow161.Name = "Arrow161"
        Me.Arrow161.Location = New System.Drawing.Point(150, 370)
        Me.Arrow161.Size = New System.Drawing.Size(22, 18)
        Me.Arrow161.Text = "►"
        Me.Arrow161.Visible = False
        Me.Arrow161.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow161)
        '
        'Line161
        '
        Me.Line161.Name = "Line161"
        Me.Line161.Location = New System.Drawing.Point(117, 390)
        Me.Line161.Size = New System.Drawing.Size(2, 8)
        Me.Line161.BackColor = System.Drawing.Color.Red
        Me.Line161.Visible = False
        Me.Controls.Add(Me.Line161)
        '
        'NumericUpDown162
        '
        Me.NumericUpDown162.Name = "NumericUpDown162"
        Me.NumericUpDown162.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown162.ReadOnly = True
        Me.NumericUpDown162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown162.Location = New System.Drawing.Point(173, 368)
        Me.NumericUpDown162.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown162.Visible = False
        Me.Controls.Add(Me.NumericUpDown162)
        '
        'Arrow162
        '
        Me.Arrow162.Name = "Arrow162"
        Me.Arrow162.Location = New System.Drawing.Point(236, 370)
        Me.Arrow162.Size = New System.Drawing.Size(22, 18)
        Me.Arrow162.Text = "►"
        Me.Arrow162.Visible = False
        Me.Arrow162.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow162)
        '
        'Line162
        '
        Me.Line162.Name = "Line162"
        Me.Line162.Location = New System.Drawing.Point(203, 390)
        Me.Line162.Size = New System.Drawing.Size(2, 8)
        Me.Line162.BackColor = System.Drawing.Color.Red
        Me.Line162.Visible = False
        Me.Controls.Add(Me.Line162)
        '
        'ArrowUp162
        '
        Me.ArrowUp162.Name = "ArrowUp162"
        Me.ArrowUp162.Location = New System.Drawing.Point(197, 389)
        Me.ArrowUp162.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp162.Text = "▲"
        Me.ArrowUp162.Visible = False
        Me.ArrowUp162.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp162.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp162)
        '
        'NumericUpDown163
        '
        Me.NumericUpDown163.Name = "NumericUpDown163"
        Me.NumericUpDown163.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown163.ReadOnly = True
        Me.NumericUpDown163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown163.Location = New System.Drawing.Point(259, 368)
        Me.NumericUpDown163.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown163.Visible = False
        Me.Controls.Add(Me.NumericUpDown163)
        '
        'Arrow163
        '
        Me.Arrow163.Name = "Arrow163"
        Me.Arrow163.Location = New System.Drawing.Point(322, 370)
        Me.Arrow163.Size = New System.Drawing.Size(22, 18)
        Me.Arrow163.Text = "►"
        Me.Arrow163.Visible = False
        Me.Arrow163.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow163)
        '
        'Line163
        '
        Me.Line163.Name = "Line163"
        Me.Line163.Location = New System.Drawing.Point(289, 390)
        Me.Line163.Size = New System.Drawing.Size(2, 8)
        Me.Line163.BackColor = System.Drawing.Color.Red
        Me.Line163.Visible = False
        Me.Controls.Add(Me.Line163)
        '
        'ArrowUp163
        '
        Me.ArrowUp163.Name = "ArrowUp163"
        Me.ArrowUp163.Location = New System.Drawing.Point(283, 389)
        Me.ArrowUp163.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp163.Text = "▲"
        Me.ArrowUp163.Visible = False
        Me.ArrowUp163.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp163.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp163)
        '
        'NumericUpDown164
        '
        Me.NumericUpDown164.Name = "NumericUpDown164"
        Me.NumericUpDown164.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown164.ReadOnly = True
        Me.NumericUpDown164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown164.Location = New System.Drawing.Point(345, 368)
        Me.NumericUpDown164.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown164.Visible = False
        Me.Controls.Add(Me.NumericUpDown164)
        '
        'Arrow164
        '
        Me.Arrow164.Name = "Arrow164"
        Me.Arrow164.Location = New System.Drawing.Point(408, 370)
        Me.Arrow164.Size = New System.Drawing.Size(22, 18)
        Me.Arrow164.Text = "►"
        Me.Arrow164.Visible = False
        Me.Arrow164.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow164)
        '
        'Line164
        '
        Me.Line164.Name = "Line164"
        Me.Line164.Location = New System.Drawing.Point(375, 390)
        Me.Line164.Size = New System.Drawing.Size(2, 8)
        Me.Line164.BackColor = System.Drawing.Color.Red
        Me.Line164.Visible = False
        Me.Controls.Add(Me.Line164)
        '
        'ArrowUp164
        '
        Me.ArrowUp164.Name = "ArrowUp164"
        Me.ArrowUp164.Location = New System.Drawing.Point(369, 389)
        Me.ArrowUp164.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp164.Text = "▲"
        Me.ArrowUp164.Visible = False
        Me.ArrowUp164.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp164.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp164)
        '
        'NumericUpDown165
        '
        Me.NumericUpDown165.Name = "NumericUpDown165"
        Me.NumericUpDown165.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown165.ReadOnly = True
        Me.NumericUpDown165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown165.Location = New System.Drawing.Point(431, 368)
        Me.NumericUpDown165.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown165.Visible = False
        Me.Controls.Add(Me.NumericUpDown165)
        '
        'Arrow165
        '
        Me.Arrow165.Name = "Arrow165"
        Me.Arrow165.Location = New System.Drawing.Point(494, 370)
        Me.Arrow165.Size = New System.Drawing.Size(22, 18)
        Me.Arrow165.Text = "►"
        Me.Arrow165.Visible = False
        Me.Arrow165.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow165)
        '
        'Line165
        '
        Me.Line165.Name = "Line165"
        Me.Line165.Location = New System.Drawing.Point(461, 390)
        Me.Line165.Size = New System.Drawing.Size(2, 8)
        Me.Line165.BackColor = System.Drawing.Color.Red
        Me.Line165.Visible = False
        Me.Controls.Add(Me.Line165)
        '
        'ArrowUp165
        '
        Me.ArrowUp165.Name = "ArrowUp165"
        Me.ArrowUp165.Location = New System.Drawing.Point(455, 389)
        Me.ArrowUp165.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp165.Text = "▲"
        Me.ArrowUp165.Visible = False
        Me.ArrowUp165.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp165.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp165)
        '
        'NumericUpDown166
        '
        Me.NumericUpDown166.Name = "NumericUpDown166"
        Me.NumericUpDown166.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown166.ReadOnly = True
        Me.NumericUpDown166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown166.Location = New System.Drawing.Point(517, 368)
        Me.NumericUpDown166.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown166.Visible = False
        Me.Controls.Add(Me.NumericUpDown166)
        '
        'Arrow166
        '
        Me.Arrow166.Name = "Arrow166"
        Me.Arrow166.Location = New System.Drawing.Point(580, 370)
        Me.Arrow166.Size = New System.Drawing.Size(22, 18)
        Me.Arrow166.Text = "►"
        Me.Arrow166.Visible = False
        Me.Arrow166.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow166)
        '
        'Line166
        '
        Me.Line166.Name = "Line166"
        Me.Line166.Location = New System.Drawing.Point(547, 390)
        Me.Line166.Size = New System.Drawing.Size(2, 8)
        Me.Line166.BackColor = System.Drawing.Color.Red
        Me.Line166.Visible = False
        Me.Controls.Add(Me.Line166)
        '
        'ArrowUp166
        '
        Me.ArrowUp166.Name = "ArrowUp166"
        Me.ArrowUp166.Location = New System.Drawing.Point(541, 389)
        Me.ArrowUp166.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp166.Text = "▲"
        Me.ArrowUp166.Visible = False
        Me.ArrowUp166.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp166.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp166)
        '
        'NumericUpDown167
        '
        Me.NumericUpDown167.Name = "NumericUpDown167"
        Me.NumericUpDown167.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown167.ReadOnly = True
        Me.NumericUpDown167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown167.Location = New System.Drawing.Point(603, 368)
        Me.NumericUpDown167.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown167.Visible = False
        Me.Controls.Add(Me.NumericUpDown167)
        '
        'Arrow167
        '
        Me.Arrow167.Name = "Arrow167"
        Me.Arrow167.Location = New System.Drawing.Point(666, 370)
        Me.Arrow167.Size = New System.Drawing.Size(22, 18)
        Me.Arrow167.Text = "►"
        Me.Arrow167.Visible = False
        Me.Arrow167.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow167)
        '
        'Line167
        '
        Me.Line167.Name = "Line167"
        Me.Line167.Location = New System.Drawing.Point(633, 390)
        Me.Line167.Size = New System.Drawing.Size(2, 8)
        Me.Line167.BackColor = System.Drawing.Color.Red
        Me.Line167.Visible = False
        Me.Controls.Add(Me.Line167)
        '
        'ArrowUp167
        '
        Me.ArrowUp167.Name = "ArrowUp167"
        Me.ArrowUp167.Location = New System.Drawing.Point(627, 389)
        Me.ArrowUp167.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp167.Text = "▲"
        Me.ArrowUp167.Visible = False
        Me.ArrowUp167.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp167.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp167)
        '
        'NumericUpDown168
        '
        Me.NumericUpDown168.Name = "NumericUpDown168"
        Me.NumericUpDown168.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown168.ReadOnly = True
        Me.NumericUpDown168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown168.Location = New System.Drawing.Point(689, 368)
        Me.NumericUpDown168.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown168.Visible = False
        Me.Controls.Add(Me.NumericUpDown168)
        '
        'Arrow168
        '
        Me.Arrow168.Name = "Arrow168"
        Me.Arrow168.Location = New System.Drawing.Point(752, 370)
        Me.Arrow168.Size = New System.Drawing.Size(22, 18)
        Me.Arrow168.Text = "►"
        Me.Arrow168.Visible = False
        Me.Arrow168.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow168)
        '
        'Line168
        '
        Me.Line168.Name = "Line168"
        Me.Line168.Location = New System.Drawing.Point(719, 390)
        Me.Line168.Size = New System.Drawing.Size(2, 8)
        Me.Line168.BackColor = System.Drawing.Color.Red
        Me.Line168.Visible = False
        Me.Controls.Add(Me.Line168)
        '
        'ArrowUp168
        '
        Me.ArrowUp168.Name = "ArrowUp168"
        Me.ArrowUp168.Location = New System.Drawing.Point(713, 389)
        Me.ArrowUp168.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp168.Text = "▲"
        Me.ArrowUp168.Visible = False
        Me.ArrowUp168.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp168.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp168)
        '
        'NumericUpDown169
        '
        Me.NumericUpDown169.Name = "NumericUpDown169"
        Me.NumericUpDown169.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown169.ReadOnly = True
        Me.NumericUpDown169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown169.Location = New System.Drawing.Point(775, 368)
        Me.NumericUpDown169.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown169.Visible = False
        Me.Controls.Add(Me.NumericUpDown169)
        '
        'Arrow169
        '
        Me.Arrow169.Name = "Arrow169"
        Me.Arrow169.Location = New System.Drawing.Point(838, 370)
        Me.Arrow169.Size = New System.Drawing.Size(22, 18)
        Me.Arrow169.Text = "►"
        Me.Arrow169.Visible = False
        Me.Arrow169.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow169)
        '
        'Line169
        '
        Me.Line169.Name = "Line169"
        Me.Line169.Location = New System.Drawing.Point(805, 390)
        Me.Line169.Size = New System.Drawing.Size(2, 8)
        Me.Line169.BackColor = System.Drawing.Color.Red
        Me.Line169.Visible = False
        Me.Controls.Add(Me.Line169)
        '
        'ArrowUp169
        '
        Me.ArrowUp169.Name = "ArrowUp169"
        Me.ArrowUp169.Location = New System.Drawing.Point(799, 389)
        Me.ArrowUp169.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp169.Text = "▲"
        Me.ArrowUp169.Visible = False
        Me.ArrowUp169.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp169.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp169)
        '
        'LineLoss6
        '
        Me.LineLoss6.Name = "LineLoss6"
        Me.LineLoss6.Location = New System.Drawing.Point(35, 398)
        Me.LineLoss6.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss6.BackColor = System.Drawing.Color.Red
        Me.LineLoss6.Visible = False
        Me.Controls.Add(Me.LineLoss6)
        '
        'LineLossDown6
        '
        Me.LineLossDown6.Name = "LineLossDown6"
        Me.LineLossDown6.Location = New System.Drawing.Point(31, 398)
        Me.LineLossDown6.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown6.BackColor = System.Drawing.Color.Red
        Me.LineLossDown6.Visible = False
        Me.Controls.Add(Me.LineLossDown6)
        '
        'ArrowLossDown6
        '
        Me.ArrowLossDown6.Name = "ArrowLossDown6"
        Me.ArrowLossDown6.Location = New System.Drawing.Point(25, 406)
        Me.ArrowLossDown6.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossDown6.Text = "▼"
        Me.ArrowLossDown6.Visible = False
        Me.ArrowLossDown6.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossDown6.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossDown6)
        '
        'LabelToStart6
        '
        Me.LabelToStart6.Name = "LabelToStart6"
        Me.LabelToStart6.Location = New System.Drawing.Point(870, 392)
        Me.LabelToStart6.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart6.Text = "To Start"
        Me.LabelToStart6.Visible = False
        Me.LabelToStart6.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart6.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart6)
        '
        'LineUpToStart6
        '
        Me.LineUpToStart6.Name = "LineUpToStart6"
        Me.LineUpToStart6.Location = New System.Drawing.Point(866, 376)
        Me.LineUpToStart6.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart6.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart6.Visible = False
        Me.Controls.Add(Me.LineUpToStart6)
        '
        'ArrowLossUp6
        '
        Me.ArrowLossUp6.Name = "ArrowLossUp6"
        Me.ArrowLossUp6.Location = New System.Drawing.Point(860, 366)
        Me.ArrowLossUp6.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp6.Text = "▲"
        Me.ArrowLossUp6.Visible = False
        Me.ArrowLossUp6.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp6.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp6)
        '
        'NumericUpDown107
        '
        Me.NumericUpDown107.Name = "NumericUpDown107"
        Me.NumericUpDown107.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown107.ReadOnly = True
        Me.NumericUpDown107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown107.Location = New System.Drawing.Point(1, 418)
        Me.NumericUpDown107.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown107.Visible = False
        Me.Controls.Add(Me.NumericUpDown107)
        '
        'Arrow107
        '
        Me.Arrow107.Name = "Arrow107"
        Me.Arrow107.Location = New System.Drawing.Point(64, 420)
        Me.Arrow107.Size = New System.Drawing.Size(22, 18)
        Me.Arrow107.Text = "►"
        Me.Arrow107.Visible = False
        Me.Arrow107.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow107)
        '
        'NumericUpDown171
        '
        Me.NumericUpDown171.Name = "NumericUpDown171"
        Me.NumericUpDown171.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown171.ReadOnly = True
        Me.NumericUpDown171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown171.Location = New System.Drawing.Point(87, 418)
        Me.NumericUpDown171.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown171.Visible = False
        Me.Controls.Add(Me.NumericUpDown171)
        '
        'Arrow171
        '
        Me.Arrow171.Name = "Arrow171"
        Me.Arrow171.Location = New System.Drawing.Point(150, 420)
        Me.Arrow171.Size = New System.Drawing.Size(22, 18)
        Me.Arrow171.Text = "►"
        Me.Arrow171.Visible = False
        Me.Arrow171.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow171)
        '
        'Line171
        '
        Me.Line171.Name = "Line171"
        Me.Line171.Location = New System.Drawing.Point(117, 440)
        Me.Line171.Size = New System.Drawing.Size(2, 8)
        Me.Line171.BackColor = System.Drawing.Color.Red
        Me.Line171.Visible = False
        Me.Controls.Add(Me.Line171)
        '
        'NumericUpDown172
        '
        Me.NumericUpDown172.Name = "NumericUpDown172"
        Me.NumericUpDown172.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown172.ReadOnly = True
        Me.NumericUpDown172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown172.Location = New System.Drawing.Point(173, 418)
        Me.NumericUpDown172.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown172.Visible = False
        Me.Controls.Add(Me.NumericUpDown172)
        '
        'Arrow172
        '
        Me.Arrow172.Name = "Arrow172"
        Me.Arrow172.Location = New System.Drawing.Point(236, 420)
        Me.Arrow172.Size = New System.Drawing.Size(22, 18)
        Me.Arrow172.Text = "►"
        Me.Arrow172.Visible = False
        Me.Arrow172.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow172)
        '
        'Line172
        '
        Me.Line172.Name = "Line172"
        Me.Line172.Location = New System.Drawing.Point(203, 440)
        Me.Line172.Size = New System.Drawing.Size(2, 8)
        Me.Line172.BackColor = System.Drawing.Color.Red
        Me.Line172.Visible = False
        Me.Controls.Add(Me.Line172)
        '
        'ArrowUp172
        '
        Me.ArrowUp172.Name = "ArrowUp172"
        Me.ArrowUp172.Location = New System.Drawing.Point(197, 439)
        Me.ArrowUp172.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp172.Text = "▲"
        Me.ArrowUp172.Visible = False
        Me.ArrowUp172.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp172.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp172)
        '
        'NumericUpDown173
        '
        Me.NumericUpDown173.Name = "NumericUpDown173"
        Me.NumericUpDown173.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown173.ReadOnly = True
        Me.NumericUpDown173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown173.Location = New System.Drawing.Point(259, 418)
        Me.NumericUpDown173.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown173.Visible = False
        Me.Controls.Add(Me.NumericUpDown173)
        '
        'Arrow173
        '
        Me.Arrow173.Name = "Arrow173"
        Me.Arrow173.Location = New System.Drawing.Point(322, 420)
        Me.Arrow173.Size = New System.Drawing.Size(22, 18)
        Me.Arrow173.Text = "►"
        Me.Arrow173.Visible = False
        Me.Arrow173.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow173)
        '
        'Line173
        '
        Me.Line173.Name = "Line173"
        Me.Line173.Location = New System.Drawing.Point(289, 440)
        Me.Line173.Size = New System.Drawing.Size(2, 8)
        Me.Line173.BackColor = System.Drawing.Color.Red
        Me.Line173.Visible = False
        Me.Controls.Add(Me.Line173)
        '
        'ArrowUp173
        '
        Me.ArrowUp173.Name = "ArrowUp173"
        Me.ArrowUp173.Location = New System.Drawing.Point(283, 439)
        Me.ArrowUp173.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp173.Text = "▲"
        Me.ArrowUp173.Visible = False
        Me.ArrowUp173.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp173.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp173)
        '
        'NumericUpDown174
        '
        Me.NumericUpDown174.Name = "NumericUpDown174"
        Me.NumericUpDown174.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown174.ReadOnly = True
        Me.NumericUpDown174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown174.Location = New System.Drawing.Point(345, 418)
        Me.NumericUpDown174.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown174.Visible = False
        Me.Controls.Add(Me.NumericUpDown174)
        '
        'Arrow174
        '
        Me.Arrow174.Name = "Arrow174"
        Me.Arrow174.Location = New System.Drawing.Point(408, 420)
        Me.Arrow174.Size = New System.Drawing.Size(22, 18)
        Me.Arrow174.Text = "►"
        Me.Arrow174.Visible = False
        Me.Arrow174.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow174)
        '
        'Line174
        '
        Me.Line174.Name = "Line174"
        Me.Line174.Location = New System.Drawing.Point(375, 440)
        Me.Line174.Size = New System.Drawing.Size(2, 8)
        Me.Line174.BackColor = System.Drawing.Color.Red
        Me.Line174.Visible = False
        Me.Controls.Add(Me.Line174)
        '
        'ArrowUp174
        '
        Me.ArrowUp174.Name = "ArrowUp174"
        Me.ArrowUp174.Location = New System.Drawing.Point(369, 439)
        Me.ArrowUp174.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp174.Text = "▲"
        Me.ArrowUp174.Visible = False
        Me.ArrowUp174.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp174.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp174)
        '
        'NumericUpDown175
        '
        Me.NumericUpDown175.Name = "NumericUpDown175"
        Me.NumericUpDown175.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown175.ReadOnly = True
        Me.NumericUpDown175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown175.Location = New System.Drawing.Point(431, 418)
        Me.NumericUpDown175.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown175.Visible = False
        Me.Controls.Add(Me.NumericUpDown175)
        '
        'Arrow175
        '
        Me.Arrow175.Name = "Arrow175"
        Me.Arrow175.Location = New System.Drawing.Point(494, 420)
        Me.Arrow175.Size = New System.Drawing.Size(22, 18)
        Me.Arrow175.Text = "►"
        Me.Arrow175.Visible = False
        Me.Arrow175.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow175)
        '
        'Line175
        '
        Me.Line175.Name = "Line175"
        Me.Line175.Location = New System.Drawing.Point(461, 440)
        Me.Line175.Size = New System.Drawing.Size(2, 8)
        Me.Line175.BackColor = System.Drawing.Color.Red
        Me.Line175.Visible = False
        Me.Controls.Add(Me.Line175)
        '
        'ArrowUp175
        '
        Me.ArrowUp175.Name = "ArrowUp175"
        Me.ArrowUp175.Location = New System.Drawing.Point(455, 439)
        Me.ArrowUp175.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp175.Text = "▲"
        Me.ArrowUp175.Visible = False
        Me.ArrowUp175.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp175.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp175)
        '
        'NumericUpDown176
        '
        Me.NumericUpDown176.Name = "NumericUpDown176"
        Me.NumericUpDown176.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown176.ReadOnly = True
        Me.NumericUpDown176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown176.Location = New System.Drawing.Point(517, 418)
        Me.NumericUpDown176.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown176.Visible = False
        Me.Controls.Add(Me.NumericUpDown176)
        '
        'Arrow176
        '
        Me.Arrow176.Name = "Arrow176"
        Me.Arrow176.Location = New System.Drawing.Point(580, 420)
        Me.Arrow176.Size = New System.Drawing.Size(22, 18)
        Me.Arrow176.Text = "►"
        Me.Arrow176.Visible = False
        Me.Arrow176.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow176)
        '
        'Line176
        '
        Me.Line176.Name = "Line176"
        Me.Line176.Location = New System.Drawing.Point(547, 440)
        Me.Line176.Size = New System.Drawing.Size(2, 8)
        Me.Line176.BackColor = System.Drawing.Color.Red
        Me.Line176.Visible = False
        Me.Controls.Add(Me.Line176)
        '
        'ArrowUp176
        '
        Me.ArrowUp176.Name = "ArrowUp176"
        Me.ArrowUp176.Location = New System.Drawing.Point(541, 439)
        Me.ArrowUp176.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp176.Text = "▲"
        Me.ArrowUp176.Visible = False
        Me.ArrowUp176.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp176.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp176)
        '
        'NumericUpDown177
        '
        Me.NumericUpDown177.Name = "NumericUpDown177"
        Me.NumericUpDown177.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown177.ReadOnly = True
        Me.NumericUpDown177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown177.Location = New System.Drawing.Point(603, 418)
        Me.NumericUpDown177.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown177.Visible = False
        Me.Controls.Add(Me.NumericUpDown177)
        '
        'Arrow177
        '
        Me.Arrow177.Name = "Arrow177"
        Me.Arrow177.Location = New System.Drawing.Point(666, 420)
        Me.Arrow177.Size = New System.Drawing.Size(22, 18)
        Me.Arrow177.Text = "►"
        Me.Arrow177.Visible = False
        Me.Arrow177.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow177)
        '
        'Line177
        '
        Me.Line177.Name = "Line177"
        Me.Line177.Location = New System.Drawing.Point(633, 440)
        Me.Line177.Size = New System.Drawing.Size(2, 8)
        Me.Line177.BackColor = System.Drawing.Color.Red
        Me.Line177.Visible = False
        Me.Controls.Add(Me.Line177)
        '
        'ArrowUp177
        '
        Me.ArrowUp177.Name = "ArrowUp177"
        Me.ArrowUp177.Location = New System.Drawing.Point(627, 439)
        Me.ArrowUp177.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp177.Text = "▲"
        Me.ArrowUp177.Visible = False
        Me.ArrowUp177.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp177.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp177)
        '
        'NumericUpDown178
        '
        Me.NumericUpDown178.Name = "NumericUpDown178"
        Me.NumericUpDown178.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown178.ReadOnly = True
        Me.NumericUpDown178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown178.Location = New System.Drawing.Point(689, 418)
        Me.NumericUpDown178.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown178.Visible = False
        Me.Controls.Add(Me.NumericUpDown178)
        '
        'Arrow178
        '
        Me.Arrow178.Name = "Arrow178"
        Me.Arrow178.Location = New System.Drawing.Point(752, 420)
        Me.Arrow178.Size = New System.Drawing.Size(22, 18)
        Me.Arrow178.Text = "►"
        Me.Arrow178.Visible = False
        Me.Arrow178.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow178)
        '
        'Line178
        '
        Me.Line178.Name = "Line178"
        Me.Line178.Location = New System.Drawing.Point(719, 440)
        Me.Line178.Size = New System.Drawing.Size(2, 8)
        Me.Line178.BackColor = System.Drawing.Color.Red
        Me.Line178.Visible = False
        Me.Controls.Add(Me.Line178)
        '
        'ArrowUp178
        '
        Me.ArrowUp178.Name = "ArrowUp178"
        Me.ArrowUp178.Location = New System.Drawing.Point(713, 439)
        Me.ArrowUp178.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp178.Text = "▲"
        Me.ArrowUp178.Visible = False
        Me.ArrowUp178.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp178.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp178)
        '
        'NumericUpDown179
        '
        Me.NumericUpDown179.Name = "NumericUpDown179"
        Me.NumericUpDown179.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown179.ReadOnly = True
        Me.NumericUpDown179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown179.Location = New System.Drawing.Point(775, 418)
        Me.NumericUpDown179.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown179.Visible = False
        Me.Controls.Add(Me.NumericUpDown179)
        '
        'Arrow179
        '
        Me.Arrow179.Name = "Arrow179"
        Me.Arrow179.Location = New System.Drawing.Point(838, 420)
        Me.Arrow179.Size = New System.Drawing.Size(22, 18)
        Me.Arrow179.Text = "►"
        Me.Arrow179.Visible = False
        Me.Arrow179.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow179)
        '
        'Line179
        '
        Me.Line179.Name = "Line179"
        Me.Line179.Location = New System.Drawing.Point(805, 440)
        Me.Line179.Size = New System.Drawing.Size(2, 8)
        Me.Line179.BackColor = System.Drawing.Color.Red
        Me.Line179.Visible = False
        Me.Controls.Add(Me.Line179)
        '
        'ArrowUp179
        '
        Me.ArrowUp179.Name = "ArrowUp179"
        Me.ArrowUp179.Location = New System.Drawing.Point(799, 439)
        Me.ArrowUp179.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp179.Text = "▲"
        Me.ArrowUp179.Visible = False
        Me.ArrowUp179.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp179.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp179)
        '
        'LineLoss7
        '
        Me.LineLoss7.Name = "LineLoss7"
        Me.LineLoss7.Location = New System.Drawing.Point(35, 448)
        Me.LineLoss7.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss7.BackColor = System.Drawing.Color.Red
        Me.LineLoss7.Visible = False
        Me.Controls.Add(Me.LineLoss7)
        '
        'LineLossDown7
        '
        Me.LineLossDown7.Name = "LineLossDown7"
        Me.LineLossDown7.Location = New System.Drawing.Point(31, 448)
        Me.LineLossDown7.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown7.BackColor = System.Drawing.Color.Red
        Me.LineLossDown7.Visible = False
        Me.Controls.Add(Me.LineLossDown7)
        '
        'ArrowLossDown7
        '
        Me.ArrowLossDown7.Name = "ArrowLossDown7"
        Me.ArrowLossDown7.Location = New System.Drawing.Point(25, 456)
        Me.ArrowLossDown7.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossDown7.Text = "▼"
        Me.ArrowLossDown7.Visible = False
        Me.ArrowLossDown7.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossDown7.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossDown7)
        '
        'LabelToStart7
        '
        Me.LabelToStart7.Name = "LabelToStart7"
        Me.LabelToStart7.Location = New System.Drawing.Point(870, 442)
        Me.LabelToStart7.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart7.Text = "To Start"
        Me.LabelToStart7.Visible = False
        Me.LabelToStart7.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart7.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart7)
        '
        'LineUpToStart7
        '
        Me.LineUpToStart7.Name = "LineUpToStart7"
        Me.LineUpToStart7.Location = New System.Drawing.Point(866, 426)
        Me.LineUpToStart7.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart7.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart7.Visible = False
        Me.Controls.Add(Me.LineUpToStart7)
        '
        'ArrowLossUp7
        '
        Me.ArrowLossUp7.Name = "ArrowLossUp7"
        Me.ArrowLossUp7.Location = New System.Drawing.Point(860, 416)
        Me.ArrowLossUp7.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp7.Text = "▲"
        Me.ArrowLossUp7.Visible = False
        Me.ArrowLossUp7.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp7.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp7)
        '
        'NumericUpDown108
        '
        Me.NumericUpDown108.Name = "NumericUpDown108"
        Me.NumericUpDown108.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown108.ReadOnly = True
        Me.NumericUpDown108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown108.Location = New System.Drawing.Point(1, 468)
        Me.NumericUpDown108.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown108.Visible = False
        Me.Controls.Add(Me.NumericUpDown108)
        '
        'Arrow108
        '
        Me.Arrow108.Name = "Arrow108"
        Me.Arrow108.Location = New System.Drawing.Point(64, 470)
        Me.Arrow108.Size = New System.Drawing.Size(22, 18)
        Me.Arrow108.Text = "►"
        Me.Arrow108.Visible = False
        Me.Arrow108.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow108)
        '
        'NumericUpDown181
        '
        Me.NumericUpDown181.Name = "NumericUpDown181"
        Me.NumericUpDown181.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown181.ReadOnly = True
        Me.NumericUpDown181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown181.Location = New System.Drawing.Point(87, 468)
        Me.NumericUpDown181.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown181.Visible = False
        Me.Controls.Add(Me.NumericUpDown181)
        '
        'Arrow181
        '
        Me.Arrow181.Name = "Arrow181"
        Me.Arrow181.Location = New System.Drawing.Point(150, 470)
        Me.Arrow181.Size = New System.Drawing.Size(22, 18)
        Me.Arrow181.Text = "►"
        Me.Arrow181.Visible = False
        Me.Arrow181.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow181)
        '
        'Line181
        '
        Me.Line181.Name = "Line181"
        Me.Line181.Location = New System.Drawing.Point(117, 490)
        Me.Line181.Size = New System.Drawing.Size(2, 8)
        Me.Line181.BackColor = System.Drawing.Color.Red
        Me.Line181.Visible = False
        Me.Controls.Add(Me.Line181)
        '
        'NumericUpDown182
        '
        Me.NumericUpDown182.Name = "NumericUpDown182"
        Me.NumericUpDown182.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown182.ReadOnly = True
        Me.NumericUpDown182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown182.Location = New System.Drawing.Point(173, 468)
        Me.NumericUpDown182.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown182.Visible = False
        Me.Controls.Add(Me.NumericUpDown182)
        '
        'Arrow182
        '
        Me.Arrow182.Name = "Arrow182"
        Me.Arrow182.Location = New System.Drawing.Point(236, 470)
        Me.Arrow182.Size = New System.Drawing.Size(22, 18)
        Me.Arrow182.Text = "►"
        Me.Arrow182.Visible = False
        Me.Arrow182.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow182)
        '
        'Line182
        '
        Me.Line182.Name = "Line182"
        Me.Line182.Location = New System.Drawing.Point(203, 490)
        Me.Line182.Size = New System.Drawing.Size(2, 8)
        Me.Line182.BackColor = System.Drawing.Color.Red
        Me.Line182.Visible = False
        Me.Controls.Add(Me.Line182)
        '
        'ArrowUp182
        '
        Me.ArrowUp182.Name = "ArrowUp182"
        Me.ArrowUp182.Location = New System.Drawing.Point(197, 489)
        Me.ArrowUp182.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp182.Text = "▲"
        Me.ArrowUp182.Visible = False
        Me.ArrowUp182.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp182.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp182)
        '
        'NumericUpDown183
        '
        Me.NumericUpDown183.Name = "NumericUpDown183"
        Me.NumericUpDown183.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown183.ReadOnly = True
        Me.NumericUpDown183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown183.Location = New System.Drawing.Point(259, 468)
        Me.NumericUpDown183.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown183.Visible = False
        Me.Controls.Add(Me.NumericUpDown183)
        '
        'Arrow183
        '
        Me.Arrow183.Name = "Arrow183"
        Me.Arrow183.Location = New System.Drawing.Point(322, 470)
        Me.Arrow183.Size = New System.Drawing.Size(22, 18)
        Me.Arrow183.Text = "►"
        Me.Arrow183.Visible = False
        Me.Arrow183.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow183)
        '
        'Line183
        '
        Me.Line183.Name = "Line183"
        Me.Line183.Location = New System.Drawing.Point(289, 490)
        Me.Line183.Size = New System.Drawing.Size(2, 8)
        Me.Line183.BackColor = System.Drawing.Color.Red
        Me.Line183.Visible = False
        Me.Controls.Add(Me.Line183)
        '
        'ArrowUp183
        '
        Me.ArrowUp183.Name = "ArrowUp183"
        Me.ArrowUp183.Location = New System.Drawing.Point(283, 489)
        Me.ArrowUp183.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp183.Text = "▲"
        Me.ArrowUp183.Visible = False
        Me.ArrowUp183.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp183.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp183)
        '
        'NumericUpDown184
        '
        Me.NumericUpDown184.Name = "NumericUpDown184"
        Me.NumericUpDown184.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown184.ReadOnly = True
        Me.NumericUpDown184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown184.Location = New System.Drawing.Point(345, 468)
        Me.NumericUpDown184.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown184.Visible = False
        Me.Controls.Add(Me.NumericUpDown184)
        '
        'Arrow184
        '
        Me.Arrow184.Name = "Arrow184"
        Me.Arrow184.Location = New System.Drawing.Point(408, 470)
        Me.Arrow184.Size = New System.Drawing.Size(22, 18)
        Me.Arrow184.Text = "►"
        Me.Arrow184.Visible = False
        Me.Arrow184.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow184)
        '
        'Line184
        '
        Me.Line184.Name = "Line184"
        Me.Line184.Location = New System.Drawing.Point(375, 490)
        Me.Line184.Size = New System.Drawing.Size(2, 8)
        Me.Line184.BackColor = System.Drawing.Color.Red
        Me.Line184.Visible = False
        Me.Controls.Add(Me.Line184)
        '
        'ArrowUp184
        '
        Me.ArrowUp184.Name = "ArrowUp184"
        Me.ArrowUp184.Location = New System.Drawing.Point(369, 489)
        Me.ArrowUp184.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp184.Text = "▲"
        Me.ArrowUp184.Visible = False
        Me.ArrowUp184.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp184.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp184)
        '
        'NumericUpDown185
        '
        Me.NumericUpDown185.Name = "NumericUpDown185"
        Me.NumericUpDown185.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown185.ReadOnly = True
        Me.NumericUpDown185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown185.Location = New System.Drawing.Point(431, 468)
        Me.NumericUpDown185.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown185.Visible = False
        Me.Controls.Add(Me.NumericUpDown185)
        '
        'Arrow185
        '
        Me.Arrow185.Name = "Arrow185"
        Me.Arrow185.Location = New System.Drawing.Point(494, 470)
        Me.Arrow185.Size = New System.Drawing.Size(22, 18)
        Me.Arrow185.Text = "►"
        Me.Arrow185.Visible = False
        Me.Arrow185.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow185)
        '
        'Line185
        '
        Me.Line185.Name = "Line185"
        Me.Line185.Location = New System.Drawing.Point(461, 490)
        Me.Line185.Size = New System.Drawing.Size(2, 8)
        Me.Line185.BackColor = System.Drawing.Color.Red
        Me.Line185.Visible = False
        Me.Controls.Add(Me.Line185)
        '
        'ArrowUp185
        '
        Me.ArrowUp185.Name = "ArrowUp185"
        Me.ArrowUp185.Location = New System.Drawing.Point(455, 489)
        Me.ArrowUp185.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp185.Text = "▲"
        Me.ArrowUp185.Visible = False
        Me.ArrowUp185.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp185.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp185)
        '
        'NumericUpDown186
        '
        Me.NumericUpDown186.Name = "NumericUpDown186"
        Me.NumericUpDown186.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown186.ReadOnly = True
        Me.NumericUpDown186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown186.Location = New System.Drawing.Point(517, 468)
        Me.NumericUpDown186.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown186.Visible = False
        Me.Controls.Add(Me.NumericUpDown186)
        '
        'Arrow186
        '
        Me.Arrow186.Name = "Arrow186"
        Me.Arrow186.Location = New System.Drawing.Point(580, 470)
        Me.Arrow186.Size = New System.Drawing.Size(22, 18)
        Me.Arrow186.Text = "►"
        Me.Arrow186.Visible = False
        Me.Arrow186.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow186)
        '
        'Line186
        '
        Me.Line186.Name = "Line186"
        Me.Line186.Location = New System.Drawing.Point(547, 490)
        Me.Line186.Size = New System.Drawing.Size(2, 8)
        Me.Line186.BackColor = System.Drawing.Color.Red
        Me.Line186.Visible = False
        Me.Controls.Add(Me.Line186)
        '
        'ArrowUp186
        '
        Me.ArrowUp186.Name = "ArrowUp186"
        Me.ArrowUp186.Location = New System.Drawing.Point(541, 489)
        Me.ArrowUp186.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp186.Text = "▲"
        Me.ArrowUp186.Visible = False
        Me.ArrowUp186.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp186.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp186)
        '
        'NumericUpDown187
        '
        Me.NumericUpDown187.Name = "NumericUpDown187"
        Me.NumericUpDown187.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown187.ReadOnly = True
        Me.NumericUpDown187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown187.Location = New System.Drawing.Point(603, 468)
        Me.NumericUpDown187.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown187.Visible = False
        Me.Controls.Add(Me.NumericUpDown187)
        '
        'Arrow187
        '
        Me.Arrow187.Name = "Arrow187"
        Me.Arrow187.Location = New System.Drawing.Point(666, 470)
        Me.Arrow187.Size = New System.Drawing.Size(22, 18)
        Me.Arrow187.Text = "►"
        Me.Arrow187.Visible = False
        Me.Arrow187.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow187)
        '
        'Line187
        '
        Me.Line187.Name = "Line187"
        Me.Line187.Location = New System.Drawing.Point(633, 490)
        Me.Line187.Size = New System.Drawing.Size(2, 8)
        Me.Line187.BackColor = System.Drawing.Color.Red
        Me.Line187.Visible = False
        Me.Controls.Add(Me.Line187)
        '
        'ArrowUp187
        '
        Me.ArrowUp187.Name = "ArrowUp187"
        Me.ArrowUp187.Location = New System.Drawing.Point(627, 489)
        Me.ArrowUp187.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp187.Text = "▲"
        Me.ArrowUp187.Visible = False
        Me.ArrowUp187.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp187.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp187)
        '
        'NumericUpDown188
        '
        Me.NumericUpDown188.Name = "NumericUpDown188"
        Me.NumericUpDown188.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown188.ReadOnly = True
        Me.NumericUpDown188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown188.Location = New System.Drawing.Point(689, 468)
        Me.NumericUpDown188.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown188.Visible = False
        Me.Controls.Add(Me.NumericUpDown188)
        '
        'Arrow188
        '
        Me.Arrow188.Name = "Arrow188"
        Me.Arrow188.Location = New System.Drawing.Point(752, 470)
        Me.Arrow188.Size = New System.Drawing.Size(22, 18)
        Me.Arrow188.Text = "►"
        Me.Arrow188.Visible = False
        Me.Arrow188.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow188)
        '
        'Line188
        '
        Me.Line188.Name = "Line188"
        Me.Line188.Location = New System.Drawing.Point(719, 490)
        Me.Line188.Size = New System.Drawing.Size(2, 8)
        Me.Line188.BackColor = System.Drawing.Color.Red
        Me.Line188.Visible = False
        Me.Controls.Add(Me.Line188)
        '
        'ArrowUp188
        '
        Me.ArrowUp188.Name = "ArrowUp188"
        Me.ArrowUp188.Location = New System.Drawing.Point(713, 489)
        Me.ArrowUp188.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp188.Text = "▲"
        Me.ArrowUp188.Visible = False
        Me.ArrowUp188.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp188.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp188)
        '
        'NumericUpDown189
        '
        Me.NumericUpDown189.Name = "NumericUpDown189"
        Me.NumericUpDown189.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown189.ReadOnly = True
        Me.NumericUpDown189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown189.Location = New System.Drawing.Point(775, 468)
        Me.NumericUpDown189.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown189.Visible = False
        Me.Controls.Add(Me.NumericUpDown189)
        '
        'Arrow189
        '
        Me.Arrow189.Name = "Arrow189"
        Me.Arrow189.Location = New System.Drawing.Point(838, 470)
        Me.Arrow189.Size = New System.Drawing.Size(22, 18)
        Me.Arrow189.Text = "►"
        Me.Arrow189.Visible = False
        Me.Arrow189.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow189)
        '
        'Line189
        '
        Me.Line189.Name = "Line189"
        Me.Line189.Location = New System.Drawing.Point(805, 490)
        Me.Line189.Size = New System.Drawing.Size(2, 8)
        Me.Line189.BackColor = System.Drawing.Color.Red
        Me.Line189.Visible = False
        Me.Controls.Add(Me.Line189)
        '
        'ArrowUp189
        '
        Me.ArrowUp189.Name = "ArrowUp189"
        Me.ArrowUp189.Location = New System.Drawing.Point(799, 489)
        Me.ArrowUp189.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp189.Text = "▲"
        Me.ArrowUp189.Visible = False
        Me.ArrowUp189.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp189.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp189)
        '
        'LineLoss8
        '
        Me.LineLoss8.Name = "LineLoss8"
        Me.LineLoss8.Location = New System.Drawing.Point(35, 498)
        Me.LineLoss8.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss8.BackColor = System.Drawing.Color.Red
        Me.LineLoss8.Visible = False
        Me.Controls.Add(Me.LineLoss8)
        '
        'LineLossDown8
        '
        Me.LineLossDown8.Name = "LineLossDown8"
        Me.LineLossDown8.Location = New System.Drawing.Point(31, 498)
        Me.LineLossDown8.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown8.BackColor = System.Drawing.Color.Red
        Me.LineLossDown8.Visible = False
        Me.Controls.Add(Me.LineLossDown8)
        '
        'ArrowLossDown8
        '
        Me.ArrowLossDown8.Name = "ArrowLossDown8"
        Me.ArrowLossDown8.Location = New System.Drawing.Point(25, 506)
        Me.ArrowLossDown8.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossDown8.Text = "▼"
        Me.ArrowLossDown8.Visible = False
        Me.ArrowLossDown8.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossDown8.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossDown8)
        '
        'LabelToStart8
        '
        Me.LabelToStart8.Name = "LabelToStart8"
        Me.LabelToStart8.Location = New System.Drawing.Point(870, 492)
        Me.LabelToStart8.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart8.Text = "To Start"
        Me.LabelToStart8.Visible = False
        Me.LabelToStart8.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart8.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart8)
        '
        'LineUpToStart8
        '
        Me.LineUpToStart8.Name = "LineUpToStart8"
        Me.LineUpToStart8.Location = New System.Drawing.Point(866, 476)
        Me.LineUpToStart8.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart8.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart8.Visible = False
        Me.Controls.Add(Me.LineUpToStart8)
        '
        'ArrowLossUp8
        '
        Me.ArrowLossUp8.Name = "ArrowLossUp8"
        Me.ArrowLossUp8.Location = New System.Drawing.Point(860, 466)
        Me.ArrowLossUp8.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp8.Text = "▲"
        Me.ArrowLossUp8.Visible = False
        Me.ArrowLossUp8.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp8.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp8)
        '
        'NumericUpDown109
        '
        Me.NumericUpDown109.Name = "NumericUpDown109"
        Me.NumericUpDown109.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown109.ReadOnly = True
        Me.NumericUpDown109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown109.Location = New System.Drawing.Point(1, 518)
        Me.NumericUpDown109.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown109.Visible = False
        Me.Controls.Add(Me.NumericUpDown109)
        '
        'Arrow109
        '
        Me.Arrow109.Name = "Arrow109"
        Me.Arrow109.Location = New System.Drawing.Point(64, 520)
        Me.Arrow109.Size = New System.Drawing.Size(22, 18)
        Me.Arrow109.Text = "►"
        Me.Arrow109.Visible = False
        Me.Arrow109.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow109)
        '
        'NumericUpDown191
        '
        Me.NumericUpDown191.Name = "NumericUpDown191"
        Me.NumericUpDown191.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown191.ReadOnly = True
        Me.NumericUpDown191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown191.Location = New System.Drawing.Point(87, 518)
        Me.NumericUpDown191.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown191.Visible = False
        Me.Controls.Add(Me.NumericUpDown191)
        '
        'Arrow191
        '
        Me.Arrow191.Name = "Arrow191"
        Me.Arrow191.Location = New System.Drawing.Point(150, 520)
        Me.Arrow191.Size = New System.Drawing.Size(22, 18)
        Me.Arrow191.Text = "►"
        Me.Arrow191.Visible = False
        Me.Arrow191.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow191)
        '
        'Line191
        '
        Me.Line191.Name = "Line191"
        Me.Line191.Location = New System.Drawing.Point(117, 540)
        Me.Line191.Size = New System.Drawing.Size(2, 8)
        Me.Line191.BackColor = System.Drawing.Color.Red
        Me.Line191.Visible = False
        Me.Controls.Add(Me.Line191)
        '
        'ArrowUp191
        '
        Me.ArrowUp191.Name = "ArrowUp191"
        Me.ArrowUp191.Location = New System.Drawing.Point(111, 539)
        Me.ArrowUp191.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp191.Text = "▲"
        Me.ArrowUp191.Visible = False
        Me.ArrowUp191.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp191.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp191)
        '
        'NumericUpDown192
        '
        Me.NumericUpDown192.Name = "NumericUpDown192"
        Me.NumericUpDown192.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown192.ReadOnly = True
        Me.NumericUpDown192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown192.Location = New System.Drawing.Point(173, 518)
        Me.NumericUpDown192.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown192.Visible = False
        Me.Controls.Add(Me.NumericUpDown192)
        '
        'Arrow192
        '
        Me.Arrow192.Name = "Arrow192"
        Me.Arrow192.Location = New System.Drawing.Point(236, 520)
        Me.Arrow192.Size = New System.Drawing.Size(22, 18)
        Me.Arrow192.Text = "►"
        Me.Arrow192.Visible = False
        Me.Arrow192.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow192)
        '
        'Line192
        '
        Me.Line192.Name = "Line192"
        Me.Line192.Location = New System.Drawing.Point(203, 540)
        Me.Line192.Size = New System.Drawing.Size(2, 8)
        Me.Line192.BackColor = System.Drawing.Color.Red
        Me.Line192.Visible = False
        Me.Controls.Add(Me.Line192)
        '
        'ArrowUp192
        '
        Me.ArrowUp192.Name = "ArrowUp192"
        Me.ArrowUp192.Location = New System.Drawing.Point(197, 539)
        Me.ArrowUp192.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp192.Text = "▲"
        Me.ArrowUp192.Visible = False
        Me.ArrowUp192.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp192.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp192)
        '
        'NumericUpDown193
        '
        Me.NumericUpDown193.Name = "NumericUpDown193"
        Me.NumericUpDown193.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown193.ReadOnly = True
        Me.NumericUpDown193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown193.Location = New System.Drawing.Point(259, 518)
        Me.NumericUpDown193.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown193.Visible = False
        Me.Controls.Add(Me.NumericUpDown193)
        '
        'Arrow193
        '
        Me.Arrow193.Name = "Arrow193"
        Me.Arrow193.Location = New System.Drawing.Point(322, 520)
        Me.Arrow193.Size = New System.Drawing.Size(22, 18)
        Me.Arrow193.Text = "►"
        Me.Arrow193.Visible = False
        Me.Arrow193.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow193)
        '
        'Line193
        '
        Me.Line193.Name = "Line193"
        Me.Line193.Location = New System.Drawing.Point(289, 540)
        Me.Line193.Size = New System.Drawing.Size(2, 8)
        Me.Line193.BackColor = System.Drawing.Color.Red
        Me.Line193.Visible = False
        Me.Controls.Add(Me.Line193)
        '
        'ArrowUp193
        '
        Me.ArrowUp193.Name = "ArrowUp193"
        Me.ArrowUp193.Location = New System.Drawing.Point(283, 539)
        Me.ArrowUp193.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp193.Text = "▲"
        Me.ArrowUp193.Visible = False
        Me.ArrowUp193.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp193.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp193)
        '
        'NumericUpDown194
        '
        Me.NumericUpDown194.Name = "NumericUpDown194"
        Me.NumericUpDown194.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown194.ReadOnly = True
        Me.NumericUpDown194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown194.Location = New System.Drawing.Point(345, 518)
        Me.NumericUpDown194.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown194.Visible = False
        Me.Controls.Add(Me.NumericUpDown194)
        '
        'Arrow194
        '
        Me.Arrow194.Name = "Arrow194"
        Me.Arrow194.Location = New System.Drawing.Point(408, 520)
        Me.Arrow194.Size = New System.Drawing.Size(22, 18)
        Me.Arrow194.Text = "►"
        Me.Arrow194.Visible = False
        Me.Arrow194.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow194)
        '
        'Line194
        '
        Me.Line194.Name = "Line194"
        Me.Line194.Location = New System.Drawing.Point(375, 540)
        Me.Line194.Size = New System.Drawing.Size(2, 8)
        Me.Line194.BackColor = System.Drawing.Color.Red
        Me.Line194.Visible = False
        Me.Controls.Add(Me.Line194)
        '
        'ArrowUp194
        '
        Me.ArrowUp194.Name = "ArrowUp194"
        Me.ArrowUp194.Location = New System.Drawing.Point(369, 539)
        Me.ArrowUp194.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp194.Text = "▲"
        Me.ArrowUp194.Visible = False
        Me.ArrowUp194.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp194.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp194)
        '
        'NumericUpDown195
        '
        Me.NumericUpDown195.Name = "NumericUpDown195"
        Me.NumericUpDown195.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown195.ReadOnly = True
        Me.NumericUpDown195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown195.Location = New System.Drawing.Point(431, 518)
        Me.NumericUpDown195.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown195.Visible = False
        Me.Controls.Add(Me.NumericUpDown195)
        '
        'Arrow195
        '
        Me.Arrow195.Name = "Arrow195"
        Me.Arrow195.Location = New System.Drawing.Point(494, 520)
        Me.Arrow195.Size = New System.Drawing.Size(22, 18)
        Me.Arrow195.Text = "►"
        Me.Arrow195.Visible = False
        Me.Arrow195.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow195)
        '
        'Line195
        '
        Me.Line195.Name = "Line195"
        Me.Line195.Location = New System.Drawing.Point(461, 540)
        Me.Line195.Size = New System.Drawing.Size(2, 8)
        Me.Line195.BackColor = System.Drawing.Color.Red
        Me.Line195.Visible = False
        Me.Controls.Add(Me.Line195)
        '
        'ArrowUp195
        '
        Me.ArrowUp195.Name = "ArrowUp195"
        Me.ArrowUp195.Location = New System.Drawing.Point(455, 539)
        Me.ArrowUp195.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp195.Text = "▲"
        Me.ArrowUp195.Visible = False
        Me.ArrowUp195.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp195.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp195)
        '
        'NumericUpDown196
        '
        Me.NumericUpDown196.Name = "NumericUpDown196"
        Me.NumericUpDown196.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown196.ReadOnly = True
        Me.NumericUpDown196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown196.Location = New System.Drawing.Point(517, 518)
        Me.NumericUpDown196.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown196.Visible = False
        Me.Controls.Add(Me.NumericUpDown196)
        '
        'Arrow196
        '
        Me.Arrow196.Name = "Arrow196"
        Me.Arrow196.Location = New System.Drawing.Point(580, 520)
        Me.Arrow196.Size = New System.Drawing.Size(22, 18)
        Me.Arrow196.Text = "►"
        Me.Arrow196.Visible = False
        Me.Arrow196.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow196)
        '
        'Line196
        '
        Me.Line196.Name = "Line196"
        Me.Line196.Location = New System.Drawing.Point(547, 540)
        Me.Line196.Size = New System.Drawing.Size(2, 8)
        Me.Line196.BackColor = System.Drawing.Color.Red
        Me.Line196.Visible = False
        Me.Controls.Add(Me.Line196)
        '
        'ArrowUp196
        '
        Me.ArrowUp196.Name = "ArrowUp196"
        Me.ArrowUp196.Location = New System.Drawing.Point(541, 539)
        Me.ArrowUp196.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp196.Text = "▲"
        Me.ArrowUp196.Visible = False
        Me.ArrowUp196.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp196.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp196)
        '
        'NumericUpDown197
        '
        Me.NumericUpDown197.Name = "NumericUpDown197"
        Me.NumericUpDown197.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown197.ReadOnly = True
        Me.NumericUpDown197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown197.Location = New System.Drawing.Point(603, 518)
        Me.NumericUpDown197.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown197.Visible = False
        Me.Controls.Add(Me.NumericUpDown197)
        '
        'Arrow197
        '
        Me.Arrow197.Name = "Arrow197"
        Me.Arrow197.Location = New System.Drawing.Point(666, 520)
        Me.Arrow197.Size = New System.Drawing.Size(22, 18)
        Me.Arrow197.Text = "►"
        Me.Arrow197.Visible = False
        Me.Arrow197.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow197)
        '
        'Line197
        '
        Me.Line197.Name = "Line197"
        Me.Line197.Location = New System.Drawing.Point(633, 540)
        Me.Line197.Size = New System.Drawing.Size(2, 8)
        Me.Line197.BackColor = System.Drawing.Color.Red
        Me.Line197.Visible = False
        Me.Controls.Add(Me.Line197)
        '
        'ArrowUp197
        '
        Me.ArrowUp197.Name = "ArrowUp197"
        Me.ArrowUp197.Location = New System.Drawing.Point(627, 539)
        Me.ArrowUp197.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp197.Text = "▲"
        Me.ArrowUp197.Visible = False
        Me.ArrowUp197.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp197.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp197)
        '
        'NumericUpDown198
        '
        Me.NumericUpDown198.Name = "NumericUpDown198"
        Me.NumericUpDown198.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown198.ReadOnly = True
        Me.NumericUpDown198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown198.Location = New System.Drawing.Point(689, 518)
        Me.NumericUpDown198.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown198.Visible = False
        Me.Controls.Add(Me.NumericUpDown198)
        '
        'Arrow198
        '
        Me.Arrow198.Name = "Arrow198"
        Me.Arrow198.Location = New System.Drawing.Point(752, 520)
        Me.Arrow198.Size = New System.Drawing.Size(22, 18)
        Me.Arrow198.Text = "►"
        Me.Arrow198.Visible = False
        Me.Arrow198.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow198)
        '
        'Line198
        '
        Me.Line198.Name = "Line198"
        Me.Line198.Location = New System.Drawing.Point(719, 540)
        Me.Line198.Size = New System.Drawing.Size(2, 8)
        Me.Line198.BackColor = System.Drawing.Color.Red
        Me.Line198.Visible = False
        Me.Controls.Add(Me.Line198)
        '
        'ArrowUp198
        '
        Me.ArrowUp198.Name = "ArrowUp198"
        Me.ArrowUp198.Location = New System.Drawing.Point(713, 539)
        Me.ArrowUp198.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp198.Text = "▲"
        Me.ArrowUp198.Visible = False
        Me.ArrowUp198.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp198.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp198)
        '
        'NumericUpDown199
        '
        Me.NumericUpDown199.Name = "NumericUpDown199"
        Me.NumericUpDown199.Items.AddRange(StepAmounts(True))
        Me.NumericUpDown199.ReadOnly = True
        Me.NumericUpDown199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown199.Location = New System.Drawing.Point(775, 518)
        Me.NumericUpDown199.Size = New System.Drawing.Size(62, 22)
        Me.NumericUpDown199.Visible = False
        Me.Controls.Add(Me.NumericUpDown199)
        '
        'Arrow199
        '
        Me.Arrow199.Name = "Arrow199"
        Me.Arrow199.Location = New System.Drawing.Point(838, 520)
        Me.Arrow199.Size = New System.Drawing.Size(22, 18)
        Me.Arrow199.Text = "►"
        Me.Arrow199.Visible = False
        Me.Arrow199.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Arrow199)
        '
        'Line199
        '
        Me.Line199.Name = "Line199"
        Me.Line199.Location = New System.Drawing.Point(805, 540)
        Me.Line199.Size = New System.Drawing.Size(2, 8)
        Me.Line199.BackColor = System.Drawing.Color.Red
        Me.Line199.Visible = False
        Me.Controls.Add(Me.Line199)
        '
        'ArrowUp199
        '
        Me.ArrowUp199.Name = "ArrowUp199"
        Me.ArrowUp199.Location = New System.Drawing.Point(799, 539)
        Me.ArrowUp199.Size = New System.Drawing.Size(14, 10)
        Me.ArrowUp199.Text = "▲"
        Me.ArrowUp199.Visible = False
        Me.ArrowUp199.ForeColor = System.Drawing.Color.Red
        Me.ArrowUp199.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowUp199)
        '
        'LineLoss9
        '
        Me.LineLoss9.Name = "LineLoss9"
        Me.LineLoss9.Location = New System.Drawing.Point(35, 548)
        Me.LineLoss9.Size = New System.Drawing.Size(0, 2)
        Me.LineLoss9.BackColor = System.Drawing.Color.Red
        Me.LineLoss9.Visible = False
        Me.Controls.Add(Me.LineLoss9)
        '
        'LineLossDown9
        '
        Me.LineLossDown9.Name = "LineLossDown9"
        Me.LineLossDown9.Location = New System.Drawing.Point(31, 548)
        Me.LineLossDown9.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown9.BackColor = System.Drawing.Color.Red
        Me.LineLossDown9.Visible = False
        Me.Controls.Add(Me.LineLossDown9)
        '
        'LabelToStart9
        '
        Me.LabelToStart9.Name = "LabelToStart9"
        Me.LabelToStart9.Location = New System.Drawing.Point(870, 542)
        Me.LabelToStart9.Size = New System.Drawing.Size(62, 14)
        Me.LabelToStart9.Text = "To Start"
        Me.LabelToStart9.Visible = False
        Me.LabelToStart9.ForeColor = System.Drawing.Color.Red
        Me.LabelToStart9.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.LabelToStart9)
        '
        'LineUpToStart9
        '
        Me.LineUpToStart9.Name = "LineUpToStart9"
        Me.LineUpToStart9.Location = New System.Drawing.Point(866, 526)
        Me.LineUpToStart9.Size = New System.Drawing.Size(2, 24)
        Me.LineUpToStart9.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart9.Visible = False
        Me.Controls.Add(Me.LineUpToStart9)
        '
        'ArrowLossUp9
        '
        Me.ArrowLossUp9.Name = "ArrowLossUp9"
        Me.ArrowLossUp9.Location = New System.Drawing.Point(860, 516)
        Me.ArrowLossUp9.Size = New System.Drawing.Size(14, 10)
        Me.ArrowLossUp9.Text = "▲"
        Me.ArrowLossUp9.Visible = False
        Me.ArrowLossUp9.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossUp9.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ArrowLossUp9)
        '
        'PanelLoss1
        '
        Me.PanelLoss1.Name = "PanelLoss1"
        Me.PanelLoss1.Location = New System.Drawing.Point(0, 152)
        Me.PanelLoss1.Size = New System.Drawing.Size(860, 14)
        Me.Controls.Add(Me.PanelLoss1)
        '
        'LineLossLeft1
        '
        Me.LineLossLeft1.Name = "LineLossLeft1"
        Me.LineLossLeft1.Location = New System.Drawing.Point(0, 6)
        Me.LineLossLeft1.Size = New System.Drawing.Size(35, 2)
        Me.LineLossLeft1.BackColor = System.Drawing.Color.Red
        Me.PanelLoss1.Controls.Add(Me.LineLossLeft1)
        '
        'ArrowLossLeft1
        '
        Me.ArrowLossLeft1.Name = "ArrowLossLeft1"
        Me.ArrowLossLeft1.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLossLeft1.Size = New System.Drawing.Size(14, 14)
        Me.ArrowLossLeft1.Text = "◄"
        Me.ArrowLossLeft1.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossLeft1.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.PanelLoss1.Controls.Add(Me.ArrowLossLeft1)
        '
        'LineLoss111
        '
        Me.LineLoss111.Name = "LineLoss111"
        Me.LineLoss111.Location = New System.Drawing.Point(35, 6)
        Me.LineLoss111.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss111.BackColor = System.Drawing.Color.Red
        Me.LineLoss111.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss111)
        '
        'LineLoss112
        '
        Me.LineLoss112.Name = "LineLoss112"
        Me.LineLoss112.Location = New System.Drawing.Point(121, 6)
        Me.LineLoss112.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss112.BackColor = System.Drawing.Color.Red
        Me.LineLoss112.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss112)
        '
        'LineLoss113
        '
        Me.LineLoss113.Name = "LineLoss113"
        Me.LineLoss113.Location = New System.Drawing.Point(207, 6)
        Me.LineLoss113.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss113.BackColor = System.Drawing.Color.Red
        Me.LineLoss113.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss113)
        '
        'LineLoss114
        '
        Me.LineLoss114.Name = "LineLoss114"
        Me.LineLoss114.Location = New System.Drawing.Point(293, 6)
        Me.LineLoss114.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss114.BackColor = System.Drawing.Color.Red
        Me.LineLoss114.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss114)
        '
        'LineLoss115
        '
        Me.LineLoss115.Name = "LineLoss115"
        Me.LineLoss115.Location = New System.Drawing.Point(379, 6)
        Me.LineLoss115.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss115.BackColor = System.Drawing.Color.Red
        Me.LineLoss115.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss115)
        '
        'LineLoss116
        '
        Me.LineLoss116.Name = "LineLoss116"
        Me.LineLoss116.Location = New System.Drawing.Point(465, 6)
        Me.LineLoss116.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss116.BackColor = System.Drawing.Color.Red
        Me.LineLoss116.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss116)
        '
        'LineLoss117
        '
        Me.LineLoss117.Name = "LineLoss117"
        Me.LineLoss117.Location = New System.Drawing.Point(551, 6)
        Me.LineLoss117.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss117.BackColor = System.Drawing.Color.Red
        Me.LineLoss117.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss117)
        '
        'LineLoss118
        '
        Me.LineLoss118.Name = "LineLoss118"
        Me.LineLoss118.Location = New System.Drawing.Point(637, 6)
        Me.LineLoss118.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss118.BackColor = System.Drawing.Color.Red
        Me.LineLoss118.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss118)
        '
        'LineLoss119
        '
        Me.LineLoss119.Name = "LineLoss119"
        Me.LineLoss119.Location = New System.Drawing.Point(723, 6)
        Me.LineLoss119.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss119.BackColor = System.Drawing.Color.Red
        Me.LineLoss119.Visible = False
        Me.PanelLoss1.Controls.Add(Me.LineLoss119)
        '
        'PanelLoss2
        '
        Me.PanelLoss2.Name = "PanelLoss2"
        Me.PanelLoss2.Location = New System.Drawing.Point(0, 202)
        Me.PanelLoss2.Size = New System.Drawing.Size(860, 14)
        Me.Controls.Add(Me.PanelLoss2)
        '
        'LineLossLeft2
        '
        Me.LineLossLeft2.Name = "LineLossLeft2"
        Me.LineLossLeft2.Location = New System.Drawing.Point(0, 6)
        Me.LineLossLeft2.Size = New System.Drawing.Size(35, 2)
        Me.LineLossLeft2.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft2.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLossLeft2)
        '
        'ArrowLossLeft2
        '
        Me.ArrowLossLeft2.Name = "ArrowLossLeft2"
        Me.ArrowLossLeft2.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLossLeft2.Size = New System.Drawing.Size(14, 14)
        Me.ArrowLossLeft2.Text = "◄"
        Me.ArrowLossLeft2.Visible = False
        Me.ArrowLossLeft2.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossLeft2.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.PanelLoss2.Controls.Add(Me.ArrowLossLeft2)
        '
        'LineLoss211
        '
        Me.LineLoss211.Name = "LineLoss211"
        Me.LineLoss211.Location = New System.Drawing.Point(35, 6)
        Me.LineLoss211.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss211.BackColor = System.Drawing.Color.Red
        Me.LineLoss211.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss211)
        '
        'LineLoss212
        '
        Me.LineLoss212.Name = "LineLoss212"
        Me.LineLoss212.Location = New System.Drawing.Point(121, 6)
        Me.LineLoss212.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss212.BackColor = System.Drawing.Color.Red
        Me.LineLoss212.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss212)
        '
        'LineLoss213
        '
        Me.LineLoss213.Name = "LineLoss213"
        Me.LineLoss213.Location = New System.Drawing.Point(207, 6)
        Me.LineLoss213.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss213.BackColor = System.Drawing.Color.Red
        Me.LineLoss213.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss213)
        '
        'LineLoss214
        '
        Me.LineLoss214.Name = "LineLoss214"
        Me.LineLoss214.Location = New System.Drawing.Point(293, 6)
        Me.LineLoss214.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss214.BackColor = System.Drawing.Color.Red
        Me.LineLoss214.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss214)
        '
        'LineLoss215
        '
        Me.LineLoss215.Name = "LineLoss215"
        Me.LineLoss215.Location = New System.Drawing.Point(379, 6)
        Me.LineLoss215.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss215.BackColor = System.Drawing.Color.Red
        Me.LineLoss215.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss215)
        '
        'LineLoss216
        '
        Me.LineLoss216.Name = "LineLoss216"
        Me.LineLoss216.Location = New System.Drawing.Point(465, 6)
        Me.LineLoss216.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss216.BackColor = System.Drawing.Color.Red
        Me.LineLoss216.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss216)
        '
        'LineLoss217
        '
        Me.LineLoss217.Name = "LineLoss217"
        Me.LineLoss217.Location = New System.Drawing.Point(551, 6)
        Me.LineLoss217.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss217.BackColor = System.Drawing.Color.Red
        Me.LineLoss217.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss217)
        '
        'LineLoss218
        '
        Me.LineLoss218.Name = "LineLoss218"
        Me.LineLoss218.Location = New System.Drawing.Point(637, 6)
        Me.LineLoss218.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss218.BackColor = System.Drawing.Color.Red
        Me.LineLoss218.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss218)
        '
        'LineLoss219
        '
        Me.LineLoss219.Name = "LineLoss219"
        Me.LineLoss219.Location = New System.Drawing.Point(723, 6)
        Me.LineLoss219.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss219.BackColor = System.Drawing.Color.Red
        Me.LineLoss219.Visible = False
        Me.PanelLoss2.Controls.Add(Me.LineLoss219)
        '
        'PanelLoss3
        '
        Me.PanelLoss3.Name = "PanelLoss3"
        Me.PanelLoss3.Location = New System.Drawing.Point(0, 252)
        Me.PanelLoss3.Size = New System.Drawing.Size(860, 14)
        Me.Controls.Add(Me.PanelLoss3)
        '
        'LineLossLeft3
        '
        Me.LineLossLeft3.Name = "LineLossLeft3"
        Me.LineLossLeft3.Location = New System.Drawing.Point(0, 6)
        Me.LineLossLeft3.Size = New System.Drawing.Size(35, 2)
        Me.LineLossLeft3.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft3.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLossLeft3)
        '
        'ArrowLossLeft3
        '
        Me.ArrowLossLeft3.Name = "ArrowLossLeft3"
        Me.ArrowLossLeft3.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLossLeft3.Size = New System.Drawing.Size(14, 14)
        Me.ArrowLossLeft3.Text = "◄"
        Me.ArrowLossLeft3.Visible = False
        Me.ArrowLossLeft3.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossLeft3.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.PanelLoss3.Controls.Add(Me.ArrowLossLeft3)
        '
        'LineLoss311
        '
        Me.LineLoss311.Name = "LineLoss311"
        Me.LineLoss311.Location = New System.Drawing.Point(35, 6)
        Me.LineLoss311.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss311.BackColor = System.Drawing.Color.Red
        Me.LineLoss311.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss311)
        '
        'LineLoss312
        '
        Me.LineLoss312.Name = "LineLoss312"
        Me.LineLoss312.Location = New System.Drawing.Point(121, 6)
        Me.LineLoss312.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss312.BackColor = System.Drawing.Color.Red
        Me.LineLoss312.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss312)
        '
        'LineLoss313
        '
        Me.LineLoss313.Name = "LineLoss313"
        Me.LineLoss313.Location = New System.Drawing.Point(207, 6)
        Me.LineLoss313.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss313.BackColor = System.Drawing.Color.Red
        Me.LineLoss313.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss313)
        '
        'LineLoss314
        '
        Me.LineLoss314.Name = "LineLoss314"
        Me.LineLoss314.Location = New System.Drawing.Point(293, 6)
        Me.LineLoss314.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss314.BackColor = System.Drawing.Color.Red
        Me.LineLoss314.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss314)
        '
        'LineLoss315
        '
        Me.LineLoss315.Name = "LineLoss315"
        Me.LineLoss315.Location = New System.Drawing.Point(379, 6)
        Me.LineLoss315.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss315.BackColor = System.Drawing.Color.Red
        Me.LineLoss315.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss315)
        '
        'LineLoss316
        '
        Me.LineLoss316.Name = "LineLoss316"
        Me.LineLoss316.Location = New System.Drawing.Point(465, 6)
        Me.LineLoss316.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss316.BackColor = System.Drawing.Color.Red
        Me.LineLoss316.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss316)
        '
        'LineLoss317
        '
        Me.LineLoss317.Name = "LineLoss317"
        Me.LineLoss317.Location = New System.Drawing.Point(551, 6)
        Me.LineLoss317.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss317.BackColor = System.Drawing.Color.Red
        Me.LineLoss317.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss317)
        '
        'LineLoss318
        '
        Me.LineLoss318.Name = "LineLoss318"
        Me.LineLoss318.Location = New System.Drawing.Point(637, 6)
        Me.LineLoss318.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss318.BackColor = System.Drawing.Color.Red
        Me.LineLoss318.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss318)
        '
        'LineLoss319
        '
        Me.LineLoss319.Name = "LineLoss319"
        Me.LineLoss319.Location = New System.Drawing.Point(723, 6)
        Me.LineLoss319.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss319.BackColor = System.Drawing.Color.Red
        Me.LineLoss319.Visible = False
        Me.PanelLoss3.Controls.Add(Me.LineLoss319)
        '
        'PanelLoss4
        '
        Me.PanelLoss4.Name = "PanelLoss4"
        Me.PanelLoss4.Location = New System.Drawing.Point(0, 302)
        Me.PanelLoss4.Size = New System.Drawing.Size(860, 14)
        Me.Controls.Add(Me.PanelLoss4)
        '
        'LineLossLeft4
        '
        Me.LineLossLeft4.Name = "LineLossLeft4"
        Me.LineLossLeft4.Location = New System.Drawing.Point(0, 6)
        Me.LineLossLeft4.Size = New System.Drawing.Size(35, 2)
        Me.LineLossLeft4.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft4.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLossLeft4)
        '
        'ArrowLossLeft4
        '
        Me.ArrowLossLeft4.Name = "ArrowLossLeft4"
        Me.ArrowLossLeft4.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLossLeft4.Size = New System.Drawing.Size(14, 14)
        Me.ArrowLossLeft4.Text = "◄"
        Me.ArrowLossLeft4.Visible = False
        Me.ArrowLossLeft4.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossLeft4.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.PanelLoss4.Controls.Add(Me.ArrowLossLeft4)
        '
        'LineLoss411
        '
        Me.LineLoss411.Name = "LineLoss411"
        Me.LineLoss411.Location = New System.Drawing.Point(35, 6)
        Me.LineLoss411.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss411.BackColor = System.Drawing.Color.Red
        Me.LineLoss411.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss411)
        '
        'LineLoss412
        '
        Me.LineLoss412.Name = "LineLoss412"
        Me.LineLoss412.Location = New System.Drawing.Point(121, 6)
        Me.LineLoss412.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss412.BackColor = System.Drawing.Color.Red
        Me.LineLoss412.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss412)
        '
        'LineLoss413
        '
        Me.LineLoss413.Name = "LineLoss413"
        Me.LineLoss413.Location = New System.Drawing.Point(207, 6)
        Me.LineLoss413.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss413.BackColor = System.Drawing.Color.Red
        Me.LineLoss413.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss413)
        '
        'LineLoss414
        '
        Me.LineLoss414.Name = "LineLoss414"
        Me.LineLoss414.Location = New System.Drawing.Point(293, 6)
        Me.LineLoss414.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss414.BackColor = System.Drawing.Color.Red
        Me.LineLoss414.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss414)
        '
        'LineLoss415
        '
        Me.LineLoss415.Name = "LineLoss415"
        Me.LineLoss415.Location = New System.Drawing.Point(379, 6)
        Me.LineLoss415.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss415.BackColor = System.Drawing.Color.Red
        Me.LineLoss415.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss415)
        '
        'LineLoss416
        '
        Me.LineLoss416.Name = "LineLoss416"
        Me.LineLoss416.Location = New System.Drawing.Point(465, 6)
        Me.LineLoss416.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss416.BackColor = System.Drawing.Color.Red
        Me.LineLoss416.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss416)
        '
        'LineLoss417
        '
        Me.LineLoss417.Name = "LineLoss417"
        Me.LineLoss417.Location = New System.Drawing.Point(551, 6)
        Me.LineLoss417.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss417.BackColor = System.Drawing.Color.Red
        Me.LineLoss417.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss417)
        '
        'LineLoss418
        '
        Me.LineLoss418.Name = "LineLoss418"
        Me.LineLoss418.Location = New System.Drawing.Point(637, 6)
        Me.LineLoss418.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss418.BackColor = System.Drawing.Color.Red
        Me.LineLoss418.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss418)
        '
        'LineLoss419
        '
        Me.LineLoss419.Name = "LineLoss419"
        Me.LineLoss419.Location = New System.Drawing.Point(723, 6)
        Me.LineLoss419.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss419.BackColor = System.Drawing.Color.Red
        Me.LineLoss419.Visible = False
        Me.PanelLoss4.Controls.Add(Me.LineLoss419)
        '
        'PanelLoss5
        '
        Me.PanelLoss5.Name = "PanelLoss5"
        Me.PanelLoss5.Location = New System.Drawing.Point(0, 352)
        Me.PanelLoss5.Size = New System.Drawing.Size(860, 14)
        Me.Controls.Add(Me.PanelLoss5)
        '
        'LineLossLeft5
        '
        Me.LineLossLeft5.Name = "LineLossLeft5"
        Me.LineLossLeft5.Location = New System.Drawing.Point(0, 6)
        Me.LineLossLeft5.Size = New System.Drawing.Size(35, 2)
        Me.LineLossLeft5.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft5.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLossLeft5)
        '
        'ArrowLossLeft5
        '
        Me.ArrowLossLeft5.Name = "ArrowLossLeft5"
        Me.ArrowLossLeft5.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLossLeft5.Size = New System.Drawing.Size(14, 14)
        Me.ArrowLossLeft5.Text = "◄"
        Me.ArrowLossLeft5.Visible = False
        Me.ArrowLossLeft5.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossLeft5.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.PanelLoss5.Controls.Add(Me.ArrowLossLeft5)
        '
        'LineLoss511
        '
        Me.LineLoss511.Name = "LineLoss511"
        Me.LineLoss511.Location = New System.Drawing.Point(35, 6)
        Me.LineLoss511.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss511.BackColor = System.Drawing.Color.Red
        Me.LineLoss511.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss511)
        '
        'LineLoss512
        '
        Me.LineLoss512.Name = "LineLoss512"
        Me.LineLoss512.Location = New System.Drawing.Point(121, 6)
        Me.LineLoss512.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss512.BackColor = System.Drawing.Color.Red
        Me.LineLoss512.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss512)
        '
        'LineLoss513
        '
        Me.LineLoss513.Name = "LineLoss513"
        Me.LineLoss513.Location = New System.Drawing.Point(207, 6)
        Me.LineLoss513.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss513.BackColor = System.Drawing.Color.Red
        Me.LineLoss513.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss513)
        '
        'LineLoss514
        '
        Me.LineLoss514.Name = "LineLoss514"
        Me.LineLoss514.Location = New System.Drawing.Point(293, 6)
        Me.LineLoss514.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss514.BackColor = System.Drawing.Color.Red
        Me.LineLoss514.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss514)
        '
        'LineLoss515
        '
        Me.LineLoss515.Name = "LineLoss515"
        Me.LineLoss515.Location = New System.Drawing.Point(379, 6)
        Me.LineLoss515.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss515.BackColor = System.Drawing.Color.Red
        Me.LineLoss515.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss515)
        '
        'LineLoss516
        '
        Me.LineLoss516.Name = "LineLoss516"
        Me.LineLoss516.Location = New System.Drawing.Point(465, 6)
        Me.LineLoss516.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss516.BackColor = System.Drawing.Color.Red
        Me.LineLoss516.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss516)
        '
        'LineLoss517
        '
        Me.LineLoss517.Name = "LineLoss517"
        Me.LineLoss517.Location = New System.Drawing.Point(551, 6)
        Me.LineLoss517.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss517.BackColor = System.Drawing.Color.Red
        Me.LineLoss517.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss517)
        '
        'LineLoss518
        '
        Me.LineLoss518.Name = "LineLoss518"
        Me.LineLoss518.Location = New System.Drawing.Point(637, 6)
        Me.LineLoss518.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss518.BackColor = System.Drawing.Color.Red
        Me.LineLoss518.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss518)
        '
        'LineLoss519
        '
        Me.LineLoss519.Name = "LineLoss519"
        Me.LineLoss519.Location = New System.Drawing.Point(723, 6)
        Me.LineLoss519.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss519.BackColor = System.Drawing.Color.Red
        Me.LineLoss519.Visible = False
        Me.PanelLoss5.Controls.Add(Me.LineLoss519)
        '
        'PanelLoss6
        '
        Me.PanelLoss6.Name = "PanelLoss6"
        Me.PanelLoss6.Location = New System.Drawing.Point(0, 402)
        Me.PanelLoss6.Size = New System.Drawing.Size(860, 14)
        Me.Controls.Add(Me.PanelLoss6)
        '
        'LineLossLeft6
        '
        Me.LineLossLeft6.Name = "LineLossLeft6"
        Me.LineLossLeft6.Location = New System.Drawing.Point(0, 6)
        Me.LineLossLeft6.Size = New System.Drawing.Size(35, 2)
        Me.LineLossLeft6.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft6.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLossLeft6)
        '
        'ArrowLossLeft6
        '
        Me.ArrowLossLeft6.Name = "ArrowLossLeft6"
        Me.ArrowLossLeft6.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLossLeft6.Size = New System.Drawing.Size(14, 14)
        Me.ArrowLossLeft6.Text = "◄"
        Me.ArrowLossLeft6.Visible = False
        Me.ArrowLossLeft6.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossLeft6.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.PanelLoss6.Controls.Add(Me.ArrowLossLeft6)
        '
        'LineLoss611
        '
        Me.LineLoss611.Name = "LineLoss611"
        Me.LineLoss611.Location = New System.Drawing.Point(35, 6)
        Me.LineLoss611.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss611.BackColor = System.Drawing.Color.Red
        Me.LineLoss611.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss611)
        '
        'LineLoss612
        '
        Me.LineLoss612.Name = "LineLoss612"
        Me.LineLoss612.Location = New System.Drawing.Point(121, 6)
        Me.LineLoss612.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss612.BackColor = System.Drawing.Color.Red
        Me.LineLoss612.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss612)
        '
        'LineLoss613
        '
        Me.LineLoss613.Name = "LineLoss613"
        Me.LineLoss613.Location = New System.Drawing.Point(207, 6)
        Me.LineLoss613.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss613.BackColor = System.Drawing.Color.Red
        Me.LineLoss613.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss613)
        '
        'LineLoss614
        '
        Me.LineLoss614.Name = "LineLoss614"
        Me.LineLoss614.Location = New System.Drawing.Point(293, 6)
        Me.LineLoss614.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss614.BackColor = System.Drawing.Color.Red
        Me.LineLoss614.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss614)
        '
        'LineLoss615
        '
        Me.LineLoss615.Name = "LineLoss615"
        Me.LineLoss615.Location = New System.Drawing.Point(379, 6)
        Me.LineLoss615.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss615.BackColor = System.Drawing.Color.Red
        Me.LineLoss615.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss615)
        '
        'LineLoss616
        '
        Me.LineLoss616.Name = "LineLoss616"
        Me.LineLoss616.Location = New System.Drawing.Point(465, 6)
        Me.LineLoss616.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss616.BackColor = System.Drawing.Color.Red
        Me.LineLoss616.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss616)
        '
        'LineLoss617
        '
        Me.LineLoss617.Name = "LineLoss617"
        Me.LineLoss617.Location = New System.Drawing.Point(551, 6)
        Me.LineLoss617.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss617.BackColor = System.Drawing.Color.Red
        Me.LineLoss617.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss617)
        '
        'LineLoss618
        '
        Me.LineLoss618.Name = "LineLoss618"
        Me.LineLoss618.Location = New System.Drawing.Point(637, 6)
        Me.LineLoss618.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss618.BackColor = System.Drawing.Color.Red
        Me.LineLoss618.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss618)
        '
        'LineLoss619
        '
        Me.LineLoss619.Name = "LineLoss619"
        Me.LineLoss619.Location = New System.Drawing.Point(723, 6)
        Me.LineLoss619.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss619.BackColor = System.Drawing.Color.Red
        Me.LineLoss619.Visible = False
        Me.PanelLoss6.Controls.Add(Me.LineLoss619)
        '
        'PanelLoss7
        '
        Me.PanelLoss7.Name = "PanelLoss7"
        Me.PanelLoss7.Location = New System.Drawing.Point(0, 452)
        Me.PanelLoss7.Size = New System.Drawing.Size(860, 14)
        Me.Controls.Add(Me.PanelLoss7)
        '
        'LineLossLeft7
        '
        Me.LineLossLeft7.Name = "LineLossLeft7"
        Me.LineLossLeft7.Location = New System.Drawing.Point(0, 6)
        Me.LineLossLeft7.Size = New System.Drawing.Size(35, 2)
        Me.LineLossLeft7.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft7.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLossLeft7)
        '
        'ArrowLossLeft7
        '
        Me.ArrowLossLeft7.Name = "ArrowLossLeft7"
        Me.ArrowLossLeft7.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLossLeft7.Size = New System.Drawing.Size(14, 14)
        Me.ArrowLossLeft7.Text = "◄"
        Me.ArrowLossLeft7.Visible = False
        Me.ArrowLossLeft7.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossLeft7.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.PanelLoss7.Controls.Add(Me.ArrowLossLeft7)
        '
        'LineLoss711
        '
        Me.LineLoss711.Name = "LineLoss711"
        Me.LineLoss711.Location = New System.Drawing.Point(35, 6)
        Me.LineLoss711.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss711.BackColor = System.Drawing.Color.Red
        Me.LineLoss711.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss711)
        '
        'LineLoss712
        '
        Me.LineLoss712.Name = "LineLoss712"
        Me.LineLoss712.Location = New System.Drawing.Point(121, 6)
        Me.LineLoss712.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss712.BackColor = System.Drawing.Color.Red
        Me.LineLoss712.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss712)
        '
        'LineLoss713
        '
        Me.LineLoss713.Name = "LineLoss713"
        Me.LineLoss713.Location = New System.Drawing.Point(207, 6)
        Me.LineLoss713.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss713.BackColor = System.Drawing.Color.Red
        Me.LineLoss713.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss713)
        '
        'LineLoss714
        '
        Me.LineLoss714.Name = "LineLoss714"
        Me.LineLoss714.Location = New System.Drawing.Point(293, 6)
        Me.LineLoss714.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss714.BackColor = System.Drawing.Color.Red
        Me.LineLoss714.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss714)
        '
        'LineLoss715
        '
        Me.LineLoss715.Name = "LineLoss715"
        Me.LineLoss715.Location = New System.Drawing.Point(379, 6)
        Me.LineLoss715.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss715.BackColor = System.Drawing.Color.Red
        Me.LineLoss715.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss715)
        '
        'LineLoss716
        '
        Me.LineLoss716.Name = "LineLoss716"
        Me.LineLoss716.Location = New System.Drawing.Point(465, 6)
        Me.LineLoss716.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss716.BackColor = System.Drawing.Color.Red
        Me.LineLoss716.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss716)
        '
        'LineLoss717
        '
        Me.LineLoss717.Name = "LineLoss717"
        Me.LineLoss717.Location = New System.Drawing.Point(551, 6)
        Me.LineLoss717.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss717.BackColor = System.Drawing.Color.Red
        Me.LineLoss717.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss717)
        '
        'LineLoss718
        '
        Me.LineLoss718.Name = "LineLoss718"
        Me.LineLoss718.Location = New System.Drawing.Point(637, 6)
        Me.LineLoss718.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss718.BackColor = System.Drawing.Color.Red
        Me.LineLoss718.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss718)
        '
        'LineLoss719
        '
        Me.LineLoss719.Name = "LineLoss719"
        Me.LineLoss719.Location = New System.Drawing.Point(723, 6)
        Me.LineLoss719.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss719.BackColor = System.Drawing.Color.Red
        Me.LineLoss719.Visible = False
        Me.PanelLoss7.Controls.Add(Me.LineLoss719)
        '
        'PanelLoss8
        '
        Me.PanelLoss8.Name = "PanelLoss8"
        Me.PanelLoss8.Location = New System.Drawing.Point(0, 502)
        Me.PanelLoss8.Size = New System.Drawing.Size(860, 14)
        Me.Controls.Add(Me.PanelLoss8)
        '
        'LineLossLeft8
        '
        Me.LineLossLeft8.Name = "LineLossLeft8"
        Me.LineLossLeft8.Location = New System.Drawing.Point(0, 6)
        Me.LineLossLeft8.Size = New System.Drawing.Size(35, 2)
        Me.LineLossLeft8.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft8.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLossLeft8)
        '
        'ArrowLossLeft8
        '
        Me.ArrowLossLeft8.Name = "ArrowLossLeft8"
        Me.ArrowLossLeft8.Location = New System.Drawing.Point(0, 0)
        Me.ArrowLossLeft8.Size = New System.Drawing.Size(14, 14)
        Me.ArrowLossLeft8.Text = "◄"
        Me.ArrowLossLeft8.Visible = False
        Me.ArrowLossLeft8.ForeColor = System.Drawing.Color.Red
        Me.ArrowLossLeft8.Font = New System.Drawing.Font("Arial", 7!, System.Drawing.FontStyle.Regular)
        Me.PanelLoss8.Controls.Add(Me.ArrowLossLeft8)
        '
        'LineLoss811
        '
        Me.LineLoss811.Name = "LineLoss811"
        Me.LineLoss811.Location = New System.Drawing.Point(35, 6)
        Me.LineLoss811.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss811.BackColor = System.Drawing.Color.Red
        Me.LineLoss811.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss811)
        '
        'LineLoss812
        '
        Me.LineLoss812.Name = "LineLoss812"
        Me.LineLoss812.Location = New System.Drawing.Point(121, 6)
        Me.LineLoss812.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss812.BackColor = System.Drawing.Color.Red
        Me.LineLoss812.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss812)
        '
        'LineLoss813
        '
        Me.LineLoss813.Name = "LineLoss813"
        Me.LineLoss813.Location = New System.Drawing.Point(207, 6)
        Me.LineLoss813.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss813.BackColor = System.Drawing.Color.Red
        Me.LineLoss813.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss813)
        '
        'LineLoss814
        '
        Me.LineLoss814.Name = "LineLoss814"
        Me.LineLoss814.Location = New System.Drawing.Point(293, 6)
        Me.LineLoss814.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss814.BackColor = System.Drawing.Color.Red
        Me.LineLoss814.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss814)
        '
        'LineLoss815
        '
        Me.LineLoss815.Name = "LineLoss815"
        Me.LineLoss815.Location = New System.Drawing.Point(379, 6)
        Me.LineLoss815.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss815.BackColor = System.Drawing.Color.Red
        Me.LineLoss815.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss815)
        '
        'LineLoss816
        '
        Me.LineLoss816.Name = "LineLoss816"
        Me.LineLoss816.Location = New System.Drawing.Point(465, 6)
        Me.LineLoss816.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss816.BackColor = System.Drawing.Color.Red
        Me.LineLoss816.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss816)
        '
        'LineLoss817
        '
        Me.LineLoss817.Name = "LineLoss817"
        Me.LineLoss817.Location = New System.Drawing.Point(551, 6)
        Me.LineLoss817.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss817.BackColor = System.Drawing.Color.Red
        Me.LineLoss817.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss817)
        '
        'LineLoss818
        '
        Me.LineLoss818.Name = "LineLoss818"
        Me.LineLoss818.Location = New System.Drawing.Point(637, 6)
        Me.LineLoss818.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss818.BackColor = System.Drawing.Color.Red
        Me.LineLoss818.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss818)
        '
        'LineLoss819
        '
        Me.LineLoss819.Name = "LineLoss819"
        Me.LineLoss819.Location = New System.Drawing.Point(723, 6)
        Me.LineLoss819.Size = New System.Drawing.Size(86, 2)
        Me.LineLoss819.BackColor = System.Drawing.Color.Red
        Me.LineLoss819.Visible = False
        Me.PanelLoss8.Controls.Add(Me.LineLoss819)
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.Location = New System.Drawing.Point(8, 6)
        Me.Label14.Size = New System.Drawing.Size(300, 22)
        Me.Label14.Text = "PRE-SET BET STRATEGY"
        Me.Label14.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Label14)
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Size = New System.Drawing.Size(300, 60)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel1)
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(4, 2)
        Me.Label12.Size = New System.Drawing.Size(290, 14)
        Me.Label12.Text = "After the other result, bet:"
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel1.Controls.Add(Me.Label12)
        '
        'RadioButton1
        '
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Location = New System.Drawing.Point(8, 18)
        Me.RadioButton1.Size = New System.Drawing.Size(280, 18)
        Me.RadioButton1.Text = "the Start Bet again"
        Me.Panel1.Controls.Add(Me.RadioButton1)
        '
        'RadioButton2
        '
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Location = New System.Drawing.Point(8, 38)
        Me.RadioButton2.Size = New System.Drawing.Size(280, 18)
        Me.RadioButton2.Text = "the next row's first step (loss progression)"
        Me.RadioButton2.Checked = True
        Me.Panel1.Controls.Add(Me.RadioButton2)
        '
        'Panel3
        '
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Location = New System.Drawing.Point(316, 32)
        Me.Panel3.Size = New System.Drawing.Size(250, 60)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel3)
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(4, 2)
        Me.Label13.Size = New System.Drawing.Size(240, 14)
        Me.Label13.Text = "Move along a row after a:"
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel3.Controls.Add(Me.Label13)
        '
        'RadioButton3
        '
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Location = New System.Drawing.Point(8, 18)
        Me.RadioButton3.Size = New System.Drawing.Size(230, 18)
        Me.RadioButton3.Text = "Net Loss"
        Me.Panel3.Controls.Add(Me.RadioButton3)
        '
        'RadioButton4
        '
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Location = New System.Drawing.Point(8, 38)
        Me.RadioButton4.Size = New System.Drawing.Size(230, 18)
        Me.RadioButton4.Text = "Net Gain"
        Me.RadioButton4.Checked = True
        Me.Panel3.Controls.Add(Me.RadioButton4)
        '
        'Panel2
        '
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Location = New System.Drawing.Point(574, 32)
        Me.Panel2.Size = New System.Drawing.Size(358, 60)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel2)
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Size = New System.Drawing.Size(110, 14)
        Me.Label2.Text = "BANKROLL"
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel2.Controls.Add(Me.Label2)
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.Location = New System.Drawing.Point(124, 4)
        Me.Label3.Size = New System.Drawing.Size(110, 14)
        Me.Label3.Text = "LOSS LIMIT"
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel2.Controls.Add(Me.Label3)
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(244, 4)
        Me.Label4.Size = New System.Drawing.Size(110, 14)
        Me.Label4.Text = "PROFIT GOAL"
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel2.Controls.Add(Me.Label4)
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.Location = New System.Drawing.Point(4, 24)
        Me.NumericUpDown7.Size = New System.Drawing.Size(100, 20)
        Me.Panel2.Controls.Add(Me.NumericUpDown7)
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown11.Location = New System.Drawing.Point(124, 24)
        Me.NumericUpDown11.Size = New System.Drawing.Size(100, 20)
        Me.Panel2.Controls.Add(Me.NumericUpDown11)
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown10.Location = New System.Drawing.Point(244, 24)
        Me.NumericUpDown10.Size = New System.Drawing.Size(100, 20)
        Me.Panel2.Controls.Add(Me.NumericUpDown10)
        '
        'Question1
        '
        Me.Question1.Name = "Question1"
        Me.Question1.BackgroundImage = Global.Blackjack_Simulation2.My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question1.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question1.Text = "?"
        Me.Question1.Location = New System.Drawing.Point(312, 8)
        Me.Question1.Size = New System.Drawing.Size(20, 20)
        Me.Controls.Add(Me.Question1)
        '
        'HelpTip1
        '
        Me.HelpTip1.Name = "HelpTip1"
        Me.HelpTip1.Location = New System.Drawing.Point(336, 10)
        Me.HelpTip1.Size = New System.Drawing.Size(40, 16)
        Me.HelpTip1.Text = "Help"
        Me.HelpTip1.Visible = False
        Me.HelpTip1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.HelpTip1)
        '
        'Question2
        '
        Me.Question2.Name = "Question2"
        Me.Question2.BackgroundImage = Global.Blackjack_Simulation2.My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question2.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question2.Text = "?"
        Me.Question2.Location = New System.Drawing.Point(910, 8)
        Me.Question2.Size = New System.Drawing.Size(20, 20)
        Me.Controls.Add(Me.Question2)
        '
        'HelpTip2
        '
        Me.HelpTip2.Name = "HelpTip2"
        Me.HelpTip2.Location = New System.Drawing.Point(866, 10)
        Me.HelpTip2.Size = New System.Drawing.Size(40, 16)
        Me.HelpTip2.Text = "Help"
        Me.HelpTip2.Visible = False
        Me.HelpTip2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.HelpTip2)
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(1, 100)
        Me.Label6.Size = New System.Drawing.Size(62, 14)
        Me.Label6.Text = "START"
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label6)
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(87, 100)
        Me.Label11.Size = New System.Drawing.Size(62, 14)
        Me.Label11.Text = "STEP 1"
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label11)
        '
        'Label15
        '
        Me.Label15.Name = "Label15"
        Me.Label15.Location = New System.Drawing.Point(173, 100)
        Me.Label15.Size = New System.Drawing.Size(62, 14)
        Me.Label15.Text = "STEP 2"
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label15)
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(259, 100)
        Me.Label19.Size = New System.Drawing.Size(62, 14)
        Me.Label19.Text = "STEP 3"
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label19)
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(345, 100)
        Me.Label20.Size = New System.Drawing.Size(62, 14)
        Me.Label20.Text = "STEP 4"
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label20)
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(431, 100)
        Me.Label21.Size = New System.Drawing.Size(62, 14)
        Me.Label21.Text = "STEP 5"
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label21)
        '
        'Label32
        '
        Me.Label32.Name = "Label32"
        Me.Label32.Location = New System.Drawing.Point(517, 100)
        Me.Label32.Size = New System.Drawing.Size(62, 14)
        Me.Label32.Text = "STEP 6"
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label32)
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(603, 100)
        Me.Label1.Size = New System.Drawing.Size(62, 14)
        Me.Label1.Text = "STEP 7"
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label1)
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        Me.Label9.Location = New System.Drawing.Point(8, 554)
        Me.Label9.Size = New System.Drawing.Size(440, 14)
        Me.Label9.Text = "► A Net Loss moves one step along the row."
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.Label9)
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Location = New System.Drawing.Point(8, 554)
        Me.Label5.Size = New System.Drawing.Size(440, 14)
        Me.Label5.Text = "► A Net Gain moves one step along the row."
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.Label5)
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        Me.Label10.Location = New System.Drawing.Point(8, 568)
        Me.Label10.Size = New System.Drawing.Size(440, 14)
        Me.Label10.Text = "A Net Gain goes back along the red line."
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.Label10)
        '
        'Label16
        '
        Me.Label16.Name = "Label16"
        Me.Label16.Location = New System.Drawing.Point(8, 568)
        Me.Label16.Size = New System.Drawing.Size(440, 14)
        Me.Label16.Text = "A Net Loss goes back along the red line."
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.Label16)
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(470, 554)
        Me.Label17.Size = New System.Drawing.Size(440, 14)
        Me.Label17.Text = "A step showing ""To Start"" sends the bet back to the Start Bet."
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.Label17)
        '
        'Label18
        '
        Me.Label18.Name = "Label18"
        Me.Label18.Location = New System.Drawing.Point(470, 568)
        Me.Label18.Size = New System.Drawing.Size(440, 14)
        Me.Label18.Text = "A hand with a 0.00 Net Result keeps the bet."
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.Label18)
        '
        'Question1HelpPanel
        '
        Me.Question1HelpPanel.Name = "Question1HelpPanel"
        Me.Question1HelpPanel.Location = New System.Drawing.Point(100, 150)
        Me.Question1HelpPanel.Size = New System.Drawing.Size(450, 160)
        Me.Question1HelpPanel.Visible = False
        Me.Question1HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question1HelpPanel.BackColor = System.Drawing.Color.LightYellow
        Me.Controls.Add(Me.Question1HelpPanel)
        '
        'Question1Help
        '
        Me.Question1Help.Name = "Question1Help"
        Me.Question1Help.Location = New System.Drawing.Point(8, 8)
        Me.Question1Help.Size = New System.Drawing.Size(434, 120)
        Me.Question1Help.Text = "Choose which result moves the bet one step along a row (the primary progression) and what the other result does: go back to the Start Bet, or go to the first step of the next row. Set each step's bet with its arrows; a step set from ""To Start"" to an amount shows the next step. A row ends at a step showing ""To Start""."
        Me.Question1Help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Question1HelpPanel.Controls.Add(Me.Question1Help)
        '
        'Question1Close
        '
        Me.Question1Close.Name = "Question1Close"
        Me.Question1Close.Location = New System.Drawing.Point(390, 134)
        Me.Question1Close.Size = New System.Drawing.Size(52, 18)
        Me.Question1Close.Text = "Close"
        Me.Question1Close.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Question1HelpPanel.Controls.Add(Me.Question1Close)
        '
        'Question2HelpPanel
        '
        Me.Question2HelpPanel.Name = "Question2HelpPanel"
        Me.Question2HelpPanel.Location = New System.Drawing.Point(100, 150)
        Me.Question2HelpPanel.Size = New System.Drawing.Size(450, 160)
        Me.Question2HelpPanel.Visible = False
        Me.Question2HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question2HelpPanel.BackColor = System.Drawing.Color.LightYellow
        Me.Controls.Add(Me.Question2HelpPanel)
        '
        'Question2Help
        '
        Me.Question2Help.Name = "Question2Help"
        Me.Question2Help.Location = New System.Drawing.Point(8, 8)
        Me.Question2Help.Size = New System.Drawing.Size(434, 120)
        Me.Question2Help.Text = "Bankroll: the money you start with. Loss Limit and Profit Goal: how far the balance may fall or rise before the bet goes back to the Start Bet."
        Me.Question2Help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Question2HelpPanel.Controls.Add(Me.Question2Help)
        '
        'Question2Close
        '
        Me.Question2Close.Name = "Question2Close"
        Me.Question2Close.Location = New System.Drawing.Point(390, 134)
        Me.Question2Close.Size = New System.Drawing.Size(52, 18)
        Me.Question2Close.Text = "Close"
        Me.Question2Close.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Question2HelpPanel.Controls.Add(Me.Question2Close)
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = False
        Me.ButtonCancel.Location = New System.Drawing.Point(8, 584)
        Me.ButtonCancel.Size = New System.Drawing.Size(100, 30)
        Me.Controls.Add(Me.ButtonCancel)
        '
        'ButtonReset
        '
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.BackColor = System.Drawing.Color.Violet
        Me.ButtonReset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = False
        Me.ButtonReset.Location = New System.Drawing.Point(420, 584)
        Me.ButtonReset.Size = New System.Drawing.Size(100, 30)
        Me.Controls.Add(Me.ButtonReset)
        '
        'ButtonGuide
        '
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonGuide.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        Me.ButtonGuide.Location = New System.Drawing.Point(560, 584)
        Me.ButtonGuide.Size = New System.Drawing.Size(100, 30)
        Me.Controls.Add(Me.ButtonGuide)
        '
        'ButtonFinished
        '
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFinished.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonFinished.Text = "Finished"
        Me.ButtonFinished.UseVisualStyleBackColor = False
        Me.ButtonFinished.Location = New System.Drawing.Point(832, 584)
        Me.ButtonFinished.Size = New System.Drawing.Size(100, 30)
        Me.Controls.Add(Me.ButtonFinished)
        '
        'CancelTip
        '
        Me.CancelTip.Name = "CancelTip"
        Me.CancelTip.Location = New System.Drawing.Point(112, 590)
        Me.CancelTip.Size = New System.Drawing.Size(160, 16)
        Me.CancelTip.Text = "Discard changes (ESC)"
        Me.CancelTip.Visible = False
        Me.CancelTip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.CancelTip)
        '
        'ResetTip
        '
        Me.ResetTip.Name = "ResetTip"
        Me.ResetTip.Location = New System.Drawing.Point(524, 590)
        Me.ResetTip.Size = New System.Drawing.Size(80, 16)
        Me.ResetTip.Text = "Set Defaults"
        Me.ResetTip.Visible = False
        Me.ResetTip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.ResetTip)
        '
        'FinishedTip
        '
        Me.FinishedTip.Name = "FinishedTip"
        Me.FinishedTip.Location = New System.Drawing.Point(660, 590)
        Me.FinishedTip.Size = New System.Drawing.Size(168, 16)
        Me.FinishedTip.Text = "Keep changes"
        Me.FinishedTip.Visible = False
        Me.FinishedTip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Controls.Add(Me.FinishedTip)
        '
        'Form6
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonCancel
        Me.ControlBox = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.ClientSize = New System.Drawing.Size(944, 644)
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blackjack System Trainer"
        'Every step starts on the amount 1, so that the first showing's DownButton moves it on to
        '"To Start" (step 101, which has no "To Start", stays on 1).
        For Each stepBox As System.Windows.Forms.Control In Me.Controls
            If TypeOf stepBox Is System.Windows.Forms.DomainUpDown Then CType(stepBox, System.Windows.Forms.DomainUpDown).SelectedIndex = 289
        Next
        Me.PanelLoss1.ResumeLayout(False)
        Me.PanelLoss2.ResumeLayout(False)
        Me.PanelLoss3.ResumeLayout(False)
        Me.PanelLoss4.ResumeLayout(False)
        Me.PanelLoss5.ResumeLayout(False)
        Me.PanelLoss6.ResumeLayout(False)
        Me.PanelLoss7.ResumeLayout(False)
        Me.PanelLoss8.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Question1HelpPanel.ResumeLayout(False)
        Me.Question2HelpPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
