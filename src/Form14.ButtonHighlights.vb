' Gives Button1 and Button6 a hover highlight: MouseHover switches each enabled button to a
' brighter color and MouseLeave puts back its resting color. It also declares WithEvents fields
' for the form's buttons, check boxes, labels, panels and tool strip items. The two events come in
' pairs, so changing a highlight color means keeping the hover and leave colors in step.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a method bind to these controls' events through a Handles clause. The Public
    ''' labels can be reached from outside the assembly, while Friend members stay inside it.
    ''' </summary>
    Friend WithEvents ButtonGuide As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label78 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents InfoLab59 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents InfoLab32 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents InfoLab31 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents InfoLab33 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents InfoLab34 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents UpgradeMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CalcWagersMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripUpradeInfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' MouseHover fires only after the pointer has rested on the button for a moment, not when it
    ''' enters, so the highlight shows up with a short delay. The Enabled check means a disabled
    ''' button is never turned Fuchsia.
    ''' </summary>
    Private Sub Button6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseHover
        If Button6.Enabled = True Then
            Button6.BackColor = Color.Fuchsia
        End If
    End Sub

    ''' <summary>
    ''' Resets to Violet without checking Enabled, so a button disabled while highlighted still goes
    ''' back to its resting color when the pointer leaves.
    ''' </summary>
    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackColor = Color.Violet
    End Sub

    ''' <summary>
    ''' Same pattern as Button6: Lime is applied only while Button1 is enabled.
    ''' </summary>
    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        If Button1.Enabled = True Then
            Button1.BackColor = Color.Lime
        End If
    End Sub

    ''' <summary>
    ''' LightGreen is the resting color paired with the Lime highlight, and it is restored on every
    ''' leave whether or not the button is enabled.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.LightGreen
    End Sub

End Class
