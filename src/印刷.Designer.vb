Partial Class 印刷
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents sitei As System.Windows.Forms.RadioButton
    Friend WithEvents PageNumberBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents innsatu As System.Drawing.Printing.PrintDocument
    Friend WithEvents TitleBox As System.Windows.Forms.RichTextBox
    Friend WithEvents hizuke As System.Windows.Forms.Label
    Friend WithEvents simei As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents basuryoukinn As System.Windows.Forms.Label
    Friend WithEvents kousokuryoukinn As System.Windows.Forms.Label
    Friend WithEvents DayCountValue As System.Windows.Forms.Label
    Friend WithEvents basugoukeiryoukinn As System.Windows.Forms.Label
    Friend WithEvents Lkodomo As System.Windows.Forms.Label
    Friend WithEvents Lotona As System.Windows.Forms.Label
    Friend WithEvents ChildCountValue As System.Windows.Forms.Label
    Friend WithEvents AdultCountValue As System.Windows.Forms.Label
    Friend WithEvents syousai1 As System.Windows.Forms.TextBox
    Friend WithEvents syousai2 As System.Windows.Forms.TextBox
    Friend WithEvents syousai3 As System.Windows.Forms.RichTextBox
    Friend WithEvents SavedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents hito1 As System.Windows.Forms.ComboBox
    Friend WithEvents DayOneOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DayOneReturnCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DayTwoOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DayTwoReturnCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DayThreeOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DayThreeReturnCheck As System.Windows.Forms.CheckBox
    Friend WithEvents innsatubotann As System.Windows.Forms.Button
    Friend WithEvents subete As System.Windows.Forms.RadioButton
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DayThreeReturnCheck = New System.Windows.Forms.CheckBox()
        Me.DayThreeOutCheck = New System.Windows.Forms.CheckBox()
        Me.DayTwoReturnCheck = New System.Windows.Forms.CheckBox()
        Me.DayTwoOutCheck = New System.Windows.Forms.CheckBox()
        Me.DayOneReturnCheck = New System.Windows.Forms.CheckBox()
        Me.DayOneOutCheck = New System.Windows.Forms.CheckBox()
        Me.hito1 = New System.Windows.Forms.ComboBox()
        Me.SavedCheck = New System.Windows.Forms.CheckBox()
        Me.syousai2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.syousai1 = New System.Windows.Forms.TextBox()
        Me.Lkodomo = New System.Windows.Forms.Label()
        Me.Lotona = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ChildCountValue = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.AdultCountValue = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.basugoukeiryoukinn = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DayCountValue = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.kousokuryoukinn = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.basuryoukinn = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.hizuke = New System.Windows.Forms.Label()
        Me.syousai3 = New System.Windows.Forms.RichTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.simei = New System.Windows.Forms.Label()
        Me.TitleBox = New System.Windows.Forms.RichTextBox()
        Me.innsatubotann = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.subete = New System.Windows.Forms.RadioButton()
        Me.sitei = New System.Windows.Forms.RadioButton()
        Me.PageNumberBox = New System.Windows.Forms.NumericUpDown()
        Me.innsatu = New System.Drawing.Printing.PrintDocument()
        Me.Panel1.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PageNumberBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.DayThreeReturnCheck)
        Me.Panel1.Controls.Add(Me.DayThreeOutCheck)
        Me.Panel1.Controls.Add(Me.DayTwoReturnCheck)
        Me.Panel1.Controls.Add(Me.DayTwoOutCheck)
        Me.Panel1.Controls.Add(Me.DayOneReturnCheck)
        Me.Panel1.Controls.Add(Me.DayOneOutCheck)
        Me.Panel1.Controls.Add(Me.hito1)
        Me.Panel1.Controls.Add(Me.SavedCheck)
        Me.Panel1.Controls.Add(Me.syousai2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel16)
        Me.Panel1.Controls.Add(Me.syousai1)
        Me.Panel1.Controls.Add(Me.Lkodomo)
        Me.Panel1.Controls.Add(Me.Lotona)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.ChildCountValue)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.AdultCountValue)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.basugoukeiryoukinn)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.DayCountValue)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.kousokuryoukinn)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.basuryoukinn)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.hizuke)
        Me.Panel1.Controls.Add(Me.syousai3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.simei)
        Me.Panel1.Controls.Add(Me.TitleBox)
        Me.Panel1.Location = New System.Drawing.Point(72, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(456, 560)
        Me.Panel1.TabIndex = 0
        '
        'DayThreeReturnCheck
        '
        Me.DayThreeReturnCheck.Location = New System.Drawing.Point(360, 328)
        Me.DayThreeReturnCheck.Name = "DayThreeReturnCheck"
        Me.DayThreeReturnCheck.Size = New System.Drawing.Size(40, 16)
        Me.DayThreeReturnCheck.TabIndex = 42
        Me.DayThreeReturnCheck.Text = "16"
        Me.DayThreeReturnCheck.Visible = False
        '
        'DayThreeOutCheck
        '
        Me.DayThreeOutCheck.Location = New System.Drawing.Point(320, 328)
        Me.DayThreeOutCheck.Name = "DayThreeOutCheck"
        Me.DayThreeOutCheck.Size = New System.Drawing.Size(40, 16)
        Me.DayThreeOutCheck.TabIndex = 41
        Me.DayThreeOutCheck.Text = "15"
        Me.DayThreeOutCheck.Visible = False
        '
        'DayTwoReturnCheck
        '
        Me.DayTwoReturnCheck.Location = New System.Drawing.Point(272, 328)
        Me.DayTwoReturnCheck.Name = "DayTwoReturnCheck"
        Me.DayTwoReturnCheck.Size = New System.Drawing.Size(40, 16)
        Me.DayTwoReturnCheck.TabIndex = 40
        Me.DayTwoReturnCheck.Text = "14"
        Me.DayTwoReturnCheck.Visible = False
        '
        'DayTwoOutCheck
        '
        Me.DayTwoOutCheck.Location = New System.Drawing.Point(360, 312)
        Me.DayTwoOutCheck.Name = "DayTwoOutCheck"
        Me.DayTwoOutCheck.Size = New System.Drawing.Size(40, 16)
        Me.DayTwoOutCheck.TabIndex = 39
        Me.DayTwoOutCheck.Text = "13"
        Me.DayTwoOutCheck.Visible = False
        '
        'DayOneReturnCheck
        '
        Me.DayOneReturnCheck.Location = New System.Drawing.Point(320, 312)
        Me.DayOneReturnCheck.Name = "DayOneReturnCheck"
        Me.DayOneReturnCheck.Size = New System.Drawing.Size(40, 16)
        Me.DayOneReturnCheck.TabIndex = 38
        Me.DayOneReturnCheck.Text = "12"
        Me.DayOneReturnCheck.Visible = False
        '
        'DayOneOutCheck
        '
        Me.DayOneOutCheck.Location = New System.Drawing.Point(272, 312)
        Me.DayOneOutCheck.Name = "DayOneOutCheck"
        Me.DayOneOutCheck.Size = New System.Drawing.Size(40, 16)
        Me.DayOneOutCheck.TabIndex = 37
        Me.DayOneOutCheck.Text = "11"
        Me.DayOneOutCheck.Visible = False
        '
        'hito1
        '
        Me.hito1.Items.AddRange(New Object() {"大人", "子供", "無料"})
        Me.hito1.Location = New System.Drawing.Point(288, 280)
        Me.hito1.Name = "hito1"
        Me.hito1.Size = New System.Drawing.Size(72, 20)
        Me.hito1.TabIndex = 36
        Me.hito1.Visible = False
        '
        'SavedCheck
        '
        Me.SavedCheck.Location = New System.Drawing.Point(288, 256)
        Me.SavedCheck.Name = "SavedCheck"
        Me.SavedCheck.Size = New System.Drawing.Size(40, 16)
        Me.SavedCheck.TabIndex = 35
        Me.SavedCheck.Visible = False
        '
        'syousai2
        '
        Me.syousai2.Location = New System.Drawing.Point(64, 424)
        Me.syousai2.Multiline = True
        Me.syousai2.Name = "syousai2"
        Me.syousai2.Size = New System.Drawing.Size(320, 19)
        Me.syousai2.TabIndex = 34
        Me.syousai2.Text = "※、詳細があれば入力してください"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(344, 392)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "￥"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(256, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "請求額"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(96, 400)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "0"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(48, 400)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "回数："
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label28)
        Me.Panel16.Location = New System.Drawing.Point(40, 256)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(88, 24)
        Me.Panel16.TabIndex = 29
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 16)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "◆請求明細"
        '
        'syousai1
        '
        Me.syousai1.Location = New System.Drawing.Point(64, 216)
        Me.syousai1.Multiline = True
        Me.syousai1.Name = "syousai1"
        Me.syousai1.Size = New System.Drawing.Size(320, 19)
        Me.syousai1.TabIndex = 28
        Me.syousai1.Text = "※、詳細があれば入力してください"
        '
        'Lkodomo
        '
        Me.Lkodomo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lkodomo.Location = New System.Drawing.Point(344, 192)
        Me.Lkodomo.Name = "Lkodomo"
        Me.Lkodomo.Size = New System.Drawing.Size(56, 16)
        Me.Lkodomo.TabIndex = 27
        Me.Lkodomo.Text = "￥"
        '
        'Lotona
        '
        Me.Lotona.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lotona.Location = New System.Drawing.Point(344, 168)
        Me.Lotona.Name = "Lotona"
        Me.Lotona.Size = New System.Drawing.Size(56, 16)
        Me.Lotona.TabIndex = 26
        Me.Lotona.Text = "￥"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(248, 192)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 16)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "子供料金："
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(248, 168)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 16)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "大人料金："
        '
        'ChildCountValue
        '
        Me.ChildCountValue.Location = New System.Drawing.Point(344, 144)
        Me.ChildCountValue.Name = "ChildCountValue"
        Me.ChildCountValue.Size = New System.Drawing.Size(48, 16)
        Me.ChildCountValue.TabIndex = 23
        Me.ChildCountValue.Text = "人"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(248, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "子供片道利用者："
        '
        'AdultCountValue
        '
        Me.AdultCountValue.Location = New System.Drawing.Point(344, 120)
        Me.AdultCountValue.Name = "AdultCountValue"
        Me.AdultCountValue.Size = New System.Drawing.Size(48, 16)
        Me.AdultCountValue.TabIndex = 21
        Me.AdultCountValue.Text = "人"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(248, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "大人片道利用者："
        '
        'basugoukeiryoukinn
        '
        Me.basugoukeiryoukinn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.basugoukeiryoukinn.Location = New System.Drawing.Point(160, 192)
        Me.basugoukeiryoukinn.Name = "basugoukeiryoukinn"
        Me.basugoukeiryoukinn.Size = New System.Drawing.Size(56, 16)
        Me.basugoukeiryoukinn.TabIndex = 19
        Me.basugoukeiryoukinn.Text = "￥"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(48, 192)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 16)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "バス合計料金："
        '
        'DayCountValue
        '
        Me.DayCountValue.Location = New System.Drawing.Point(160, 168)
        Me.DayCountValue.Name = "DayCountValue"
        Me.DayCountValue.Size = New System.Drawing.Size(48, 16)
        Me.DayCountValue.TabIndex = 17
        Me.DayCountValue.Text = "3"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(48, 168)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 16)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "日　　　　　数："
        '
        'kousokuryoukinn
        '
        Me.kousokuryoukinn.Location = New System.Drawing.Point(160, 144)
        Me.kousokuryoukinn.Name = "kousokuryoukinn"
        Me.kousokuryoukinn.Size = New System.Drawing.Size(48, 16)
        Me.kousokuryoukinn.TabIndex = 15
        Me.kousokuryoukinn.Text = "￥"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(48, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 16)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "高速料金（一往復）："
        '
        'basuryoukinn
        '
        Me.basuryoukinn.Location = New System.Drawing.Point(160, 120)
        Me.basuryoukinn.Name = "basuryoukinn"
        Me.basuryoukinn.Size = New System.Drawing.Size(48, 16)
        Me.basuryoukinn.TabIndex = 13
        Me.basuryoukinn.Text = "￥"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(48, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 16)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "バス料金（一往復）："
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label6)
        Me.Panel15.Location = New System.Drawing.Point(40, 88)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(160, 24)
        Me.Panel15.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "◆バス会社からの請求額"
        '
        'hizuke
        '
        Me.hizuke.Location = New System.Drawing.Point(344, 48)
        Me.hizuke.Name = "hizuke"
        Me.hizuke.Size = New System.Drawing.Size(96, 16)
        Me.hizuke.TabIndex = 9
        Me.hizuke.Text = "日付"
        '
        'syousai3
        '
        Me.syousai3.Location = New System.Drawing.Point(64, 456)
        Me.syousai3.Name = "syousai3"
        Me.syousai3.Size = New System.Drawing.Size(320, 88)
        Me.syousai3.TabIndex = 8
        Me.syousai3.Text = "※、詳細があれば入力してください"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel13)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Location = New System.Drawing.Point(48, 288)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(192, 96)
        Me.Panel2.TabIndex = 7
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(128, 48)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(64, 24)
        Me.Panel13.TabIndex = 10
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(128, 24)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(64, 24)
        Me.Panel12.TabIndex = 9
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(63, 72)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(65, 24)
        Me.Panel11.TabIndex = 8
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(64, 48)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(64, 24)
        Me.Panel10.TabIndex = 7
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(64, 24)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(64, 24)
        Me.Panel9.TabIndex = 6
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Location = New System.Drawing.Point(128, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(64, 24)
        Me.Panel8.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 16)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "帰り"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Location = New System.Drawing.Point(64, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(64, 24)
        Me.Panel7.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "行き"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Location = New System.Drawing.Point(0, 72)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(64, 24)
        Me.Panel6.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "3日目"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Location = New System.Drawing.Point(0, 48)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(64, 24)
        Me.Panel5.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "2日目"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(64, 24)
        Me.Panel4.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "1日目"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(64, 24)
        Me.Panel3.TabIndex = 0
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(128, 72)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(64, 24)
        Me.Panel14.TabIndex = 11
        '
        'simei
        '
        Me.simei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.simei.Location = New System.Drawing.Point(24, 56)
        Me.simei.Name = "simei"
        Me.simei.Size = New System.Drawing.Size(160, 16)
        Me.simei.TabIndex = 6
        Me.simei.Text = "氏名"
        '
        'TitleBox
        '
        Me.TitleBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleBox.Location = New System.Drawing.Point(96, 16)
        Me.TitleBox.Name = "TitleBox"
        Me.TitleBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TitleBox.Size = New System.Drawing.Size(288, 24)
        Me.TitleBox.TabIndex = 0
        Me.TitleBox.Text = "題を入力してください"
        '
        'innsatubotann
        '
        Me.innsatubotann.Location = New System.Drawing.Point(248, 600)
        Me.innsatubotann.Name = "innsatubotann"
        Me.innsatubotann.Size = New System.Drawing.Size(88, 32)
        Me.innsatubotann.TabIndex = 1
        Me.innsatubotann.Text = "印刷"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(400, 600)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "キャンセル"
        '
        'subete
        '
        Me.subete.Checked = True
        Me.subete.Location = New System.Drawing.Point(88, 592)
        Me.subete.Name = "subete"
        Me.subete.Size = New System.Drawing.Size(72, 16)
        Me.subete.TabIndex = 3
        Me.subete.TabStop = True
        Me.subete.Text = "全て印刷"
        '
        'sitei
        '
        Me.sitei.Location = New System.Drawing.Point(88, 616)
        Me.sitei.Name = "sitei"
        Me.sitei.Size = New System.Drawing.Size(80, 16)
        Me.sitei.TabIndex = 4
        Me.sitei.Text = "ページ指定"
        '
        'PageNumberBox
        '
        Me.PageNumberBox.Enabled = False
        Me.PageNumberBox.Location = New System.Drawing.Point(176, 614)
        Me.PageNumberBox.Name = "PageNumberBox"
        Me.PageNumberBox.Size = New System.Drawing.Size(40, 19)
        Me.PageNumberBox.TabIndex = 5
        Me.PageNumberBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'innsatu
        '
        '
        '印刷
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(576, 678)
        Me.Controls.Add(Me.PageNumberBox)
        Me.Controls.Add(Me.sitei)
        Me.Controls.Add(Me.subete)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.innsatubotann)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "印刷"
        Me.ShowInTaskbar = False
        Me.Text = "印刷"
        Me.Panel1.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.PageNumberBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
