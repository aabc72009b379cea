<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.LabelUpCard = New System.Windows.Forms.Label()
        Me.LabelRules = New System.Windows.Forms.Label()
        Me.LabelInsurance = New System.Windows.Forms.Label()
        Me.Option52 = New System.Windows.Forms.Label()
        Me.Insur1 = New System.Windows.Forms.Label()
        Me.Option42 = New System.Windows.Forms.Label()
        Me.Insur2 = New System.Windows.Forms.Label()
        Me.Option53 = New System.Windows.Forms.Label()
        Me.Insur3 = New System.Windows.Forms.Label()
        Me.Option59 = New System.Windows.Forms.Label()
        Me.Option55 = New System.Windows.Forms.Label()
        Me.Insur4 = New System.Windows.Forms.Label()
        Me.Option30 = New System.Windows.Forms.Label()
        Me.Insur5 = New System.Windows.Forms.Label()
        Me.Option32 = New System.Windows.Forms.Label()
        Me.Insur6 = New System.Windows.Forms.Label()
        Me.Option34 = New System.Windows.Forms.Label()
        Me.Insur7 = New System.Windows.Forms.Label()
        Me.Option54 = New System.Windows.Forms.Label()
        Me.Insur8 = New System.Windows.Forms.Label()
        Me.Option58 = New System.Windows.Forms.Label()
        Me.Insur9 = New System.Windows.Forms.Label()
        Me.Option57 = New System.Windows.Forms.Label()
        Me.Insur10 = New System.Windows.Forms.Label()
        Me.Option56 = New System.Windows.Forms.Label()
        Me.Insur11 = New System.Windows.Forms.Label()
        Me.Option60 = New System.Windows.Forms.Label()
        Me.Insur12 = New System.Windows.Forms.Label()
        Me.Option61 = New System.Windows.Forms.Label()
        Me.Insur13 = New System.Windows.Forms.Label()
        Me.Insur14 = New System.Windows.Forms.Label()
        Me.Insur15 = New System.Windows.Forms.Label()
        Me.Option72 = New System.Windows.Forms.Label()
        Me.Insur16 = New System.Windows.Forms.Label()
        Me.Option74 = New System.Windows.Forms.Label()
        Me.Insur17 = New System.Windows.Forms.Label()
        Me.Option76 = New System.Windows.Forms.Label()
        Me.Insur18 = New System.Windows.Forms.Label()
        Me.Option78 = New System.Windows.Forms.Label()
        Me.Insur19 = New System.Windows.Forms.Label()
        Me.Option51 = New System.Windows.Forms.Label()
        Me.Insur20 = New System.Windows.Forms.Label()
        Me.Option48 = New System.Windows.Forms.Label()
        Me.Insur21 = New System.Windows.Forms.Label()
        Me.Option47 = New System.Windows.Forms.Label()
        Me.Insur22 = New System.Windows.Forms.Label()
        Me.Insur23 = New System.Windows.Forms.Label()
        Me.Insur24 = New System.Windows.Forms.Label()
        Me.Option22 = New System.Windows.Forms.Label()
        Me.Option79 = New System.Windows.Forms.Label()
        Me.Insur25 = New System.Windows.Forms.Label()
        Me.Option20 = New System.Windows.Forms.Label()
        Me.Option80 = New System.Windows.Forms.Label()
        Me.Insur26 = New System.Windows.Forms.Label()
        Me.Option81 = New System.Windows.Forms.Label()
        Me.Option18 = New System.Windows.Forms.Label()
        Me.Option82 = New System.Windows.Forms.Label()
        Me.Insur27 = New System.Windows.Forms.Label()
        Me.Option16 = New System.Windows.Forms.Label()
        Me.Option15 = New System.Windows.Forms.Label()
        Me.Insur28 = New System.Windows.Forms.Label()
        Me.Option12 = New System.Windows.Forms.Label()
        Me.Option92 = New System.Windows.Forms.Label()
        Me.Insur29 = New System.Windows.Forms.Label()
        Me.Option9 = New System.Windows.Forms.Label()
        Me.Option93 = New System.Windows.Forms.Label()
        Me.Insur30 = New System.Windows.Forms.Label()
        Me.Option5 = New System.Windows.Forms.Label()
        Me.Option94 = New System.Windows.Forms.Label()
        Me.Insur31 = New System.Windows.Forms.Label()
        Me.Option28 = New System.Windows.Forms.Label()
        Me.Insur32 = New System.Windows.Forms.Label()
        Me.Option3 = New System.Windows.Forms.Label()
        Me.Insur33 = New System.Windows.Forms.Label()
        Me.Option96 = New System.Windows.Forms.Label()
        Me.Insur34 = New System.Windows.Forms.Label()
        Me.Option95 = New System.Windows.Forms.Label()
        Me.InfoLab71 = New System.Windows.Forms.Label()
        Me.InfoLab72 = New System.Windows.Forms.Label()
        Me.InfoLab73 = New System.Windows.Forms.Label()
        Me.InfoLab74 = New System.Windows.Forms.Label()
        Me.InfoLab75 = New System.Windows.Forms.Label()
        Me.InfoLab76 = New System.Windows.Forms.Label()
        Me.InfoLab77 = New System.Windows.Forms.Label()
        Me.InfoLab78 = New System.Windows.Forms.Label()
        Me.InfoLab79 = New System.Windows.Forms.Label()
        Me.InfoLab80 = New System.Windows.Forms.Label()
        Me.InfoLab91 = New System.Windows.Forms.Label()
        Me.InfoLab92 = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.Location = New System.Drawing.Point(10, 8)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(400, 22)
        Me.LabelTitle.Text = "Dealt Hand (2 Cards)"
        Me.LabelTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'LabelUpCard
        '
        Me.LabelUpCard.Location = New System.Drawing.Point(70, 30)
        Me.LabelUpCard.Name = "LabelUpCard"
        Me.LabelUpCard.Size = New System.Drawing.Size(340, 14)
        Me.LabelUpCard.Text = "Dealer's Up Card"
        Me.LabelUpCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRules
        '
        Me.LabelRules.Location = New System.Drawing.Point(534, 30)
        Me.LabelRules.Name = "LabelRules"
        Me.LabelRules.Size = New System.Drawing.Size(230, 14)
        Me.LabelRules.Text = "Game Rules"
        '
        'LabelInsurance
        '
        Me.LabelInsurance.Location = New System.Drawing.Point(412, 30)
        Me.LabelInsurance.Name = "LabelInsurance"
        Me.LabelInsurance.Size = New System.Drawing.Size(30, 14)
        Me.LabelInsurance.Text = "Ins."
        '
        'Option52
        '
        Me.Option52.Location = New System.Drawing.Point(444, 56)
        Me.Option52.Name = "Option52"
        Me.Option52.Size = New System.Drawing.Size(18, 17)
        Me.Option52.Text = "R"
        Me.Option52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur1
        '
        Me.Insur1.Location = New System.Drawing.Point(412, 56)
        Me.Insur1.Name = "Insur1"
        Me.Insur1.Size = New System.Drawing.Size(28, 17)
        Me.Insur1.Text = "-"
        Me.Insur1.BackColor = System.Drawing.Color.Beige
        Me.Insur1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option42
        '
        Me.Option42.Location = New System.Drawing.Point(444, 74)
        Me.Option42.Name = "Option42"
        Me.Option42.Size = New System.Drawing.Size(18, 17)
        Me.Option42.Text = "R"
        Me.Option42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur2
        '
        Me.Insur2.Location = New System.Drawing.Point(412, 74)
        Me.Insur2.Name = "Insur2"
        Me.Insur2.Size = New System.Drawing.Size(28, 17)
        Me.Insur2.Text = "-"
        Me.Insur2.BackColor = System.Drawing.Color.Beige
        Me.Insur2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option53
        '
        Me.Option53.Location = New System.Drawing.Point(444, 92)
        Me.Option53.Name = "Option53"
        Me.Option53.Size = New System.Drawing.Size(18, 17)
        Me.Option53.Text = "R"
        Me.Option53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur3
        '
        Me.Insur3.Location = New System.Drawing.Point(412, 92)
        Me.Insur3.Name = "Insur3"
        Me.Insur3.Size = New System.Drawing.Size(28, 17)
        Me.Insur3.Text = "-"
        Me.Insur3.BackColor = System.Drawing.Color.Beige
        Me.Insur3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option59
        '
        Me.Option59.Location = New System.Drawing.Point(444, 110)
        Me.Option59.Name = "Option59"
        Me.Option59.Size = New System.Drawing.Size(18, 17)
        Me.Option59.Text = "D"
        Me.Option59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option55
        '
        Me.Option55.Location = New System.Drawing.Point(464, 110)
        Me.Option55.Name = "Option55"
        Me.Option55.Size = New System.Drawing.Size(18, 17)
        Me.Option55.Text = "R"
        Me.Option55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur4
        '
        Me.Insur4.Location = New System.Drawing.Point(412, 110)
        Me.Insur4.Name = "Insur4"
        Me.Insur4.Size = New System.Drawing.Size(28, 17)
        Me.Insur4.Text = "-"
        Me.Insur4.BackColor = System.Drawing.Color.Beige
        Me.Insur4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option30
        '
        Me.Option30.Location = New System.Drawing.Point(444, 128)
        Me.Option30.Name = "Option30"
        Me.Option30.Size = New System.Drawing.Size(18, 17)
        Me.Option30.Text = "D"
        Me.Option30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur5
        '
        Me.Insur5.Location = New System.Drawing.Point(412, 128)
        Me.Insur5.Name = "Insur5"
        Me.Insur5.Size = New System.Drawing.Size(28, 17)
        Me.Insur5.Text = "-"
        Me.Insur5.BackColor = System.Drawing.Color.Beige
        Me.Insur5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option32
        '
        Me.Option32.Location = New System.Drawing.Point(444, 146)
        Me.Option32.Name = "Option32"
        Me.Option32.Size = New System.Drawing.Size(18, 17)
        Me.Option32.Text = "D"
        Me.Option32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur6
        '
        Me.Insur6.Location = New System.Drawing.Point(412, 146)
        Me.Insur6.Name = "Insur6"
        Me.Insur6.Size = New System.Drawing.Size(28, 17)
        Me.Insur6.Text = "-"
        Me.Insur6.BackColor = System.Drawing.Color.Beige
        Me.Insur6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option34
        '
        Me.Option34.Location = New System.Drawing.Point(444, 164)
        Me.Option34.Name = "Option34"
        Me.Option34.Size = New System.Drawing.Size(18, 17)
        Me.Option34.Text = "D"
        Me.Option34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur7
        '
        Me.Insur7.Location = New System.Drawing.Point(412, 164)
        Me.Insur7.Name = "Insur7"
        Me.Insur7.Size = New System.Drawing.Size(28, 17)
        Me.Insur7.Text = "-"
        Me.Insur7.BackColor = System.Drawing.Color.Beige
        Me.Insur7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option54
        '
        Me.Option54.Location = New System.Drawing.Point(444, 182)
        Me.Option54.Name = "Option54"
        Me.Option54.Size = New System.Drawing.Size(18, 17)
        Me.Option54.Text = "R"
        Me.Option54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur8
        '
        Me.Insur8.Location = New System.Drawing.Point(412, 182)
        Me.Insur8.Name = "Insur8"
        Me.Insur8.Size = New System.Drawing.Size(28, 17)
        Me.Insur8.Text = "-"
        Me.Insur8.BackColor = System.Drawing.Color.Beige
        Me.Insur8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option58
        '
        Me.Option58.Location = New System.Drawing.Point(444, 200)
        Me.Option58.Name = "Option58"
        Me.Option58.Size = New System.Drawing.Size(18, 17)
        Me.Option58.Text = "R"
        Me.Option58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur9
        '
        Me.Insur9.Location = New System.Drawing.Point(412, 200)
        Me.Insur9.Name = "Insur9"
        Me.Insur9.Size = New System.Drawing.Size(28, 17)
        Me.Insur9.Text = "-"
        Me.Insur9.BackColor = System.Drawing.Color.Beige
        Me.Insur9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option57
        '
        Me.Option57.Location = New System.Drawing.Point(444, 218)
        Me.Option57.Name = "Option57"
        Me.Option57.Size = New System.Drawing.Size(18, 17)
        Me.Option57.Text = "R"
        Me.Option57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur10
        '
        Me.Insur10.Location = New System.Drawing.Point(412, 218)
        Me.Insur10.Name = "Insur10"
        Me.Insur10.Size = New System.Drawing.Size(28, 17)
        Me.Insur10.Text = "-"
        Me.Insur10.BackColor = System.Drawing.Color.Beige
        Me.Insur10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option56
        '
        Me.Option56.Location = New System.Drawing.Point(444, 236)
        Me.Option56.Name = "Option56"
        Me.Option56.Size = New System.Drawing.Size(18, 17)
        Me.Option56.Text = "R"
        Me.Option56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur11
        '
        Me.Insur11.Location = New System.Drawing.Point(412, 236)
        Me.Insur11.Name = "Insur11"
        Me.Insur11.Size = New System.Drawing.Size(28, 17)
        Me.Insur11.Text = "-"
        Me.Insur11.BackColor = System.Drawing.Color.Beige
        Me.Insur11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option60
        '
        Me.Option60.Location = New System.Drawing.Point(444, 254)
        Me.Option60.Name = "Option60"
        Me.Option60.Size = New System.Drawing.Size(18, 17)
        Me.Option60.Text = "R"
        Me.Option60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur12
        '
        Me.Insur12.Location = New System.Drawing.Point(412, 254)
        Me.Insur12.Name = "Insur12"
        Me.Insur12.Size = New System.Drawing.Size(28, 17)
        Me.Insur12.Text = "-"
        Me.Insur12.BackColor = System.Drawing.Color.Beige
        Me.Insur12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option61
        '
        Me.Option61.Location = New System.Drawing.Point(444, 272)
        Me.Option61.Name = "Option61"
        Me.Option61.Size = New System.Drawing.Size(18, 17)
        Me.Option61.Text = "R"
        Me.Option61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur13
        '
        Me.Insur13.Location = New System.Drawing.Point(412, 272)
        Me.Insur13.Name = "Insur13"
        Me.Insur13.Size = New System.Drawing.Size(28, 17)
        Me.Insur13.Text = "-"
        Me.Insur13.BackColor = System.Drawing.Color.Beige
        Me.Insur13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur14
        '
        Me.Insur14.Location = New System.Drawing.Point(412, 290)
        Me.Insur14.Name = "Insur14"
        Me.Insur14.Size = New System.Drawing.Size(28, 17)
        Me.Insur14.Text = "-"
        Me.Insur14.BackColor = System.Drawing.Color.Beige
        Me.Insur14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur15
        '
        Me.Insur15.Location = New System.Drawing.Point(412, 308)
        Me.Insur15.Name = "Insur15"
        Me.Insur15.Size = New System.Drawing.Size(28, 17)
        Me.Insur15.Text = "-"
        Me.Insur15.BackColor = System.Drawing.Color.Beige
        Me.Insur15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option72
        '
        Me.Option72.Location = New System.Drawing.Point(444, 326)
        Me.Option72.Name = "Option72"
        Me.Option72.Size = New System.Drawing.Size(18, 17)
        Me.Option72.Text = "D"
        Me.Option72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur16
        '
        Me.Insur16.Location = New System.Drawing.Point(412, 326)
        Me.Insur16.Name = "Insur16"
        Me.Insur16.Size = New System.Drawing.Size(28, 17)
        Me.Insur16.Text = "-"
        Me.Insur16.BackColor = System.Drawing.Color.Beige
        Me.Insur16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option74
        '
        Me.Option74.Location = New System.Drawing.Point(444, 344)
        Me.Option74.Name = "Option74"
        Me.Option74.Size = New System.Drawing.Size(18, 17)
        Me.Option74.Text = "D"
        Me.Option74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur17
        '
        Me.Insur17.Location = New System.Drawing.Point(412, 344)
        Me.Insur17.Name = "Insur17"
        Me.Insur17.Size = New System.Drawing.Size(28, 17)
        Me.Insur17.Text = "-"
        Me.Insur17.BackColor = System.Drawing.Color.Beige
        Me.Insur17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option76
        '
        Me.Option76.Location = New System.Drawing.Point(444, 362)
        Me.Option76.Name = "Option76"
        Me.Option76.Size = New System.Drawing.Size(18, 17)
        Me.Option76.Text = "D"
        Me.Option76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur18
        '
        Me.Insur18.Location = New System.Drawing.Point(412, 362)
        Me.Insur18.Name = "Insur18"
        Me.Insur18.Size = New System.Drawing.Size(28, 17)
        Me.Insur18.Text = "-"
        Me.Insur18.BackColor = System.Drawing.Color.Beige
        Me.Insur18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option78
        '
        Me.Option78.Location = New System.Drawing.Point(444, 380)
        Me.Option78.Name = "Option78"
        Me.Option78.Size = New System.Drawing.Size(18, 17)
        Me.Option78.Text = "D"
        Me.Option78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur19
        '
        Me.Insur19.Location = New System.Drawing.Point(412, 380)
        Me.Insur19.Name = "Insur19"
        Me.Insur19.Size = New System.Drawing.Size(28, 17)
        Me.Insur19.Text = "-"
        Me.Insur19.BackColor = System.Drawing.Color.Beige
        Me.Insur19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option51
        '
        Me.Option51.Location = New System.Drawing.Point(444, 398)
        Me.Option51.Name = "Option51"
        Me.Option51.Size = New System.Drawing.Size(18, 17)
        Me.Option51.Text = "D"
        Me.Option51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur20
        '
        Me.Insur20.Location = New System.Drawing.Point(412, 398)
        Me.Insur20.Name = "Insur20"
        Me.Insur20.Size = New System.Drawing.Size(28, 17)
        Me.Insur20.Text = "-"
        Me.Insur20.BackColor = System.Drawing.Color.Beige
        Me.Insur20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option48
        '
        Me.Option48.Location = New System.Drawing.Point(444, 416)
        Me.Option48.Name = "Option48"
        Me.Option48.Size = New System.Drawing.Size(18, 17)
        Me.Option48.Text = "D"
        Me.Option48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur21
        '
        Me.Insur21.Location = New System.Drawing.Point(412, 416)
        Me.Insur21.Name = "Insur21"
        Me.Insur21.Size = New System.Drawing.Size(28, 17)
        Me.Insur21.Text = "-"
        Me.Insur21.BackColor = System.Drawing.Color.Beige
        Me.Insur21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option47
        '
        Me.Option47.Location = New System.Drawing.Point(444, 434)
        Me.Option47.Name = "Option47"
        Me.Option47.Size = New System.Drawing.Size(18, 17)
        Me.Option47.Text = "D"
        Me.Option47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur22
        '
        Me.Insur22.Location = New System.Drawing.Point(412, 434)
        Me.Insur22.Name = "Insur22"
        Me.Insur22.Size = New System.Drawing.Size(28, 17)
        Me.Insur22.Text = "-"
        Me.Insur22.BackColor = System.Drawing.Color.Beige
        Me.Insur22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur23
        '
        Me.Insur23.Location = New System.Drawing.Point(412, 452)
        Me.Insur23.Name = "Insur23"
        Me.Insur23.Size = New System.Drawing.Size(28, 17)
        Me.Insur23.Text = "-"
        Me.Insur23.BackColor = System.Drawing.Color.Beige
        Me.Insur23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur24
        '
        Me.Insur24.Location = New System.Drawing.Point(412, 470)
        Me.Insur24.Name = "Insur24"
        Me.Insur24.Size = New System.Drawing.Size(28, 17)
        Me.Insur24.Text = "-"
        Me.Insur24.BackColor = System.Drawing.Color.Beige
        Me.Insur24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option22
        '
        Me.Option22.Location = New System.Drawing.Point(444, 488)
        Me.Option22.Name = "Option22"
        Me.Option22.Size = New System.Drawing.Size(18, 17)
        Me.Option22.Text = "P"
        Me.Option22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option79
        '
        Me.Option79.Location = New System.Drawing.Point(464, 488)
        Me.Option79.Name = "Option79"
        Me.Option79.Size = New System.Drawing.Size(18, 17)
        Me.Option79.Text = "R"
        Me.Option79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur25
        '
        Me.Insur25.Location = New System.Drawing.Point(412, 488)
        Me.Insur25.Name = "Insur25"
        Me.Insur25.Size = New System.Drawing.Size(28, 17)
        Me.Insur25.Text = "-"
        Me.Insur25.BackColor = System.Drawing.Color.Beige
        Me.Insur25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option20
        '
        Me.Option20.Location = New System.Drawing.Point(444, 506)
        Me.Option20.Name = "Option20"
        Me.Option20.Size = New System.Drawing.Size(18, 17)
        Me.Option20.Text = "P"
        Me.Option20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option80
        '
        Me.Option80.Location = New System.Drawing.Point(464, 506)
        Me.Option80.Name = "Option80"
        Me.Option80.Size = New System.Drawing.Size(18, 17)
        Me.Option80.Text = "R"
        Me.Option80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur26
        '
        Me.Insur26.Location = New System.Drawing.Point(412, 506)
        Me.Insur26.Name = "Insur26"
        Me.Insur26.Size = New System.Drawing.Size(28, 17)
        Me.Insur26.Text = "-"
        Me.Insur26.BackColor = System.Drawing.Color.Beige
        Me.Insur26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option81
        '
        Me.Option81.Location = New System.Drawing.Point(444, 524)
        Me.Option81.Name = "Option81"
        Me.Option81.Size = New System.Drawing.Size(18, 17)
        Me.Option81.Text = "D"
        Me.Option81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option18
        '
        Me.Option18.Location = New System.Drawing.Point(464, 524)
        Me.Option18.Name = "Option18"
        Me.Option18.Size = New System.Drawing.Size(18, 17)
        Me.Option18.Text = "P"
        Me.Option18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option82
        '
        Me.Option82.Location = New System.Drawing.Point(484, 524)
        Me.Option82.Name = "Option82"
        Me.Option82.Size = New System.Drawing.Size(18, 17)
        Me.Option82.Text = "R"
        Me.Option82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur27
        '
        Me.Insur27.Location = New System.Drawing.Point(412, 524)
        Me.Insur27.Name = "Insur27"
        Me.Insur27.Size = New System.Drawing.Size(28, 17)
        Me.Insur27.Text = "-"
        Me.Insur27.BackColor = System.Drawing.Color.Beige
        Me.Insur27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option16
        '
        Me.Option16.Location = New System.Drawing.Point(444, 542)
        Me.Option16.Name = "Option16"
        Me.Option16.Size = New System.Drawing.Size(18, 17)
        Me.Option16.Text = "D"
        Me.Option16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option15
        '
        Me.Option15.Location = New System.Drawing.Point(464, 542)
        Me.Option15.Name = "Option15"
        Me.Option15.Size = New System.Drawing.Size(18, 17)
        Me.Option15.Text = "P"
        Me.Option15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur28
        '
        Me.Insur28.Location = New System.Drawing.Point(412, 542)
        Me.Insur28.Name = "Insur28"
        Me.Insur28.Size = New System.Drawing.Size(28, 17)
        Me.Insur28.Text = "-"
        Me.Insur28.BackColor = System.Drawing.Color.Beige
        Me.Insur28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option12
        '
        Me.Option12.Location = New System.Drawing.Point(444, 560)
        Me.Option12.Name = "Option12"
        Me.Option12.Size = New System.Drawing.Size(18, 17)
        Me.Option12.Text = "P"
        Me.Option12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option92
        '
        Me.Option92.Location = New System.Drawing.Point(464, 560)
        Me.Option92.Name = "Option92"
        Me.Option92.Size = New System.Drawing.Size(18, 17)
        Me.Option92.Text = "R"
        Me.Option92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur29
        '
        Me.Insur29.Location = New System.Drawing.Point(412, 560)
        Me.Insur29.Name = "Insur29"
        Me.Insur29.Size = New System.Drawing.Size(28, 17)
        Me.Insur29.Text = "-"
        Me.Insur29.BackColor = System.Drawing.Color.Beige
        Me.Insur29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option9
        '
        Me.Option9.Location = New System.Drawing.Point(444, 578)
        Me.Option9.Name = "Option9"
        Me.Option9.Size = New System.Drawing.Size(18, 17)
        Me.Option9.Text = "P"
        Me.Option9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option93
        '
        Me.Option93.Location = New System.Drawing.Point(464, 578)
        Me.Option93.Name = "Option93"
        Me.Option93.Size = New System.Drawing.Size(18, 17)
        Me.Option93.Text = "R"
        Me.Option93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur30
        '
        Me.Insur30.Location = New System.Drawing.Point(412, 578)
        Me.Insur30.Name = "Insur30"
        Me.Insur30.Size = New System.Drawing.Size(28, 17)
        Me.Insur30.Text = "-"
        Me.Insur30.BackColor = System.Drawing.Color.Beige
        Me.Insur30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option5
        '
        Me.Option5.Location = New System.Drawing.Point(444, 596)
        Me.Option5.Name = "Option5"
        Me.Option5.Size = New System.Drawing.Size(18, 17)
        Me.Option5.Text = "P"
        Me.Option5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option94
        '
        Me.Option94.Location = New System.Drawing.Point(464, 596)
        Me.Option94.Name = "Option94"
        Me.Option94.Size = New System.Drawing.Size(18, 17)
        Me.Option94.Text = "R"
        Me.Option94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur31
        '
        Me.Insur31.Location = New System.Drawing.Point(412, 596)
        Me.Insur31.Name = "Insur31"
        Me.Insur31.Size = New System.Drawing.Size(28, 17)
        Me.Insur31.Text = "-"
        Me.Insur31.BackColor = System.Drawing.Color.Beige
        Me.Insur31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option28
        '
        Me.Option28.Location = New System.Drawing.Point(444, 614)
        Me.Option28.Name = "Option28"
        Me.Option28.Size = New System.Drawing.Size(18, 17)
        Me.Option28.Text = "P"
        Me.Option28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur32
        '
        Me.Insur32.Location = New System.Drawing.Point(412, 614)
        Me.Insur32.Name = "Insur32"
        Me.Insur32.Size = New System.Drawing.Size(28, 17)
        Me.Insur32.Text = "-"
        Me.Insur32.BackColor = System.Drawing.Color.Beige
        Me.Insur32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option3
        '
        Me.Option3.Location = New System.Drawing.Point(444, 632)
        Me.Option3.Name = "Option3"
        Me.Option3.Size = New System.Drawing.Size(18, 17)
        Me.Option3.Text = "P"
        Me.Option3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur33
        '
        Me.Insur33.Location = New System.Drawing.Point(412, 632)
        Me.Insur33.Name = "Insur33"
        Me.Insur33.Size = New System.Drawing.Size(28, 17)
        Me.Insur33.Text = "-"
        Me.Insur33.BackColor = System.Drawing.Color.Beige
        Me.Insur33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option96
        '
        Me.Option96.Location = New System.Drawing.Point(444, 650)
        Me.Option96.Name = "Option96"
        Me.Option96.Size = New System.Drawing.Size(18, 17)
        Me.Option96.Text = "P"
        Me.Option96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Insur34
        '
        Me.Insur34.Location = New System.Drawing.Point(412, 650)
        Me.Insur34.Name = "Insur34"
        Me.Insur34.Size = New System.Drawing.Size(28, 17)
        Me.Insur34.Text = "-"
        Me.Insur34.BackColor = System.Drawing.Color.Beige
        Me.Insur34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Insur34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option95
        '
        Me.Option95.Location = New System.Drawing.Point(412, 44)
        Me.Option95.Name = "Option95"
        Me.Option95.Size = New System.Drawing.Size(28, 10)
        Me.Option95.Text = ""
        Me.Option95.BackColor = System.Drawing.Color.Yellow
        Me.Option95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'InfoLab71
        '
        Me.InfoLab71.Location = New System.Drawing.Point(534, 56)
        Me.InfoLab71.Name = "InfoLab71"
        Me.InfoLab71.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab71.Text = ""
        '
        'InfoLab72
        '
        Me.InfoLab72.Location = New System.Drawing.Point(534, 76)
        Me.InfoLab72.Name = "InfoLab72"
        Me.InfoLab72.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab72.Text = ""
        '
        'InfoLab73
        '
        Me.InfoLab73.Location = New System.Drawing.Point(534, 96)
        Me.InfoLab73.Name = "InfoLab73"
        Me.InfoLab73.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab73.Text = ""
        '
        'InfoLab74
        '
        Me.InfoLab74.Location = New System.Drawing.Point(534, 116)
        Me.InfoLab74.Name = "InfoLab74"
        Me.InfoLab74.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab74.Text = ""
        '
        'InfoLab75
        '
        Me.InfoLab75.Location = New System.Drawing.Point(534, 136)
        Me.InfoLab75.Name = "InfoLab75"
        Me.InfoLab75.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab75.Text = ""
        '
        'InfoLab76
        '
        Me.InfoLab76.Location = New System.Drawing.Point(534, 156)
        Me.InfoLab76.Name = "InfoLab76"
        Me.InfoLab76.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab76.Text = ""
        '
        'InfoLab77
        '
        Me.InfoLab77.Location = New System.Drawing.Point(534, 176)
        Me.InfoLab77.Name = "InfoLab77"
        Me.InfoLab77.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab77.Text = ""
        '
        'InfoLab78
        '
        Me.InfoLab78.Location = New System.Drawing.Point(534, 196)
        Me.InfoLab78.Name = "InfoLab78"
        Me.InfoLab78.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab78.Text = ""
        '
        'InfoLab79
        '
        Me.InfoLab79.Location = New System.Drawing.Point(534, 216)
        Me.InfoLab79.Name = "InfoLab79"
        Me.InfoLab79.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab79.Text = ""
        '
        'InfoLab80
        '
        Me.InfoLab80.Location = New System.Drawing.Point(534, 236)
        Me.InfoLab80.Name = "InfoLab80"
        Me.InfoLab80.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab80.Text = ""
        '
        'InfoLab91
        '
        Me.InfoLab91.Location = New System.Drawing.Point(534, 256)
        Me.InfoLab91.Name = "InfoLab91"
        Me.InfoLab91.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab91.Text = ""
        '
        'InfoLab92
        '
        Me.InfoLab92.Location = New System.Drawing.Point(534, 276)
        Me.InfoLab92.Name = "InfoLab92"
        Me.InfoLab92.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab92.Text = ""
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(664, 676)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(100, 30)
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'Form3
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(774, 718)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.LabelUpCard)
        Me.Controls.Add(Me.LabelRules)
        Me.Controls.Add(Me.LabelInsurance)
        Me.Controls.Add(Me.Option52)
        Me.Controls.Add(Me.Insur1)
        Me.Controls.Add(Me.Option42)
        Me.Controls.Add(Me.Insur2)
        Me.Controls.Add(Me.Option53)
        Me.Controls.Add(Me.Insur3)
        Me.Controls.Add(Me.Option59)
        Me.Controls.Add(Me.Option55)
        Me.Controls.Add(Me.Insur4)
        Me.Controls.Add(Me.Option30)
        Me.Controls.Add(Me.Insur5)
        Me.Controls.Add(Me.Option32)
        Me.Controls.Add(Me.Insur6)
        Me.Controls.Add(Me.Option34)
        Me.Controls.Add(Me.Insur7)
        Me.Controls.Add(Me.Option54)
        Me.Controls.Add(Me.Insur8)
        Me.Controls.Add(Me.Option58)
        Me.Controls.Add(Me.Insur9)
        Me.Controls.Add(Me.Option57)
        Me.Controls.Add(Me.Insur10)
        Me.Controls.Add(Me.Option56)
        Me.Controls.Add(Me.Insur11)
        Me.Controls.Add(Me.Option60)
        Me.Controls.Add(Me.Insur12)
        Me.Controls.Add(Me.Option61)
        Me.Controls.Add(Me.Insur13)
        Me.Controls.Add(Me.Insur14)
        Me.Controls.Add(Me.Insur15)
        Me.Controls.Add(Me.Option72)
        Me.Controls.Add(Me.Insur16)
        Me.Controls.Add(Me.Option74)
        Me.Controls.Add(Me.Insur17)
        Me.Controls.Add(Me.Option76)
        Me.Controls.Add(Me.Insur18)
        Me.Controls.Add(Me.Option78)
        Me.Controls.Add(Me.Insur19)
        Me.Controls.Add(Me.Option51)
        Me.Controls.Add(Me.Insur20)
        Me.Controls.Add(Me.Option48)
        Me.Controls.Add(Me.Insur21)
        Me.Controls.Add(Me.Option47)
        Me.Controls.Add(Me.Insur22)
        Me.Controls.Add(Me.Insur23)
        Me.Controls.Add(Me.Insur24)
        Me.Controls.Add(Me.Option22)
        Me.Controls.Add(Me.Option79)
        Me.Controls.Add(Me.Insur25)
        Me.Controls.Add(Me.Option20)
        Me.Controls.Add(Me.Option80)
        Me.Controls.Add(Me.Insur26)
        Me.Controls.Add(Me.Option81)
        Me.Controls.Add(Me.Option18)
        Me.Controls.Add(Me.Option82)
        Me.Controls.Add(Me.Insur27)
        Me.Controls.Add(Me.Option16)
        Me.Controls.Add(Me.Option15)
        Me.Controls.Add(Me.Insur28)
        Me.Controls.Add(Me.Option12)
        Me.Controls.Add(Me.Option92)
        Me.Controls.Add(Me.Insur29)
        Me.Controls.Add(Me.Option9)
        Me.Controls.Add(Me.Option93)
        Me.Controls.Add(Me.Insur30)
        Me.Controls.Add(Me.Option5)
        Me.Controls.Add(Me.Option94)
        Me.Controls.Add(Me.Insur31)
        Me.Controls.Add(Me.Option28)
        Me.Controls.Add(Me.Insur32)
        Me.Controls.Add(Me.Option3)
        Me.Controls.Add(Me.Insur33)
        Me.Controls.Add(Me.Option96)
        Me.Controls.Add(Me.Insur34)
        Me.Controls.Add(Me.Option95)
        Me.Controls.Add(Me.InfoLab71)
        Me.Controls.Add(Me.InfoLab72)
        Me.Controls.Add(Me.InfoLab73)
        Me.Controls.Add(Me.InfoLab74)
        Me.Controls.Add(Me.InfoLab75)
        Me.Controls.Add(Me.InfoLab76)
        Me.Controls.Add(Me.InfoLab77)
        Me.Controls.Add(Me.InfoLab78)
        Me.Controls.Add(Me.InfoLab79)
        Me.Controls.Add(Me.InfoLab80)
        Me.Controls.Add(Me.InfoLab91)
        Me.Controls.Add(Me.InfoLab92)
        Me.Controls.Add(Me.ButtonClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dealt Hand (2 Cards)"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelUpCard As System.Windows.Forms.Label
    Friend WithEvents LabelRules As System.Windows.Forms.Label
    Friend WithEvents LabelInsurance As System.Windows.Forms.Label
    Friend WithEvents Option52 As System.Windows.Forms.Label
    Friend WithEvents Insur1 As System.Windows.Forms.Label
    Friend WithEvents Option42 As System.Windows.Forms.Label
    Friend WithEvents Insur2 As System.Windows.Forms.Label
    Friend WithEvents Option53 As System.Windows.Forms.Label
    Friend WithEvents Insur3 As System.Windows.Forms.Label
    Friend WithEvents Option59 As System.Windows.Forms.Label
    Friend WithEvents Option55 As System.Windows.Forms.Label
    Friend WithEvents Insur4 As System.Windows.Forms.Label
    Friend WithEvents Option30 As System.Windows.Forms.Label
    Friend WithEvents Insur5 As System.Windows.Forms.Label
    Friend WithEvents Option32 As System.Windows.Forms.Label
    Friend WithEvents Insur6 As System.Windows.Forms.Label
    Friend WithEvents Option34 As System.Windows.Forms.Label
    Friend WithEvents Insur7 As System.Windows.Forms.Label
    Friend WithEvents Option54 As System.Windows.Forms.Label
    Friend WithEvents Insur8 As System.Windows.Forms.Label
    Friend WithEvents Option58 As System.Windows.Forms.Label
    Friend WithEvents Insur9 As System.Windows.Forms.Label
    Friend WithEvents Option57 As System.Windows.Forms.Label
    Friend WithEvents Insur10 As System.Windows.Forms.Label
    Friend WithEvents Option56 As System.Windows.Forms.Label
    Friend WithEvents Insur11 As System.Windows.Forms.Label
    Friend WithEvents Option60 As System.Windows.Forms.Label
    Friend WithEvents Insur12 As System.Windows.Forms.Label
    Friend WithEvents Option61 As System.Windows.Forms.Label
    Friend WithEvents Insur13 As System.Windows.Forms.Label
    Friend WithEvents Insur14 As System.Windows.Forms.Label
    Friend WithEvents Insur15 As System.Windows.Forms.Label
    Friend WithEvents Option72 As System.Windows.Forms.Label
    Friend WithEvents Insur16 As System.Windows.Forms.Label
    Friend WithEvents Option74 As System.Windows.Forms.Label
    Friend WithEvents Insur17 As System.Windows.Forms.Label
    Friend WithEvents Option76 As System.Windows.Forms.Label
    Friend WithEvents Insur18 As System.Windows.Forms.Label
    Friend WithEvents Option78 As System.Windows.Forms.Label
    Friend WithEvents Insur19 As System.Windows.Forms.Label
    Friend WithEvents Option51 As System.Windows.Forms.Label
    Friend WithEvents Insur20 As System.Windows.Forms.Label
    Friend WithEvents Option48 As System.Windows.Forms.Label
    Friend WithEvents Insur21 As System.Windows.Forms.Label
    Friend WithEvents Option47 As System.Windows.Forms.Label
    Friend WithEvents Insur22 As System.Windows.Forms.Label
    Friend WithEvents Insur23 As System.Windows.Forms.Label
    Friend WithEvents Insur24 As System.Windows.Forms.Label
    Friend WithEvents Option22 As System.Windows.Forms.Label
    Friend WithEvents Option79 As System.Windows.Forms.Label
    Friend WithEvents Insur25 As System.Windows.Forms.Label
    Friend WithEvents Option20 As System.Windows.Forms.Label
    Friend WithEvents Option80 As System.Windows.Forms.Label
    Friend WithEvents Insur26 As System.Windows.Forms.Label
    Friend WithEvents Option81 As System.Windows.Forms.Label
    Friend WithEvents Option18 As System.Windows.Forms.Label
    Friend WithEvents Option82 As System.Windows.Forms.Label
    Friend WithEvents Insur27 As System.Windows.Forms.Label
    Friend WithEvents Option16 As System.Windows.Forms.Label
    Friend WithEvents Option15 As System.Windows.Forms.Label
    Friend WithEvents Insur28 As System.Windows.Forms.Label
    Friend WithEvents Option12 As System.Windows.Forms.Label
    Friend WithEvents Option92 As System.Windows.Forms.Label
    Friend WithEvents Insur29 As System.Windows.Forms.Label
    Friend WithEvents Option9 As System.Windows.Forms.Label
    Friend WithEvents Option93 As System.Windows.Forms.Label
    Friend WithEvents Insur30 As System.Windows.Forms.Label
    Friend WithEvents Option5 As System.Windows.Forms.Label
    Friend WithEvents Option94 As System.Windows.Forms.Label
    Friend WithEvents Insur31 As System.Windows.Forms.Label
    Friend WithEvents Option28 As System.Windows.Forms.Label
    Friend WithEvents Insur32 As System.Windows.Forms.Label
    Friend WithEvents Option3 As System.Windows.Forms.Label
    Friend WithEvents Insur33 As System.Windows.Forms.Label
    Friend WithEvents Option96 As System.Windows.Forms.Label
    Friend WithEvents Insur34 As System.Windows.Forms.Label
    Friend WithEvents Option95 As System.Windows.Forms.Label
    Friend WithEvents InfoLab71 As System.Windows.Forms.Label
    Friend WithEvents InfoLab72 As System.Windows.Forms.Label
    Friend WithEvents InfoLab73 As System.Windows.Forms.Label
    Friend WithEvents InfoLab74 As System.Windows.Forms.Label
    Friend WithEvents InfoLab75 As System.Windows.Forms.Label
    Friend WithEvents InfoLab76 As System.Windows.Forms.Label
    Friend WithEvents InfoLab77 As System.Windows.Forms.Label
    Friend WithEvents InfoLab78 As System.Windows.Forms.Label
    Friend WithEvents InfoLab79 As System.Windows.Forms.Label
    Friend WithEvents InfoLab80 As System.Windows.Forms.Label
    Friend WithEvents InfoLab91 As System.Windows.Forms.Label
    Friend WithEvents InfoLab92 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
