<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Index01 = New System.Windows.Forms.TextBox()
        Me.Index03 = New System.Windows.Forms.TextBox()
        Me.Index05 = New System.Windows.Forms.TextBox()
        Me.Index04 = New System.Windows.Forms.TextBox()
        Me.Index12 = New System.Windows.Forms.TextBox()
        Me.Index11 = New System.Windows.Forms.TextBox()
        Me.Index10 = New System.Windows.Forms.TextBox()
        Me.Index09 = New System.Windows.Forms.TextBox()
        Me.Index08 = New System.Windows.Forms.TextBox()
        Me.Index07 = New System.Windows.Forms.TextBox()
        Me.Index06 = New System.Windows.Forms.TextBox()
        Me.Index16 = New System.Windows.Forms.TextBox()
        Me.Index15 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Index13 = New System.Windows.Forms.TextBox()
        Me.Index14 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(143, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(645, 409)
        Me.Panel1.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.UserGuidePg05
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Location = New System.Drawing.Point(0, 8366)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(628, 1490)
        Me.Panel6.TabIndex = 7
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(1, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(3, 2054)
        Me.Panel9.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.UserGuidePg03
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Panel12)
        Me.Panel4.Location = New System.Drawing.Point(0, 4047)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(628, 2233)
        Me.Panel4.TabIndex = 2
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(1, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(3, 2235)
        Me.Panel12.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.UserGuidePg04
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.Panel13)
        Me.Panel5.Location = New System.Drawing.Point(0, 6280)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(628, 2086)
        Me.Panel5.TabIndex = 3
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(1, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(3, 2086)
        Me.Panel13.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.UserGuidePg06
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Panel15)
        Me.Panel7.Location = New System.Drawing.Point(0, 9856)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(628, 1550)
        Me.Panel7.TabIndex = 5
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(1, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(3, 1873)
        Me.Panel15.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.UserGuidePg07
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Panel16)
        Me.Panel8.Location = New System.Drawing.Point(0, 11406)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(628, 813)
        Me.Panel8.TabIndex = 6
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Location = New System.Drawing.Point(1, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(3, 2054)
        Me.Panel16.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.UserGuidePg02
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Panel11)
        Me.Panel3.Location = New System.Drawing.Point(0, 1961)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(628, 2086)
        Me.Panel3.TabIndex = 1
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(1, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(3, 2086)
        Me.Panel11.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.UserGuidePg01
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(628, 1961)
        Me.Panel2.TabIndex = 0
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(1, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(3, 2277)
        Me.Panel10.TabIndex = 0
        '
        'Index01
        '
        Me.Index01.BackColor = System.Drawing.Color.White
        Me.Index01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index01.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index01.Location = New System.Drawing.Point(0, 42)
        Me.Index01.Margin = New System.Windows.Forms.Padding(0)
        Me.Index01.Name = "Index01"
        Me.Index01.ReadOnly = True
        Me.Index01.Size = New System.Drawing.Size(141, 13)
        Me.Index01.TabIndex = 3
        Me.Index01.TabStop = False
        Me.Index01.Text = " 1.0  Introduction"
        '
        'Index03
        '
        Me.Index03.BackColor = System.Drawing.Color.White
        Me.Index03.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index03.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index03.Location = New System.Drawing.Point(0, 62)
        Me.Index03.Margin = New System.Windows.Forms.Padding(0)
        Me.Index03.Name = "Index03"
        Me.Index03.ReadOnly = True
        Me.Index03.Size = New System.Drawing.Size(141, 13)
        Me.Index03.TabIndex = 5
        Me.Index03.TabStop = False
        Me.Index03.Text = "    1.1  Using the Application"
        '
        'Index05
        '
        Me.Index05.BackColor = System.Drawing.Color.White
        Me.Index05.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index05.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index05.Location = New System.Drawing.Point(0, 111)
        Me.Index05.Margin = New System.Windows.Forms.Padding(0)
        Me.Index05.Name = "Index05"
        Me.Index05.ReadOnly = True
        Me.Index05.Size = New System.Drawing.Size(141, 13)
        Me.Index05.TabIndex = 8
        Me.Index05.TabStop = False
        Me.Index05.Text = "    2.1  Rule Options"
        '
        'Index04
        '
        Me.Index04.BackColor = System.Drawing.Color.White
        Me.Index04.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index04.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index04.Location = New System.Drawing.Point(0, 91)
        Me.Index04.Margin = New System.Windows.Forms.Padding(0)
        Me.Index04.Name = "Index04"
        Me.Index04.ReadOnly = True
        Me.Index04.Size = New System.Drawing.Size(141, 13)
        Me.Index04.TabIndex = 7
        Me.Index04.TabStop = False
        Me.Index04.Text = " 2.0  Game Rules"
        '
        'Index12
        '
        Me.Index12.BackColor = System.Drawing.Color.White
        Me.Index12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index12.Location = New System.Drawing.Point(0, 269)
        Me.Index12.Margin = New System.Windows.Forms.Padding(0)
        Me.Index12.Name = "Index12"
        Me.Index12.ReadOnly = True
        Me.Index12.Size = New System.Drawing.Size(141, 13)
        Me.Index12.TabIndex = 17
        Me.Index12.TabStop = False
        Me.Index12.Text = " 4.0  Bet Strategy"
        '
        'Index11
        '
        Me.Index11.BackColor = System.Drawing.Color.White
        Me.Index11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index11.Location = New System.Drawing.Point(0, 240)
        Me.Index11.Margin = New System.Windows.Forms.Padding(0)
        Me.Index11.Name = "Index11"
        Me.Index11.ReadOnly = True
        Me.Index11.Size = New System.Drawing.Size(141, 13)
        Me.Index11.TabIndex = 15
        Me.Index11.TabStop = False
        Me.Index11.Text = "    3.5  Basic Strategy"
        '
        'Index10
        '
        Me.Index10.BackColor = System.Drawing.Color.White
        Me.Index10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index10.Location = New System.Drawing.Point(0, 220)
        Me.Index10.Margin = New System.Windows.Forms.Padding(0)
        Me.Index10.Name = "Index10"
        Me.Index10.ReadOnly = True
        Me.Index10.Size = New System.Drawing.Size(141, 13)
        Me.Index10.TabIndex = 14
        Me.Index10.TabStop = False
        Me.Index10.Text = "    3.4  Split Hand After Hit"
        '
        'Index09
        '
        Me.Index09.BackColor = System.Drawing.Color.White
        Me.Index09.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index09.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index09.Location = New System.Drawing.Point(0, 200)
        Me.Index09.Margin = New System.Windows.Forms.Padding(0)
        Me.Index09.Name = "Index09"
        Me.Index09.ReadOnly = True
        Me.Index09.Size = New System.Drawing.Size(141, 13)
        Me.Index09.TabIndex = 13
        Me.Index09.TabStop = False
        Me.Index09.Text = "    3.3  Split Hand (2 Cards)"
        '
        'Index08
        '
        Me.Index08.BackColor = System.Drawing.Color.White
        Me.Index08.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index08.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index08.Location = New System.Drawing.Point(0, 180)
        Me.Index08.Margin = New System.Windows.Forms.Padding(0)
        Me.Index08.Name = "Index08"
        Me.Index08.ReadOnly = True
        Me.Index08.Size = New System.Drawing.Size(141, 13)
        Me.Index08.TabIndex = 12
        Me.Index08.TabStop = False
        Me.Index08.Text = "    3.2  Dealt Hand After Hit"
        '
        'Index07
        '
        Me.Index07.BackColor = System.Drawing.Color.White
        Me.Index07.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index07.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index07.Location = New System.Drawing.Point(0, 160)
        Me.Index07.Margin = New System.Windows.Forms.Padding(0)
        Me.Index07.Name = "Index07"
        Me.Index07.ReadOnly = True
        Me.Index07.Size = New System.Drawing.Size(141, 13)
        Me.Index07.TabIndex = 11
        Me.Index07.TabStop = False
        Me.Index07.Text = "    3.1  Dealt Hand (2 Cards)"
        '
        'Index06
        '
        Me.Index06.BackColor = System.Drawing.Color.White
        Me.Index06.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index06.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index06.Location = New System.Drawing.Point(0, 140)
        Me.Index06.Margin = New System.Windows.Forms.Padding(0)
        Me.Index06.Name = "Index06"
        Me.Index06.ReadOnly = True
        Me.Index06.Size = New System.Drawing.Size(141, 13)
        Me.Index06.TabIndex = 10
        Me.Index06.TabStop = False
        Me.Index06.Text = " 3.0  Play Strategy"
        '
        'Index16
        '
        Me.Index16.BackColor = System.Drawing.Color.White
        Me.Index16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index16.Location = New System.Drawing.Point(0, 358)
        Me.Index16.Margin = New System.Windows.Forms.Padding(0)
        Me.Index16.Name = "Index16"
        Me.Index16.ReadOnly = True
        Me.Index16.Size = New System.Drawing.Size(141, 13)
        Me.Index16.TabIndex = 22
        Me.Index16.TabStop = False
        Me.Index16.Text = "    5.1  Simulation Run"
        '
        'Index15
        '
        Me.Index15.BackColor = System.Drawing.Color.White
        Me.Index15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index15.Location = New System.Drawing.Point(0, 338)
        Me.Index15.Margin = New System.Windows.Forms.Padding(0)
        Me.Index15.Name = "Index15"
        Me.Index15.ReadOnly = True
        Me.Index15.Size = New System.Drawing.Size(141, 13)
        Me.Index15.TabIndex = 21
        Me.Index15.TabStop = False
        Me.Index15.Text = " 5.0  Simulation"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 15)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Index"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Index13
        '
        Me.Index13.BackColor = System.Drawing.Color.White
        Me.Index13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index13.Location = New System.Drawing.Point(0, 289)
        Me.Index13.Margin = New System.Windows.Forms.Padding(0)
        Me.Index13.Name = "Index13"
        Me.Index13.ReadOnly = True
        Me.Index13.Size = New System.Drawing.Size(141, 13)
        Me.Index13.TabIndex = 30
        Me.Index13.TabStop = False
        Me.Index13.Text = "    4.1  Pre-Set Bets"
        '
        'Index14
        '
        Me.Index14.BackColor = System.Drawing.Color.White
        Me.Index14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Index14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Index14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Index14.Location = New System.Drawing.Point(0, 309)
        Me.Index14.Margin = New System.Windows.Forms.Padding(0)
        Me.Index14.Name = "Index14"
        Me.Index14.ReadOnly = True
        Me.Index14.Size = New System.Drawing.Size(141, 13)
        Me.Index14.TabIndex = 31
        Me.Index14.TabStop = False
        Me.Index14.Text = "    4.2  Calculated Bets"
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(788, 406)
        Me.Controls.Add(Me.Index14)
        Me.Controls.Add(Me.Index13)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Index16)
        Me.Controls.Add(Me.Index15)
        Me.Controls.Add(Me.Index12)
        Me.Controls.Add(Me.Index11)
        Me.Controls.Add(Me.Index10)
        Me.Controls.Add(Me.Index09)
        Me.Controls.Add(Me.Index08)
        Me.Controls.Add(Me.Index07)
        Me.Controls.Add(Me.Index06)
        Me.Controls.Add(Me.Index05)
        Me.Controls.Add(Me.Index04)
        Me.Controls.Add(Me.Index03)
        Me.Controls.Add(Me.Index01)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(798, 439)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(798, 439)
        Me.Name = "Form10"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blackjack System Trainer - User Guide"
        Me.Panel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Index01 As System.Windows.Forms.TextBox
    Friend WithEvents Index03 As System.Windows.Forms.TextBox
    Friend WithEvents Index05 As System.Windows.Forms.TextBox
    Friend WithEvents Index04 As System.Windows.Forms.TextBox
    Friend WithEvents Index12 As System.Windows.Forms.TextBox
    Friend WithEvents Index11 As System.Windows.Forms.TextBox
    Friend WithEvents Index10 As System.Windows.Forms.TextBox
    Friend WithEvents Index09 As System.Windows.Forms.TextBox
    Friend WithEvents Index08 As System.Windows.Forms.TextBox
    Friend WithEvents Index07 As System.Windows.Forms.TextBox
    Friend WithEvents Index06 As System.Windows.Forms.TextBox
    Friend WithEvents Index16 As System.Windows.Forms.TextBox
    Friend WithEvents Index15 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Index13 As System.Windows.Forms.TextBox
    Friend WithEvents Index14 As System.Windows.Forms.TextBox
End Class
