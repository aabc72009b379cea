<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form14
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

    Private components As System.ComponentModel.IContainer

    'From Form14.2.vb, which stays out of the build.
    Friend WithEvents GameRulesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BettingStrategyMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjustBettingToolStrip As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CalcWagersToolStrip As System.Windows.Forms.ToolStripMenuItem
    'Used by the designer code and declared nowhere else.
    Friend WithEvents PreSetWagersMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreSetWagersToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenInstructionsToolStripMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpgradeInfoToolStripMenu As System.Windows.Forms.ToolStripMenuItem

    'The designer code is split into five parts, run in order.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        Me.HelpToolStripMenuItem.DropDownItems.Add(Me.ShowOnStartUp)
        Me.KeyPreview = True
        'The mode, the help buttons and their hints lie over Panel3.
        For Each front As System.Windows.Forms.Control In New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2, Me.ModeQuestion, Me.DelayQuestion, Me.HelpTipMode, Me.HelpTipDelay, Me.Label13}
            front.BringToFront()
        Next
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        Me.components = New System.ComponentModel.Container()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.InfoLab56 = New System.Windows.Forms.Label()
        Me.InfoLab52 = New System.Windows.Forms.Label()
        Me.InfoLab54 = New System.Windows.Forms.Label()
        Me.InfoLab55 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.InfoLab12 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InfoLab11 = New System.Windows.Forms.Label()
        Me.InfoLab25 = New System.Windows.Forms.Label()
        Me.InfoLab24 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InfoLab5 = New System.Windows.Forms.Label()
        Me.InfoLab4 = New System.Windows.Forms.Label()
        Me.InfoLab3 = New System.Windows.Forms.Label()
        Me.InfoLab2 = New System.Windows.Forms.Label()
        Me.InfoLab16 = New System.Windows.Forms.Label()
        Me.InfoLab15 = New System.Windows.Forms.Label()
        Me.InfoLab14 = New System.Windows.Forms.Label()
        Me.InfoLab13 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.InfoLab9 = New System.Windows.Forms.Label()
        Me.InfoLab8 = New System.Windows.Forms.Label()
        Me.InfoLab7 = New System.Windows.Forms.Label()
        Me.InfoLab6 = New System.Windows.Forms.Label()
        Me.PcardCntLab93 = New System.Windows.Forms.Label()
        Me.PcardCntLab94 = New System.Windows.Forms.Label()
        Me.PcardLab86 = New System.Windows.Forms.Label()
        Me.PcardLab87 = New System.Windows.Forms.Label()
        Me.PcardLab88 = New System.Windows.Forms.Label()
        Me.PcardLab89 = New System.Windows.Forms.Label()
        Me.PcardLab90 = New System.Windows.Forms.Label()
        Me.PcardLab91 = New System.Windows.Forms.Label()
        Me.PcardLab92 = New System.Windows.Forms.Label()
        Me.PcardLab95 = New System.Windows.Forms.Label()
        Me.PcardLab96 = New System.Windows.Forms.Label()
        Me.PcardCntLab81 = New System.Windows.Forms.Label()
        Me.PcardCntLab82 = New System.Windows.Forms.Label()
        Me.PcardLab74 = New System.Windows.Forms.Label()
        Me.PcardLab75 = New System.Windows.Forms.Label()
        Me.PcardLab76 = New System.Windows.Forms.Label()
        Me.PcardLab77 = New System.Windows.Forms.Label()
        Me.PcardLab78 = New System.Windows.Forms.Label()
        Me.PcardLab79 = New System.Windows.Forms.Label()
        Me.PcardLab80 = New System.Windows.Forms.Label()
        Me.PcardLab83 = New System.Windows.Forms.Label()
        Me.PcardLab84 = New System.Windows.Forms.Label()
        Me.PcardCntLab57 = New System.Windows.Forms.Label()
        Me.PcardCntLab50 = New System.Windows.Forms.Label()
        Me.PcardLab71 = New System.Windows.Forms.Label()
        Me.PcardLab70 = New System.Windows.Forms.Label()
        Me.PcardLab69 = New System.Windows.Forms.Label()
        Me.PcardLab68 = New System.Windows.Forms.Label()
        Me.PcardLab67 = New System.Windows.Forms.Label()
        Me.PcardLab66 = New System.Windows.Forms.Label()
        Me.PcardLab65 = New System.Windows.Forms.Label()
        Me.PcardLab38 = New System.Windows.Forms.Label()
        Me.PcardLab37 = New System.Windows.Forms.Label()
        Me.PcardCntLab56 = New System.Windows.Forms.Label()
        Me.PcardCntLab49 = New System.Windows.Forms.Label()
        Me.PcardLab35 = New System.Windows.Forms.Label()
        Me.PcardLab34 = New System.Windows.Forms.Label()
        Me.PcardLab33 = New System.Windows.Forms.Label()
        Me.PcardLab32 = New System.Windows.Forms.Label()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.InfoLab59 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.InfoLab32 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.InfoLab31 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.InfoLab33 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.InfoLab34 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.UpgradeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.CalcWagersMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripUpradeInfo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.GeneralInstructions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowOnStartUp = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpTipDelay = New System.Windows.Forms.Label()
        Me.HelpTipMode = New System.Windows.Forms.Label()
        Me.HelpTipBetStrat = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.InfoLab46 = New System.Windows.Forms.Label()
        Me.InfoLab61 = New System.Windows.Forms.Label()
        Me.InfoLab53 = New System.Windows.Forms.Label()
        Me.InfoLab57 = New System.Windows.Forms.Label()
        Me.InfoLab45 = New System.Windows.Forms.Label()
        Me.InfoLab58 = New System.Windows.Forms.Label()
        Me.InfoLab44 = New System.Windows.Forms.Label()
        Me.InfoLab43 = New System.Windows.Forms.Label()
        Me.InfoLab42 = New System.Windows.Forms.Label()
        Me.InfoLab41 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetBasicStrategyMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayStrategyMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DealtHandMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DealtHandAfterHitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitHandMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitHandAfterHitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserGuide = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GameRulesToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdjustPlayToolStrip1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DealtHandToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DealtHandAfterHitToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitHandToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitHandAfterHitToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasicStrategyToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.InfoLab95 = New System.Windows.Forms.Label()
        Me.InfoLab91 = New System.Windows.Forms.Label()
        Me.InfoLab80 = New System.Windows.Forms.Label()
        Me.InfoLab79 = New System.Windows.Forms.Label()
        Me.InfoLab78 = New System.Windows.Forms.Label()
        Me.InfoLab76 = New System.Windows.Forms.Label()
        Me.InfoLab75 = New System.Windows.Forms.Label()
        Me.InfoLab74 = New System.Windows.Forms.Label()
        Me.InfoLab73 = New System.Windows.Forms.Label()
        Me.InfoLab72 = New System.Windows.Forms.Label()
        Me.InfoLab71 = New System.Windows.Forms.Label()
        Me.InfoLab77 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PcardLab31 = New System.Windows.Forms.Label()
        Me.PcardLab30 = New System.Windows.Forms.Label()
        Me.PcardLab29 = New System.Windows.Forms.Label()
        Me.PcardLab28 = New System.Windows.Forms.Label()
        Me.PcardLab27 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.InfoLab92 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.InfoLab93 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.InfoLab10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.InfoLab17 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.DcardCntLab58 = New System.Windows.Forms.Label()
        Me.DcardCntLab51 = New System.Windows.Forms.Label()
        Me.DcardLab47 = New System.Windows.Forms.Label()
        Me.DcardLab46 = New System.Windows.Forms.Label()
        Me.DcardLab45 = New System.Windows.Forms.Label()
        Me.DcardLab44 = New System.Windows.Forms.Label()
        Me.DcardLab43 = New System.Windows.Forms.Label()
        Me.DcardLab42 = New System.Windows.Forms.Label()
        Me.DcardLab41 = New System.Windows.Forms.Label()
        Me.DcardLab40 = New System.Windows.Forms.Label()
        Me.DcardLab39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.InfoLab85 = New System.Windows.Forms.Label()
        Me.InfoLab84 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.InfoLab83 = New System.Windows.Forms.Label()
        Me.InfoLab81 = New System.Windows.Forms.Label()
        Me.InfoLab82 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.InfoLab66 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.InfoLab64 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.InfoLab86 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.InfoLab1 = New System.Windows.Forms.Label()
        Me.ModeHelpPanel = New System.Windows.Forms.Panel()
        Me.ModeHelpClose = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.BetStrategyHelpPanel = New System.Windows.Forms.Panel()
        Me.BetStrategyHelpClose = New System.Windows.Forms.Label()
        Me.StrategyHelp = New System.Windows.Forms.Label()
        Me.DelayHelpPanel = New System.Windows.Forms.Panel()
        Me.DelayHelpClose = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.HelpOnStartPanel = New System.Windows.Forms.Panel()
        Me.HelpOnStartClose = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ModeQuestion = New System.Windows.Forms.Button()
        Me.DelayQuestion = New System.Windows.Forms.Button()
        Me.BetStrategyQuestion = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GameRulesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BettingStrategyMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdjustBettingToolStrip = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CalcWagersToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreSetWagersMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreSetWagersToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenInstructionsToolStripMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpgradeInfoToolStripMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.ModeHelpPanel.SuspendLayout()
        Me.BetStrategyHelpPanel.SuspendLayout()
        Me.DelayHelpPanel.SuspendLayout()
        Me.HelpOnStartPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(5, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 17)
        Me.Label3.Text = "HANDS PLAYED"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(5, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 17)
        Me.Label4.Text = "SPLITS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Lavender
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(5, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 17)
        Me.Label9.Text = "PUSHES"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Lavender
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(5, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 17)
        Me.Label12.Text = "BALANCE"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Lavender
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(5, 185)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(106, 17)
        Me.Label16.Text = "BANKROLL"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Lavender
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(5, 225)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(106, 17)
        Me.Label17.Text = "MINIMUM BET"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Lavender
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(5, 265)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(106, 17)
        Me.Label22.Text = "MAXIMUM BET"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Lavender
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(232, 15)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(108, 17)
        Me.Label23.Text = "CURRENT BET"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Lavender
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(232, 55)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 17)
        Me.Label25.Text = "TOTAL WAGERED"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Lavender
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label67.Location = New System.Drawing.Point(232, 95)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(108, 17)
        Me.Label67.Text = "NET WIN / LOSS"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label67.UseCompatibleTextRendering = True
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Lavender
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label76.Location = New System.Drawing.Point(232, 134)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(108, 17)
        Me.Label76.Text = "LAST HAND NET"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label76.UseCompatibleTextRendering = True
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Lavender
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label79.Location = New System.Drawing.Point(232, 185)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(108, 17)
        Me.Label79.Text = "START BET"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label79.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Lavender
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(232, 225)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 17)
        Me.Label15.Text = "PROFIT GOAL"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Lavender
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(232, 265)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(108, 17)
        Me.Label24.Text = "LOSS LIMIT"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Lavender
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label83.Location = New System.Drawing.Point(31, 312)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(165, 17)
        Me.Label83.Text = "LOSS LIMIT NOTICE"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83.UseCompatibleTextRendering = True
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Lavender
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label84.Location = New System.Drawing.Point(258, 312)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(165, 17)
        Me.Label84.Text = "PROFIT GOAL NOTICE"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label84.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(40, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 17)
        Me.Label14.Text = "DOUBLES"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(40, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(136, 17)
        Me.Label18.Text = "WINS / LOSSES"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.Location = New System.Drawing.Point(5, 56)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(171, 17)
        Me.Label39.Text = "BLACKJACKS PLAYER / DEALER"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(5, 187)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(171, 17)
        Me.Label40.Text = "PROFIT GOALS / LOSS LIMITS"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.UseCompatibleTextRendering = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(40, 225)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(136, 17)
        Me.Label42.Text = "DOUBLES WON %"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.UseCompatibleTextRendering = True
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label50.Location = New System.Drawing.Point(40, 244)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(136, 17)
        Me.Label50.Text = "PLAYER BUST %"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.UseCompatibleTextRendering = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(40, 263)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(136, 17)
        Me.Label52.Text = "DEALER BUST %"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label52.UseCompatibleTextRendering = True
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label77.Location = New System.Drawing.Point(40, 282)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(136, 17)
        Me.Label77.Text = "SURRENDER %"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label77.UseCompatibleTextRendering = True
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label78.Location = New System.Drawing.Point(5, 304)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(136, 17)
        Me.Label78.Text = "GAINS / LOSSES"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.UseCompatibleTextRendering = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Lavender
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label35.Location = New System.Drawing.Point(6, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 17)
        Me.Label35.Text = "NUMBER TO RUN"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.UseCompatibleTextRendering = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown2.Location = New System.Drawing.Point(8, 24)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'BetStrategyQuestion
        '
        Me.BetStrategyQuestion.BackgroundImage = Global.Blackjack_Simulation2.My.Resources.Resources.QuestionMarkCircle2Crop
        Me.BetStrategyQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BetStrategyQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.BetStrategyQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BetStrategyQuestion.Location = New System.Drawing.Point(126, 9)
        Me.BetStrategyQuestion.Name = "BetStrategyQuestion"
        Me.BetStrategyQuestion.Size = New System.Drawing.Size(20, 20)
        Me.BetStrategyQuestion.Text = "?"
        Me.BetStrategyQuestion.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton3.Location = New System.Drawing.Point(149, 32)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(110, 18)
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Calculated"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton4.Checked = False
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton4.Location = New System.Drawing.Point(149, 54)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(110, 18)
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Pre-Set"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Lavender
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(2, 2)
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGreen
        Me.Button1.Enabled = True
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(6, 184)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Violet
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.Location = New System.Drawing.Point(92, 184)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 30)
        Me.Button6.Text = "Reset"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button9.Enabled = False
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button9.Location = New System.Drawing.Point(178, 184)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 30)
        Me.Button9.Text = "Stop"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Lavender
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label56.Location = New System.Drawing.Point(40, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(180, 17)
        Me.Label56.Text = "DELAY BETWEEN HANDS"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Lavender
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(17, 64)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 17)
        Me.Label44.Text = "Short"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Lavender
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(185, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.Text = "Long"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.UseCompatibleTextRendering = True
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton1.Checked = False
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton1.Location = New System.Drawing.Point(704, 492)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(104, 18)
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Simulations"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2.Location = New System.Drawing.Point(704, 512)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(104, 18)
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Hands"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'ModeQuestion
        '
        Me.ModeQuestion.BackgroundImage = Global.Blackjack_Simulation2.My.Resources.Resources.QuestionMarkCircle2Crop
        Me.ModeQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ModeQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.ModeQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ModeQuestion.Location = New System.Drawing.Point(812, 492)
        Me.ModeQuestion.Name = "ModeQuestion"
        Me.ModeQuestion.Size = New System.Drawing.Size(20, 20)
        Me.ModeQuestion.Text = "?"
        Me.ModeQuestion.UseVisualStyleBackColor = True
        '
        'DelayQuestion
        '
        Me.DelayQuestion.BackgroundImage = Global.Blackjack_Simulation2.My.Resources.Resources.QuestionMarkCircle2Crop
        Me.DelayQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelayQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.DelayQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelayQuestion.Location = New System.Drawing.Point(938, 532)
        Me.DelayQuestion.Name = "DelayQuestion"
        Me.DelayQuestion.Size = New System.Drawing.Size(20, 20)
        Me.DelayQuestion.Text = "?"
        Me.DelayQuestion.UseVisualStyleBackColor = True
        '
        'ShowOnStartUp
        '
        Me.ShowOnStartUp.CheckOnClick = True
        Me.ShowOnStartUp.Name = "ShowOnStartUp"
        Me.ShowOnStartUp.Size = New System.Drawing.Size(193, 22)
        Me.ShowOnStartUp.Text = "Show Instructions on Startup"
        '
        'RadioButton3, RadioButton4: a right-click opens the bet strategy in use
        '
        Me.RadioButton3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RadioButton4.ContextMenuStrip = Me.ContextMenuStrip1
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
End Class
