Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームは、コンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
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
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel33 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel34 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.LinkLabel7)
        Me.GroupBox1.Controls.Add(Me.LinkLabel6)
        Me.GroupBox1.Controls.Add(Me.LinkLabel5)
        Me.GroupBox1.Controls.Add(Me.LinkLabel4)
        Me.GroupBox1.Controls.Add(Me.LinkLabel3)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 184)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "検索LINK"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.Location = New System.Drawing.Point(8, 160)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel7.TabIndex = 6
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "NAVER JAPAN"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.Location = New System.Drawing.Point(8, 136)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel6.TabIndex = 5
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "infoseek JAPAN"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.Location = New System.Drawing.Point(8, 112)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(56, 16)
        Me.LinkLabel5.TabIndex = 4
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "freshEYE"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Location = New System.Drawing.Point(8, 88)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(40, 16)
        Me.LinkLabel4.TabIndex = 3
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "excite"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Location = New System.Drawing.Point(8, 64)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(24, 16)
        Me.LinkLabel3.TabIndex = 2
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "goo"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(8, 40)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(40, 16)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Google"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Yahoo!JAPAN"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel10)
        Me.GroupBox2.Controls.Add(Me.LinkLabel9)
        Me.GroupBox2.Controls.Add(Me.LinkLabel8)
        Me.GroupBox2.Location = New System.Drawing.Point(168, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(112, 88)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "オークションLINK"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.Location = New System.Drawing.Point(8, 64)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(56, 16)
        Me.LinkLabel10.TabIndex = 2
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "楽天市場"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.Location = New System.Drawing.Point(8, 40)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(56, 16)
        Me.LinkLabel9.TabIndex = 1
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "ピッターズ"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel8.TabIndex = 0
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Yahoo!オークション"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LinkLabel20)
        Me.GroupBox3.Controls.Add(Me.LinkLabel19)
        Me.GroupBox3.Controls.Add(Me.LinkLabel18)
        Me.GroupBox3.Controls.Add(Me.LinkLabel17)
        Me.GroupBox3.Controls.Add(Me.LinkLabel16)
        Me.GroupBox3.Controls.Add(Me.LinkLabel15)
        Me.GroupBox3.Controls.Add(Me.LinkLabel14)
        Me.GroupBox3.Controls.Add(Me.LinkLabel13)
        Me.GroupBox3.Controls.Add(Me.LinkLabel12)
        Me.GroupBox3.Controls.Add(Me.LinkLabel11)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 224)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(152, 136)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "プロバイダーLINK"
        '
        'LinkLabel20
        '
        Me.LinkLabel20.Location = New System.Drawing.Point(72, 112)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(56, 16)
        Me.LinkLabel20.TabIndex = 9
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "WAKWAK"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.Location = New System.Drawing.Point(72, 88)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(32, 16)
        Me.LinkLabel19.TabIndex = 8
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "DION"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.Location = New System.Drawing.Point(72, 64)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel18.TabIndex = 7
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "ASAHIネット"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.Location = New System.Drawing.Point(72, 40)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(32, 16)
        Me.LinkLabel17.TabIndex = 6
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "ODN"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.Location = New System.Drawing.Point(72, 16)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(48, 16)
        Me.LinkLabel16.TabIndex = 5
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "So-net"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.Location = New System.Drawing.Point(8, 112)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(32, 16)
        Me.LinkLabel15.TabIndex = 4
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "OCN"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.Location = New System.Drawing.Point(8, 88)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(24, 16)
        Me.LinkLabel14.TabIndex = 3
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "IIJ"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.Location = New System.Drawing.Point(8, 64)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(56, 16)
        Me.LinkLabel13.TabIndex = 2
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "ドコモAOL"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.Location = New System.Drawing.Point(8, 40)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(40, 16)
        Me.LinkLabel12.TabIndex = 1
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "@nifty"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(56, 16)
        Me.LinkLabel11.TabIndex = 0
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "BIGLOBE"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LinkLabel25)
        Me.GroupBox4.Controls.Add(Me.LinkLabel24)
        Me.GroupBox4.Controls.Add(Me.LinkLabel23)
        Me.GroupBox4.Controls.Add(Me.LinkLabel22)
        Me.GroupBox4.Controls.Add(Me.LinkLabel21)
        Me.GroupBox4.Location = New System.Drawing.Point(168, 224)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(112, 136)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "掲示板LINK"
        '
        'LinkLabel25
        '
        Me.LinkLabel25.Location = New System.Drawing.Point(8, 112)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel25.TabIndex = 4
        Me.LinkLabel25.TabStop = True
        Me.LinkLabel25.Text = "あめぞう"
        '
        'LinkLabel24
        '
        Me.LinkLabel24.Location = New System.Drawing.Point(8, 88)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel24.TabIndex = 3
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "飴砂糖"
        '
        'LinkLabel23
        '
        Me.LinkLabel23.Location = New System.Drawing.Point(8, 64)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(40, 16)
        Me.LinkLabel23.TabIndex = 2
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "1ch.tv"
        '
        'LinkLabel22
        '
        Me.LinkLabel22.Location = New System.Drawing.Point(8, 40)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(64, 16)
        Me.LinkLabel22.TabIndex = 1
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "megabbs"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(64, 16)
        Me.LinkLabel21.TabIndex = 0
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "2ちゃんねる"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LinkLabel28)
        Me.GroupBox5.Controls.Add(Me.LinkLabel27)
        Me.GroupBox5.Controls.Add(Me.LinkLabel26)
        Me.GroupBox5.Location = New System.Drawing.Point(288, 32)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(112, 88)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ニュースLINK"
        '
        'LinkLabel28
        '
        Me.LinkLabel28.Location = New System.Drawing.Point(8, 64)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel28.TabIndex = 2
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "KYODO NEWS"
        '
        'LinkLabel27
        '
        Me.LinkLabel27.Location = New System.Drawing.Point(8, 40)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(56, 16)
        Me.LinkLabel27.TabIndex = 1
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "asahi.com"
        '
        'LinkLabel26
        '
        Me.LinkLabel26.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(64, 16)
        Me.LinkLabel26.TabIndex = 0
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "REUTERS"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LinkLabel30)
        Me.GroupBox6.Controls.Add(Me.LinkLabel29)
        Me.GroupBox6.Location = New System.Drawing.Point(288, 128)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(112, 64)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "フリーウェアLINK"
        '
        'LinkLabel30
        '
        Me.LinkLabel30.Location = New System.Drawing.Point(8, 40)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(40, 16)
        Me.LinkLabel30.TabIndex = 1
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "Vector"
        '
        'LinkLabel29
        '
        Me.LinkLabel29.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(40, 16)
        Me.LinkLabel29.TabIndex = 0
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "窓の社"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LinkLabel33)
        Me.GroupBox7.Controls.Add(Me.LinkLabel31)
        Me.GroupBox7.Controls.Add(Me.LinkLabel32)
        Me.GroupBox7.Location = New System.Drawing.Point(168, 128)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(112, 88)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Music LINK"
        '
        'LinkLabel33
        '
        Me.LinkLabel33.Location = New System.Drawing.Point(8, 64)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel33.TabIndex = 3
        Me.LinkLabel33.TabStop = True
        Me.LinkLabel33.Text = "Rittor Music"
        '
        'LinkLabel31
        '
        Me.LinkLabel31.Location = New System.Drawing.Point(8, 40)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel31.TabIndex = 2
        Me.LinkLabel31.TabStop = True
        Me.LinkLabel31.Text = "OngakuDB.COM"
        '
        'LinkLabel32
        '
        Me.LinkLabel32.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(56, 16)
        Me.LinkLabel32.TabIndex = 1
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "ORICON"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox10)
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Location = New System.Drawing.Point(288, 200)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(112, 160)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Handy LINKデータ"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.LinkLabel34)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(96, 72)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "サポート先"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "サポートHP↓"
        '
        'LinkLabel34
        '
        Me.LinkLabel34.Location = New System.Drawing.Point(8, 48)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(64, 16)
        Me.LinkLabel34.TabIndex = 2
        Me.LinkLabel34.TabStop = True
        Me.LinkLabel34.Text = "Sample Works"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(96, 56)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "バージョン情報"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ソフト　1.28"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "リンク　1.00"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(48, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(304, 19)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(360, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 19)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "移動"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "http://"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(8, 368)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(392, 16)
        Me.Label4.TabIndex = 12
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(408, 390)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Handy LINK 1.28"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
