<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaForm
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	Friend WithEvents Dia As System.Windows.Forms.ListBox
	Friend WithEvents OK As System.Windows.Forms.ListBox
	Friend WithEvents a0 As System.Windows.Forms.Button
	Friend WithEvents a19 As System.Windows.Forms.Button
	Friend WithEvents a18 As System.Windows.Forms.Button
	Friend WithEvents a17 As System.Windows.Forms.Button
	Friend WithEvents a16 As System.Windows.Forms.Button
	Friend WithEvents a4 As System.Windows.Forms.Button
	Friend WithEvents a1 As System.Windows.Forms.Button
	Friend WithEvents a5 As System.Windows.Forms.Button
	Friend WithEvents a2 As System.Windows.Forms.Button
	Friend WithEvents a3 As System.Windows.Forms.Button
	Friend WithEvents a10 As System.Windows.Forms.Button
	Friend WithEvents a20 As System.Windows.Forms.Button
	Friend WithEvents a21 As System.Windows.Forms.Button
	Friend WithEvents a22 As System.Windows.Forms.Button
	Friend WithEvents a11 As System.Windows.Forms.Button
	Friend WithEvents a12 As System.Windows.Forms.Button
	Friend WithEvents a13 As System.Windows.Forms.Button
	Friend WithEvents a14 As System.Windows.Forms.Button
	Friend WithEvents a15 As System.Windows.Forms.Button
	Friend WithEvents a9 As System.Windows.Forms.Button
	Friend WithEvents a7 As System.Windows.Forms.Button
	Friend WithEvents a8 As System.Windows.Forms.Button
	Friend WithEvents a23 As System.Windows.Forms.Button
	Friend WithEvents a24 As System.Windows.Forms.Button
	Friend WithEvents a25 As System.Windows.Forms.Button
	Friend WithEvents a26 As System.Windows.Forms.Button
	Friend WithEvents a27 As System.Windows.Forms.Button
	Friend WithEvents a28 As System.Windows.Forms.Button
	Friend WithEvents a29 As System.Windows.Forms.Button
	Friend WithEvents a6 As System.Windows.Forms.Button
	Friend WithEvents a31 As System.Windows.Forms.Button
	Friend WithEvents a32 As System.Windows.Forms.Button
	Friend WithEvents a33 As System.Windows.Forms.Button
	Friend WithEvents a34 As System.Windows.Forms.Button
	Friend WithEvents a35 As System.Windows.Forms.Button
	Friend WithEvents a36 As System.Windows.Forms.Button
	Friend WithEvents a37 As System.Windows.Forms.Button
	Friend WithEvents a38 As System.Windows.Forms.Button
	Friend WithEvents a39 As System.Windows.Forms.Button
	Friend WithEvents a30 As System.Windows.Forms.Button
	Friend WithEvents a41 As System.Windows.Forms.Button
	Friend WithEvents a42 As System.Windows.Forms.Button
	Friend WithEvents a43 As System.Windows.Forms.Button
	Friend WithEvents a44 As System.Windows.Forms.Button
	Friend WithEvents a45 As System.Windows.Forms.Button
	Friend WithEvents a46 As System.Windows.Forms.Button
	Friend WithEvents a47 As System.Windows.Forms.Button
	Friend WithEvents a48 As System.Windows.Forms.Button
	Friend WithEvents a49 As System.Windows.Forms.Button
	Friend WithEvents a40 As System.Windows.Forms.Button
	Friend WithEvents a52 As System.Windows.Forms.Button
	Friend WithEvents a53 As System.Windows.Forms.Button
	Friend WithEvents a54 As System.Windows.Forms.Button
	Friend WithEvents a55 As System.Windows.Forms.Button
	Friend WithEvents a56 As System.Windows.Forms.Button
	Friend WithEvents a57 As System.Windows.Forms.Button
	Friend WithEvents a51 As System.Windows.Forms.Button
	Friend WithEvents a58 As System.Windows.Forms.Button
	Friend WithEvents a59 As System.Windows.Forms.Button
	Friend WithEvents a50 As System.Windows.Forms.Button
	Friend WithEvents a62 As System.Windows.Forms.Button
	Friend WithEvents a61 As System.Windows.Forms.Button
	Friend WithEvents a63 As System.Windows.Forms.Button
	Friend WithEvents a64 As System.Windows.Forms.Button
	Friend WithEvents a65 As System.Windows.Forms.Button
	Friend WithEvents a66 As System.Windows.Forms.Button
	Friend WithEvents a67 As System.Windows.Forms.Button
	Friend WithEvents a68 As System.Windows.Forms.Button
	Friend WithEvents a69 As System.Windows.Forms.Button
	Friend WithEvents a60 As System.Windows.Forms.Button
	Friend WithEvents Uni As System.Windows.Forms.TextBox
	Friend WithEvents button As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Dia = New System.Windows.Forms.ListBox
		Me.OK = New System.Windows.Forms.ListBox
		Me.a0 = New System.Windows.Forms.Button
		Me.a19 = New System.Windows.Forms.Button
		Me.a18 = New System.Windows.Forms.Button
		Me.a17 = New System.Windows.Forms.Button
		Me.a16 = New System.Windows.Forms.Button
		Me.a4 = New System.Windows.Forms.Button
		Me.a1 = New System.Windows.Forms.Button
		Me.a5 = New System.Windows.Forms.Button
		Me.a2 = New System.Windows.Forms.Button
		Me.a3 = New System.Windows.Forms.Button
		Me.a10 = New System.Windows.Forms.Button
		Me.a20 = New System.Windows.Forms.Button
		Me.a21 = New System.Windows.Forms.Button
		Me.a22 = New System.Windows.Forms.Button
		Me.a11 = New System.Windows.Forms.Button
		Me.a12 = New System.Windows.Forms.Button
		Me.a13 = New System.Windows.Forms.Button
		Me.a14 = New System.Windows.Forms.Button
		Me.a15 = New System.Windows.Forms.Button
		Me.a9 = New System.Windows.Forms.Button
		Me.a7 = New System.Windows.Forms.Button
		Me.a8 = New System.Windows.Forms.Button
		Me.a23 = New System.Windows.Forms.Button
		Me.a24 = New System.Windows.Forms.Button
		Me.a25 = New System.Windows.Forms.Button
		Me.a26 = New System.Windows.Forms.Button
		Me.a27 = New System.Windows.Forms.Button
		Me.a28 = New System.Windows.Forms.Button
		Me.a29 = New System.Windows.Forms.Button
		Me.a6 = New System.Windows.Forms.Button
		Me.a31 = New System.Windows.Forms.Button
		Me.a32 = New System.Windows.Forms.Button
		Me.a33 = New System.Windows.Forms.Button
		Me.a34 = New System.Windows.Forms.Button
		Me.a35 = New System.Windows.Forms.Button
		Me.a36 = New System.Windows.Forms.Button
		Me.a37 = New System.Windows.Forms.Button
		Me.a38 = New System.Windows.Forms.Button
		Me.a39 = New System.Windows.Forms.Button
		Me.a30 = New System.Windows.Forms.Button
		Me.a41 = New System.Windows.Forms.Button
		Me.a42 = New System.Windows.Forms.Button
		Me.a43 = New System.Windows.Forms.Button
		Me.a44 = New System.Windows.Forms.Button
		Me.a45 = New System.Windows.Forms.Button
		Me.a46 = New System.Windows.Forms.Button
		Me.a47 = New System.Windows.Forms.Button
		Me.a48 = New System.Windows.Forms.Button
		Me.a49 = New System.Windows.Forms.Button
		Me.a40 = New System.Windows.Forms.Button
		Me.a52 = New System.Windows.Forms.Button
		Me.a53 = New System.Windows.Forms.Button
		Me.a54 = New System.Windows.Forms.Button
		Me.a55 = New System.Windows.Forms.Button
		Me.a56 = New System.Windows.Forms.Button
		Me.a57 = New System.Windows.Forms.Button
		Me.a51 = New System.Windows.Forms.Button
		Me.a58 = New System.Windows.Forms.Button
		Me.a59 = New System.Windows.Forms.Button
		Me.a50 = New System.Windows.Forms.Button
		Me.a62 = New System.Windows.Forms.Button
		Me.a61 = New System.Windows.Forms.Button
		Me.a63 = New System.Windows.Forms.Button
		Me.a64 = New System.Windows.Forms.Button
		Me.a65 = New System.Windows.Forms.Button
		Me.a66 = New System.Windows.Forms.Button
		Me.a67 = New System.Windows.Forms.Button
		Me.a68 = New System.Windows.Forms.Button
		Me.a69 = New System.Windows.Forms.Button
		Me.a60 = New System.Windows.Forms.Button
		Me.Uni = New System.Windows.Forms.TextBox
		Me.button = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'Dia
		'
		Me.Dia.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Dia.ItemHeight = 21
		Me.Dia.Items.AddRange(New Object() {"ÁǍÂÀÃÄĂĄÅ", "áǎâàãäăąå", "ĆČĈĊÇ", "ćčĉċç", "Ď", "ď", "ÉĚÊÈËĔĖĘ", "éěêèëĕėę", "ĜĞĠĢ", "ĝğġģ", "Ĥ", "ĥ", "ÍǏÎÌĨÏĮ", "íǐîì" & _
			"ĩïį", "Ĵ", "ĵ", "Ķ", "ķ", "ĹĽĻ", "ĺľļ", "ŃŇÑŅ", "ńňñņ", "ÓǑÔÒÕÖŎŐ", "óǒôòõöŏő", "ŔŘŖ", "ŕř" & _
			"ŗ", "ŚŠŜŞ", "śšŝş", "Ť", "ť", "ÚǓÛÙŨÜŲŬŮŰ", "úǔûùũüųŭůű", "ẂŴẀ", "ẃŵẁ", "ÝŶỲỸŸ", "ý" & _
			"ŷỳỹÿ", "ŹŽŻ", "źžż"})
		Me.Dia.Location = New System.Drawing.Point(4, 10)
		Me.Dia.Name = "Dia"
		Me.Dia.Size = New System.Drawing.Size(130, 172)
		Me.Dia.TabIndex = 0
		Me.Dia.Visible = False
		'
		'OK
		'
		Me.OK.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.OK.ItemHeight = 21
		Me.OK.Items.AddRange(New Object() {"A", "a", "C", "c", "D", "d", "E", "e", "G", "g", "H", "h", "I", "i", "J", "j", "K", "k", "L", "l", "N", "n", "O", _
				"o", "R", "r", "S", "s", "T", "t", "U", "u", "W", "w", "Y", "y", "Z", "z"})
		Me.OK.Location = New System.Drawing.Point(142, 10)
		Me.OK.Name = "OK"
		Me.OK.Size = New System.Drawing.Size(130, 172)
		Me.OK.TabIndex = 2
		Me.OK.Visible = False
		'
		'a0
		'
		Me.a0.BackColor = System.Drawing.Color.White
		Me.a0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a0.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a0.Name = "a0"
		Me.a0.Size = New System.Drawing.Size(28, 28)
		Me.a0.TabIndex = 3
		Me.a0.TabStop = False
		Me.a0.Text = "Æ"
		'
		'a19
		'
		Me.a19.BackColor = System.Drawing.Color.White
		Me.a19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a19.Location = New System.Drawing.Point(252, 28)
		Me.a19.Name = "a19"
		Me.a19.Size = New System.Drawing.Size(28, 28)
		Me.a19.TabIndex = 64
		Me.a19.TabStop = False
		Me.a19.Text = "⅞"
		'
		'a18
		'
		Me.a18.BackColor = System.Drawing.Color.White
		Me.a18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a18.Location = New System.Drawing.Point(224, 28)
		Me.a18.Name = "a18"
		Me.a18.Size = New System.Drawing.Size(28, 28)
		Me.a18.TabIndex = 65
		Me.a18.TabStop = False
		Me.a18.Text = "⅝"
		'
		'a17
		'
		Me.a17.BackColor = System.Drawing.Color.White
		Me.a17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a17.Location = New System.Drawing.Point(196, 28)
		Me.a17.Name = "a17"
		Me.a17.Size = New System.Drawing.Size(28, 28)
		Me.a17.TabIndex = 66
		Me.a17.TabStop = False
		Me.a17.Text = "⅜"
		'
		'a16
		'
		Me.a16.BackColor = System.Drawing.Color.White
		Me.a16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a16.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a16.Location = New System.Drawing.Point(168, 28)
		Me.a16.Name = "a16"
		Me.a16.Size = New System.Drawing.Size(28, 28)
		Me.a16.TabIndex = 67
		Me.a16.TabStop = False
		Me.a16.Text = "⅛"
		'
		'a4
		'
		Me.a4.BackColor = System.Drawing.Color.White
		Me.a4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a4.Location = New System.Drawing.Point(112, 0)
		Me.a4.Name = "a4"
		Me.a4.Size = New System.Drawing.Size(28, 28)
		Me.a4.TabIndex = 68
		Me.a4.TabStop = False
		Me.a4.Text = "œ"
		'
		'a1
		'
		Me.a1.BackColor = System.Drawing.Color.White
		Me.a1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a1.Location = New System.Drawing.Point(28, 0)
		Me.a1.Name = "a1"
		Me.a1.Size = New System.Drawing.Size(28, 28)
		Me.a1.TabIndex = 69
		Me.a1.TabStop = False
		Me.a1.Text = "Œ"
		'
		'a5
		'
		Me.a5.BackColor = System.Drawing.Color.White
		Me.a5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a5.Location = New System.Drawing.Point(140, 0)
		Me.a5.Name = "a5"
		Me.a5.Size = New System.Drawing.Size(28, 28)
		Me.a5.TabIndex = 70
		Me.a5.TabStop = False
		Me.a5.Text = "ø"
		'
		'a2
		'
		Me.a2.BackColor = System.Drawing.Color.White
		Me.a2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a2.Location = New System.Drawing.Point(56, 0)
		Me.a2.Name = "a2"
		Me.a2.Size = New System.Drawing.Size(28, 28)
		Me.a2.TabIndex = 71
		Me.a2.TabStop = False
		Me.a2.Text = "Ø"
		'
		'a3
		'
		Me.a3.BackColor = System.Drawing.Color.White
		Me.a3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a3.Location = New System.Drawing.Point(84, 0)
		Me.a3.Name = "a3"
		Me.a3.Size = New System.Drawing.Size(28, 28)
		Me.a3.TabIndex = 72
		Me.a3.TabStop = False
		Me.a3.Text = "æ"
		'
		'a10
		'
		Me.a10.BackColor = System.Drawing.Color.White
		Me.a10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a10.Location = New System.Drawing.Point(0, 28)
		Me.a10.Name = "a10"
		Me.a10.Size = New System.Drawing.Size(28, 28)
		Me.a10.TabIndex = 82
		Me.a10.TabStop = False
		Me.a10.Text = "ⁿ"
		'
		'a20
		'
		Me.a20.BackColor = System.Drawing.Color.White
		Me.a20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a20.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a20.Location = New System.Drawing.Point(0, 56)
		Me.a20.Name = "a20"
		Me.a20.Size = New System.Drawing.Size(28, 28)
		Me.a20.TabIndex = 81
		Me.a20.TabStop = False
		Me.a20.Text = "¹"
		'
		'a21
		'
		Me.a21.BackColor = System.Drawing.Color.White
		Me.a21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a21.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a21.Location = New System.Drawing.Point(28, 56)
		Me.a21.Name = "a21"
		Me.a21.Size = New System.Drawing.Size(28, 28)
		Me.a21.TabIndex = 80
		Me.a21.TabStop = False
		Me.a21.Text = "²"
		'
		'a22
		'
		Me.a22.BackColor = System.Drawing.Color.White
		Me.a22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a22.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a22.Location = New System.Drawing.Point(56, 56)
		Me.a22.Name = "a22"
		Me.a22.Size = New System.Drawing.Size(28, 28)
		Me.a22.TabIndex = 79
		Me.a22.TabStop = False
		Me.a22.Text = "³"
		'
		'a11
		'
		Me.a11.BackColor = System.Drawing.Color.White
		Me.a11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a11.Location = New System.Drawing.Point(28, 28)
		Me.a11.Name = "a11"
		Me.a11.Size = New System.Drawing.Size(28, 28)
		Me.a11.TabIndex = 78
		Me.a11.TabStop = False
		Me.a11.Text = "½"
		'
		'a12
		'
		Me.a12.BackColor = System.Drawing.Color.White
		Me.a12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a12.Location = New System.Drawing.Point(56, 28)
		Me.a12.Name = "a12"
		Me.a12.Size = New System.Drawing.Size(28, 28)
		Me.a12.TabIndex = 77
		Me.a12.TabStop = False
		Me.a12.Text = "⅓"
		'
		'a13
		'
		Me.a13.BackColor = System.Drawing.Color.White
		Me.a13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a13.Location = New System.Drawing.Point(84, 28)
		Me.a13.Name = "a13"
		Me.a13.Size = New System.Drawing.Size(28, 28)
		Me.a13.TabIndex = 76
		Me.a13.TabStop = False
		Me.a13.Text = "⅔"
		'
		'a14
		'
		Me.a14.BackColor = System.Drawing.Color.White
		Me.a14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a14.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a14.Location = New System.Drawing.Point(112, 28)
		Me.a14.Name = "a14"
		Me.a14.Size = New System.Drawing.Size(28, 28)
		Me.a14.TabIndex = 75
		Me.a14.TabStop = False
		Me.a14.Text = "¾"
		'
		'a15
		'
		Me.a15.BackColor = System.Drawing.Color.White
		Me.a15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a15.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a15.Location = New System.Drawing.Point(140, 28)
		Me.a15.Name = "a15"
		Me.a15.Size = New System.Drawing.Size(28, 28)
		Me.a15.TabIndex = 74
		Me.a15.TabStop = False
		Me.a15.Text = "¼"
		'
		'a9
		'
		Me.a9.BackColor = System.Drawing.Color.White
		Me.a9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a9.Location = New System.Drawing.Point(252, 0)
		Me.a9.Name = "a9"
		Me.a9.Size = New System.Drawing.Size(28, 28)
		Me.a9.TabIndex = 73
		Me.a9.TabStop = False
		Me.a9.Text = "ª"
		'
		'a7
		'
		Me.a7.BackColor = System.Drawing.Color.White
		Me.a7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a7.Location = New System.Drawing.Point(196, 0)
		Me.a7.Name = "a7"
		Me.a7.Size = New System.Drawing.Size(28, 28)
		Me.a7.TabIndex = 92
		Me.a7.TabStop = False
		Me.a7.Text = "√"
		'
		'a8
		'
		Me.a8.BackColor = System.Drawing.Color.White
		Me.a8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a8.Location = New System.Drawing.Point(224, 0)
		Me.a8.Name = "a8"
		Me.a8.Size = New System.Drawing.Size(28, 28)
		Me.a8.TabIndex = 91
		Me.a8.TabStop = False
		Me.a8.Text = "ƒ"
		'
		'a23
		'
		Me.a23.BackColor = System.Drawing.Color.White
		Me.a23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a23.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a23.Location = New System.Drawing.Point(84, 56)
		Me.a23.Name = "a23"
		Me.a23.Size = New System.Drawing.Size(28, 28)
		Me.a23.TabIndex = 90
		Me.a23.TabStop = False
		Me.a23.Text = "∞"
		'
		'a24
		'
		Me.a24.BackColor = System.Drawing.Color.White
		Me.a24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a24.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a24.Location = New System.Drawing.Point(112, 56)
		Me.a24.Name = "a24"
		Me.a24.Size = New System.Drawing.Size(28, 28)
		Me.a24.TabIndex = 89
		Me.a24.TabStop = False
		Me.a24.Text = "~"
		'
		'a25
		'
		Me.a25.BackColor = System.Drawing.Color.White
		Me.a25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a25.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a25.Location = New System.Drawing.Point(140, 56)
		Me.a25.Name = "a25"
		Me.a25.Size = New System.Drawing.Size(28, 28)
		Me.a25.TabIndex = 88
		Me.a25.TabStop = False
		Me.a25.Text = "≈"
		'
		'a26
		'
		Me.a26.BackColor = System.Drawing.Color.White
		Me.a26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a26.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a26.Location = New System.Drawing.Point(168, 56)
		Me.a26.Name = "a26"
		Me.a26.Size = New System.Drawing.Size(28, 28)
		Me.a26.TabIndex = 87
		Me.a26.TabStop = False
		Me.a26.Text = "±"
		'
		'a27
		'
		Me.a27.BackColor = System.Drawing.Color.White
		Me.a27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a27.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a27.Location = New System.Drawing.Point(196, 56)
		Me.a27.Name = "a27"
		Me.a27.Size = New System.Drawing.Size(28, 28)
		Me.a27.TabIndex = 86
		Me.a27.TabStop = False
		Me.a27.Text = "≠"
		'
		'a28
		'
		Me.a28.BackColor = System.Drawing.Color.White
		Me.a28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a28.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a28.Location = New System.Drawing.Point(224, 56)
		Me.a28.Name = "a28"
		Me.a28.Size = New System.Drawing.Size(28, 28)
		Me.a28.TabIndex = 85
		Me.a28.TabStop = False
		Me.a28.Text = "≤"
		'
		'a29
		'
		Me.a29.BackColor = System.Drawing.Color.White
		Me.a29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a29.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a29.Location = New System.Drawing.Point(252, 56)
		Me.a29.Name = "a29"
		Me.a29.Size = New System.Drawing.Size(28, 28)
		Me.a29.TabIndex = 84
		Me.a29.TabStop = False
		Me.a29.Text = "≥"
		'
		'a6
		'
		Me.a6.BackColor = System.Drawing.Color.White
		Me.a6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a6.Location = New System.Drawing.Point(168, 0)
		Me.a6.Name = "a6"
		Me.a6.Size = New System.Drawing.Size(28, 28)
		Me.a6.TabIndex = 83
		Me.a6.TabStop = False
		Me.a6.Text = "℮"
		'
		'a31
		'
		Me.a31.BackColor = System.Drawing.Color.White
		Me.a31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a31.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a31.Location = New System.Drawing.Point(28, 84)
		Me.a31.Name = "a31"
		Me.a31.Size = New System.Drawing.Size(28, 28)
		Me.a31.TabIndex = 102
		Me.a31.TabStop = False
		Me.a31.Text = "β"
		'
		'a32
		'
		Me.a32.BackColor = System.Drawing.Color.White
		Me.a32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a32.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a32.Location = New System.Drawing.Point(56, 84)
		Me.a32.Name = "a32"
		Me.a32.Size = New System.Drawing.Size(28, 28)
		Me.a32.TabIndex = 101
		Me.a32.TabStop = False
		Me.a32.Text = "γ"
		'
		'a33
		'
		Me.a33.BackColor = System.Drawing.Color.White
		Me.a33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a33.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a33.Location = New System.Drawing.Point(84, 84)
		Me.a33.Name = "a33"
		Me.a33.Size = New System.Drawing.Size(28, 28)
		Me.a33.TabIndex = 100
		Me.a33.TabStop = False
		Me.a33.Text = "δ"
		'
		'a34
		'
		Me.a34.BackColor = System.Drawing.Color.White
		Me.a34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a34.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a34.Location = New System.Drawing.Point(112, 84)
		Me.a34.Name = "a34"
		Me.a34.Size = New System.Drawing.Size(28, 28)
		Me.a34.TabIndex = 99
		Me.a34.TabStop = False
		Me.a34.Text = "ε"
		'
		'a35
		'
		Me.a35.BackColor = System.Drawing.Color.White
		Me.a35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a35.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a35.Location = New System.Drawing.Point(140, 84)
		Me.a35.Name = "a35"
		Me.a35.Size = New System.Drawing.Size(28, 28)
		Me.a35.TabIndex = 98
		Me.a35.TabStop = False
		Me.a35.Text = "η"
		'
		'a36
		'
		Me.a36.BackColor = System.Drawing.Color.White
		Me.a36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a36.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a36.Location = New System.Drawing.Point(168, 84)
		Me.a36.Name = "a36"
		Me.a36.Size = New System.Drawing.Size(28, 28)
		Me.a36.TabIndex = 97
		Me.a36.TabStop = False
		Me.a36.Text = "σ"
		'
		'a37
		'
		Me.a37.BackColor = System.Drawing.Color.White
		Me.a37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a37.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a37.Location = New System.Drawing.Point(0, 112)
		Me.a37.Name = "a37"
		Me.a37.Size = New System.Drawing.Size(28, 28)
		Me.a37.TabIndex = 96
		Me.a37.TabStop = False
		Me.a37.Text = "Σ"
		'
		'a38
		'
		Me.a38.BackColor = System.Drawing.Color.White
		Me.a38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a38.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a38.Location = New System.Drawing.Point(224, 84)
		Me.a38.Name = "a38"
		Me.a38.Size = New System.Drawing.Size(28, 28)
		Me.a38.TabIndex = 95
		Me.a38.TabStop = False
		Me.a38.Text = "π"
		'
		'a39
		'
		Me.a39.BackColor = System.Drawing.Color.White
		Me.a39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a39.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a39.Location = New System.Drawing.Point(252, 84)
		Me.a39.Name = "a39"
		Me.a39.Size = New System.Drawing.Size(28, 28)
		Me.a39.TabIndex = 94
		Me.a39.TabStop = False
		Me.a39.Text = "µ"
		'
		'a30
		'
		Me.a30.BackColor = System.Drawing.Color.White
		Me.a30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a30.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a30.Location = New System.Drawing.Point(0, 84)
		Me.a30.Name = "a30"
		Me.a30.Size = New System.Drawing.Size(28, 28)
		Me.a30.TabIndex = 93
		Me.a30.TabStop = False
		Me.a30.Text = "α"
		'
		'a41
		'
		Me.a41.BackColor = System.Drawing.Color.White
		Me.a41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a41.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a41.Location = New System.Drawing.Point(28, 112)
		Me.a41.Name = "a41"
		Me.a41.Size = New System.Drawing.Size(28, 28)
		Me.a41.TabIndex = 112
		Me.a41.TabStop = False
		Me.a41.Text = "¢"
		'
		'a42
		'
		Me.a42.BackColor = System.Drawing.Color.White
		Me.a42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a42.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a42.Location = New System.Drawing.Point(56, 112)
		Me.a42.Name = "a42"
		Me.a42.Size = New System.Drawing.Size(28, 28)
		Me.a42.TabIndex = 111
		Me.a42.TabStop = False
		Me.a42.Text = "£"
		'
		'a43
		'
		Me.a43.BackColor = System.Drawing.Color.White
		Me.a43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a43.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a43.Location = New System.Drawing.Point(112, 112)
		Me.a43.Name = "a43"
		Me.a43.Size = New System.Drawing.Size(28, 28)
		Me.a43.TabIndex = 110
		Me.a43.TabStop = False
		Me.a43.Text = "¥"
		'
		'a44
		'
		Me.a44.BackColor = System.Drawing.Color.White
		Me.a44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a44.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a44.Location = New System.Drawing.Point(140, 112)
		Me.a44.Name = "a44"
		Me.a44.Size = New System.Drawing.Size(28, 28)
		Me.a44.TabIndex = 109
		Me.a44.TabStop = False
		Me.a44.Text = "₣"
		'
		'a45
		'
		Me.a45.BackColor = System.Drawing.Color.White
		Me.a45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a45.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a45.Location = New System.Drawing.Point(84, 112)
		Me.a45.Name = "a45"
		Me.a45.Size = New System.Drawing.Size(28, 28)
		Me.a45.TabIndex = 108
		Me.a45.TabStop = False
		Me.a45.Text = "₤"
		'
		'a46
		'
		Me.a46.BackColor = System.Drawing.Color.White
		Me.a46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a46.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a46.Location = New System.Drawing.Point(168, 112)
		Me.a46.Name = "a46"
		Me.a46.Size = New System.Drawing.Size(28, 28)
		Me.a46.TabIndex = 107
		Me.a46.TabStop = False
		Me.a46.Text = "₧"
		'
		'a47
		'
		Me.a47.BackColor = System.Drawing.Color.White
		Me.a47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a47.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a47.Location = New System.Drawing.Point(196, 112)
		Me.a47.Name = "a47"
		Me.a47.Size = New System.Drawing.Size(28, 28)
		Me.a47.TabIndex = 106
		Me.a47.TabStop = False
		Me.a47.Text = "‰"
		'
		'a48
		'
		Me.a48.BackColor = System.Drawing.Color.White
		Me.a48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a48.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a48.Location = New System.Drawing.Point(224, 112)
		Me.a48.Name = "a48"
		Me.a48.Size = New System.Drawing.Size(28, 28)
		Me.a48.TabIndex = 105
		Me.a48.TabStop = False
		Me.a48.Text = "℅"
		'
		'a49
		'
		Me.a49.BackColor = System.Drawing.Color.White
		Me.a49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a49.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a49.Location = New System.Drawing.Point(252, 112)
		Me.a49.Name = "a49"
		Me.a49.Size = New System.Drawing.Size(28, 28)
		Me.a49.TabIndex = 104
		Me.a49.TabStop = False
		Me.a49.Text = "№"
		'
		'a40
		'
		Me.a40.BackColor = System.Drawing.Color.White
		Me.a40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a40.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a40.Location = New System.Drawing.Point(196, 84)
		Me.a40.Name = "a40"
		Me.a40.Size = New System.Drawing.Size(28, 28)
		Me.a40.TabIndex = 103
		Me.a40.TabStop = False
		Me.a40.Text = "∆"
		'
		'a52
		'
		Me.a52.BackColor = System.Drawing.Color.White
		Me.a52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a52.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a52.Location = New System.Drawing.Point(56, 140)
		Me.a52.Name = "a52"
		Me.a52.Size = New System.Drawing.Size(28, 28)
		Me.a52.TabIndex = 122
		Me.a52.TabStop = False
		Me.a52.Text = "«"
		'
		'a53
		'
		Me.a53.BackColor = System.Drawing.Color.White
		Me.a53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a53.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a53.Location = New System.Drawing.Point(84, 140)
		Me.a53.Name = "a53"
		Me.a53.Size = New System.Drawing.Size(28, 28)
		Me.a53.TabIndex = 121
		Me.a53.TabStop = False
		Me.a53.Text = "»"
		'
		'a54
		'
		Me.a54.BackColor = System.Drawing.Color.White
		Me.a54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a54.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a54.Location = New System.Drawing.Point(112, 140)
		Me.a54.Name = "a54"
		Me.a54.Size = New System.Drawing.Size(28, 28)
		Me.a54.TabIndex = 120
		Me.a54.TabStop = False
		Me.a54.Text = "¶"
		'
		'a55
		'
		Me.a55.BackColor = System.Drawing.Color.White
		Me.a55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a55.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a55.Location = New System.Drawing.Point(140, 140)
		Me.a55.Name = "a55"
		Me.a55.Size = New System.Drawing.Size(28, 28)
		Me.a55.TabIndex = 119
		Me.a55.TabStop = False
		Me.a55.Text = "†"
		'
		'a56
		'
		Me.a56.BackColor = System.Drawing.Color.White
		Me.a56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a56.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a56.Location = New System.Drawing.Point(168, 140)
		Me.a56.Name = "a56"
		Me.a56.Size = New System.Drawing.Size(28, 28)
		Me.a56.TabIndex = 118
		Me.a56.TabStop = False
		Me.a56.Text = "‼"
		'
		'a57
		'
		Me.a57.BackColor = System.Drawing.Color.White
		Me.a57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a57.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a57.Location = New System.Drawing.Point(196, 140)
		Me.a57.Name = "a57"
		Me.a57.Size = New System.Drawing.Size(28, 28)
		Me.a57.TabIndex = 117
		Me.a57.TabStop = False
		Me.a57.Text = "Ω"
		'
		'a51
		'
		Me.a51.BackColor = System.Drawing.Color.White
		Me.a51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a51.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a51.Location = New System.Drawing.Point(28, 140)
		Me.a51.Name = "a51"
		Me.a51.Size = New System.Drawing.Size(28, 28)
		Me.a51.TabIndex = 116
		Me.a51.TabStop = False
		Me.a51.Text = "¯"
		'
		'a58
		'
		Me.a58.BackColor = System.Drawing.Color.White
		Me.a58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a58.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a58.Location = New System.Drawing.Point(224, 140)
		Me.a58.Name = "a58"
		Me.a58.Size = New System.Drawing.Size(28, 28)
		Me.a58.TabIndex = 115
		Me.a58.TabStop = False
		Me.a58.Text = "♀"
		'
		'a59
		'
		Me.a59.BackColor = System.Drawing.Color.White
		Me.a59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a59.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a59.Location = New System.Drawing.Point(252, 140)
		Me.a59.Name = "a59"
		Me.a59.Size = New System.Drawing.Size(28, 28)
		Me.a59.TabIndex = 114
		Me.a59.TabStop = False
		Me.a59.Text = "♂"
		'
		'a50
		'
		Me.a50.BackColor = System.Drawing.Color.White
		Me.a50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a50.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a50.Location = New System.Drawing.Point(0, 140)
		Me.a50.Name = "a50"
		Me.a50.Size = New System.Drawing.Size(28, 28)
		Me.a50.TabIndex = 113
		Me.a50.TabStop = False
		Me.a50.Text = "…"
		'
		'a62
		'
		Me.a62.BackColor = System.Drawing.Color.White
		Me.a62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a62.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a62.Location = New System.Drawing.Point(56, 168)
		Me.a62.Name = "a62"
		Me.a62.Size = New System.Drawing.Size(28, 28)
		Me.a62.TabIndex = 132
		Me.a62.TabStop = False
		Me.a62.Text = "↑"
		'
		'a61
		'
		Me.a61.BackColor = System.Drawing.Color.White
		Me.a61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a61.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a61.Location = New System.Drawing.Point(28, 168)
		Me.a61.Name = "a61"
		Me.a61.Size = New System.Drawing.Size(28, 28)
		Me.a61.TabIndex = 131
		Me.a61.TabStop = False
		Me.a61.Text = "→"
		'
		'a63
		'
		Me.a63.BackColor = System.Drawing.Color.White
		Me.a63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a63.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a63.Location = New System.Drawing.Point(84, 168)
		Me.a63.Name = "a63"
		Me.a63.Size = New System.Drawing.Size(28, 28)
		Me.a63.TabIndex = 130
		Me.a63.TabStop = False
		Me.a63.Text = "↓"
		'
		'a64
		'
		Me.a64.BackColor = System.Drawing.Color.White
		Me.a64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a64.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a64.Location = New System.Drawing.Point(112, 168)
		Me.a64.Name = "a64"
		Me.a64.Size = New System.Drawing.Size(28, 28)
		Me.a64.TabIndex = 129
		Me.a64.TabStop = False
		Me.a64.Text = "↔"
		'
		'a65
		'
		Me.a65.BackColor = System.Drawing.Color.White
		Me.a65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a65.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a65.Location = New System.Drawing.Point(140, 168)
		Me.a65.Name = "a65"
		Me.a65.Size = New System.Drawing.Size(28, 28)
		Me.a65.TabIndex = 128
		Me.a65.TabStop = False
		Me.a65.Text = "↕"
		'
		'a66
		'
		Me.a66.BackColor = System.Drawing.Color.White
		Me.a66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a66.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a66.Location = New System.Drawing.Point(168, 168)
		Me.a66.Name = "a66"
		Me.a66.Size = New System.Drawing.Size(28, 28)
		Me.a66.TabIndex = 127
		Me.a66.TabStop = False
		Me.a66.Text = "◄"
		'
		'a67
		'
		Me.a67.BackColor = System.Drawing.Color.White
		Me.a67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a67.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a67.Location = New System.Drawing.Point(196, 168)
		Me.a67.Name = "a67"
		Me.a67.Size = New System.Drawing.Size(28, 28)
		Me.a67.TabIndex = 126
		Me.a67.TabStop = False
		Me.a67.Text = "►"
		'
		'a68
		'
		Me.a68.BackColor = System.Drawing.Color.White
		Me.a68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a68.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a68.Location = New System.Drawing.Point(224, 168)
		Me.a68.Name = "a68"
		Me.a68.Size = New System.Drawing.Size(28, 28)
		Me.a68.TabIndex = 125
		Me.a68.TabStop = False
		Me.a68.Text = "▲"
		'
		'a69
		'
		Me.a69.BackColor = System.Drawing.Color.White
		Me.a69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a69.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a69.Location = New System.Drawing.Point(252, 168)
		Me.a69.Name = "a69"
		Me.a69.Size = New System.Drawing.Size(28, 28)
		Me.a69.TabIndex = 124
		Me.a69.TabStop = False
		Me.a69.Text = "▼"
		'
		'a60
		'
		Me.a60.BackColor = System.Drawing.Color.White
		Me.a60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.a60.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.a60.Location = New System.Drawing.Point(0, 168)
		Me.a60.Name = "a60"
		Me.a60.Size = New System.Drawing.Size(28, 28)
		Me.a60.TabIndex = 123
		Me.a60.TabStop = False
		Me.a60.Text = "←"
		'
		'Uni
		'
		Me.Uni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Uni.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Uni.Location = New System.Drawing.Point(4, 200)
		Me.Uni.MaxLength = 10
		Me.Uni.Name = "Uni"
		Me.Uni.Size = New System.Drawing.Size(192, 29)
		Me.Uni.TabIndex = 133
		Me.Uni.TabStop = False
		Me.Uni.Text = ""
		'
		'button
		'
		Me.button.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.button.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.button.Location = New System.Drawing.Point(204, 200)
		Me.button.Name = "button"
		Me.button.Size = New System.Drawing.Size(64, 28)
		Me.button.TabIndex = 134
		Me.button.Text = "Vybrané"
		'
		'DiaForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(277, 232)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.OK, Me.Dia, Me.button, Me.a62, Me.a61, Me.a63, Me.a64, Me.a65, Me.a66, Me.a67, Me.a68, Me.a69, Me.a60, Me.a52, Me.a53, Me.a54, Me.a55, Me.a56, Me.a57, Me.a51, Me.a58, Me.a59, Me.a50, Me.a41, Me.a42, Me.a43, Me.a44, Me.a45, Me.a46, Me.a47, Me.a48, Me.a49, Me.a40, Me.a31, Me.a32, Me.a33, Me.a34, Me.a35, Me.a36, Me.a37, Me.a38, Me.a39, Me.a30, Me.a7, Me.a8, Me.a23, Me.a24, Me.a25, Me.a26, Me.a27, Me.a28, Me.a29, Me.a6, Me.a10, Me.a20, Me.a21, Me.a22, Me.a11, Me.a12, Me.a13, Me.a14, Me.a15, Me.a9, Me.a3, Me.a2, Me.a5, Me.a1, Me.a4, Me.a16, Me.a17, Me.a18, Me.a19, Me.a0, Me.Uni})
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "DiaForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Unicode znaky"
		Me.TopMost = True
		Me.ResumeLayout(False)

	End Sub

End Class
