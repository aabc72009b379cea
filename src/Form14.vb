Partial Public Class Form14
    Inherits System.Windows.Forms.Form


    '-----------
    'INITIALIZE 
    '-----------

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        '
        'InfoLab42
        '
        Me.InfoLab42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab42.Location = New System.Drawing.Point(182, 94)
        Me.InfoLab42.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab42.Name = "InfoLab42"
        Me.InfoLab42.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab42.TabIndex = 373
        Me.InfoLab42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab42.UseCompatibleTextRendering = True
        '
        'InfoLab41
        '
        Me.InfoLab41.BackColor = System.Drawing.Color.White
        Me.InfoLab41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab41.Location = New System.Drawing.Point(182, 75)
        Me.InfoLab41.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab41.Name = "InfoLab41"
        Me.InfoLab41.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab41.TabIndex = 370
        Me.InfoLab41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab41.UseCompatibleTextRendering = True
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label57)
        Me.Panel9.Controls.Add(Me.Panel11)
        Me.Panel9.Controls.Add(Me.Label84)
        Me.Panel9.Controls.Add(Me.Label76)
        Me.Panel9.Controls.Add(Me.Label83)
        Me.Panel9.Controls.Add(Me.Label15)
        Me.Panel9.Controls.Add(Me.InfoLab55)
        Me.Panel9.Controls.Add(Me.Label3)
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.InfoLab24)
        Me.Panel9.Controls.Add(Me.InfoLab83)
        Me.Panel9.Controls.Add(Me.InfoLab25)
        Me.Panel9.Controls.Add(Me.InfoLab84)
        Me.Panel9.Controls.Add(Me.InfoLab81)
        Me.Panel9.Controls.Add(Me.InfoLab11)
        Me.Panel9.Controls.Add(Me.InfoLab82)
        Me.Panel9.Controls.Add(Me.Label24)
        Me.Panel9.Controls.Add(Me.Label4)
        Me.Panel9.Controls.Add(Me.InfoLab85)
        Me.Panel9.Controls.Add(Me.Label25)
        Me.Panel9.Controls.Add(Me.InfoLab12)
        Me.Panel9.Controls.Add(Me.Panel2)
        Me.Panel9.Controls.Add(Me.Label22)
        Me.Panel9.Controls.Add(Me.Label79)
        Me.Panel9.Controls.Add(Me.Panel5)
        Me.Panel9.Controls.Add(Me.Label9)
        Me.Panel9.Controls.Add(Me.InfoLab52)
        Me.Panel9.Controls.Add(Me.InfoLab1)
        Me.Panel9.Controls.Add(Me.Label67)
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.Label23)
        Me.Panel9.Controls.Add(Me.InfoLab86)
        Me.Panel9.Controls.Add(Me.InfoLab56)
        Me.Panel9.Controls.Add(Me.Label12)
        Me.Panel9.Location = New System.Drawing.Point(509, 63)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(454, 375)
        Me.Panel9.TabIndex = 3021
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(435, 3)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 5)
        Me.Label57.TabIndex = 3357
        Me.Label57.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(25, 168)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(400, 2)
        Me.Panel11.TabIndex = 3019
        '
        'Form14
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.Button9
        Me.ClientSize = New System.Drawing.Size(970, 675)
        Me.Controls.Add(Me.HelpOnStartPanel)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.InfoLab10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.InfoLab17)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.DcardCntLab58)
        Me.Controls.Add(Me.DcardCntLab51)
        Me.Controls.Add(Me.DcardLab47)
        Me.Controls.Add(Me.DcardLab46)
        Me.Controls.Add(Me.DcardLab45)
        Me.Controls.Add(Me.DcardLab44)
        Me.Controls.Add(Me.DcardLab43)
        Me.Controls.Add(Me.DcardLab42)
        Me.Controls.Add(Me.DcardLab41)
        Me.Controls.Add(Me.DcardLab40)
        Me.Controls.Add(Me.DcardLab39)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.InfoLab5)
        Me.Controls.Add(Me.InfoLab4)
        Me.Controls.Add(Me.InfoLab3)
        Me.Controls.Add(Me.InfoLab2)
        Me.Controls.Add(Me.InfoLab16)
        Me.Controls.Add(Me.InfoLab15)
        Me.Controls.Add(Me.InfoLab14)
        Me.Controls.Add(Me.InfoLab13)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.InfoLab9)
        Me.Controls.Add(Me.InfoLab8)
        Me.Controls.Add(Me.InfoLab7)
        Me.Controls.Add(Me.InfoLab6)
        Me.Controls.Add(Me.PcardCntLab93)
        Me.Controls.Add(Me.PcardCntLab94)
        Me.Controls.Add(Me.PcardLab86)
        Me.Controls.Add(Me.PcardLab87)
        Me.Controls.Add(Me.PcardLab88)
        Me.Controls.Add(Me.PcardLab89)
        Me.Controls.Add(Me.PcardLab90)
        Me.Controls.Add(Me.PcardLab91)
        Me.Controls.Add(Me.PcardLab92)
        Me.Controls.Add(Me.PcardLab95)
        Me.Controls.Add(Me.PcardLab96)
        Me.Controls.Add(Me.PcardCntLab81)
        Me.Controls.Add(Me.PcardCntLab82)
        Me.Controls.Add(Me.PcardLab74)
        Me.Controls.Add(Me.PcardLab75)
        Me.Controls.Add(Me.PcardLab76)
        Me.Controls.Add(Me.PcardLab77)
        Me.Controls.Add(Me.PcardLab78)
        Me.Controls.Add(Me.PcardLab79)
        Me.Controls.Add(Me.PcardLab80)
        Me.Controls.Add(Me.PcardLab83)
        Me.Controls.Add(Me.PcardLab84)
        Me.Controls.Add(Me.PcardCntLab57)
        Me.Controls.Add(Me.PcardCntLab50)
        Me.Controls.Add(Me.PcardLab71)
        Me.Controls.Add(Me.PcardLab70)
        Me.Controls.Add(Me.PcardLab69)
        Me.Controls.Add(Me.PcardLab68)
        Me.Controls.Add(Me.PcardLab67)
        Me.Controls.Add(Me.PcardLab66)
        Me.Controls.Add(Me.PcardLab65)
        Me.Controls.Add(Me.PcardLab38)
        Me.Controls.Add(Me.PcardLab37)
        Me.Controls.Add(Me.PcardCntLab56)
        Me.Controls.Add(Me.PcardCntLab49)
        Me.Controls.Add(Me.PcardLab35)
        Me.Controls.Add(Me.PcardLab34)
        Me.Controls.Add(Me.PcardLab33)
        Me.Controls.Add(Me.PcardLab32)
        Me.Controls.Add(Me.PcardLab31)
        Me.Controls.Add(Me.PcardLab30)
        Me.Controls.Add(Me.PcardLab29)
        Me.Controls.Add(Me.PcardLab28)
        Me.Controls.Add(Me.PcardLab27)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.InfoLab92)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.InfoLab93)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.HelpTipMode)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ModeQuestion)
        Me.Controls.Add(Me.DelayQuestion)
        Me.Controls.Add(Me.HelpTipDelay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(980, 708)
        Me.MinimumSize = New System.Drawing.Size(980, 708)
        Me.Name = "Form14"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Blackjack System Trainer 2.1"
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ModeHelpPanel.ResumeLayout(False)
        Me.ModeHelpPanel.PerformLayout()
        Me.BetStrategyHelpPanel.ResumeLayout(False)
        Me.BetStrategyHelpPanel.PerformLayout()
        Me.DelayHelpPanel.ResumeLayout(False)
        Me.DelayHelpPanel.PerformLayout()
        Me.HelpOnStartPanel.ResumeLayout(False)
        Me.HelpOnStartPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
