Partial Class AKB48memory
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AKB48memory))
        Me.tna1 = New System.Windows.Forms.Label()
        Me.tna2 = New System.Windows.Forms.Label()
        Me.tna3 = New System.Windows.Forms.Label()
        Me.n1 = New System.Windows.Forms.Button()
        Me.n2 = New System.Windows.Forms.Button()
        Me.n3 = New System.Windows.Forms.Button()
        Me.n4 = New System.Windows.Forms.Button()
        Me.n5 = New System.Windows.Forms.Button()
        Me.n6 = New System.Windows.Forms.Button()
        Me.n7 = New System.Windows.Forms.Button()
        Me.n8 = New System.Windows.Forms.Button()
        Me.n9 = New System.Windows.Forms.Button()
        Me.n10 = New System.Windows.Forms.Button()
        Me.n11 = New System.Windows.Forms.Button()
        Me.n12 = New System.Windows.Forms.Button()
        Me.n13 = New System.Windows.Forms.Button()
        Me.n14 = New System.Windows.Forms.Button()
        Me.n15 = New System.Windows.Forms.Button()
        Me.n16 = New System.Windows.Forms.Button()
        Me.n17 = New System.Windows.Forms.Button()
        Me.n18 = New System.Windows.Forms.Button()
        Me.n19 = New System.Windows.Forms.Button()
        Me.n20 = New System.Windows.Forms.Button()
        Me.n21 = New System.Windows.Forms.Button()
        Me.n22 = New System.Windows.Forms.Button()
        Me.n23 = New System.Windows.Forms.Button()
        Me.n24 = New System.Windows.Forms.Button()
        Me.n25 = New System.Windows.Forms.Button()
        Me.n26 = New System.Windows.Forms.Button()
        Me.n27 = New System.Windows.Forms.Button()
        Me.n28 = New System.Windows.Forms.Button()
        Me.n29 = New System.Windows.Forms.Button()
        Me.n30 = New System.Windows.Forms.Button()
        Me.n31 = New System.Windows.Forms.Button()
        Me.n32 = New System.Windows.Forms.Button()
        Me.n33 = New System.Windows.Forms.Button()
        Me.n34 = New System.Windows.Forms.Button()
        Me.n35 = New System.Windows.Forms.Button()
        Me.n36 = New System.Windows.Forms.Button()
        Me.n37 = New System.Windows.Forms.Button()
        Me.n38 = New System.Windows.Forms.Button()
        Me.n39 = New System.Windows.Forms.Button()
        Me.n40 = New System.Windows.Forms.Button()
        Me.n41 = New System.Windows.Forms.Button()
        Me.n42 = New System.Windows.Forms.Button()
        Me.n43 = New System.Windows.Forms.Button()
        Me.n44 = New System.Windows.Forms.Button()
        Me.n45 = New System.Windows.Forms.Button()
        Me.n46 = New System.Windows.Forms.Button()
        Me.n47 = New System.Windows.Forms.Button()
        Me.n48 = New System.Windows.Forms.Button()
        Me.n49 = New System.Windows.Forms.Button()
        Me.n50 = New System.Windows.Forms.Button()
        Me.n51 = New System.Windows.Forms.Button()
        Me.n52 = New System.Windows.Forms.Button()
        Me.n53 = New System.Windows.Forms.Button()
        Me.n54 = New System.Windows.Forms.Button()
        Me.n55 = New System.Windows.Forms.Button()
        Me.n56 = New System.Windows.Forms.Button()
        Me.n57 = New System.Windows.Forms.Button()
        Me.n58 = New System.Windows.Forms.Button()
        Me.n59 = New System.Windows.Forms.Button()
        Me.n60 = New System.Windows.Forms.Button()
        Me.n61 = New System.Windows.Forms.Button()
        Me.n62 = New System.Windows.Forms.Button()
        Me.n63 = New System.Windows.Forms.Button()
        Me.n64 = New System.Windows.Forms.Button()
        Me.n65 = New System.Windows.Forms.Button()
        Me.n66 = New System.Windows.Forms.Button()
        Me.n67 = New System.Windows.Forms.Button()
        Me.erabu = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.a1 = New System.Windows.Forms.PictureBox()
        Me.a2 = New System.Windows.Forms.PictureBox()
        Me.a3 = New System.Windows.Forms.PictureBox()
        Me.a4 = New System.Windows.Forms.PictureBox()
        Me.a5 = New System.Windows.Forms.PictureBox()
        Me.a6 = New System.Windows.Forms.PictureBox()
        Me.a7 = New System.Windows.Forms.PictureBox()
        Me.a8 = New System.Windows.Forms.PictureBox()
        Me.a9 = New System.Windows.Forms.PictureBox()
        Me.a10 = New System.Windows.Forms.PictureBox()
        Me.a11 = New System.Windows.Forms.PictureBox()
        Me.a12 = New System.Windows.Forms.PictureBox()
        Me.a13 = New System.Windows.Forms.PictureBox()
        Me.a14 = New System.Windows.Forms.PictureBox()
        Me.a15 = New System.Windows.Forms.PictureBox()
        Me.a16 = New System.Windows.Forms.PictureBox()
        Me.a17 = New System.Windows.Forms.PictureBox()
        Me.a18 = New System.Windows.Forms.PictureBox()
        Me.a19 = New System.Windows.Forms.PictureBox()
        Me.a20 = New System.Windows.Forms.PictureBox()
        Me.a21 = New System.Windows.Forms.PictureBox()
        Me.a22 = New System.Windows.Forms.PictureBox()
        Me.a23 = New System.Windows.Forms.PictureBox()
        Me.a24 = New System.Windows.Forms.PictureBox()
        Me.a25 = New System.Windows.Forms.PictureBox()
        Me.a26 = New System.Windows.Forms.PictureBox()
        Me.a27 = New System.Windows.Forms.PictureBox()
        Me.a29 = New System.Windows.Forms.PictureBox()
        Me.a30 = New System.Windows.Forms.PictureBox()
        Me.a31 = New System.Windows.Forms.PictureBox()
        Me.a32 = New System.Windows.Forms.PictureBox()
        Me.a33 = New System.Windows.Forms.PictureBox()
        Me.a34 = New System.Windows.Forms.PictureBox()
        Me.a35 = New System.Windows.Forms.PictureBox()
        Me.a36 = New System.Windows.Forms.PictureBox()
        Me.a37 = New System.Windows.Forms.PictureBox()
        Me.a38 = New System.Windows.Forms.PictureBox()
        Me.a39 = New System.Windows.Forms.PictureBox()
        Me.a40 = New System.Windows.Forms.PictureBox()
        Me.a41 = New System.Windows.Forms.PictureBox()
        Me.a42 = New System.Windows.Forms.PictureBox()
        Me.a43 = New System.Windows.Forms.PictureBox()
        Me.a44 = New System.Windows.Forms.PictureBox()
        Me.a45 = New System.Windows.Forms.PictureBox()
        Me.a46 = New System.Windows.Forms.PictureBox()
        Me.a47 = New System.Windows.Forms.PictureBox()
        Me.a48 = New System.Windows.Forms.PictureBox()
        Me.a49 = New System.Windows.Forms.PictureBox()
        Me.a50 = New System.Windows.Forms.PictureBox()
        Me.a51 = New System.Windows.Forms.PictureBox()
        Me.a52 = New System.Windows.Forms.PictureBox()
        Me.a53 = New System.Windows.Forms.PictureBox()
        Me.a54 = New System.Windows.Forms.PictureBox()
        Me.a55 = New System.Windows.Forms.PictureBox()
        Me.a56 = New System.Windows.Forms.PictureBox()
        Me.a57 = New System.Windows.Forms.PictureBox()
        Me.a58 = New System.Windows.Forms.PictureBox()
        Me.a59 = New System.Windows.Forms.PictureBox()
        Me.a60 = New System.Windows.Forms.PictureBox()
        Me.a61 = New System.Windows.Forms.PictureBox()
        Me.a62 = New System.Windows.Forms.PictureBox()
        Me.a63 = New System.Windows.Forms.PictureBox()
        Me.a64 = New System.Windows.Forms.PictureBox()
        Me.a65 = New System.Windows.Forms.PictureBox()
        Me.a66 = New System.Windows.Forms.PictureBox()
        Me.a67 = New System.Windows.Forms.PictureBox()
        Me.a28 = New System.Windows.Forms.PictureBox()
        Me.tna4 = New System.Windows.Forms.Label()
        Me.yonde = New System.Windows.Forms.Label()
        Me.p1 = New System.Windows.Forms.PictureBox()
        Me.p2 = New System.Windows.Forms.PictureBox()
        Me.p3 = New System.Windows.Forms.PictureBox()
        Me.p4 = New System.Windows.Forms.PictureBox()
        Me.p5 = New System.Windows.Forms.PictureBox()
        Me.p6 = New System.Windows.Forms.PictureBox()
        Me.p7 = New System.Windows.Forms.PictureBox()
        Me.p8 = New System.Windows.Forms.PictureBox()
        Me.p9 = New System.Windows.Forms.PictureBox()
        Me.p10 = New System.Windows.Forms.PictureBox()
        Me.p11 = New System.Windows.Forms.PictureBox()
        Me.p12 = New System.Windows.Forms.PictureBox()
        Me.m1 = New System.Windows.Forms.Label()
        Me.m2 = New System.Windows.Forms.Label()
        Me.m3 = New System.Windows.Forms.Label()
        Me.m4 = New System.Windows.Forms.Label()
        Me.m5 = New System.Windows.Forms.Label()
        Me.m6 = New System.Windows.Forms.Label()
        Me.m7 = New System.Windows.Forms.Label()
        Me.m8 = New System.Windows.Forms.Label()
        Me.m9 = New System.Windows.Forms.Label()
        Me.m10 = New System.Windows.Forms.Label()
        Me.m11 = New System.Windows.Forms.Label()
        Me.m12 = New System.Windows.Forms.Label()
        Me.level1 = New System.Windows.Forms.Button()
        Me.level2 = New System.Windows.Forms.Button()
        Me.level3 = New System.Windows.Forms.Button()
        Me.level4 = New System.Windows.Forms.Button()
        Me.level5 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.hyot = New System.Windows.Forms.Timer(Me.components)
        Me.ten = New System.Windows.Forms.Timer(Me.components)
        Me.seikait = New System.Windows.Forms.Timer(Me.components)
        Me.hazuret = New System.Windows.Forms.Timer(Me.components)
        Me.openst = New System.Windows.Forms.Timer(Me.components)
        Me.endt1 = New System.Windows.Forms.Timer(Me.components)
        Me.endt2 = New System.Windows.Forms.Timer(Me.components)
        Me.endp = New System.Windows.Forms.PictureBox()
        Me.endt3 = New System.Windows.Forms.Timer(Me.components)
        Me.endt4 = New System.Windows.Forms.Timer(Me.components)
        Me.muna = New System.Windows.Forms.Label()
        Me.c1 = New System.Windows.Forms.TextBox()
        Me.mes = New System.Windows.Forms.Label()
        Me.c2 = New System.Windows.Forms.TextBox()
        Me.c3 = New System.Windows.Forms.TextBox()
        Me.c4 = New System.Windows.Forms.TextBox()
        Me.c5 = New System.Windows.Forms.TextBox()
        Me.c6 = New System.Windows.Forms.TextBox()
        Me.c7 = New System.Windows.Forms.TextBox()
        Me.c8 = New System.Windows.Forms.TextBox()
        Me.c9 = New System.Windows.Forms.TextBox()
        Me.c10 = New System.Windows.Forms.TextBox()
        Me.c11 = New System.Windows.Forms.TextBox()
        Me.c12 = New System.Windows.Forms.TextBox()
        Me.c13 = New System.Windows.Forms.TextBox()
        Me.c14 = New System.Windows.Forms.TextBox()
        Me.c15 = New System.Windows.Forms.TextBox()
        Me.c16 = New System.Windows.Forms.TextBox()
        Me.c17 = New System.Windows.Forms.TextBox()
        Me.c18 = New System.Windows.Forms.TextBox()
        Me.c19 = New System.Windows.Forms.TextBox()
        Me.c20 = New System.Windows.Forms.TextBox()
        Me.c21 = New System.Windows.Forms.TextBox()
        Me.c22 = New System.Windows.Forms.TextBox()
        Me.c23 = New System.Windows.Forms.TextBox()
        Me.c24 = New System.Windows.Forms.TextBox()
        Me.c25 = New System.Windows.Forms.TextBox()
        Me.c26 = New System.Windows.Forms.TextBox()
        Me.c27 = New System.Windows.Forms.TextBox()
        Me.c28 = New System.Windows.Forms.TextBox()
        Me.c29 = New System.Windows.Forms.TextBox()
        Me.c30 = New System.Windows.Forms.TextBox()
        Me.c31 = New System.Windows.Forms.TextBox()
        Me.c32 = New System.Windows.Forms.TextBox()
        Me.c33 = New System.Windows.Forms.TextBox()
        Me.c34 = New System.Windows.Forms.TextBox()
        Me.c35 = New System.Windows.Forms.TextBox()
        Me.c36 = New System.Windows.Forms.TextBox()
        Me.c37 = New System.Windows.Forms.TextBox()
        Me.c38 = New System.Windows.Forms.TextBox()
        Me.c39 = New System.Windows.Forms.TextBox()
        Me.c40 = New System.Windows.Forms.TextBox()
        Me.c41 = New System.Windows.Forms.TextBox()
        Me.c42 = New System.Windows.Forms.TextBox()
        Me.c43 = New System.Windows.Forms.TextBox()
        Me.c44 = New System.Windows.Forms.TextBox()
        Me.ret1 = New System.Windows.Forms.Timer(Me.components)
        Me.c45 = New System.Windows.Forms.TextBox()
        Me.c46 = New System.Windows.Forms.TextBox()
        Me.c47 = New System.Windows.Forms.TextBox()
        Me.c48 = New System.Windows.Forms.TextBox()
        Me.c49 = New System.Windows.Forms.TextBox()
        Me.c50 = New System.Windows.Forms.TextBox()
        Me.c51 = New System.Windows.Forms.TextBox()
        Me.c52 = New System.Windows.Forms.TextBox()
        Me.c53 = New System.Windows.Forms.TextBox()
        Me.c54 = New System.Windows.Forms.TextBox()
        Me.c55 = New System.Windows.Forms.TextBox()
        Me.c56 = New System.Windows.Forms.TextBox()
        Me.c57 = New System.Windows.Forms.TextBox()
        Me.c58 = New System.Windows.Forms.TextBox()
        Me.c59 = New System.Windows.Forms.TextBox()
        Me.c60 = New System.Windows.Forms.TextBox()
        Me.c61 = New System.Windows.Forms.TextBox()
        Me.c62 = New System.Windows.Forms.TextBox()
        Me.c63 = New System.Windows.Forms.TextBox()
        Me.c64 = New System.Windows.Forms.TextBox()
        Me.c65 = New System.Windows.Forms.TextBox()
        Me.c66 = New System.Windows.Forms.TextBox()
        Me.c67 = New System.Windows.Forms.TextBox()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.endp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'tna1
        Me.tna1.AutoSize = True
        Me.tna1.BackColor = System.Drawing.Color.Transparent
        Me.tna1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tna1.ForeColor = System.Drawing.Color.Navy
        Me.tna1.Location = New System.Drawing.Point(179, 576)
        Me.tna1.Name = "tna1"
        Me.tna1.Size = New System.Drawing.Size(30, 27)
        Me.tna1.TabIndex = 169
        Me.tna1.Text = "A"
        'tna2
        Me.tna2.AutoSize = True
        Me.tna2.BackColor = System.Drawing.Color.Transparent
        Me.tna2.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tna2.ForeColor = System.Drawing.Color.Navy
        Me.tna2.Location = New System.Drawing.Point(442, 576)
        Me.tna2.Name = "tna2"
        Me.tna2.Size = New System.Drawing.Size(29, 27)
        Me.tna2.TabIndex = 170
        Me.tna2.Text = "K"
        'tna3
        Me.tna3.AutoSize = True
        Me.tna3.BackColor = System.Drawing.Color.Transparent
        Me.tna3.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tna3.ForeColor = System.Drawing.Color.Navy
        Me.tna3.Location = New System.Drawing.Point(709, 583)
        Me.tna3.Name = "tna3"
        Me.tna3.Size = New System.Drawing.Size(30, 27)
        Me.tna3.TabIndex = 171
        Me.tna3.Text = "B"
        'n1
        Me.n1.BackColor = System.Drawing.Color.Cyan
        Me.n1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n1.Location = New System.Drawing.Point(4, 407)
        Me.n1.Name = "n1"
        Me.n1.Size = New System.Drawing.Size(86, 25)
        Me.n1.TabIndex = 174
        Me.n1.Tag = "1"
        Me.n1.Text = "伊豆田莉奈"
        Me.n1.UseVisualStyleBackColor = False
        Me.n1.Visible = False
        'n2
        Me.n2.BackColor = System.Drawing.Color.Cyan
        Me.n2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n2.Location = New System.Drawing.Point(4, 432)
        Me.n2.Name = "n2"
        Me.n2.Size = New System.Drawing.Size(86, 25)
        Me.n2.TabIndex = 175
        Me.n2.Tag = "2"
        Me.n2.Text = "入山杏奈"
        Me.n2.UseVisualStyleBackColor = False
        Me.n2.Visible = False
        'n3
        Me.n3.BackColor = System.Drawing.Color.Cyan
        Me.n3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n3.Location = New System.Drawing.Point(4, 457)
        Me.n3.Name = "n3"
        Me.n3.Size = New System.Drawing.Size(86, 25)
        Me.n3.TabIndex = 176
        Me.n3.Tag = "3"
        Me.n3.Text = "岩田華怜"
        Me.n3.UseVisualStyleBackColor = False
        Me.n3.Visible = False
        'n4
        Me.n4.BackColor = System.Drawing.Color.Cyan
        Me.n4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n4.Location = New System.Drawing.Point(4, 482)
        Me.n4.Name = "n4"
        Me.n4.Size = New System.Drawing.Size(86, 25)
        Me.n4.TabIndex = 177
        Me.n4.Tag = "4"
        Me.n4.Text = "大島涼花"
        Me.n4.UseVisualStyleBackColor = False
        Me.n4.Visible = False
        'n5
        Me.n5.BackColor = System.Drawing.Color.Cyan
        Me.n5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n5.Location = New System.Drawing.Point(4, 507)
        Me.n5.Name = "n5"
        Me.n5.Size = New System.Drawing.Size(86, 25)
        Me.n5.TabIndex = 178
        Me.n5.Tag = "5"
        Me.n5.Text = "河西智美"
        Me.n5.UseVisualStyleBackColor = False
        Me.n5.Visible = False
        'n6
        Me.n6.BackColor = System.Drawing.Color.Cyan
        Me.n6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n6.Location = New System.Drawing.Point(4, 532)
        Me.n6.Name = "n6"
        Me.n6.Size = New System.Drawing.Size(86, 25)
        Me.n6.TabIndex = 179
        Me.n6.Tag = "6"
        Me.n6.Text = "川栄李奈"
        Me.n6.UseVisualStyleBackColor = False
        Me.n6.Visible = False
        'n7
        Me.n7.BackColor = System.Drawing.Color.Cyan
        Me.n7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n7.Location = New System.Drawing.Point(4, 557)
        Me.n7.Name = "n7"
        Me.n7.Size = New System.Drawing.Size(86, 25)
        Me.n7.TabIndex = 180
        Me.n7.Tag = "7"
        Me.n7.Text = "菊地あやか"
        Me.n7.UseVisualStyleBackColor = False
        Me.n7.Visible = False
        'n8
        Me.n8.BackColor = System.Drawing.Color.Cyan
        Me.n8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n8.Location = New System.Drawing.Point(4, 582)
        Me.n8.Name = "n8"
        Me.n8.Size = New System.Drawing.Size(86, 25)
        Me.n8.TabIndex = 181
        Me.n8.Tag = "8"
        Me.n8.Text = "小谷里歩"
        Me.n8.UseVisualStyleBackColor = False
        Me.n8.Visible = False
        'n9
        Me.n9.BackColor = System.Drawing.Color.Cyan
        Me.n9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n9.Location = New System.Drawing.Point(90, 407)
        Me.n9.Name = "n9"
        Me.n9.Size = New System.Drawing.Size(86, 25)
        Me.n9.TabIndex = 182
        Me.n9.Tag = "9"
        Me.n9.Text = "小林茉里奈"
        Me.n9.UseVisualStyleBackColor = False
        Me.n9.Visible = False
        'n10
        Me.n10.BackColor = System.Drawing.Color.Cyan
        Me.n10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n10.Location = New System.Drawing.Point(90, 432)
        Me.n10.Name = "n10"
        Me.n10.Size = New System.Drawing.Size(86, 25)
        Me.n10.TabIndex = 183
        Me.n10.Tag = "10"
        Me.n10.Text = "佐藤すみれ"
        Me.n10.UseVisualStyleBackColor = False
        Me.n10.Visible = False
        'n11
        Me.n11.BackColor = System.Drawing.Color.Cyan
        Me.n11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n11.Location = New System.Drawing.Point(90, 457)
        Me.n11.Name = "n11"
        Me.n11.Size = New System.Drawing.Size(86, 25)
        Me.n11.TabIndex = 184
        Me.n11.Tag = "11"
        Me.n11.Text = "佐藤夏希"
        Me.n11.UseVisualStyleBackColor = False
        Me.n11.Visible = False
        'n12
        Me.n12.BackColor = System.Drawing.Color.Cyan
        Me.n12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n12.Location = New System.Drawing.Point(90, 482)
        Me.n12.Name = "n12"
        Me.n12.Size = New System.Drawing.Size(86, 25)
        Me.n12.TabIndex = 185
        Me.n12.Tag = "12"
        Me.n12.Text = "篠田麻里子"
        Me.n12.UseVisualStyleBackColor = False
        Me.n12.Visible = False
        'n13
        Me.n13.BackColor = System.Drawing.Color.Cyan
        Me.n13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n13.Location = New System.Drawing.Point(90, 507)
        Me.n13.Name = "n13"
        Me.n13.Size = New System.Drawing.Size(86, 25)
        Me.n13.TabIndex = 186
        Me.n13.Tag = "13"
        Me.n13.Text = "高橋朱里"
        Me.n13.UseVisualStyleBackColor = False
        Me.n13.Visible = False
        'n14
        Me.n14.BackColor = System.Drawing.Color.Cyan
        Me.n14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n14.Location = New System.Drawing.Point(90, 532)
        Me.n14.Name = "n14"
        Me.n14.Size = New System.Drawing.Size(86, 25)
        Me.n14.TabIndex = 187
        Me.n14.Tag = "14"
        Me.n14.Text = "高橋みなみ"
        Me.n14.UseVisualStyleBackColor = False
        Me.n14.Visible = False
        'n15
        Me.n15.BackColor = System.Drawing.Color.Cyan
        Me.n15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n15.Location = New System.Drawing.Point(90, 557)
        Me.n15.Name = "n15"
        Me.n15.Size = New System.Drawing.Size(86, 25)
        Me.n15.TabIndex = 188
        Me.n15.Tag = "15"
        Me.n15.Text = "田野優花"
        Me.n15.UseVisualStyleBackColor = False
        Me.n15.Visible = False
        'n16
        Me.n16.BackColor = System.Drawing.Color.Cyan
        Me.n16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n16.Location = New System.Drawing.Point(90, 582)
        Me.n16.Name = "n16"
        Me.n16.Size = New System.Drawing.Size(86, 25)
        Me.n16.TabIndex = 189
        Me.n16.Tag = "16"
        Me.n16.Text = "中塚智実"
        Me.n16.UseVisualStyleBackColor = False
        Me.n16.Visible = False
        'n17
        Me.n17.BackColor = System.Drawing.Color.Cyan
        Me.n17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n17.Location = New System.Drawing.Point(177, 407)
        Me.n17.Name = "n17"
        Me.n17.Size = New System.Drawing.Size(86, 25)
        Me.n17.TabIndex = 190
        Me.n17.Tag = "17"
        Me.n17.Text = "仲俣汐里"
        Me.n17.UseVisualStyleBackColor = False
        Me.n17.Visible = False
        'n18
        Me.n18.BackColor = System.Drawing.Color.Cyan
        Me.n18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n18.Location = New System.Drawing.Point(177, 432)
        Me.n18.Name = "n18"
        Me.n18.Size = New System.Drawing.Size(86, 25)
        Me.n18.TabIndex = 191
        Me.n18.Tag = "18"
        Me.n18.Text = "仁藤萌乃"
        Me.n18.UseVisualStyleBackColor = False
        Me.n18.Visible = False
        'n19
        Me.n19.BackColor = System.Drawing.Color.Cyan
        Me.n19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n19.Location = New System.Drawing.Point(177, 457)
        Me.n19.Name = "n19"
        Me.n19.Size = New System.Drawing.Size(86, 25)
        Me.n19.TabIndex = 192
        Me.n19.Tag = "19"
        Me.n19.Text = "松井咲子"
        Me.n19.UseVisualStyleBackColor = False
        Me.n19.Visible = False
        'n20
        Me.n20.BackColor = System.Drawing.Color.Cyan
        Me.n20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n20.Location = New System.Drawing.Point(177, 482)
        Me.n20.Name = "n20"
        Me.n20.Size = New System.Drawing.Size(86, 25)
        Me.n20.TabIndex = 193
        Me.n20.Tag = "20"
        Me.n20.Text = "森川彩香"
        Me.n20.UseVisualStyleBackColor = False
        Me.n20.Visible = False
        'n21
        Me.n21.BackColor = System.Drawing.Color.Cyan
        Me.n21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n21.Location = New System.Drawing.Point(177, 507)
        Me.n21.Name = "n21"
        Me.n21.Size = New System.Drawing.Size(86, 25)
        Me.n21.TabIndex = 194
        Me.n21.Tag = "21"
        Me.n21.Text = "横山由依"
        Me.n21.UseVisualStyleBackColor = False
        Me.n21.Visible = False
        'n22
        Me.n22.BackColor = System.Drawing.Color.Cyan
        Me.n22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n22.Location = New System.Drawing.Point(177, 532)
        Me.n22.Name = "n22"
        Me.n22.Size = New System.Drawing.Size(86, 25)
        Me.n22.TabIndex = 195
        Me.n22.Tag = "22"
        Me.n22.Text = "渡辺麻友"
        Me.n22.UseVisualStyleBackColor = False
        Me.n22.Visible = False
        'n23
        Me.n23.BackColor = System.Drawing.Color.Lime
        Me.n23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n23.Location = New System.Drawing.Point(266, 407)
        Me.n23.Name = "n23"
        Me.n23.Size = New System.Drawing.Size(86, 25)
        Me.n23.TabIndex = 196
        Me.n23.Tag = "23"
        Me.n23.Text = "秋元才加"
        Me.n23.UseVisualStyleBackColor = False
        Me.n23.Visible = False
        'n24
        Me.n24.BackColor = System.Drawing.Color.Lime
        Me.n24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n24.Location = New System.Drawing.Point(266, 432)
        Me.n24.Name = "n24"
        Me.n24.Size = New System.Drawing.Size(86, 25)
        Me.n24.TabIndex = 197
        Me.n24.Tag = "24"
        Me.n24.Text = "阿部マリア"
        Me.n24.UseVisualStyleBackColor = False
        Me.n24.Visible = False
        'n25
        Me.n25.BackColor = System.Drawing.Color.Lime
        Me.n25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n25.Location = New System.Drawing.Point(266, 457)
        Me.n25.Name = "n25"
        Me.n25.Size = New System.Drawing.Size(86, 25)
        Me.n25.TabIndex = 198
        Me.n25.Tag = "25"
        Me.n25.Text = "板野友美"
        Me.n25.UseVisualStyleBackColor = False
        Me.n25.Visible = False
        'n26
        Me.n26.BackColor = System.Drawing.Color.Lime
        Me.n26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n26.Location = New System.Drawing.Point(266, 482)
        Me.n26.Name = "n26"
        Me.n26.Size = New System.Drawing.Size(86, 25)
        Me.n26.TabIndex = 199
        Me.n26.Tag = "26"
        Me.n26.Text = "内田眞由美"
        Me.n26.UseVisualStyleBackColor = False
        Me.n26.Visible = False
        'n27
        Me.n27.BackColor = System.Drawing.Color.Lime
        Me.n27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n27.Location = New System.Drawing.Point(266, 507)
        Me.n27.Name = "n27"
        Me.n27.Size = New System.Drawing.Size(86, 25)
        Me.n27.TabIndex = 200
        Me.n27.Tag = "27"
        Me.n27.Text = "大島優子"
        Me.n27.UseVisualStyleBackColor = False
        Me.n27.Visible = False
        'n28
        Me.n28.BackColor = System.Drawing.Color.Lime
        Me.n28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n28.Location = New System.Drawing.Point(266, 532)
        Me.n28.Name = "n28"
        Me.n28.Size = New System.Drawing.Size(86, 25)
        Me.n28.TabIndex = 201
        Me.n28.Tag = "28"
        Me.n28.Text = "北原里英"
        Me.n28.UseVisualStyleBackColor = False
        Me.n28.Visible = False
        'n29
        Me.n29.BackColor = System.Drawing.Color.Lime
        Me.n29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n29.Location = New System.Drawing.Point(266, 557)
        Me.n29.Name = "n29"
        Me.n29.Size = New System.Drawing.Size(86, 25)
        Me.n29.TabIndex = 202
        Me.n29.Tag = "29"
        Me.n29.Text = "倉持明日香"
        Me.n29.UseVisualStyleBackColor = False
        Me.n29.Visible = False
        'n30
        Me.n30.BackColor = System.Drawing.Color.Lime
        Me.n30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n30.Location = New System.Drawing.Point(266, 582)
        Me.n30.Name = "n30"
        Me.n30.Size = New System.Drawing.Size(86, 25)
        Me.n30.TabIndex = 203
        Me.n30.Tag = "30"
        Me.n30.Text = "小林香菜"
        Me.n30.UseVisualStyleBackColor = False
        Me.n30.Visible = False
        'n31
        Me.n31.BackColor = System.Drawing.Color.Lime
        Me.n31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n31.Location = New System.Drawing.Point(354, 407)
        Me.n31.Name = "n31"
        Me.n31.Size = New System.Drawing.Size(86, 25)
        Me.n31.TabIndex = 204
        Me.n31.Tag = "31"
        Me.n31.Text = "佐藤亜美菜"
        Me.n31.UseVisualStyleBackColor = False
        Me.n31.Visible = False
        'n32
        Me.n32.BackColor = System.Drawing.Color.Lime
        Me.n32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n32.Location = New System.Drawing.Point(354, 432)
        Me.n32.Name = "n32"
        Me.n32.Size = New System.Drawing.Size(86, 25)
        Me.n32.TabIndex = 205
        Me.n32.Tag = "32"
        Me.n32.Text = "島田晴香"
        Me.n32.UseVisualStyleBackColor = False
        Me.n32.Visible = False
        'n33
        Me.n33.BackColor = System.Drawing.Color.Lime
        Me.n33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n33.Location = New System.Drawing.Point(354, 457)
        Me.n33.Name = "n33"
        Me.n33.Size = New System.Drawing.Size(86, 25)
        Me.n33.TabIndex = 206
        Me.n33.Tag = "33"
        Me.n33.Text = "鈴木紫帆里"
        Me.n33.UseVisualStyleBackColor = False
        Me.n33.Visible = False
        'n34
        Me.n34.BackColor = System.Drawing.Color.Lime
        Me.n34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n34.Location = New System.Drawing.Point(354, 482)
        Me.n34.Name = "n34"
        Me.n34.Size = New System.Drawing.Size(86, 25)
        Me.n34.TabIndex = 207
        Me.n34.Tag = "34"
        Me.n34.Text = "近野莉菜"
        Me.n34.UseVisualStyleBackColor = False
        Me.n34.Visible = False
        'n35
        Me.n35.BackColor = System.Drawing.Color.Lime
        Me.n35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n35.Location = New System.Drawing.Point(354, 507)
        Me.n35.Name = "n35"
        Me.n35.Size = New System.Drawing.Size(86, 25)
        Me.n35.TabIndex = 208
        Me.n35.Tag = "35"
        Me.n35.Text = "田中ちさと"
        Me.n35.UseVisualStyleBackColor = False
        Me.n35.Visible = False
        'n36
        Me.n36.BackColor = System.Drawing.Color.Lime
        Me.n36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n36.Location = New System.Drawing.Point(354, 532)
        Me.n36.Name = "n36"
        Me.n36.Size = New System.Drawing.Size(86, 25)
        Me.n36.TabIndex = 209
        Me.n36.Tag = "36"
        Me.n36.Text = "仲谷明香"
        Me.n36.UseVisualStyleBackColor = False
        Me.n36.Visible = False
        'n37
        Me.n37.BackColor = System.Drawing.Color.Lime
        Me.n37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n37.Location = New System.Drawing.Point(354, 557)
        Me.n37.Name = "n37"
        Me.n37.Size = New System.Drawing.Size(86, 25)
        Me.n37.TabIndex = 210
        Me.n37.Tag = "37"
        Me.n37.Text = "永尾まりや"
        Me.n37.UseVisualStyleBackColor = False
        Me.n37.Visible = False
        'n38
        Me.n38.BackColor = System.Drawing.Color.Lime
        Me.n38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n38.Location = New System.Drawing.Point(354, 582)
        Me.n38.Name = "n38"
        Me.n38.Size = New System.Drawing.Size(86, 25)
        Me.n38.TabIndex = 211
        Me.n38.Tag = "38"
        Me.n38.Text = "藤田奈那"
        Me.n38.UseVisualStyleBackColor = False
        Me.n38.Visible = False
        'n39
        Me.n39.BackColor = System.Drawing.Color.Lime
        Me.n39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n39.Location = New System.Drawing.Point(442, 407)
        Me.n39.Name = "n39"
        Me.n39.Size = New System.Drawing.Size(86, 25)
        Me.n39.TabIndex = 212
        Me.n39.Tag = "39"
        Me.n39.Text = "前田亜美"
        Me.n39.UseVisualStyleBackColor = False
        Me.n39.Visible = False
        'n40
        Me.n40.BackColor = System.Drawing.Color.Lime
        Me.n40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n40.Location = New System.Drawing.Point(442, 432)
        Me.n40.Name = "n40"
        Me.n40.Size = New System.Drawing.Size(86, 25)
        Me.n40.TabIndex = 213
        Me.n40.Tag = "40"
        Me.n40.Text = "増田有華"
        Me.n40.UseVisualStyleBackColor = False
        Me.n40.Visible = False
        'n41
        Me.n41.BackColor = System.Drawing.Color.Lime
        Me.n41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n41.Location = New System.Drawing.Point(442, 457)
        Me.n41.Name = "n41"
        Me.n41.Size = New System.Drawing.Size(86, 25)
        Me.n41.TabIndex = 214
        Me.n41.Tag = "41"
        Me.n41.Text = "松井珠理奈"
        Me.n41.UseVisualStyleBackColor = False
        Me.n41.Visible = False
        'n42
        Me.n42.BackColor = System.Drawing.Color.Lime
        Me.n42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n42.Location = New System.Drawing.Point(442, 482)
        Me.n42.Name = "n42"
        Me.n42.Size = New System.Drawing.Size(86, 25)
        Me.n42.TabIndex = 215
        Me.n42.Tag = "42"
        Me.n42.Text = "松原夏海"
        Me.n42.UseVisualStyleBackColor = False
        Me.n42.Visible = False
        'n43
        Me.n43.BackColor = System.Drawing.Color.Lime
        Me.n43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n43.Location = New System.Drawing.Point(442, 507)
        Me.n43.Name = "n43"
        Me.n43.Size = New System.Drawing.Size(86, 25)
        Me.n43.TabIndex = 216
        Me.n43.Tag = "43"
        Me.n43.Text = "宮崎美穂"
        Me.n43.UseVisualStyleBackColor = False
        Me.n43.Visible = False
        'n44
        Me.n44.BackColor = System.Drawing.Color.Lime
        Me.n44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n44.Location = New System.Drawing.Point(442, 532)
        Me.n44.Name = "n44"
        Me.n44.Size = New System.Drawing.Size(86, 25)
        Me.n44.TabIndex = 217
        Me.n44.Tag = "44"
        Me.n44.Text = "武藤十夢"
        Me.n44.UseVisualStyleBackColor = False
        Me.n44.Visible = False
        'n45
        Me.n45.BackColor = System.Drawing.Color.Fuchsia
        Me.n45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n45.Location = New System.Drawing.Point(530, 408)
        Me.n45.Name = "n45"
        Me.n45.Size = New System.Drawing.Size(86, 25)
        Me.n45.TabIndex = 218
        Me.n45.Tag = "45"
        Me.n45.Text = "石田安奈"
        Me.n45.UseVisualStyleBackColor = False
        Me.n45.Visible = False
        'n46
        Me.n46.BackColor = System.Drawing.Color.Fuchsia
        Me.n46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n46.Location = New System.Drawing.Point(530, 433)
        Me.n46.Name = "n46"
        Me.n46.Size = New System.Drawing.Size(86, 25)
        Me.n46.TabIndex = 219
        Me.n46.Tag = "46"
        Me.n46.Text = "石田晴香"
        Me.n46.UseVisualStyleBackColor = False
        Me.n46.Visible = False
        'n47
        Me.n47.BackColor = System.Drawing.Color.Fuchsia
        Me.n47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n47.Location = New System.Drawing.Point(530, 458)
        Me.n47.Name = "n47"
        Me.n47.Size = New System.Drawing.Size(86, 25)
        Me.n47.TabIndex = 220
        Me.n47.Tag = "47"
        Me.n47.Text = "市川美織"
        Me.n47.UseVisualStyleBackColor = False
        Me.n47.Visible = False
        'n48
        Me.n48.BackColor = System.Drawing.Color.Fuchsia
        Me.n48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n48.Location = New System.Drawing.Point(530, 483)
        Me.n48.Name = "n48"
        Me.n48.Size = New System.Drawing.Size(86, 25)
        Me.n48.TabIndex = 221
        Me.n48.Tag = "48"
        Me.n48.Text = "岩佐美咲"
        Me.n48.UseVisualStyleBackColor = False
        Me.n48.Visible = False
        'n49
        Me.n49.BackColor = System.Drawing.Color.Fuchsia
        Me.n49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n49.Location = New System.Drawing.Point(530, 508)
        Me.n49.Name = "n49"
        Me.n49.Size = New System.Drawing.Size(86, 25)
        Me.n49.TabIndex = 222
        Me.n49.Tag = "49"
        Me.n49.Text = "梅田彩佳"
        Me.n49.UseVisualStyleBackColor = False
        Me.n49.Visible = False
        'n50
        Me.n50.BackColor = System.Drawing.Color.Fuchsia
        Me.n50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n50.Location = New System.Drawing.Point(530, 533)
        Me.n50.Name = "n50"
        Me.n50.Size = New System.Drawing.Size(86, 25)
        Me.n50.TabIndex = 223
        Me.n50.Tag = "50"
        Me.n50.Text = "大場美奈"
        Me.n50.UseVisualStyleBackColor = False
        Me.n50.Visible = False
        'n51
        Me.n51.BackColor = System.Drawing.Color.Fuchsia
        Me.n51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n51.Location = New System.Drawing.Point(530, 558)
        Me.n51.Name = "n51"
        Me.n51.Size = New System.Drawing.Size(86, 25)
        Me.n51.TabIndex = 224
        Me.n51.Tag = "51"
        Me.n51.Text = "大家志津香"
        Me.n51.UseVisualStyleBackColor = False
        Me.n51.Visible = False
        'n52
        Me.n52.BackColor = System.Drawing.Color.Fuchsia
        Me.n52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n52.Location = New System.Drawing.Point(530, 583)
        Me.n52.Name = "n52"
        Me.n52.Size = New System.Drawing.Size(86, 25)
        Me.n52.TabIndex = 225
        Me.n52.Tag = "52"
        Me.n52.Text = "柏木由紀"
        Me.n52.UseVisualStyleBackColor = False
        Me.n52.Visible = False
        'n53
        Me.n53.BackColor = System.Drawing.Color.Fuchsia
        Me.n53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n53.Location = New System.Drawing.Point(617, 408)
        Me.n53.Name = "n53"
        Me.n53.Size = New System.Drawing.Size(86, 25)
        Me.n53.TabIndex = 226
        Me.n53.Tag = "53"
        Me.n53.Text = "片山陽加"
        Me.n53.UseVisualStyleBackColor = False
        Me.n53.Visible = False
        'n54
        Me.n54.BackColor = System.Drawing.Color.Fuchsia
        Me.n54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n54.Location = New System.Drawing.Point(617, 433)
        Me.n54.Name = "n54"
        Me.n54.Size = New System.Drawing.Size(86, 25)
        Me.n54.TabIndex = 227
        Me.n54.Tag = "54"
        Me.n54.Text = "加藤玲奈"
        Me.n54.UseVisualStyleBackColor = False
        Me.n54.Visible = False
        'n55
        Me.n55.BackColor = System.Drawing.Color.Fuchsia
        Me.n55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n55.Location = New System.Drawing.Point(617, 458)
        Me.n55.Name = "n55"
        Me.n55.Size = New System.Drawing.Size(86, 25)
        Me.n55.TabIndex = 228
        Me.n55.Tag = "55"
        Me.n55.Text = "小嶋菜月"
        Me.n55.UseVisualStyleBackColor = False
        Me.n55.Visible = False
        'n56
        Me.n56.BackColor = System.Drawing.Color.Fuchsia
        Me.n56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n56.Location = New System.Drawing.Point(617, 483)
        Me.n56.Name = "n56"
        Me.n56.Size = New System.Drawing.Size(86, 25)
        Me.n56.TabIndex = 229
        Me.n56.Tag = "56"
        Me.n56.Text = "小嶋陽菜"
        Me.n56.UseVisualStyleBackColor = False
        Me.n56.Visible = False
        'n57
        Me.n57.BackColor = System.Drawing.Color.Fuchsia
        Me.n57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n57.Location = New System.Drawing.Point(617, 508)
        Me.n57.Name = "n57"
        Me.n57.Size = New System.Drawing.Size(86, 25)
        Me.n57.TabIndex = 230
        Me.n57.Tag = "57"
        Me.n57.Text = "小森美果"
        Me.n57.UseVisualStyleBackColor = False
        Me.n57.Visible = False
        'n58
        Me.n58.BackColor = System.Drawing.Color.Fuchsia
        Me.n58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n58.Location = New System.Drawing.Point(617, 533)
        Me.n58.Name = "n58"
        Me.n58.Size = New System.Drawing.Size(86, 25)
        Me.n58.TabIndex = 231
        Me.n58.Tag = "58"
        Me.n58.Text = "島崎遥香"
        Me.n58.UseVisualStyleBackColor = False
        Me.n58.Visible = False
        'n59
        Me.n59.BackColor = System.Drawing.Color.Fuchsia
        Me.n59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n59.Location = New System.Drawing.Point(617, 558)
        Me.n59.Name = "n59"
        Me.n59.Size = New System.Drawing.Size(86, 25)
        Me.n59.TabIndex = 232
        Me.n59.Tag = "59"
        Me.n59.Text = "竹内美宥"
        Me.n59.UseVisualStyleBackColor = False
        Me.n59.Visible = False
        'n60
        Me.n60.BackColor = System.Drawing.Color.Fuchsia
        Me.n60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n60.Location = New System.Drawing.Point(617, 583)
        Me.n60.Name = "n60"
        Me.n60.Size = New System.Drawing.Size(86, 25)
        Me.n60.TabIndex = 233
        Me.n60.Tag = "60"
        Me.n60.Text = "田名部生来"
        Me.n60.UseVisualStyleBackColor = False
        Me.n60.Visible = False
        'n61
        Me.n61.BackColor = System.Drawing.Color.Fuchsia
        Me.n61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n61.Location = New System.Drawing.Point(704, 408)
        Me.n61.Name = "n61"
        Me.n61.Size = New System.Drawing.Size(86, 25)
        Me.n61.TabIndex = 234
        Me.n61.Tag = "61"
        Me.n61.Text = "中村麻里子"
        Me.n61.UseVisualStyleBackColor = False
        Me.n61.Visible = False
        'n62
        Me.n62.BackColor = System.Drawing.Color.Fuchsia
        Me.n62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n62.Location = New System.Drawing.Point(704, 433)
        Me.n62.Name = "n62"
        Me.n62.Size = New System.Drawing.Size(86, 25)
        Me.n62.TabIndex = 235
        Me.n62.Tag = "62"
        Me.n62.Text = "名取稚菜"
        Me.n62.UseVisualStyleBackColor = False
        Me.n62.Visible = False
        'n63
        Me.n63.BackColor = System.Drawing.Color.Fuchsia
        Me.n63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n63.Location = New System.Drawing.Point(704, 458)
        Me.n63.Name = "n63"
        Me.n63.Size = New System.Drawing.Size(86, 25)
        Me.n63.TabIndex = 236
        Me.n63.Tag = "63"
        Me.n63.Text = "野中美郷"
        Me.n63.UseVisualStyleBackColor = False
        Me.n63.Visible = False
        'n64
        Me.n64.BackColor = System.Drawing.Color.Fuchsia
        Me.n64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n64.Location = New System.Drawing.Point(704, 483)
        Me.n64.Name = "n64"
        Me.n64.Size = New System.Drawing.Size(86, 25)
        Me.n64.TabIndex = 237
        Me.n64.Tag = "64"
        Me.n64.Text = "藤江れいな"
        Me.n64.UseVisualStyleBackColor = False
        Me.n64.Visible = False
        'n65
        Me.n65.BackColor = System.Drawing.Color.Fuchsia
        Me.n65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n65.Location = New System.Drawing.Point(704, 508)
        Me.n65.Name = "n65"
        Me.n65.Size = New System.Drawing.Size(86, 25)
        Me.n65.TabIndex = 238
        Me.n65.Tag = "65"
        Me.n65.Text = "峯岸みなみ"
        Me.n65.UseVisualStyleBackColor = False
        Me.n65.Visible = False
        'n66
        Me.n66.BackColor = System.Drawing.Color.Fuchsia
        Me.n66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n66.Location = New System.Drawing.Point(704, 533)
        Me.n66.Name = "n66"
        Me.n66.Size = New System.Drawing.Size(86, 25)
        Me.n66.TabIndex = 239
        Me.n66.Tag = "66"
        Me.n66.Text = "山内鈴蘭"
        Me.n66.UseVisualStyleBackColor = False
        Me.n66.Visible = False
        'n67
        Me.n67.BackColor = System.Drawing.Color.Fuchsia
        Me.n67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n67.Location = New System.Drawing.Point(704, 558)
        Me.n67.Name = "n67"
        Me.n67.Size = New System.Drawing.Size(86, 25)
        Me.n67.TabIndex = 240
        Me.n67.Tag = "67"
        Me.n67.Text = "渡辺美優紀"
        Me.n67.UseVisualStyleBackColor = False
        Me.n67.Visible = False
        'erabu
        Me.erabu.AutoSize = True
        Me.erabu.BackColor = System.Drawing.Color.Transparent
        Me.erabu.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.erabu.ForeColor = System.Drawing.Color.Navy
        Me.erabu.Location = New System.Drawing.Point(217, 356)
        Me.erabu.Name = "erabu"
        Me.erabu.Size = New System.Drawing.Size(352, 24)
        Me.erabu.TabIndex = 242
        Me.erabu.Text = "表示してるメンバーを覚えてください"
        Me.erabu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.erabu.Visible = False
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(748, 56)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(87, 16)
        Me.LinkLabel1.TabIndex = 250
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "HomePage"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(748, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 251
        Me.Label3.Text = "Reset"
        'a1
        Me.a1.BackColor = System.Drawing.Color.White
        Me.a1.BackgroundImage = My.Resources.Resources.izuta
        Me.a1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a1.Location = New System.Drawing.Point(2, 377)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(24, 24)
        Me.a1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a1.TabIndex = 256
        Me.a1.TabStop = False
        Me.a1.Tag = "1"
        Me.a1.Visible = False
        'a2
        Me.a2.BackColor = System.Drawing.Color.White
        Me.a2.BackgroundImage = My.Resources.Resources.iriyama
        Me.a2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a2.Location = New System.Drawing.Point(16, 377)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(24, 24)
        Me.a2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a2.TabIndex = 257
        Me.a2.TabStop = False
        Me.a2.Tag = "2"
        Me.a2.Visible = False
        'a3
        Me.a3.BackColor = System.Drawing.Color.White
        Me.a3.BackgroundImage = My.Resources.Resources.iwata
        Me.a3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a3.Location = New System.Drawing.Point(26, 377)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(24, 24)
        Me.a3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a3.TabIndex = 258
        Me.a3.TabStop = False
        Me.a3.Tag = "3"
        Me.a3.Visible = False
        'a4
        Me.a4.BackColor = System.Drawing.Color.White
        Me.a4.BackgroundImage = My.Resources.Resources.osima_r
        Me.a4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a4.Location = New System.Drawing.Point(38, 377)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(24, 24)
        Me.a4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a4.TabIndex = 259
        Me.a4.TabStop = False
        Me.a4.Tag = "4"
        Me.a4.Visible = False
        'a5
        Me.a5.BackColor = System.Drawing.Color.White
        Me.a5.BackgroundImage = My.Resources.Resources.kawanisi
        Me.a5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a5.Location = New System.Drawing.Point(50, 377)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(24, 24)
        Me.a5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a5.TabIndex = 260
        Me.a5.TabStop = False
        Me.a5.Tag = "5"
        Me.a5.Visible = False
        'a6
        Me.a6.BackColor = System.Drawing.Color.White
        Me.a6.BackgroundImage = My.Resources.Resources.kawaei
        Me.a6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a6.Location = New System.Drawing.Point(64, 377)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(24, 24)
        Me.a6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a6.TabIndex = 261
        Me.a6.TabStop = False
        Me.a6.Tag = "6"
        Me.a6.Visible = False
        'a7
        Me.a7.BackColor = System.Drawing.Color.White
        Me.a7.BackgroundImage = My.Resources.Resources.kikuchi
        Me.a7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a7.Location = New System.Drawing.Point(80, 377)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(24, 24)
        Me.a7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a7.TabIndex = 262
        Me.a7.TabStop = False
        Me.a7.Tag = "7"
        Me.a7.Visible = False
        'a8
        Me.a8.BackColor = System.Drawing.Color.White
        Me.a8.BackgroundImage = My.Resources.Resources.kotani
        Me.a8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a8.Location = New System.Drawing.Point(96, 377)
        Me.a8.Name = "a8"
        Me.a8.Size = New System.Drawing.Size(24, 24)
        Me.a8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a8.TabIndex = 263
        Me.a8.TabStop = False
        Me.a8.Tag = "8"
        Me.a8.Visible = False
        'a9
        Me.a9.BackColor = System.Drawing.Color.White
        Me.a9.BackgroundImage = My.Resources.Resources.kobayashi_m
        Me.a9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a9.Location = New System.Drawing.Point(114, 377)
        Me.a9.Name = "a9"
        Me.a9.Size = New System.Drawing.Size(24, 24)
        Me.a9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a9.TabIndex = 264
        Me.a9.TabStop = False
        Me.a9.Tag = "9"
        Me.a9.Visible = False
        'a10
        Me.a10.BackColor = System.Drawing.Color.White
        Me.a10.BackgroundImage = My.Resources.Resources.sato_s
        Me.a10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a10.Location = New System.Drawing.Point(118, 377)
        Me.a10.Name = "a10"
        Me.a10.Size = New System.Drawing.Size(24, 24)
        Me.a10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a10.TabIndex = 265
        Me.a10.TabStop = False
        Me.a10.Tag = "10"
        Me.a10.Visible = False
        'a11
        Me.a11.BackColor = System.Drawing.Color.White
        Me.a11.BackgroundImage = My.Resources.Resources.sato_n
        Me.a11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a11.Location = New System.Drawing.Point(135, 377)
        Me.a11.Name = "a11"
        Me.a11.Size = New System.Drawing.Size(24, 24)
        Me.a11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a11.TabIndex = 266
        Me.a11.TabStop = False
        Me.a11.Tag = "11"
        Me.a11.Visible = False
        'a12
        Me.a12.BackColor = System.Drawing.Color.White
        Me.a12.BackgroundImage = My.Resources.Resources.shinoda
        Me.a12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a12.Location = New System.Drawing.Point(144, 377)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(24, 24)
        Me.a12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a12.TabIndex = 267
        Me.a12.TabStop = False
        Me.a12.Tag = "12"
        Me.a12.Visible = False
        'a13
        Me.a13.BackColor = System.Drawing.Color.White
        Me.a13.BackgroundImage = My.Resources.Resources.takahashi_j
        Me.a13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a13.Location = New System.Drawing.Point(156, 377)
        Me.a13.Name = "a13"
        Me.a13.Size = New System.Drawing.Size(24, 24)
        Me.a13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a13.TabIndex = 268
        Me.a13.TabStop = False
        Me.a13.Tag = "13"
        Me.a13.Visible = False
        'a14
        Me.a14.BackColor = System.Drawing.Color.White
        Me.a14.BackgroundImage = My.Resources.Resources.takahashi_m
        Me.a14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a14.Location = New System.Drawing.Point(168, 377)
        Me.a14.Name = "a14"
        Me.a14.Size = New System.Drawing.Size(24, 24)
        Me.a14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a14.TabIndex = 269
        Me.a14.TabStop = False
        Me.a14.Tag = "14"
        Me.a14.Visible = False
        'a15
        Me.a15.BackColor = System.Drawing.Color.White
        Me.a15.BackgroundImage = My.Resources.Resources.tano
        Me.a15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a15.Location = New System.Drawing.Point(181, 375)
        Me.a15.Name = "a15"
        Me.a15.Size = New System.Drawing.Size(24, 24)
        Me.a15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a15.TabIndex = 270
        Me.a15.TabStop = False
        Me.a15.Tag = "15"
        Me.a15.Visible = False
        'a16
        Me.a16.BackColor = System.Drawing.Color.White
        Me.a16.BackgroundImage = My.Resources.Resources.nakatuka
        Me.a16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a16.Location = New System.Drawing.Point(193, 377)
        Me.a16.Name = "a16"
        Me.a16.Size = New System.Drawing.Size(24, 24)
        Me.a16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a16.TabIndex = 271
        Me.a16.TabStop = False
        Me.a16.Tag = "16"
        Me.a16.Visible = False
        'a17
        Me.a17.BackColor = System.Drawing.Color.White
        Me.a17.BackgroundImage = My.Resources.Resources.nakamata
        Me.a17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a17.Location = New System.Drawing.Point(204, 375)
        Me.a17.Name = "a17"
        Me.a17.Size = New System.Drawing.Size(24, 24)
        Me.a17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a17.TabIndex = 272
        Me.a17.TabStop = False
        Me.a17.Tag = "17"
        Me.a17.Visible = False
        'a18
        Me.a18.BackColor = System.Drawing.Color.White
        Me.a18.BackgroundImage = My.Resources.Resources.nito
        Me.a18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a18.Location = New System.Drawing.Point(213, 375)
        Me.a18.Name = "a18"
        Me.a18.Size = New System.Drawing.Size(24, 24)
        Me.a18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a18.TabIndex = 273
        Me.a18.TabStop = False
        Me.a18.Tag = "18"
        Me.a18.Visible = False
        'a19
        Me.a19.BackColor = System.Drawing.Color.White
        Me.a19.BackgroundImage = My.Resources.Resources.matui_s
        Me.a19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a19.Location = New System.Drawing.Point(218, 375)
        Me.a19.Name = "a19"
        Me.a19.Size = New System.Drawing.Size(24, 24)
        Me.a19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a19.TabIndex = 274
        Me.a19.TabStop = False
        Me.a19.Tag = "19"
        Me.a19.Visible = False
        'a20
        Me.a20.BackColor = System.Drawing.Color.White
        Me.a20.BackgroundImage = My.Resources.Resources.morikawa
        Me.a20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a20.Location = New System.Drawing.Point(230, 375)
        Me.a20.Name = "a20"
        Me.a20.Size = New System.Drawing.Size(24, 24)
        Me.a20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a20.TabIndex = 275
        Me.a20.TabStop = False
        Me.a20.Tag = "20"
        Me.a20.Visible = False
        'a21
        Me.a21.BackColor = System.Drawing.Color.White
        Me.a21.BackgroundImage = My.Resources.Resources.yokoyama
        Me.a21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a21.Location = New System.Drawing.Point(249, 377)
        Me.a21.Name = "a21"
        Me.a21.Size = New System.Drawing.Size(24, 24)
        Me.a21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a21.TabIndex = 276
        Me.a21.TabStop = False
        Me.a21.Tag = "21"
        Me.a21.Visible = False
        'a22
        Me.a22.BackColor = System.Drawing.Color.White
        Me.a22.BackgroundImage = My.Resources.Resources.watanabe_m
        Me.a22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a22.Location = New System.Drawing.Point(269, 376)
        Me.a22.Name = "a22"
        Me.a22.Size = New System.Drawing.Size(24, 24)
        Me.a22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a22.TabIndex = 277
        Me.a22.TabStop = False
        Me.a22.Tag = "22"
        Me.a22.Visible = False
        'a23
        Me.a23.BackColor = System.Drawing.Color.White
        Me.a23.BackgroundImage = My.Resources.Resources.akimoto
        Me.a23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a23.Location = New System.Drawing.Point(319, 375)
        Me.a23.Name = "a23"
        Me.a23.Size = New System.Drawing.Size(24, 24)
        Me.a23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a23.TabIndex = 278
        Me.a23.TabStop = False
        Me.a23.Tag = "23"
        Me.a23.Visible = False
        'a24
        Me.a24.BackColor = System.Drawing.Color.White
        Me.a24.BackgroundImage = My.Resources.Resources.abe
        Me.a24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a24.Location = New System.Drawing.Point(343, 375)
        Me.a24.Name = "a24"
        Me.a24.Size = New System.Drawing.Size(24, 24)
        Me.a24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a24.TabIndex = 279
        Me.a24.TabStop = False
        Me.a24.Tag = "24"
        Me.a24.Visible = False
        'a25
        Me.a25.BackColor = System.Drawing.Color.White
        Me.a25.BackgroundImage = My.Resources.Resources.itano
        Me.a25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a25.Location = New System.Drawing.Point(367, 375)
        Me.a25.Name = "a25"
        Me.a25.Size = New System.Drawing.Size(24, 24)
        Me.a25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a25.TabIndex = 280
        Me.a25.TabStop = False
        Me.a25.Tag = "25"
        Me.a25.Visible = False
        'a26
        Me.a26.BackColor = System.Drawing.Color.White
        Me.a26.BackgroundImage = My.Resources.Resources.uchida
        Me.a26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a26.Location = New System.Drawing.Point(391, 375)
        Me.a26.Name = "a26"
        Me.a26.Size = New System.Drawing.Size(24, 24)
        Me.a26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a26.TabIndex = 281
        Me.a26.TabStop = False
        Me.a26.Tag = "26"
        Me.a26.Visible = False
        'a27
        Me.a27.BackColor = System.Drawing.Color.White
        Me.a27.BackgroundImage = My.Resources.Resources.oshima1
        Me.a27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a27.Location = New System.Drawing.Point(415, 375)
        Me.a27.Name = "a27"
        Me.a27.Size = New System.Drawing.Size(24, 24)
        Me.a27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a27.TabIndex = 282
        Me.a27.TabStop = False
        Me.a27.Tag = "27"
        Me.a27.Visible = False
        'a29
        Me.a29.BackColor = System.Drawing.Color.White
        Me.a29.BackgroundImage = My.Resources.Resources.kuramochi
        Me.a29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a29.Location = New System.Drawing.Point(463, 375)
        Me.a29.Name = "a29"
        Me.a29.Size = New System.Drawing.Size(24, 24)
        Me.a29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a29.TabIndex = 284
        Me.a29.TabStop = False
        Me.a29.Tag = "29"
        Me.a29.Visible = False
        'a30
        Me.a30.BackColor = System.Drawing.Color.White
        Me.a30.BackgroundImage = My.Resources.Resources.kobayasi_k
        Me.a30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a30.Location = New System.Drawing.Point(487, 375)
        Me.a30.Name = "a30"
        Me.a30.Size = New System.Drawing.Size(24, 24)
        Me.a30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a30.TabIndex = 285
        Me.a30.TabStop = False
        Me.a30.Tag = "30"
        Me.a30.Visible = False
        'a31
        Me.a31.BackColor = System.Drawing.Color.White
        Me.a31.BackgroundImage = My.Resources.Resources.sato_a
        Me.a31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a31.Location = New System.Drawing.Point(511, 375)
        Me.a31.Name = "a31"
        Me.a31.Size = New System.Drawing.Size(24, 24)
        Me.a31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a31.TabIndex = 286
        Me.a31.TabStop = False
        Me.a31.Tag = "31"
        Me.a31.Visible = False
        'a32
        Me.a32.BackColor = System.Drawing.Color.White
        Me.a32.BackgroundImage = My.Resources.Resources.shimada
        Me.a32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a32.Location = New System.Drawing.Point(535, 375)
        Me.a32.Name = "a32"
        Me.a32.Size = New System.Drawing.Size(24, 24)
        Me.a32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a32.TabIndex = 287
        Me.a32.TabStop = False
        Me.a32.Tag = "32"
        Me.a32.Visible = False
        'a33
        Me.a33.BackColor = System.Drawing.Color.White
        Me.a33.BackgroundImage = My.Resources.Resources.suzuki_s
        Me.a33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a33.Location = New System.Drawing.Point(559, 375)
        Me.a33.Name = "a33"
        Me.a33.Size = New System.Drawing.Size(24, 24)
        Me.a33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a33.TabIndex = 288
        Me.a33.TabStop = False
        Me.a33.Tag = "33"
        Me.a33.Visible = False
        'a34
        Me.a34.BackColor = System.Drawing.Color.White
        Me.a34.BackgroundImage = My.Resources.Resources.konno
        Me.a34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a34.Location = New System.Drawing.Point(583, 375)
        Me.a34.Name = "a34"
        Me.a34.Size = New System.Drawing.Size(24, 24)
        Me.a34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a34.TabIndex = 289
        Me.a34.TabStop = False
        Me.a34.Tag = "34"
        Me.a34.Visible = False
        'a35
        Me.a35.BackColor = System.Drawing.Color.White
        Me.a35.BackgroundImage = My.Resources.Resources.nakata
        Me.a35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a35.Location = New System.Drawing.Point(607, 375)
        Me.a35.Name = "a35"
        Me.a35.Size = New System.Drawing.Size(24, 24)
        Me.a35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a35.TabIndex = 290
        Me.a35.TabStop = False
        Me.a35.Tag = "35"
        Me.a35.Visible = False
        'a36
        Me.a36.BackColor = System.Drawing.Color.White
        Me.a36.BackgroundImage = My.Resources.Resources.nakaya
        Me.a36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a36.Location = New System.Drawing.Point(631, 375)
        Me.a36.Name = "a36"
        Me.a36.Size = New System.Drawing.Size(24, 24)
        Me.a36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a36.TabIndex = 291
        Me.a36.TabStop = False
        Me.a36.Tag = "36"
        Me.a36.Visible = False
        'a37
        Me.a37.BackColor = System.Drawing.Color.White
        Me.a37.BackgroundImage = My.Resources.Resources.nagao
        Me.a37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a37.Location = New System.Drawing.Point(655, 375)
        Me.a37.Name = "a37"
        Me.a37.Size = New System.Drawing.Size(24, 24)
        Me.a37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a37.TabIndex = 292
        Me.a37.TabStop = False
        Me.a37.Tag = "37"
        Me.a37.Visible = False
        'a38
        Me.a38.BackColor = System.Drawing.Color.White
        Me.a38.BackgroundImage = My.Resources.Resources.fujita_n
        Me.a38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a38.Location = New System.Drawing.Point(679, 375)
        Me.a38.Name = "a38"
        Me.a38.Size = New System.Drawing.Size(24, 24)
        Me.a38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a38.TabIndex = 293
        Me.a38.TabStop = False
        Me.a38.Tag = "38"
        Me.a38.Visible = False
        'a39
        Me.a39.BackColor = System.Drawing.Color.White
        Me.a39.BackgroundImage = My.Resources.Resources.maeda
        Me.a39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a39.Location = New System.Drawing.Point(703, 374)
        Me.a39.Name = "a39"
        Me.a39.Size = New System.Drawing.Size(24, 24)
        Me.a39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a39.TabIndex = 294
        Me.a39.TabStop = False
        Me.a39.Tag = "39"
        Me.a39.Visible = False
        'a40
        Me.a40.BackColor = System.Drawing.Color.White
        Me.a40.BackgroundImage = My.Resources.Resources.masuda
        Me.a40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a40.Location = New System.Drawing.Point(727, 375)
        Me.a40.Name = "a40"
        Me.a40.Size = New System.Drawing.Size(24, 24)
        Me.a40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a40.TabIndex = 295
        Me.a40.TabStop = False
        Me.a40.Tag = "40"
        Me.a40.Visible = False
        'a41
        Me.a41.BackColor = System.Drawing.Color.White
        Me.a41.BackgroundImage = My.Resources.Resources.matui
        Me.a41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a41.Location = New System.Drawing.Point(751, 375)
        Me.a41.Name = "a41"
        Me.a41.Size = New System.Drawing.Size(24, 24)
        Me.a41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a41.TabIndex = 296
        Me.a41.TabStop = False
        Me.a41.Tag = "41"
        Me.a41.Visible = False
        'a42
        Me.a42.BackColor = System.Drawing.Color.White
        Me.a42.BackgroundImage = My.Resources.Resources.matubara
        Me.a42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a42.Location = New System.Drawing.Point(775, 375)
        Me.a42.Name = "a42"
        Me.a42.Size = New System.Drawing.Size(24, 24)
        Me.a42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a42.TabIndex = 297
        Me.a42.TabStop = False
        Me.a42.Tag = "42"
        Me.a42.Visible = False
        'a43
        Me.a43.BackColor = System.Drawing.Color.White
        Me.a43.BackgroundImage = My.Resources.Resources.miyazaki
        Me.a43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a43.Location = New System.Drawing.Point(799, 375)
        Me.a43.Name = "a43"
        Me.a43.Size = New System.Drawing.Size(24, 24)
        Me.a43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a43.TabIndex = 298
        Me.a43.TabStop = False
        Me.a43.Tag = "43"
        Me.a43.Visible = False
        'a44
        Me.a44.BackColor = System.Drawing.Color.White
        Me.a44.BackgroundImage = My.Resources.Resources.muto
        Me.a44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a44.Location = New System.Drawing.Point(823, 375)
        Me.a44.Name = "a44"
        Me.a44.Size = New System.Drawing.Size(24, 24)
        Me.a44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a44.TabIndex = 299
        Me.a44.TabStop = False
        Me.a44.Tag = "44"
        Me.a44.Visible = False
        'a45
        Me.a45.BackColor = System.Drawing.Color.White
        Me.a45.BackgroundImage = My.Resources.Resources.ishida_a
        Me.a45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a45.Location = New System.Drawing.Point(216, 344)
        Me.a45.Name = "a45"
        Me.a45.Size = New System.Drawing.Size(24, 24)
        Me.a45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a45.TabIndex = 300
        Me.a45.TabStop = False
        Me.a45.Tag = "45"
        Me.a45.Visible = False
        'a46
        Me.a46.BackColor = System.Drawing.Color.White
        Me.a46.BackgroundImage = My.Resources.Resources.ishida_h
        Me.a46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a46.Location = New System.Drawing.Point(240, 344)
        Me.a46.Name = "a46"
        Me.a46.Size = New System.Drawing.Size(24, 24)
        Me.a46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a46.TabIndex = 301
        Me.a46.TabStop = False
        Me.a46.Tag = "46"
        Me.a46.Visible = False
        'a47
        Me.a47.BackColor = System.Drawing.Color.White
        Me.a47.BackgroundImage = My.Resources.Resources.ichikawa
        Me.a47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a47.Location = New System.Drawing.Point(264, 344)
        Me.a47.Name = "a47"
        Me.a47.Size = New System.Drawing.Size(24, 24)
        Me.a47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a47.TabIndex = 302
        Me.a47.TabStop = False
        Me.a47.Tag = "47"
        Me.a47.Visible = False
        'a48
        Me.a48.BackColor = System.Drawing.Color.White
        Me.a48.BackgroundImage = My.Resources.Resources.iwasa
        Me.a48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a48.Location = New System.Drawing.Point(288, 344)
        Me.a48.Name = "a48"
        Me.a48.Size = New System.Drawing.Size(24, 24)
        Me.a48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a48.TabIndex = 303
        Me.a48.TabStop = False
        Me.a48.Tag = "48"
        Me.a48.Visible = False
        'a49
        Me.a49.BackColor = System.Drawing.Color.White
        Me.a49.BackgroundImage = My.Resources.Resources.umeda
        Me.a49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a49.Location = New System.Drawing.Point(306, 338)
        Me.a49.Name = "a49"
        Me.a49.Size = New System.Drawing.Size(24, 24)
        Me.a49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a49.TabIndex = 304
        Me.a49.TabStop = False
        Me.a49.Tag = "49"
        Me.a49.Visible = False
        'a50
        Me.a50.BackColor = System.Drawing.Color.White
        Me.a50.BackgroundImage = My.Resources.Resources.oba
        Me.a50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a50.Location = New System.Drawing.Point(336, 344)
        Me.a50.Name = "a50"
        Me.a50.Size = New System.Drawing.Size(24, 24)
        Me.a50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a50.TabIndex = 305
        Me.a50.TabStop = False
        Me.a50.Tag = "50"
        Me.a50.Visible = False
        'a51
        Me.a51.BackColor = System.Drawing.Color.White
        Me.a51.BackgroundImage = My.Resources.Resources.oya
        Me.a51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a51.Location = New System.Drawing.Point(360, 344)
        Me.a51.Name = "a51"
        Me.a51.Size = New System.Drawing.Size(24, 24)
        Me.a51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a51.TabIndex = 306
        Me.a51.TabStop = False
        Me.a51.Tag = "51"
        Me.a51.Visible = False
        'a52
        Me.a52.BackColor = System.Drawing.Color.White
        Me.a52.BackgroundImage = My.Resources.Resources.kashiwagi1
        Me.a52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a52.Location = New System.Drawing.Point(384, 344)
        Me.a52.Name = "a52"
        Me.a52.Size = New System.Drawing.Size(24, 24)
        Me.a52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a52.TabIndex = 307
        Me.a52.TabStop = False
        Me.a52.Tag = "52"
        Me.a52.Visible = False
        'a53
        Me.a53.BackColor = System.Drawing.Color.White
        Me.a53.BackgroundImage = My.Resources.Resources.katayama
        Me.a53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a53.Location = New System.Drawing.Point(408, 344)
        Me.a53.Name = "a53"
        Me.a53.Size = New System.Drawing.Size(24, 24)
        Me.a53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a53.TabIndex = 308
        Me.a53.TabStop = False
        Me.a53.Tag = "53"
        Me.a53.Visible = False
        'a54
        Me.a54.BackColor = System.Drawing.Color.White
        Me.a54.BackgroundImage = My.Resources.Resources.kato
        Me.a54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a54.Location = New System.Drawing.Point(432, 342)
        Me.a54.Name = "a54"
        Me.a54.Size = New System.Drawing.Size(24, 24)
        Me.a54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a54.TabIndex = 309
        Me.a54.TabStop = False
        Me.a54.Tag = "54"
        Me.a54.Visible = False
        'a55
        Me.a55.BackColor = System.Drawing.Color.White
        Me.a55.BackgroundImage = My.Resources.Resources.kojima_n
        Me.a55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a55.Location = New System.Drawing.Point(456, 342)
        Me.a55.Name = "a55"
        Me.a55.Size = New System.Drawing.Size(24, 24)
        Me.a55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a55.TabIndex = 310
        Me.a55.TabStop = False
        Me.a55.Tag = "55"
        Me.a55.Visible = False
        'a56
        Me.a56.BackColor = System.Drawing.Color.White
        Me.a56.BackgroundImage = My.Resources.Resources.kojima
        Me.a56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a56.Location = New System.Drawing.Point(480, 342)
        Me.a56.Name = "a56"
        Me.a56.Size = New System.Drawing.Size(24, 24)
        Me.a56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a56.TabIndex = 311
        Me.a56.TabStop = False
        Me.a56.Tag = "56"
        Me.a56.Visible = False
        'a57
        Me.a57.BackColor = System.Drawing.Color.White
        Me.a57.BackgroundImage = My.Resources.Resources.komori
        Me.a57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a57.Location = New System.Drawing.Point(504, 342)
        Me.a57.Name = "a57"
        Me.a57.Size = New System.Drawing.Size(24, 24)
        Me.a57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a57.TabIndex = 312
        Me.a57.TabStop = False
        Me.a57.Tag = "57"
        Me.a57.Visible = False
        'a58
        Me.a58.BackColor = System.Drawing.Color.White
        Me.a58.BackgroundImage = My.Resources.Resources.simazaki
        Me.a58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a58.Location = New System.Drawing.Point(528, 342)
        Me.a58.Name = "a58"
        Me.a58.Size = New System.Drawing.Size(24, 24)
        Me.a58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a58.TabIndex = 313
        Me.a58.TabStop = False
        Me.a58.Tag = "58"
        Me.a58.Visible = False
        'a59
        Me.a59.BackColor = System.Drawing.Color.White
        Me.a59.BackgroundImage = My.Resources.Resources.takeuchi
        Me.a59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a59.Location = New System.Drawing.Point(552, 342)
        Me.a59.Name = "a59"
        Me.a59.Size = New System.Drawing.Size(24, 24)
        Me.a59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a59.TabIndex = 314
        Me.a59.TabStop = False
        Me.a59.Tag = "59"
        Me.a59.Visible = False
        'a60
        Me.a60.BackColor = System.Drawing.Color.White
        Me.a60.BackgroundImage = My.Resources.Resources.tanabe
        Me.a60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a60.Location = New System.Drawing.Point(576, 342)
        Me.a60.Name = "a60"
        Me.a60.Size = New System.Drawing.Size(24, 24)
        Me.a60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a60.TabIndex = 315
        Me.a60.TabStop = False
        Me.a60.Tag = "60"
        Me.a60.Visible = False
        'a61
        Me.a61.BackColor = System.Drawing.Color.White
        Me.a61.BackgroundImage = My.Resources.Resources.nakamura
        Me.a61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a61.Location = New System.Drawing.Point(600, 341)
        Me.a61.Name = "a61"
        Me.a61.Size = New System.Drawing.Size(24, 24)
        Me.a61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a61.TabIndex = 316
        Me.a61.TabStop = False
        Me.a61.Tag = "61"
        Me.a61.Visible = False
        'a62
        Me.a62.BackColor = System.Drawing.Color.White
        Me.a62.BackgroundImage = My.Resources.Resources.natori
        Me.a62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a62.Location = New System.Drawing.Point(624, 342)
        Me.a62.Name = "a62"
        Me.a62.Size = New System.Drawing.Size(24, 24)
        Me.a62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a62.TabIndex = 317
        Me.a62.TabStop = False
        Me.a62.Tag = "62"
        Me.a62.Visible = False
        'a63
        Me.a63.BackColor = System.Drawing.Color.White
        Me.a63.BackgroundImage = My.Resources.Resources.nonaka
        Me.a63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a63.Location = New System.Drawing.Point(648, 342)
        Me.a63.Name = "a63"
        Me.a63.Size = New System.Drawing.Size(24, 24)
        Me.a63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a63.TabIndex = 318
        Me.a63.TabStop = False
        Me.a63.Tag = "63"
        Me.a63.Visible = False
        'a64
        Me.a64.BackColor = System.Drawing.Color.White
        Me.a64.BackgroundImage = My.Resources.Resources.fujie
        Me.a64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a64.Location = New System.Drawing.Point(672, 342)
        Me.a64.Name = "a64"
        Me.a64.Size = New System.Drawing.Size(24, 24)
        Me.a64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a64.TabIndex = 319
        Me.a64.TabStop = False
        Me.a64.Tag = "64"
        Me.a64.Visible = False
        'a65
        Me.a65.BackColor = System.Drawing.Color.White
        Me.a65.BackgroundImage = My.Resources.Resources.minegishi
        Me.a65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a65.Location = New System.Drawing.Point(696, 342)
        Me.a65.Name = "a65"
        Me.a65.Size = New System.Drawing.Size(24, 24)
        Me.a65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a65.TabIndex = 320
        Me.a65.TabStop = False
        Me.a65.Tag = "65"
        Me.a65.Visible = False
        'a66
        Me.a66.BackColor = System.Drawing.Color.White
        Me.a66.BackgroundImage = My.Resources.Resources.yamauchi
        Me.a66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a66.Location = New System.Drawing.Point(720, 342)
        Me.a66.Name = "a66"
        Me.a66.Size = New System.Drawing.Size(24, 24)
        Me.a66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a66.TabIndex = 321
        Me.a66.TabStop = False
        Me.a66.Tag = "66"
        Me.a66.Visible = False
        'a67
        Me.a67.BackColor = System.Drawing.Color.White
        Me.a67.BackgroundImage = My.Resources.Resources.watanabe1
        Me.a67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a67.Location = New System.Drawing.Point(744, 342)
        Me.a67.Name = "a67"
        Me.a67.Size = New System.Drawing.Size(24, 24)
        Me.a67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a67.TabIndex = 322
        Me.a67.TabStop = False
        Me.a67.Tag = "67"
        Me.a67.Visible = False
        'a28
        Me.a28.BackColor = System.Drawing.Color.White
        Me.a28.BackgroundImage = My.Resources.Resources.kitahara
        Me.a28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a28.Image = My.Resources.Resources.kitahara
        Me.a28.Location = New System.Drawing.Point(439, 375)
        Me.a28.Name = "a28"
        Me.a28.Size = New System.Drawing.Size(24, 24)
        Me.a28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a28.TabIndex = 323
        Me.a28.TabStop = False
        Me.a28.Tag = "28"
        Me.a28.Visible = False
        'tna4
        Me.tna4.AutoSize = True
        Me.tna4.BackColor = System.Drawing.Color.Transparent
        Me.tna4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tna4.ForeColor = System.Drawing.Color.Black
        Me.tna4.Location = New System.Drawing.Point(182, 560)
        Me.tna4.Name = "tna4"
        Me.tna4.Size = New System.Drawing.Size(59, 12)
        Me.tna4.TabIndex = 324
        Me.tna4.Text = "(H24.11～)"
        'yonde
        Me.yonde.AutoSize = True
        Me.yonde.BackColor = System.Drawing.Color.Transparent
        Me.yonde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yonde.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yonde.ForeColor = System.Drawing.Color.MidnightBlue
        Me.yonde.Location = New System.Drawing.Point(748, 29)
        Me.yonde.Name = "yonde"
        Me.yonde.Size = New System.Drawing.Size(68, 16)
        Me.yonde.TabIndex = 325
        Me.yonde.Text = "読んでね"
        'p1
        Me.p1.BackgroundImage = My.Resources.Resources.simazaki
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Location = New System.Drawing.Point(49, 29)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(165, 98)
        Me.p1.TabIndex = 326
        Me.p1.TabStop = False
        'p2
        Me.p2.BackgroundImage = My.Resources.Resources.simazaki
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Location = New System.Drawing.Point(220, 29)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(165, 98)
        Me.p2.TabIndex = 327
        Me.p2.TabStop = False
        'p3
        Me.p3.BackgroundImage = My.Resources.Resources.simazaki
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Location = New System.Drawing.Point(391, 29)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(165, 98)
        Me.p3.TabIndex = 328
        Me.p3.TabStop = False
        'p4
        Me.p4.BackgroundImage = My.Resources.Resources.simazaki
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Location = New System.Drawing.Point(562, 29)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(165, 98)
        Me.p4.TabIndex = 329
        Me.p4.TabStop = False
        'p5
        Me.p5.BackgroundImage = My.Resources.Resources.simazaki
        Me.p5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p5.Location = New System.Drawing.Point(49, 133)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(165, 98)
        Me.p5.TabIndex = 330
        Me.p5.TabStop = False
        'p6
        Me.p6.BackgroundImage = My.Resources.Resources.simazaki
        Me.p6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p6.Location = New System.Drawing.Point(220, 133)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(165, 98)
        Me.p6.TabIndex = 331
        Me.p6.TabStop = False
        'p7
        Me.p7.BackgroundImage = My.Resources.Resources.simazaki
        Me.p7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p7.Location = New System.Drawing.Point(391, 133)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(165, 98)
        Me.p7.TabIndex = 332
        Me.p7.TabStop = False
        'p8
        Me.p8.BackgroundImage = My.Resources.Resources.simazaki
        Me.p8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p8.Location = New System.Drawing.Point(562, 133)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(165, 98)
        Me.p8.TabIndex = 333
        Me.p8.TabStop = False
        'p9
        Me.p9.BackgroundImage = My.Resources.Resources.simazaki
        Me.p9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p9.Location = New System.Drawing.Point(49, 237)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(165, 98)
        Me.p9.TabIndex = 334
        Me.p9.TabStop = False
        'p10
        Me.p10.BackgroundImage = My.Resources.Resources.simazaki
        Me.p10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p10.Location = New System.Drawing.Point(220, 237)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(165, 98)
        Me.p10.TabIndex = 335
        Me.p10.TabStop = False
        'p11
        Me.p11.BackgroundImage = My.Resources.Resources.simazaki
        Me.p11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p11.Location = New System.Drawing.Point(391, 237)
        Me.p11.Name = "p11"
        Me.p11.Size = New System.Drawing.Size(165, 98)
        Me.p11.TabIndex = 336
        Me.p11.TabStop = False
        'p12
        Me.p12.BackgroundImage = My.Resources.Resources.simazaki
        Me.p12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p12.Location = New System.Drawing.Point(562, 237)
        Me.p12.Name = "p12"
        Me.p12.Size = New System.Drawing.Size(165, 98)
        Me.p12.TabIndex = 337
        Me.p12.TabStop = False
        'm1
        Me.m1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m1.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m1.ForeColor = System.Drawing.Color.Red
        Me.m1.Location = New System.Drawing.Point(48, 29)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(165, 98)
        Me.m1.TabIndex = 338
        Me.m1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm2
        Me.m2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m2.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m2.ForeColor = System.Drawing.Color.Red
        Me.m2.Location = New System.Drawing.Point(220, 29)
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(165, 98)
        Me.m2.TabIndex = 339
        Me.m2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm3
        Me.m3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m3.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m3.ForeColor = System.Drawing.Color.Red
        Me.m3.Location = New System.Drawing.Point(391, 29)
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(165, 98)
        Me.m3.TabIndex = 340
        Me.m3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm4
        Me.m4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m4.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m4.ForeColor = System.Drawing.Color.Red
        Me.m4.Location = New System.Drawing.Point(562, 29)
        Me.m4.Name = "m4"
        Me.m4.Size = New System.Drawing.Size(165, 98)
        Me.m4.TabIndex = 341
        Me.m4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm5
        Me.m5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m5.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m5.ForeColor = System.Drawing.Color.Red
        Me.m5.Location = New System.Drawing.Point(48, 133)
        Me.m5.Name = "m5"
        Me.m5.Size = New System.Drawing.Size(165, 98)
        Me.m5.TabIndex = 342
        Me.m5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm6
        Me.m6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m6.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m6.ForeColor = System.Drawing.Color.Red
        Me.m6.Location = New System.Drawing.Point(220, 133)
        Me.m6.Name = "m6"
        Me.m6.Size = New System.Drawing.Size(165, 98)
        Me.m6.TabIndex = 343
        Me.m6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm7
        Me.m7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m7.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m7.ForeColor = System.Drawing.Color.Red
        Me.m7.Location = New System.Drawing.Point(391, 133)
        Me.m7.Name = "m7"
        Me.m7.Size = New System.Drawing.Size(165, 98)
        Me.m7.TabIndex = 344
        Me.m7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm8
        Me.m8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m8.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m8.ForeColor = System.Drawing.Color.Red
        Me.m8.Location = New System.Drawing.Point(562, 133)
        Me.m8.Name = "m8"
        Me.m8.Size = New System.Drawing.Size(165, 98)
        Me.m8.TabIndex = 345
        Me.m8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm9
        Me.m9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m9.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m9.ForeColor = System.Drawing.Color.Red
        Me.m9.Location = New System.Drawing.Point(49, 237)
        Me.m9.Name = "m9"
        Me.m9.Size = New System.Drawing.Size(165, 98)
        Me.m9.TabIndex = 346
        Me.m9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm10
        Me.m10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m10.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m10.ForeColor = System.Drawing.Color.Red
        Me.m10.Location = New System.Drawing.Point(220, 237)
        Me.m10.Name = "m10"
        Me.m10.Size = New System.Drawing.Size(165, 98)
        Me.m10.TabIndex = 347
        Me.m10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm11
        Me.m11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m11.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m11.ForeColor = System.Drawing.Color.Red
        Me.m11.Location = New System.Drawing.Point(391, 237)
        Me.m11.Name = "m11"
        Me.m11.Size = New System.Drawing.Size(165, 98)
        Me.m11.TabIndex = 348
        Me.m11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'm12
        Me.m12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m12.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m12.ForeColor = System.Drawing.Color.Red
        Me.m12.Location = New System.Drawing.Point(562, 237)
        Me.m12.Name = "m12"
        Me.m12.Size = New System.Drawing.Size(165, 98)
        Me.m12.TabIndex = 349
        Me.m12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'level1
        Me.level1.BackColor = System.Drawing.Color.Violet
        Me.level1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.level1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.level1.ForeColor = System.Drawing.Color.DarkGreen
        Me.level1.Location = New System.Drawing.Point(748, 119)
        Me.level1.Name = "level1"
        Me.level1.Size = New System.Drawing.Size(75, 21)
        Me.level1.TabIndex = 355
        Me.level1.Tag = "1"
        Me.level1.Text = "Level1"
        Me.level1.UseVisualStyleBackColor = False
        'level2
        Me.level2.BackColor = System.Drawing.Color.Violet
        Me.level2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.level2.Enabled = False
        Me.level2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.level2.ForeColor = System.Drawing.Color.DarkGreen
        Me.level2.Location = New System.Drawing.Point(748, 159)
        Me.level2.Name = "level2"
        Me.level2.Size = New System.Drawing.Size(75, 21)
        Me.level2.TabIndex = 356
        Me.level2.Tag = "2"
        Me.level2.Text = "Level2"
        Me.level2.UseVisualStyleBackColor = False
        'level3
        Me.level3.BackColor = System.Drawing.Color.Violet
        Me.level3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.level3.Enabled = False
        Me.level3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.level3.ForeColor = System.Drawing.Color.DarkGreen
        Me.level3.Location = New System.Drawing.Point(748, 198)
        Me.level3.Name = "level3"
        Me.level3.Size = New System.Drawing.Size(75, 21)
        Me.level3.TabIndex = 357
        Me.level3.Tag = "3"
        Me.level3.Text = "Level3"
        Me.level3.UseVisualStyleBackColor = False
        'level4
        Me.level4.BackColor = System.Drawing.Color.Violet
        Me.level4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.level4.Enabled = False
        Me.level4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.level4.ForeColor = System.Drawing.Color.DarkGreen
        Me.level4.Location = New System.Drawing.Point(748, 237)
        Me.level4.Name = "level4"
        Me.level4.Size = New System.Drawing.Size(75, 21)
        Me.level4.TabIndex = 358
        Me.level4.Tag = "4"
        Me.level4.Text = "Level4"
        Me.level4.UseVisualStyleBackColor = False
        'level5
        Me.level5.BackColor = System.Drawing.Color.Violet
        Me.level5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.level5.Enabled = False
        Me.level5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.level5.ForeColor = System.Drawing.Color.Red
        Me.level5.Location = New System.Drawing.Point(748, 276)
        Me.level5.Name = "level5"
        Me.level5.Size = New System.Drawing.Size(92, 25)
        Me.level5.TabIndex = 359
        Me.level5.Tag = "5"
        Me.level5.Text = "LevelMAX"
        Me.level5.UseVisualStyleBackColor = False
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(736, 307)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(39, 19)
        Me.TextBox1.TabIndex = 360
        Me.TextBox1.Visible = False
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(784, 307)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(39, 19)
        Me.TextBox2.TabIndex = 361
        Me.TextBox2.Visible = False
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(736, 332)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(39, 19)
        Me.TextBox3.TabIndex = 362
        Me.TextBox3.Visible = False
        'hyot
        Me.hyot.Interval = 5000
        'ten
        Me.ten.Interval = 700
        'seikait
        Me.seikait.Interval = 2000
        'hazuret
        Me.hazuret.Interval = 2300
        'openst
        Me.openst.Interval = 2000
        'endt1
        Me.endt1.Interval = 1000
        'endt2
        Me.endt2.Interval = 500
        'endp
        Me.endp.BackColor = System.Drawing.Color.White
        Me.endp.BackgroundImage = My.Resources.Resources.watanabe1
        Me.endp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.endp.Location = New System.Drawing.Point(104, 75)
        Me.endp.Name = "endp"
        Me.endp.Size = New System.Drawing.Size(610, 361)
        Me.endp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.endp.TabIndex = 363
        Me.endp.TabStop = False
        Me.endp.Tag = "44"
        Me.endp.Visible = False
        'endt3
        Me.endt3.Interval = 4000
        'endt4
        Me.endt4.Interval = 2000
        'muna
        Me.muna.AutoSize = True
        Me.muna.BackColor = System.Drawing.Color.Transparent
        Me.muna.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.muna.ForeColor = System.Drawing.Color.MediumBlue
        Me.muna.Location = New System.Drawing.Point(446, 449)
        Me.muna.Name = "muna"
        Me.muna.Size = New System.Drawing.Size(244, 24)
        Me.muna.TabIndex = 364
        Me.muna.Text = "♫ヘビーローテーション♪"
        Me.muna.Visible = False
        'c1
        Me.c1.Location = New System.Drawing.Point(2, -1)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(31, 19)
        Me.c1.TabIndex = 365
        Me.c1.Text = "高校2年生16歳の伊豆田莉奈です"
        Me.c1.Visible = False
        'mes
        Me.mes.BackColor = System.Drawing.Color.Transparent
        Me.mes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mes.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mes.ForeColor = System.Drawing.Color.DeepPink
        Me.mes.Location = New System.Drawing.Point(104, 29)
        Me.mes.Name = "mes"
        Me.mes.Size = New System.Drawing.Size(610, 48)
        Me.mes.TabIndex = 366
        Me.mes.Text = "みるくとみゆきを混ぜるだけっ♪ あっという間に…（みるきー!）ありがとうございます! 奈良県出身の渡辺美優紀です"
        Me.mes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.mes.Visible = False
        'c2
        Me.c2.Location = New System.Drawing.Point(2, 24)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(31, 19)
        Me.c2.TabIndex = 367
        Me.c2.Text = "イチゴの国からこんにちは。あなたのハートをラブズッキュン! 入山杏奈です"
        Me.c2.Visible = False
        'c3
        Me.c3.Location = New System.Drawing.Point(2, 38)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(31, 19)
        Me.c3.TabIndex = 368
        Me.c3.Text = "可憐で華麗な伊達娘岩田華怜です"
        Me.c3.Visible = False
        'c4
        Me.c4.Location = New System.Drawing.Point(2, 56)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(31, 19)
        Me.c4.TabIndex = 369
        Me.c4.Text = "小さいけど…大島です！ はい、りょーちゃんこと大島涼花です"
        Me.c4.Visible = False
        'c5
        Me.c5.Location = New System.Drawing.Point(2, 80)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(31, 19)
        Me.c5.TabIndex = 370
        Me.c5.Text = "タレ目がチャームポイントのとも〜みちゃんこと河西智美です"
        Me.c5.Visible = False
        'c6
        Me.c6.Location = New System.Drawing.Point(2, 100)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(31, 19)
        Me.c6.TabIndex = 371
        Me.c6.Text = "弾ける笑顔で スマイルセンター。川栄李奈です"
        Me.c6.Visible = False
        'c7
        Me.c7.Location = New System.Drawing.Point(2, 119)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(31, 19)
        Me.c7.TabIndex = 372
        Me.c7.Text = "ハイ、スマーイリンリンリン、あやりんこと菊地あやかです"
        Me.c7.Visible = False
        'c8
        Me.c8.Location = New System.Drawing.Point(2, 133)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(31, 19)
        Me.c8.TabIndex = 373
        Me.c8.Text = "こんばんワン! みなさんおいでやす。今日はノッたはる?（イェ〜イ!） おおきに。ほな、はんなり行きますえ。京都府出身、小谷里歩りぽぽって呼んでください"
        Me.c8.Visible = False
        'c9
        Me.c9.Location = New System.Drawing.Point(2, 144)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(31, 19)
        Me.c9.TabIndex = 374
        Me.c9.Text = "あなたも、あなたも、まりなってる！？１６歳、高校１年生の まりんちゃんこと小林茉" & _
            "里奈です"
        Me.c9.Visible = False
        'c10
        Me.c10.Location = New System.Drawing.Point(4, 155)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(31, 19)
        Me.c10.TabIndex = 375
        Me.c10.Text = "何事にも全力投球ガール、すーちゃんこと佐藤すみれです"
        Me.c10.Visible = False
        'c11
        Me.c11.Location = New System.Drawing.Point(2, 176)
        Me.c11.Name = "c11"
        Me.c11.Size = New System.Drawing.Size(31, 19)
        Me.c11.TabIndex = 376
        Me.c11.Text = "1+2=Nなっち佐藤夏希です"
        Me.c11.Visible = False
        'c12
        Me.c12.Location = New System.Drawing.Point(2, 186)
        Me.c12.Name = "c12"
        Me.c12.Size = New System.Drawing.Size(31, 19)
        Me.c12.TabIndex = 377
        Me.c12.Text = "魅惑のポーカーフェイス、篠田麻里子です"
        Me.c12.Visible = False
        'c13
        Me.c13.Location = New System.Drawing.Point(2, 201)
        Me.c13.Name = "c13"
        Me.c13.Size = New System.Drawing.Size(31, 19)
        Me.c13.TabIndex = 378
        Me.c13.Text = "「いつでも元気に スマイルフォーユー。高橋朱里です"
        Me.c13.Visible = False
        'c14
        Me.c14.Location = New System.Drawing.Point(2, 212)
        Me.c14.Name = "c14"
        Me.c14.Size = New System.Drawing.Size(31, 19)
        Me.c14.TabIndex = 379
        Me.c14.Text = "見かけはちょっぴりヤンキー、心はガラスのハート、高橋みなみです"
        Me.c14.Visible = False
        'c15
        Me.c15.Location = New System.Drawing.Point(2, 226)
        Me.c15.Name = "c15"
        Me.c15.Size = New System.Drawing.Size(31, 19)
        Me.c15.TabIndex = 380
        Me.c15.Text = "みんな田野P？　田野も田野P！"
        Me.c15.Visible = False
        'c16
        Me.c16.Location = New System.Drawing.Point(2, 239)
        Me.c16.Name = "c16"
        Me.c16.Size = New System.Drawing.Size(31, 19)
        Me.c16.TabIndex = 381
        Me.c16.Text = "埼玉県出身、高校3年生18歳の中塚智実です"
        Me.c16.Visible = False
        'c17
        Me.c17.Location = New System.Drawing.Point(2, 251)
        Me.c17.Name = "c17"
        Me.c17.Size = New System.Drawing.Size(31, 19)
        Me.c17.TabIndex = 382
        Me.c17.Text = "AKBに特需景気を巻き起こす、目指せ、経済アイドル、仲俣汐里で"
        Me.c17.Visible = False
        'c18
        Me.c18.Location = New System.Drawing.Point(2, 264)
        Me.c18.Name = "c18"
        Me.c18.Size = New System.Drawing.Size(31, 19)
        Me.c18.TabIndex = 383
        Me.c18.Text = "チームKの20歳仁藤萌乃です"
        Me.c18.Visible = False
        'c19
        Me.c19.Location = New System.Drawing.Point(2, 281)
        Me.c19.Name = "c19"
        Me.c19.Size = New System.Drawing.Size(31, 19)
        Me.c19.TabIndex = 384
        Me.c19.Text = "今日もあなたの応援団長"
        Me.c19.Visible = False
        'c20
        Me.c20.Location = New System.Drawing.Point(2, 289)
        Me.c20.Name = "c20"
        Me.c20.Size = New System.Drawing.Size(31, 19)
        Me.c20.TabIndex = 385
        Me.c20.Text = "11期研究生、15歳、高校1年生のあーやロイドこと森川彩香です"
        Me.c20.Visible = False
        'c21
        Me.c21.Location = New System.Drawing.Point(2, 306)
        Me.c21.Name = "c21"
        Me.c21.Size = New System.Drawing.Size(31, 19)
        Me.c21.TabIndex = 386
        Me.c21.Text = "金閣寺よりも輝きたい! 京都出身の横山由依です"
        Me.c21.Visible = False
        'c22
        Me.c22.Location = New System.Drawing.Point(4, 316)
        Me.c22.Name = "c22"
        Me.c22.Size = New System.Drawing.Size(31, 19)
        Me.c22.TabIndex = 387
        Me.c22.Text = "み〜んなの目線を、いただきまゆゆ"
        Me.c22.Visible = False
        'c23
        Me.c23.Location = New System.Drawing.Point(31, -1)
        Me.c23.Name = "c23"
        Me.c23.Size = New System.Drawing.Size(31, 19)
        Me.c23.TabIndex = 388
        Me.c23.Text = "強く、気高く、美しく"
        Me.c23.Visible = False
        'c24
        Me.c24.Location = New System.Drawing.Point(31, 12)
        Me.c24.Name = "c24"
        Me.c24.Size = New System.Drawing.Size(31, 19)
        Me.c24.TabIndex = 389
        Me.c24.Text = "阿部マリアと申します。よろしくお願いします"
        Me.c24.Visible = False
        'c25
        Me.c25.Location = New System.Drawing.Point(31, 27)
        Me.c25.Name = "c25"
        Me.c25.Size = New System.Drawing.Size(31, 19)
        Me.c25.TabIndex = 390
        Me.c25.Text = "ともちんこと板野友美です"
        Me.c25.Visible = False
        'c26
        Me.c26.Location = New System.Drawing.Point(31, 38)
        Me.c26.Name = "c26"
        Me.c26.Size = New System.Drawing.Size(31, 19)
        Me.c26.TabIndex = 391
        Me.c26.Text = "小っちゃくたって熱き想いはエベレスト級"
        Me.c26.Visible = False
        'c27
        Me.c27.Location = New System.Drawing.Point(31, 57)
        Me.c27.Name = "c27"
        Me.c27.Size = New System.Drawing.Size(31, 19)
        Me.c27.TabIndex = 392
        Me.c27.Text = "目で負かし、心で伝える、変幻自在のエンターテイナー、大島優子です"
        Me.c27.Visible = False
        'c28
        Me.c28.Location = New System.Drawing.Point(31, 75)
        Me.c28.Name = "c28"
        Me.c28.Size = New System.Drawing.Size(31, 19)
        Me.c28.TabIndex = 393
        Me.c28.Text = "夢見る名古屋嬢"
        Me.c28.Visible = False
        'c29
        Me.c29.Location = New System.Drawing.Point(31, 94)
        Me.c29.Name = "c29"
        Me.c29.Size = New System.Drawing.Size(31, 19)
        Me.c29.TabIndex = 394
        Me.c29.Text = "もっちぃこと倉持明日香です"
        Me.c29.Visible = False
        'c30
        Me.c30.Location = New System.Drawing.Point(31, 111)
        Me.c30.Name = "c30"
        Me.c30.Size = New System.Drawing.Size(31, 19)
        Me.c30.TabIndex = 395
        Me.c30.Text = "負けっぱなしの負けず嫌い、かなこと小林香菜です"
        Me.c30.Visible = False
        'c31
        Me.c31.Location = New System.Drawing.Point(31, 130)
        Me.c31.Name = "c31"
        Me.c31.Size = New System.Drawing.Size(31, 19)
        Me.c31.TabIndex = 396
        Me.c31.Text = "愛されたい、愛したい、でもやっぱり愛されたい、佐藤亜美菜で〜す"
        Me.c31.Visible = False
        'c32
        Me.c32.Location = New System.Drawing.Point(31, 144)
        Me.c32.Name = "c32"
        Me.c32.Size = New System.Drawing.Size(31, 19)
        Me.c32.TabIndex = 397
        Me.c32.Text = "チームKの島田晴香です"
        Me.c32.Visible = False
        'c33
        Me.c33.Location = New System.Drawing.Point(31, 161)
        Me.c33.Name = "c33"
        Me.c33.Size = New System.Drawing.Size(31, 19)
        Me.c33.TabIndex = 398
        Me.c33.Text = "シアターを支える3本目の柱になりたい。しほりんこと鈴木紫帆里です"
        Me.c33.Visible = False
        'c34
        Me.c34.Location = New System.Drawing.Point(31, 176)
        Me.c34.Name = "c34"
        Me.c34.Size = New System.Drawing.Size(31, 19)
        Me.c34.TabIndex = 399
        Me.c34.Text = "ミラクル・ミラクル・きっと来る"
        Me.c34.Visible = False
        'c35
        Me.c35.Location = New System.Drawing.Point(31, 194)
        Me.c35.Name = "c35"
        Me.c35.Size = New System.Drawing.Size(31, 19)
        Me.c35.TabIndex = 400
        Me.c35.Text = "ふんわり綿アメのような甘い女のコになりたい。ちぃちゃんこと中田ちさとです"
        Me.c35.Visible = False
        'c36
        Me.c36.Location = New System.Drawing.Point(31, 211)
        Me.c36.Name = "c36"
        Me.c36.Size = New System.Drawing.Size(31, 19)
        Me.c36.TabIndex = 401
        Me.c36.Text = "私の半分は優しさでできています"
        Me.c36.Visible = False
        'c37
        Me.c37.Location = New System.Drawing.Point(31, 226)
        Me.c37.Name = "c37"
        Me.c37.Size = New System.Drawing.Size(31, 19)
        Me.c37.TabIndex = 402
        Me.c37.Text = "みーんなに幸せを届けたい。ウィンクキラー永尾まりやです"
        Me.c37.Visible = False
        'c38
        Me.c38.Location = New System.Drawing.Point(31, 240)
        Me.c38.Name = "c38"
        Me.c38.Size = New System.Drawing.Size(31, 19)
        Me.c38.TabIndex = 403
        Me.c38.Text = "1+1+1+1+1+1+1は？な～な。チームK最年少、15歳のなぁなこと藤田奈那です"
        Me.c38.Visible = False
        'c39
        Me.c39.Location = New System.Drawing.Point(31, 256)
        Me.c39.Name = "c39"
        Me.c39.Size = New System.Drawing.Size(31, 19)
        Me.c39.TabIndex = 404
        Me.c39.Text = "あーみんこと前田亜美です"
        Me.c39.Visible = False
        'c40
        Me.c40.Location = New System.Drawing.Point(31, 276)
        Me.c40.Name = "c40"
        Me.c40.Size = New System.Drawing.Size(31, 19)
        Me.c40.TabIndex = 405
        Me.c40.Text = "笑顔ニコニコ、元気モリモリ、たこ焼きめっちゃ好きやねん。大阪魂炸裂、増田有華です"
        Me.c40.Visible = False
        'c41
        Me.c41.Location = New System.Drawing.Point(31, 291)
        Me.c41.Name = "c41"
        Me.c41.Size = New System.Drawing.Size(31, 19)
        Me.c41.TabIndex = 406
        Me.c41.Text = "1, 2, 3, 4, ご一緒に! 6, 7, 8, 9, じゅりな〜! "
        Me.c41.Visible = False
        'c42
        Me.c42.Location = New System.Drawing.Point(31, 306)
        Me.c42.Name = "c42"
        Me.c42.Size = New System.Drawing.Size(31, 19)
        Me.c42.TabIndex = 407
        Me.c42.Text = "みなさんご一緒に。みんみんみん。なっつみん。なつみんこと松原夏海です"
        Me.c42.Visible = False
        'c43
        Me.c43.Location = New System.Drawing.Point(31, 316)
        Me.c43.Name = "c43"
        Me.c43.Size = New System.Drawing.Size(31, 19)
        Me.c43.TabIndex = 408
        Me.c43.Text = "ド・レ・ミ・ド・ミ・ド みゃお ～。みゃおこと宮崎美穂です"
        Me.c43.Visible = False
        'c44
        Me.c44.Location = New System.Drawing.Point(31, 331)
        Me.c44.Name = "c44"
        Me.c44.Size = New System.Drawing.Size(31, 19)
        Me.c44.TabIndex = 409
        Me.c44.Text = "チームKの武藤十夢です"
        Me.c44.Visible = False
        'ret1
        Me.ret1.Interval = 500
        'c45
        Me.c45.Location = New System.Drawing.Point(64, -1)
        Me.c45.Name = "c45"
        Me.c45.Size = New System.Drawing.Size(31, 19)
        Me.c45.TabIndex = 410
        Me.c45.Text = "今日も小悪魔なプレゼントをお届けしてもいいですかー？アンナこと石田安奈です"
        Me.c45.Visible = False
        'c46
        Me.c46.Location = New System.Drawing.Point(65, 12)
        Me.c46.Name = "c46"
        Me.c46.Size = New System.Drawing.Size(31, 19)
        Me.c46.TabIndex = 411
        Me.c46.Text = "はるきゃんこと石田晴香です"
        Me.c46.Visible = False
        'c47
        Me.c47.Location = New System.Drawing.Point(64, 30)
        Me.c47.Name = "c47"
        Me.c47.Size = New System.Drawing.Size(31, 19)
        Me.c47.TabIndex = 412
        Me.c47.Text = "フレッシュレモンになりたいの～。みおりんこと市川美織です"
        Me.c47.Visible = False
        'c48
        Me.c48.Location = New System.Drawing.Point(64, 53)
        Me.c48.Name = "c48"
        Me.c48.Size = New System.Drawing.Size(31, 19)
        Me.c48.TabIndex = 413
        Me.c48.Text = "のわさみんこと岩佐美咲です"
        Me.c48.Visible = False
        'c49
        Me.c49.Location = New System.Drawing.Point(64, 75)
        Me.c49.Name = "c49"
        Me.c49.Size = New System.Drawing.Size(31, 19)
        Me.c49.TabIndex = 414
        Me.c49.Text = "福岡県出身のうーっっめ。うめちゃんこと梅田彩佳です"
        Me.c49.Visible = False
        'c50
        Me.c50.Location = New System.Drawing.Point(64, 94)
        Me.c50.Name = "c50"
        Me.c50.Size = New System.Drawing.Size(31, 19)
        Me.c50.TabIndex = 415
        Me.c50.Text = "みなるんこと大場美奈です"
        Me.c50.Visible = False
        'c51
        Me.c51.Location = New System.Drawing.Point(64, 111)
        Me.c51.Name = "c51"
        Me.c51.Size = New System.Drawing.Size(31, 19)
        Me.c51.TabIndex = 416
        Me.c51.Text = "できませんはいいません。福岡県から来ました大家志津香です"
        Me.c51.Visible = False
        'c52
        Me.c52.Location = New System.Drawing.Point(64, 130)
        Me.c52.Name = "c52"
        Me.c52.Size = New System.Drawing.Size(31, 19)
        Me.c52.TabIndex = 417
        Me.c52.Text = "寝ても覚めてもゆきりんワールド。夢中にさせちゃうぞ。ゆきりんこと、柏木由紀です"
        Me.c52.Visible = False
        'c53
        Me.c53.Location = New System.Drawing.Point(64, 144)
        Me.c53.Name = "c53"
        Me.c53.Size = New System.Drawing.Size(31, 19)
        Me.c53.TabIndex = 418
        Me.c53.Text = "艶女と書いて『アデージョ』。艶女と呼ぶのはあなた、あなた、それともあなた？はー" & _
            "ちゃんこと片山陽加です"
        Me.c53.Visible = False
        'c54
        Me.c54.Location = New System.Drawing.Point(65, 162)
        Me.c54.Name = "c54"
        Me.c54.Size = New System.Drawing.Size(31, 19)
        Me.c54.TabIndex = 419
        Me.c54.Text = "あれ どこ見てるの？ あっち？ こっち？ （れなっち～） れなっちこと加藤玲奈です"
        Me.c54.Visible = False
        'c55
        Me.c55.Location = New System.Drawing.Point(64, 176)
        Me.c55.Name = "c55"
        Me.c55.Size = New System.Drawing.Size(31, 19)
        Me.c55.TabIndex = 420
        Me.c55.Text = "なっつんがあなたに懐いちゃうぞ"
        Me.c55.Visible = False
        'c56
        Me.c56.Location = New System.Drawing.Point(64, 194)
        Me.c56.Name = "c56"
        Me.c56.Size = New System.Drawing.Size(31, 19)
        Me.c56.TabIndex = 421
        Me.c56.Text = "埼玉県から来ました。こじはること小嶋陽菜です"
        Me.c56.Visible = False
        'c57
        Me.c57.Location = New System.Drawing.Point(64, 211)
        Me.c57.Name = "c57"
        Me.c57.Size = New System.Drawing.Size(31, 19)
        Me.c57.TabIndex = 422
        Me.c57.Text = "大盛り、中盛り、やっぱりこもり！　こもりんこと小森美果です"
        Me.c57.Visible = False
        'c58
        Me.c58.Location = New System.Drawing.Point(64, 226)
        Me.c58.Name = "c58"
        Me.c58.Size = New System.Drawing.Size(31, 19)
        Me.c58.TabIndex = 423
        Me.c58.Text = "ぱるる、ぴるる、ぺるる、ぷるる、ぱるる〜。みんながぱるるのこと好きになっちゃうぞ"
        Me.c58.Visible = False
        'c59
        Me.c59.Location = New System.Drawing.Point(64, 240)
        Me.c59.Name = "c59"
        Me.c59.Size = New System.Drawing.Size(31, 19)
        Me.c59.TabIndex = 424
        Me.c59.Text = "高校1年、15歳の竹内美宥です"
        Me.c59.Visible = False
        'c60
        Me.c60.Location = New System.Drawing.Point(64, 256)
        Me.c60.Name = "c60"
        Me.c60.Size = New System.Drawing.Size(31, 19)
        Me.c60.TabIndex = 425
        Me.c60.Text = "熱EYE（ネッツアイ）に火の用心 あなたのハートをロックミン。たなみんこと田名部生来です"
        Me.c60.Visible = False
        'c61
        Me.c61.Location = New System.Drawing.Point(64, 276)
        Me.c61.Name = "c61"
        Me.c61.Size = New System.Drawing.Size(31, 19)
        Me.c61.TabIndex = 426
        Me.c61.Text = "知的美人を目指す、でもクーポン大好き"
        Me.c61.Visible = False
        'c62
        Me.c62.Location = New System.Drawing.Point(64, 291)
        Me.c62.Name = "c62"
        Me.c62.Size = New System.Drawing.Size(31, 19)
        Me.c62.TabIndex = 427
        Me.c62.Text = "幸せを運ぶ4つのえくぼ。あなたに幸せ届けます。わかにゃんこと名取稚菜です"
        Me.c62.Visible = False
        'c63
        Me.c63.Location = New System.Drawing.Point(64, 307)
        Me.c63.Name = "c63"
        Me.c63.Size = New System.Drawing.Size(31, 19)
        Me.c63.TabIndex = 428
        Me.c63.Text = "みちゃこと野中美郷です"
        Me.c63.Visible = False
        'c64
        Me.c64.Location = New System.Drawing.Point(64, 325)
        Me.c64.Name = "c64"
        Me.c64.Size = New System.Drawing.Size(31, 19)
        Me.c64.TabIndex = 429
        Me.c64.Text = "元気の3段活用。にゃん、にゅん、にょん。れいにゃんこと藤江れいなです"
        Me.c64.Visible = False
        'c65
        Me.c65.Location = New System.Drawing.Point(64, 341)
        Me.c65.Name = "c65"
        Me.c65.Size = New System.Drawing.Size(31, 19)
        Me.c65.TabIndex = 430
        Me.c65.Text = "年中無休の反抗期！　みいちゃんこと峯岸みなみです"
        Me.c65.Visible = False
        'c66
        Me.c66.Location = New System.Drawing.Point(65, 356)
        Me.c66.Name = "c66"
        Me.c66.Size = New System.Drawing.Size(31, 19)
        Me.c66.TabIndex = 431
        Me.c66.Text = "一番可愛いらんらん。アナタの笑顔が見たいから鈴蘭パワー全開でいきます!!"
        Me.c66.Visible = False
        'c67
        Me.c67.Location = New System.Drawing.Point(64, 374)
        Me.c67.Name = "c67"
        Me.c67.Size = New System.Drawing.Size(31, 19)
        Me.c67.TabIndex = 432
        Me.c67.Text = "みるくとみゆきを混ぜるだけっ♪ あっという間に…（みるきー!）ありがとうございます! 奈良県出身の渡辺美優紀です"
        Me.c67.Visible = False
        'AKB48memory
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._4635012
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(848, 612)
        Me.Controls.Add(Me.c67)
        Me.Controls.Add(Me.c66)
        Me.Controls.Add(Me.c65)
        Me.Controls.Add(Me.c64)
        Me.Controls.Add(Me.c63)
        Me.Controls.Add(Me.c62)
        Me.Controls.Add(Me.c61)
        Me.Controls.Add(Me.c60)
        Me.Controls.Add(Me.c59)
        Me.Controls.Add(Me.c58)
        Me.Controls.Add(Me.c57)
        Me.Controls.Add(Me.c56)
        Me.Controls.Add(Me.c55)
        Me.Controls.Add(Me.c54)
        Me.Controls.Add(Me.c53)
        Me.Controls.Add(Me.c52)
        Me.Controls.Add(Me.c51)
        Me.Controls.Add(Me.c50)
        Me.Controls.Add(Me.c49)
        Me.Controls.Add(Me.c48)
        Me.Controls.Add(Me.c47)
        Me.Controls.Add(Me.c46)
        Me.Controls.Add(Me.c45)
        Me.Controls.Add(Me.c44)
        Me.Controls.Add(Me.c43)
        Me.Controls.Add(Me.c42)
        Me.Controls.Add(Me.c41)
        Me.Controls.Add(Me.c40)
        Me.Controls.Add(Me.c39)
        Me.Controls.Add(Me.c38)
        Me.Controls.Add(Me.c37)
        Me.Controls.Add(Me.c36)
        Me.Controls.Add(Me.c35)
        Me.Controls.Add(Me.c34)
        Me.Controls.Add(Me.c33)
        Me.Controls.Add(Me.c32)
        Me.Controls.Add(Me.c31)
        Me.Controls.Add(Me.c30)
        Me.Controls.Add(Me.c29)
        Me.Controls.Add(Me.c28)
        Me.Controls.Add(Me.c27)
        Me.Controls.Add(Me.c26)
        Me.Controls.Add(Me.c25)
        Me.Controls.Add(Me.c24)
        Me.Controls.Add(Me.c23)
        Me.Controls.Add(Me.c22)
        Me.Controls.Add(Me.c21)
        Me.Controls.Add(Me.c20)
        Me.Controls.Add(Me.c19)
        Me.Controls.Add(Me.c18)
        Me.Controls.Add(Me.c17)
        Me.Controls.Add(Me.c16)
        Me.Controls.Add(Me.c15)
        Me.Controls.Add(Me.c14)
        Me.Controls.Add(Me.c13)
        Me.Controls.Add(Me.c12)
        Me.Controls.Add(Me.c11)
        Me.Controls.Add(Me.c10)
        Me.Controls.Add(Me.c9)
        Me.Controls.Add(Me.c8)
        Me.Controls.Add(Me.c7)
        Me.Controls.Add(Me.c6)
        Me.Controls.Add(Me.c5)
        Me.Controls.Add(Me.c4)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.mes)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.muna)
        Me.Controls.Add(Me.endp)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.level5)
        Me.Controls.Add(Me.level4)
        Me.Controls.Add(Me.level3)
        Me.Controls.Add(Me.level2)
        Me.Controls.Add(Me.level1)
        Me.Controls.Add(Me.m12)
        Me.Controls.Add(Me.m11)
        Me.Controls.Add(Me.m10)
        Me.Controls.Add(Me.m9)
        Me.Controls.Add(Me.m8)
        Me.Controls.Add(Me.m7)
        Me.Controls.Add(Me.m6)
        Me.Controls.Add(Me.m5)
        Me.Controls.Add(Me.m4)
        Me.Controls.Add(Me.m3)
        Me.Controls.Add(Me.m2)
        Me.Controls.Add(Me.m1)
        Me.Controls.Add(Me.p12)
        Me.Controls.Add(Me.p11)
        Me.Controls.Add(Me.p10)
        Me.Controls.Add(Me.p9)
        Me.Controls.Add(Me.p8)
        Me.Controls.Add(Me.p7)
        Me.Controls.Add(Me.p6)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.yonde)
        Me.Controls.Add(Me.tna4)
        Me.Controls.Add(Me.a28)
        Me.Controls.Add(Me.a67)
        Me.Controls.Add(Me.a66)
        Me.Controls.Add(Me.a65)
        Me.Controls.Add(Me.a64)
        Me.Controls.Add(Me.a63)
        Me.Controls.Add(Me.a62)
        Me.Controls.Add(Me.a61)
        Me.Controls.Add(Me.a60)
        Me.Controls.Add(Me.a59)
        Me.Controls.Add(Me.a58)
        Me.Controls.Add(Me.a57)
        Me.Controls.Add(Me.a56)
        Me.Controls.Add(Me.a55)
        Me.Controls.Add(Me.a54)
        Me.Controls.Add(Me.a53)
        Me.Controls.Add(Me.a52)
        Me.Controls.Add(Me.a51)
        Me.Controls.Add(Me.a50)
        Me.Controls.Add(Me.a49)
        Me.Controls.Add(Me.a48)
        Me.Controls.Add(Me.a47)
        Me.Controls.Add(Me.a46)
        Me.Controls.Add(Me.a45)
        Me.Controls.Add(Me.a44)
        Me.Controls.Add(Me.a43)
        Me.Controls.Add(Me.a42)
        Me.Controls.Add(Me.a41)
        Me.Controls.Add(Me.a40)
        Me.Controls.Add(Me.a39)
        Me.Controls.Add(Me.a38)
        Me.Controls.Add(Me.a37)
        Me.Controls.Add(Me.a36)
        Me.Controls.Add(Me.a35)
        Me.Controls.Add(Me.a34)
        Me.Controls.Add(Me.a33)
        Me.Controls.Add(Me.a32)
        Me.Controls.Add(Me.a31)
        Me.Controls.Add(Me.a30)
        Me.Controls.Add(Me.a29)
        Me.Controls.Add(Me.a27)
        Me.Controls.Add(Me.a26)
        Me.Controls.Add(Me.a25)
        Me.Controls.Add(Me.a24)
        Me.Controls.Add(Me.a23)
        Me.Controls.Add(Me.a22)
        Me.Controls.Add(Me.a21)
        Me.Controls.Add(Me.a20)
        Me.Controls.Add(Me.a19)
        Me.Controls.Add(Me.a18)
        Me.Controls.Add(Me.a17)
        Me.Controls.Add(Me.a16)
        Me.Controls.Add(Me.a15)
        Me.Controls.Add(Me.a14)
        Me.Controls.Add(Me.a13)
        Me.Controls.Add(Me.a12)
        Me.Controls.Add(Me.a11)
        Me.Controls.Add(Me.a10)
        Me.Controls.Add(Me.a9)
        Me.Controls.Add(Me.a8)
        Me.Controls.Add(Me.a7)
        Me.Controls.Add(Me.a6)
        Me.Controls.Add(Me.a5)
        Me.Controls.Add(Me.a4)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.a2)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.erabu)
        Me.Controls.Add(Me.n67)
        Me.Controls.Add(Me.n66)
        Me.Controls.Add(Me.n65)
        Me.Controls.Add(Me.n64)
        Me.Controls.Add(Me.n63)
        Me.Controls.Add(Me.n62)
        Me.Controls.Add(Me.n61)
        Me.Controls.Add(Me.n60)
        Me.Controls.Add(Me.n59)
        Me.Controls.Add(Me.n58)
        Me.Controls.Add(Me.n57)
        Me.Controls.Add(Me.n56)
        Me.Controls.Add(Me.n55)
        Me.Controls.Add(Me.n54)
        Me.Controls.Add(Me.n53)
        Me.Controls.Add(Me.n52)
        Me.Controls.Add(Me.n51)
        Me.Controls.Add(Me.n50)
        Me.Controls.Add(Me.n49)
        Me.Controls.Add(Me.n48)
        Me.Controls.Add(Me.n47)
        Me.Controls.Add(Me.n46)
        Me.Controls.Add(Me.n45)
        Me.Controls.Add(Me.n44)
        Me.Controls.Add(Me.n43)
        Me.Controls.Add(Me.n42)
        Me.Controls.Add(Me.n41)
        Me.Controls.Add(Me.n40)
        Me.Controls.Add(Me.n39)
        Me.Controls.Add(Me.n38)
        Me.Controls.Add(Me.n37)
        Me.Controls.Add(Me.n36)
        Me.Controls.Add(Me.n35)
        Me.Controls.Add(Me.n34)
        Me.Controls.Add(Me.n33)
        Me.Controls.Add(Me.n32)
        Me.Controls.Add(Me.n31)
        Me.Controls.Add(Me.n30)
        Me.Controls.Add(Me.n29)
        Me.Controls.Add(Me.n28)
        Me.Controls.Add(Me.n27)
        Me.Controls.Add(Me.n26)
        Me.Controls.Add(Me.n25)
        Me.Controls.Add(Me.n24)
        Me.Controls.Add(Me.n23)
        Me.Controls.Add(Me.n22)
        Me.Controls.Add(Me.n21)
        Me.Controls.Add(Me.n20)
        Me.Controls.Add(Me.n19)
        Me.Controls.Add(Me.n18)
        Me.Controls.Add(Me.n17)
        Me.Controls.Add(Me.n16)
        Me.Controls.Add(Me.n15)
        Me.Controls.Add(Me.n14)
        Me.Controls.Add(Me.n13)
        Me.Controls.Add(Me.n12)
        Me.Controls.Add(Me.n11)
        Me.Controls.Add(Me.n10)
        Me.Controls.Add(Me.n9)
        Me.Controls.Add(Me.n8)
        Me.Controls.Add(Me.n7)
        Me.Controls.Add(Me.n6)
        Me.Controls.Add(Me.n5)
        Me.Controls.Add(Me.n4)
        Me.Controls.Add(Me.n3)
        Me.Controls.Add(Me.n2)
        Me.Controls.Add(Me.n1)
        Me.Controls.Add(Me.tna3)
        Me.Controls.Add(Me.tna2)
        Me.Controls.Add(Me.tna1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AKB48memory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AKB48memory"
        CType(Me.a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.endp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
