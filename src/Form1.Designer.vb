Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel33 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel34 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel35 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel36 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel37 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel38 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel39 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel40 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel41 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel42 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LinkLabel41 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel40 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel39 = New System.Windows.Forms.LinkLabel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LinkLabel42 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel35 = New System.Windows.Forms.LinkLabel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.LinkLabel36 = New System.Windows.Forms.LinkLabel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.LinkLabel37 = New System.Windows.Forms.LinkLabel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LinkLabel38 = New System.Windows.Forms.LinkLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel7
        '
        Me.LinkLabel7.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel7.Location = New System.Drawing.Point(8, 144)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel7.TabIndex = 6
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "七話・ごめんなさい"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel6.Location = New System.Drawing.Point(8, 120)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel6.TabIndex = 5
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "六話・お葉書紹介"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel5
        '
        Me.LinkLabel5.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel5.Location = New System.Drawing.Point(8, 96)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel5.TabIndex = 4
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "五話・前回お詫び"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel4
        '
        Me.LinkLabel4.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(8, 72)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(104, 16)
        Me.LinkLabel4.TabIndex = 3
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "四話・昔の思い出2"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel3
        '
        Me.LinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(8, 48)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(64, 16)
        Me.LinkLabel3.TabIndex = 2
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "三話・臨時"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(120, 16)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "一話・偽古畑の登場"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel2
        '
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(8, 24)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(104, 16)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "二話・昔の思い出"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel10
        '
        Me.LinkLabel10.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel10.Location = New System.Drawing.Point(344, 96)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(128, 16)
        Me.LinkLabel10.TabIndex = 2
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "二十六話・オニ・・オニ・・"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel9.Location = New System.Drawing.Point(344, 72)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel9.TabIndex = 1
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "二十五話・お茶"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel8.Location = New System.Drawing.Point(344, 48)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel8.TabIndex = 0
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "二十四話・金"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel20
        '
        Me.LinkLabel20.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel20.Location = New System.Drawing.Point(152, 144)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(168, 16)
        Me.LinkLabel20.TabIndex = 9
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "十八話・何言っている？⑤15禁"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel19.Location = New System.Drawing.Point(152, 120)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(152, 16)
        Me.LinkLabel19.TabIndex = 8
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "十七話・何起きてる？15禁"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel18.Location = New System.Drawing.Point(152, 96)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(152, 16)
        Me.LinkLabel18.TabIndex = 7
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "十六話・何起きてる？④15禁"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel17.Location = New System.Drawing.Point(152, 72)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(152, 16)
        Me.LinkLabel17.TabIndex = 6
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "十五話・何起きてる？③15禁"
        Me.LinkLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel16
        '
        Me.LinkLabel16.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel16.Location = New System.Drawing.Point(152, 48)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(120, 16)
        Me.LinkLabel16.TabIndex = 5
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "十三話・何起きてる？"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel15.Location = New System.Drawing.Point(152, 24)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(104, 16)
        Me.LinkLabel15.TabIndex = 4
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "十二話・オチがない"
        Me.LinkLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel14
        '
        Me.LinkLabel14.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel14.Location = New System.Drawing.Point(152, 0)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(104, 16)
        Me.LinkLabel14.TabIndex = 3
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "十一話・某サイト様"
        Me.LinkLabel14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LinkLabel13
        '
        Me.LinkLabel13.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel13.Location = New System.Drawing.Point(8, 216)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel13.TabIndex = 2
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "十話・このサイト"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel12.Location = New System.Drawing.Point(8, 192)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel12.TabIndex = 1
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "九話・祝一ヶ月御礼"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel11.Location = New System.Drawing.Point(8, 168)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(64, 16)
        Me.LinkLabel11.TabIndex = 0
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "八話・包茎"
        '
        'LinkLabel25
        '
        Me.LinkLabel25.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel25.Location = New System.Drawing.Point(344, 24)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(152, 16)
        Me.LinkLabel25.TabIndex = 4
        Me.LinkLabel25.TabStop = True
        Me.LinkLabel25.Text = "二十三話・バナー広告とは？"
        Me.LinkLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel24
        '
        Me.LinkLabel24.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel24.Location = New System.Drawing.Point(344, 0)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(104, 16)
        Me.LinkLabel24.TabIndex = 3
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "二十二話・怖い話2"
        Me.LinkLabel24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LinkLabel23
        '
        Me.LinkLabel23.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel23.Location = New System.Drawing.Point(152, 216)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel23.TabIndex = 2
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "二十一話・怖い話"
        '
        'LinkLabel22
        '
        Me.LinkLabel22.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel22.Location = New System.Drawing.Point(152, 192)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel22.TabIndex = 1
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "二十話・話題CM"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel21.Location = New System.Drawing.Point(152, 168)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(128, 16)
        Me.LinkLabel21.TabIndex = 0
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "十九話・鶴瓶逮捕15禁"
        '
        'LinkLabel28
        '
        Me.LinkLabel28.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel28.Location = New System.Drawing.Point(8, 8)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel28.TabIndex = 2
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "一話・初登場"
        '
        'LinkLabel27
        '
        Me.LinkLabel27.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel27.Location = New System.Drawing.Point(8, 104)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel27.TabIndex = 1
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "五話・怖い話"
        '
        'LinkLabel26
        '
        Me.LinkLabel26.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel26.Location = New System.Drawing.Point(8, 80)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(120, 16)
        Me.LinkLabel26.TabIndex = 0
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "四話・タトゥー出演拒否"
        '
        'LinkLabel30
        '
        Me.LinkLabel30.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel30.Location = New System.Drawing.Point(8, 8)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel30.TabIndex = 1
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "一話・初登場"
        '
        'LinkLabel29
        '
        Me.LinkLabel29.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel29.Location = New System.Drawing.Point(8, 32)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(104, 16)
        Me.LinkLabel29.TabIndex = 0
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "二話・残暑見舞い"
        '
        'LinkLabel33
        '
        Me.LinkLabel33.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel33.Location = New System.Drawing.Point(8, 56)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel33.TabIndex = 3
        Me.LinkLabel33.TabStop = True
        Me.LinkLabel33.Text = "三話・愛用品"
        '
        'LinkLabel31
        '
        Me.LinkLabel31.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel31.Location = New System.Drawing.Point(8, 32)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(64, 16)
        Me.LinkLabel31.TabIndex = 2
        Me.LinkLabel31.TabStop = True
        Me.LinkLabel31.Text = "二話・秘密"
        '
        'LinkLabel32
        '
        Me.LinkLabel32.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel32.Location = New System.Drawing.Point(8, 8)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel32.TabIndex = 1
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "一話・初登場"
        '
        'LinkLabel34
        '
        Me.LinkLabel34.Location = New System.Drawing.Point(136, 8)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(64, 16)
        Me.LinkLabel34.TabIndex = 2
        Me.LinkLabel34.TabStop = True
        Me.LinkLabel34.Text = "LanbeNo"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(312, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(280, 19)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Text = ""
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Button1.Location = New System.Drawing.Point(600, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 19)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "移動"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(272, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "http://"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(776, 400)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 12
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(776, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 360)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(776, 376)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 14
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LinkLabel41)
        Me.Panel3.Controls.Add(Me.LinkLabel40)
        Me.Panel3.Controls.Add(Me.LinkLabel39)
        Me.Panel3.Controls.Add(Me.LinkLabel1)
        Me.Panel3.Controls.Add(Me.LinkLabel2)
        Me.Panel3.Controls.Add(Me.LinkLabel3)
        Me.Panel3.Controls.Add(Me.LinkLabel4)
        Me.Panel3.Controls.Add(Me.LinkLabel5)
        Me.Panel3.Controls.Add(Me.LinkLabel6)
        Me.Panel3.Controls.Add(Me.LinkLabel7)
        Me.Panel3.Controls.Add(Me.LinkLabel11)
        Me.Panel3.Controls.Add(Me.LinkLabel12)
        Me.Panel3.Controls.Add(Me.LinkLabel13)
        Me.Panel3.Controls.Add(Me.LinkLabel14)
        Me.Panel3.Controls.Add(Me.LinkLabel15)
        Me.Panel3.Controls.Add(Me.LinkLabel16)
        Me.Panel3.Controls.Add(Me.LinkLabel17)
        Me.Panel3.Controls.Add(Me.LinkLabel18)
        Me.Panel3.Controls.Add(Me.LinkLabel19)
        Me.Panel3.Controls.Add(Me.LinkLabel20)
        Me.Panel3.Controls.Add(Me.LinkLabel21)
        Me.Panel3.Controls.Add(Me.LinkLabel22)
        Me.Panel3.Controls.Add(Me.LinkLabel23)
        Me.Panel3.Controls.Add(Me.LinkLabel24)
        Me.Panel3.Controls.Add(Me.LinkLabel25)
        Me.Panel3.Controls.Add(Me.LinkLabel8)
        Me.Panel3.Controls.Add(Me.LinkLabel9)
        Me.Panel3.Controls.Add(Me.LinkLabel10)
        Me.Panel3.Location = New System.Drawing.Point(272, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(496, 232)
        Me.Panel3.TabIndex = 19
        '
        'LinkLabel41
        '
        Me.LinkLabel41.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel41.Location = New System.Drawing.Point(344, 168)
        Me.LinkLabel41.Name = "LinkLabel41"
        Me.LinkLabel41.Size = New System.Drawing.Size(160, 16)
        Me.LinkLabel41.TabIndex = 12
        Me.LinkLabel41.TabStop = True
        Me.LinkLabel41.Text = "二十九話・様々な写真に一言"
        '
        'LinkLabel40
        '
        Me.LinkLabel40.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel40.Location = New System.Drawing.Point(344, 144)
        Me.LinkLabel40.Name = "LinkLabel40"
        Me.LinkLabel40.Size = New System.Drawing.Size(120, 16)
        Me.LinkLabel40.TabIndex = 11
        Me.LinkLabel40.TabStop = True
        Me.LinkLabel40.Text = "二十八話・怪しいメール"
        '
        'LinkLabel39
        '
        Me.LinkLabel39.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel39.Location = New System.Drawing.Point(344, 120)
        Me.LinkLabel39.Name = "LinkLabel39"
        Me.LinkLabel39.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel39.TabIndex = 10
        Me.LinkLabel39.TabStop = True
        Me.LinkLabel39.Text = "二十七話・CM"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(120, 72)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(152, 112)
        Me.PictureBox4.TabIndex = 20
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(16, 288)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(96, 128)
        Me.PictureBox5.TabIndex = 21
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(272, 288)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(96, 128)
        Me.PictureBox6.TabIndex = 22
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(512, 288)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(96, 128)
        Me.PictureBox7.TabIndex = 23
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(16, 432)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(136, 104)
        Me.PictureBox8.TabIndex = 24
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(312, 432)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(136, 104)
        Me.PictureBox9.TabIndex = 25
        Me.PictureBox9.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LinkLabel32)
        Me.Panel1.Controls.Add(Me.LinkLabel31)
        Me.Panel1.Controls.Add(Me.LinkLabel33)
        Me.Panel1.Controls.Add(Me.LinkLabel26)
        Me.Panel1.Controls.Add(Me.LinkLabel27)
        Me.Panel1.Location = New System.Drawing.Point(120, 288)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(136, 128)
        Me.Panel1.TabIndex = 26
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LinkLabel28)
        Me.Panel2.Controls.Add(Me.LinkLabel29)
        Me.Panel2.Location = New System.Drawing.Point(376, 288)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(120, 128)
        Me.Panel2.TabIndex = 27
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.LinkLabel42)
        Me.Panel4.Controls.Add(Me.LinkLabel35)
        Me.Panel4.Controls.Add(Me.LinkLabel30)
        Me.Panel4.Location = New System.Drawing.Point(616, 288)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(136, 128)
        Me.Panel4.TabIndex = 28
        '
        'LinkLabel42
        '
        Me.LinkLabel42.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel42.Location = New System.Drawing.Point(8, 56)
        Me.LinkLabel42.Name = "LinkLabel42"
        Me.LinkLabel42.Size = New System.Drawing.Size(100, 16)
        Me.LinkLabel42.TabIndex = 3
        Me.LinkLabel42.TabStop = True
        Me.LinkLabel42.Text = "三話・近況報告"
        '
        'LinkLabel35
        '
        Me.LinkLabel35.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel35.Location = New System.Drawing.Point(8, 32)
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel35.TabIndex = 2
        Me.LinkLabel35.TabStop = True
        Me.LinkLabel35.Text = "二話・夏も終わり15禁"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.LinkLabel36)
        Me.Panel5.Location = New System.Drawing.Point(160, 432)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(144, 104)
        Me.Panel5.TabIndex = 29
        '
        'LinkLabel36
        '
        Me.LinkLabel36.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel36.Location = New System.Drawing.Point(8, 8)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel36.TabIndex = 0
        Me.LinkLabel36.TabStop = True
        Me.LinkLabel36.Text = "一話・初登場"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.LinkLabel37)
        Me.Panel6.Location = New System.Drawing.Point(448, 432)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(136, 104)
        Me.Panel6.TabIndex = 30
        '
        'LinkLabel37
        '
        Me.LinkLabel37.LinkColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.LinkLabel37.Location = New System.Drawing.Point(8, 8)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Size = New System.Drawing.Size(104, 16)
        Me.LinkLabel37.TabIndex = 0
        Me.LinkLabel37.TabStop = True
        Me.LinkLabel37.Text = "一話・エジソン甦る"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Controls.Add(Me.LinkLabel34)
        Me.Panel7.Location = New System.Drawing.Point(592, 432)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(248, 104)
        Me.Panel7.TabIndex = 31
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 32)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "注意　リンク先の著作権・肖像権はサンプル座が所有しています。Handy LINK SPはWEBサンプル座の許可を得て制作されたものです。"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(136, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "サンプル座"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "スペシャルサンクス"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "ソフト制作"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ソフト1.01　リンク1.01"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Handy LINK SPデータ"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(8, 16)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(120, 32)
        Me.PictureBox10.TabIndex = 32
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(128, 16)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(128, 48)
        Me.PictureBox11.TabIndex = 33
        Me.PictureBox11.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = """最新のFLASHものまね"""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(80, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "を見たい方は""WEBサンプル座""へどうぞ!!"
        '
        'LinkLabel38
        '
        Me.LinkLabel38.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel38.LinkColor = System.Drawing.Color.White
        Me.LinkLabel38.Location = New System.Drawing.Point(32, 232)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Size = New System.Drawing.Size(224, 32)
        Me.LinkLabel38.TabIndex = 35
        Me.LinkLabel38.TabStop = True
        Me.LinkLabel38.Text = "サンプル座トップページ"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 552)
        Me.PictureBox2.TabIndex = 36
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 544)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(856, 16)
        Me.PictureBox3.TabIndex = 37
        Me.PictureBox3.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(32, 72)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(72, 40)
        Me.PictureBox12.TabIndex = 38
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(32, 128)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(72, 40)
        Me.PictureBox13.TabIndex = 39
        Me.PictureBox13.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Location = New System.Drawing.Point(656, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 24)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "LINK STYLE"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(848, 550)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel38)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "サンプル座Mania2  ( Handy LINK SP 1.01 )"
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
