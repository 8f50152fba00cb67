Partial Class TXForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents BoldButton As System.Windows.Forms.PictureBox
    Friend WithEvents BackColorButton As System.Windows.Forms.PictureBox
    Friend WithEvents ForeColorButton As System.Windows.Forms.PictureBox
    Friend WithEvents AlignRightButton As System.Windows.Forms.PictureBox
    Friend WithEvents AlignCenterButton As System.Windows.Forms.PictureBox
    Friend WithEvents AlignLeftButton As System.Windows.Forms.PictureBox
    Friend WithEvents StrikeoutButton As System.Windows.Forms.PictureBox
    Friend WithEvents UnderlineButton As System.Windows.Forms.PictureBox
    Friend WithEvents ItalicButton As System.Windows.Forms.PictureBox
    Friend WithEvents ForeColorSample As System.Windows.Forms.PictureBox
    Friend WithEvents BackColorSample As System.Windows.Forms.PictureBox
    Friend WithEvents TriedZaButton As System.Windows.Forms.PictureBox
    Friend WithEvents TriedAzButton As System.Windows.Forms.PictureBox
    Friend WithEvents SelectAllButton As System.Windows.Forms.PictureBox
    Friend WithEvents InsertDateButton As System.Windows.Forms.PictureBox
    Friend WithEvents InsertTimeButton As System.Windows.Forms.PictureBox
    Friend WithEvents ToUpperButton As System.Windows.Forms.PictureBox
    Friend WithEvents InvertCaseButton As System.Windows.Forms.PictureBox
    Friend WithEvents ToLowerButton As System.Windows.Forms.PictureBox
    Friend WithEvents WrapButton As System.Windows.Forms.PictureBox
    Friend WithEvents LineNumbersButton As System.Windows.Forms.PictureBox
    Friend WithEvents TipLabel As System.Windows.Forms.Label
    Friend WithEvents ToRtfButton As System.Windows.Forms.PictureBox
    Friend WithEvents ToTxtButton As System.Windows.Forms.PictureBox
    Friend WithEvents TxtRtfSwapButton As System.Windows.Forms.PictureBox
    Friend WithEvents Lista1 As System.Windows.Forms.PictureBox
    Friend WithEvents Lista2 As System.Windows.Forms.PictureBox
    Friend WithEvents HomeButton As System.Windows.Forms.Button
    Friend WithEvents EndButton As System.Windows.Forms.Button
    Friend WithEvents DefaultStyleButton As System.Windows.Forms.Button
    Friend WithEvents Velkost As System.Windows.Forms.ComboBox
    Friend WithEvents FontFamilyList As System.Windows.Forms.ListBox
    Friend WithEvents FontFamilyBox As System.Windows.Forms.ComboBox
    Friend WithEvents DiacriticsButton As System.Windows.Forms.PictureBox
    Friend WithEvents Farba As System.Windows.Forms.ColorDialog
    Friend WithEvents FontSizeList As System.Windows.Forms.ListBox
    Friend WithEvents Tab2 As System.Windows.Forms.TabPage
    Friend WithEvents RtfBox As System.Windows.Forms.RichTextBox
    Friend WithEvents AccentLetters As System.Windows.Forms.ListBox
    Friend WithEvents AccentMarks As System.Windows.Forms.ListBox
    Friend WithEvents Triedene As System.Windows.Forms.ListBox
    Friend WithEvents Tab1 As System.Windows.Forms.TabPage
    Friend WithEvents TXT As System.Windows.Forms.TextBox
    Friend WithEvents TxtTemp As System.Windows.Forms.TextBox
    Public WithEvents TabC As System.Windows.Forms.TabControl
    Friend WithEvents BackgroundPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ToBox As System.Windows.Forms.TextBox
    Friend WithEvents SubjectBox As System.Windows.Forms.TextBox
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents SubjectLabel As System.Windows.Forms.Label
    Friend WithEvents SendButton As System.Windows.Forms.Button
    Friend WithEvents CursorTimer As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TXForm))
        Me.BoldButton = New System.Windows.Forms.PictureBox
        Me.BackColorButton = New System.Windows.Forms.PictureBox
        Me.ForeColorButton = New System.Windows.Forms.PictureBox
        Me.AlignRightButton = New System.Windows.Forms.PictureBox
        Me.AlignCenterButton = New System.Windows.Forms.PictureBox
        Me.AlignLeftButton = New System.Windows.Forms.PictureBox
        Me.StrikeoutButton = New System.Windows.Forms.PictureBox
        Me.UnderlineButton = New System.Windows.Forms.PictureBox
        Me.ItalicButton = New System.Windows.Forms.PictureBox
        Me.ForeColorSample = New System.Windows.Forms.PictureBox
        Me.BackColorSample = New System.Windows.Forms.PictureBox
        Me.InvertCaseButton = New System.Windows.Forms.PictureBox
        Me.TriedZaButton = New System.Windows.Forms.PictureBox
        Me.TriedAzButton = New System.Windows.Forms.PictureBox
        Me.SelectAllButton = New System.Windows.Forms.PictureBox
        Me.InsertDateButton = New System.Windows.Forms.PictureBox
        Me.InsertTimeButton = New System.Windows.Forms.PictureBox
        Me.ToLowerButton = New System.Windows.Forms.PictureBox
        Me.ToUpperButton = New System.Windows.Forms.PictureBox
        Me.WrapButton = New System.Windows.Forms.PictureBox
        Me.LineNumbersButton = New System.Windows.Forms.PictureBox
        Me.TipLabel = New System.Windows.Forms.Label
        Me.ToRtfButton = New System.Windows.Forms.PictureBox
        Me.ToTxtButton = New System.Windows.Forms.PictureBox
        Me.TxtRtfSwapButton = New System.Windows.Forms.PictureBox
        Me.FontFamilyList = New System.Windows.Forms.ListBox
        Me.Lista1 = New System.Windows.Forms.PictureBox
        Me.Lista2 = New System.Windows.Forms.PictureBox
        Me.HomeButton = New System.Windows.Forms.Button
        Me.EndButton = New System.Windows.Forms.Button
        Me.DefaultStyleButton = New System.Windows.Forms.Button
        Me.FontFamilyBox = New System.Windows.Forms.ComboBox
        Me.Velkost = New System.Windows.Forms.ComboBox
        Me.DiacriticsButton = New System.Windows.Forms.PictureBox
        Me.Farba = New System.Windows.Forms.ColorDialog
        Me.FontSizeList = New System.Windows.Forms.ListBox
        Me.CursorTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Tab2 = New System.Windows.Forms.TabPage
        Me.RtfBox = New System.Windows.Forms.RichTextBox
        Me.AccentLetters = New System.Windows.Forms.ListBox
        Me.AccentMarks = New System.Windows.Forms.ListBox
        Me.Triedene = New System.Windows.Forms.ListBox
        Me.Tab1 = New System.Windows.Forms.TabPage
        Me.TXT = New System.Windows.Forms.TextBox
        Me.TxtTemp = New System.Windows.Forms.TextBox
        Me.TabC = New System.Windows.Forms.TabControl
        Me.BackgroundPicture = New System.Windows.Forms.PictureBox
        Me.ToBox = New System.Windows.Forms.TextBox
        Me.SubjectBox = New System.Windows.Forms.TextBox
        Me.ToLabel = New System.Windows.Forms.Label
        Me.SubjectLabel = New System.Windows.Forms.Label
        Me.SendButton = New System.Windows.Forms.Button
        CType(Me.BoldButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackColorButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ForeColorButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlignRightButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlignCenterButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlignLeftButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrikeoutButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnderlineButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItalicButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ForeColorSample, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackColorSample, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvertCaseButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriedZaButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriedAzButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectAllButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsertDateButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsertTimeButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToLowerButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToUpperButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrapButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineNumbersButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToRtfButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToTxtButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtRtfSwapButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lista1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lista2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiacriticsButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab2.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.TabC.SuspendLayout()
        CType(Me.BackgroundPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BoldButton
        '
        Me.BoldButton.Image = CType(resources.GetObject("B1.Image"), System.Drawing.Image)
        Me.BoldButton.Location = New System.Drawing.Point(230, 2)
        Me.BoldButton.Name = "B1"
        Me.BoldButton.Size = New System.Drawing.Size(24, 24)
        Me.BoldButton.TabIndex = 8
        Me.BoldButton.TabStop = False
        '
        'BackColorButton
        '
        Me.BackColorButton.Image = CType(resources.GetObject("B10.Image"), System.Drawing.Image)
        Me.BackColorButton.Location = New System.Drawing.Point(422, 2)
        Me.BackColorButton.Name = "B10"
        Me.BackColorButton.Size = New System.Drawing.Size(24, 24)
        Me.BackColorButton.TabIndex = 9
        Me.BackColorButton.TabStop = False
        '
        'ForeColorButton
        '
        Me.ForeColorButton.Image = CType(resources.GetObject("B9.Image"), System.Drawing.Image)
        Me.ForeColorButton.Location = New System.Drawing.Point(398, 2)
        Me.ForeColorButton.Name = "B9"
        Me.ForeColorButton.Size = New System.Drawing.Size(24, 24)
        Me.ForeColorButton.TabIndex = 10
        Me.ForeColorButton.TabStop = False
        '
        'AlignRightButton
        '
        Me.AlignRightButton.Image = CType(resources.GetObject("B7.Image"), System.Drawing.Image)
        Me.AlignRightButton.Location = New System.Drawing.Point(374, 2)
        Me.AlignRightButton.Name = "B7"
        Me.AlignRightButton.Size = New System.Drawing.Size(24, 24)
        Me.AlignRightButton.TabIndex = 12
        Me.AlignRightButton.TabStop = False
        '
        'AlignCenterButton
        '
        Me.AlignCenterButton.Image = CType(resources.GetObject("B6.Image"), System.Drawing.Image)
        Me.AlignCenterButton.Location = New System.Drawing.Point(350, 2)
        Me.AlignCenterButton.Name = "B6"
        Me.AlignCenterButton.Size = New System.Drawing.Size(24, 24)
        Me.AlignCenterButton.TabIndex = 13
        Me.AlignCenterButton.TabStop = False
        '
        'AlignLeftButton
        '
        Me.AlignLeftButton.Image = CType(resources.GetObject("B5.Image"), System.Drawing.Image)
        Me.AlignLeftButton.Location = New System.Drawing.Point(326, 2)
        Me.AlignLeftButton.Name = "B5"
        Me.AlignLeftButton.Size = New System.Drawing.Size(24, 24)
        Me.AlignLeftButton.TabIndex = 14
        Me.AlignLeftButton.TabStop = False
        '
        'StrikeoutButton
        '
        Me.StrikeoutButton.Image = CType(resources.GetObject("B4.Image"), System.Drawing.Image)
        Me.StrikeoutButton.Location = New System.Drawing.Point(302, 2)
        Me.StrikeoutButton.Name = "B4"
        Me.StrikeoutButton.Size = New System.Drawing.Size(24, 24)
        Me.StrikeoutButton.TabIndex = 15
        Me.StrikeoutButton.TabStop = False
        '
        'UnderlineButton
        '
        Me.UnderlineButton.Image = CType(resources.GetObject("B3.Image"), System.Drawing.Image)
        Me.UnderlineButton.Location = New System.Drawing.Point(278, 2)
        Me.UnderlineButton.Name = "B3"
        Me.UnderlineButton.Size = New System.Drawing.Size(24, 24)
        Me.UnderlineButton.TabIndex = 16
        Me.UnderlineButton.TabStop = False
        '
        'ItalicButton
        '
        Me.ItalicButton.Image = CType(resources.GetObject("B2.Image"), System.Drawing.Image)
        Me.ItalicButton.Location = New System.Drawing.Point(254, 2)
        Me.ItalicButton.Name = "B2"
        Me.ItalicButton.Size = New System.Drawing.Size(24, 24)
        Me.ItalicButton.TabIndex = 17
        Me.ItalicButton.TabStop = False
        '
        'ForeColorSample
        '
        Me.ForeColorSample.BackColor = System.Drawing.Color.Black
        Me.ForeColorSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ForeColorSample.Location = New System.Drawing.Point(401, 18)
        Me.ForeColorSample.Name = "_FORE"
        Me.ForeColorSample.Size = New System.Drawing.Size(18, 6)
        Me.ForeColorSample.TabIndex = 18
        Me.ForeColorSample.TabStop = False
        '
        'BackColorSample
        '
        Me.BackColorSample.BackColor = System.Drawing.Color.White
        Me.BackColorSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BackColorSample.Location = New System.Drawing.Point(425, 17)
        Me.BackColorSample.Name = "_BACK"
        Me.BackColorSample.Size = New System.Drawing.Size(18, 6)
        Me.BackColorSample.TabIndex = 19
        Me.BackColorSample.TabStop = False
        '
        'InvertCaseButton
        '
        Me.InvertCaseButton.Image = CType(resources.GetObject("B18.Image"), System.Drawing.Image)
        Me.InvertCaseButton.Location = New System.Drawing.Point(306, 26)
        Me.InvertCaseButton.Name = "B18"
        Me.InvertCaseButton.Size = New System.Drawing.Size(35, 24)
        Me.InvertCaseButton.TabIndex = 20
        Me.InvertCaseButton.TabStop = False
        '
        'TriedZaButton
        '
        Me.TriedZaButton.Image = CType(resources.GetObject("B15.Image"), System.Drawing.Image)
        Me.TriedZaButton.Location = New System.Drawing.Point(518, 2)
        Me.TriedZaButton.Name = "B15"
        Me.TriedZaButton.Size = New System.Drawing.Size(24, 24)
        Me.TriedZaButton.TabIndex = 23
        Me.TriedZaButton.TabStop = False
        '
        'TriedAzButton
        '
        Me.TriedAzButton.Image = CType(resources.GetObject("B14.Image"), System.Drawing.Image)
        Me.TriedAzButton.Location = New System.Drawing.Point(494, 2)
        Me.TriedAzButton.Name = "B14"
        Me.TriedAzButton.Size = New System.Drawing.Size(24, 24)
        Me.TriedAzButton.TabIndex = 24
        Me.TriedAzButton.TabStop = False
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Image = CType(resources.GetObject("B13.Image"), System.Drawing.Image)
        Me.SelectAllButton.Location = New System.Drawing.Point(566, 2)
        Me.SelectAllButton.Name = "B13"
        Me.SelectAllButton.Size = New System.Drawing.Size(24, 24)
        Me.SelectAllButton.TabIndex = 25
        Me.SelectAllButton.TabStop = False
        '
        'InsertDateButton
        '
        Me.InsertDateButton.Image = CType(resources.GetObject("B12.Image"), System.Drawing.Image)
        Me.InsertDateButton.Location = New System.Drawing.Point(470, 2)
        Me.InsertDateButton.Name = "B12"
        Me.InsertDateButton.Size = New System.Drawing.Size(24, 24)
        Me.InsertDateButton.TabIndex = 26
        Me.InsertDateButton.TabStop = False
        '
        'InsertTimeButton
        '
        Me.InsertTimeButton.Image = CType(resources.GetObject("B11.Image"), System.Drawing.Image)
        Me.InsertTimeButton.Location = New System.Drawing.Point(446, 2)
        Me.InsertTimeButton.Name = "B11"
        Me.InsertTimeButton.Size = New System.Drawing.Size(24, 24)
        Me.InsertTimeButton.TabIndex = 27
        Me.InsertTimeButton.TabStop = False
        '
        'ToLowerButton
        '
        Me.ToLowerButton.Image = CType(resources.GetObject("B17.Image"), System.Drawing.Image)
        Me.ToLowerButton.Location = New System.Drawing.Point(268, 26)
        Me.ToLowerButton.Name = "B17"
        Me.ToLowerButton.Size = New System.Drawing.Size(35, 24)
        Me.ToLowerButton.TabIndex = 28
        Me.ToLowerButton.TabStop = False
        '
        'ToUpperButton
        '
        Me.ToUpperButton.Image = CType(resources.GetObject("B16.Image"), System.Drawing.Image)
        Me.ToUpperButton.Location = New System.Drawing.Point(230, 26)
        Me.ToUpperButton.Name = "B16"
        Me.ToUpperButton.Size = New System.Drawing.Size(35, 24)
        Me.ToUpperButton.TabIndex = 29
        Me.ToUpperButton.TabStop = False
        '
        'WrapButton
        '
        Me.WrapButton.Image = CType(resources.GetObject("B20.Image"), System.Drawing.Image)
        Me.WrapButton.Location = New System.Drawing.Point(590, 2)
        Me.WrapButton.Name = "B20"
        Me.WrapButton.Size = New System.Drawing.Size(24, 24)
        Me.WrapButton.TabIndex = 30
        Me.WrapButton.TabStop = False
        '
        'LineNumbersButton
        '
        Me.LineNumbersButton.Image = CType(resources.GetObject("B19.Image"), System.Drawing.Image)
        Me.LineNumbersButton.Location = New System.Drawing.Point(542, 2)
        Me.LineNumbersButton.Name = "B19"
        Me.LineNumbersButton.Size = New System.Drawing.Size(24, 24)
        Me.LineNumbersButton.TabIndex = 31
        Me.LineNumbersButton.TabStop = False
        '
        'TipLabel
        '
        Me.TipLabel.BackColor = System.Drawing.Color.White
        Me.TipLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TipLabel.Location = New System.Drawing.Point(4, 28)
        Me.TipLabel.Name = "_TIPS"
        Me.TipLabel.Size = New System.Drawing.Size(222, 18)
        Me.TipLabel.TabIndex = 32
        Me.TipLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToRtfButton
        '
        Me.ToRtfButton.Image = CType(resources.GetObject("B21.Image"), System.Drawing.Image)
        Me.ToRtfButton.Location = New System.Drawing.Point(382, 26)
        Me.ToRtfButton.Name = "B21"
        Me.ToRtfButton.Size = New System.Drawing.Size(71, 24)
        Me.ToRtfButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ToRtfButton.TabIndex = 33
        Me.ToRtfButton.TabStop = False
        '
        'ToTxtButton
        '
        Me.ToTxtButton.Image = CType(resources.GetObject("B22.Image"), System.Drawing.Image)
        Me.ToTxtButton.Location = New System.Drawing.Point(456, 26)
        Me.ToTxtButton.Name = "B22"
        Me.ToTxtButton.Size = New System.Drawing.Size(71, 24)
        Me.ToTxtButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ToTxtButton.TabIndex = 34
        Me.ToTxtButton.TabStop = False
        '
        'TxtRtfSwapButton
        '
        Me.TxtRtfSwapButton.Image = CType(resources.GetObject("B23.Image"), System.Drawing.Image)
        Me.TxtRtfSwapButton.Location = New System.Drawing.Point(529, 26)
        Me.TxtRtfSwapButton.Name = "B23"
        Me.TxtRtfSwapButton.Size = New System.Drawing.Size(77, 24)
        Me.TxtRtfSwapButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TxtRtfSwapButton.TabIndex = 35
        Me.TxtRtfSwapButton.TabStop = False
        '
        'FontFamilyList
        '
        Me.FontFamilyList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FontFamilyList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FontFamilyList.ItemHeight = 18
        Me.FontFamilyList.Location = New System.Drawing.Point(26, 24)
        Me.FontFamilyList.Name = "lstFiles1"
        Me.FontFamilyList.Size = New System.Drawing.Size(150, 236)
        Me.FontFamilyList.TabIndex = 41
        Me.FontFamilyList.Visible = False
        '
        'Lista1
        '
        Me.Lista1.Image = CType(resources.GetObject("Lista1.Image"), System.Drawing.Image)
        Me.Lista1.Location = New System.Drawing.Point(4, 2)
        Me.Lista1.Name = "Lista1"
        Me.Lista1.Size = New System.Drawing.Size(698, 24)
        Me.Lista1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Lista1.TabIndex = 47
        Me.Lista1.TabStop = False
        '
        'Lista2
        '
        Me.Lista2.Image = CType(resources.GetObject("Lista2.Image"), System.Drawing.Image)
        Me.Lista2.Location = New System.Drawing.Point(2, 26)
        Me.Lista2.Name = "Lista2"
        Me.Lista2.Size = New System.Drawing.Size(698, 24)
        Me.Lista2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Lista2.TabIndex = 48
        Me.Lista2.TabStop = False
        '
        'HomeButton
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.HomeButton.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.HomeButton.Location = New System.Drawing.Point(700, 0)
        Me.HomeButton.Name = "B24"
        Me.HomeButton.Size = New System.Drawing.Size(22, 23)
        Me.HomeButton.TabIndex = 49
        Me.HomeButton.Text = "p"
        '
        'EndButton
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EndButton.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.EndButton.Location = New System.Drawing.Point(700, 22)
        Me.EndButton.Name = "B25"
        Me.EndButton.Size = New System.Drawing.Size(22, 24)
        Me.EndButton.TabIndex = 50
        Me.EndButton.Text = "q"
        '
        'DefaultStyleButton
        '
        Me.DefaultStyleButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DefaultStyleButton.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.DefaultStyleButton.Location = New System.Drawing.Point(2, 2)
        Me.DefaultStyleButton.Name = "B0"
        Me.DefaultStyleButton.Size = New System.Drawing.Size(22, 24)
        Me.DefaultStyleButton.TabIndex = 51
        Me.DefaultStyleButton.Text = "u"
        '
        'FontFamilyBox
        '
        Me.FontFamilyBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FontFamilyBox.ItemHeight = 16
        Me.FontFamilyBox.Location = New System.Drawing.Point(26, 2)
        Me.FontFamilyBox.Name = "lstFiles"
        Me.FontFamilyBox.Size = New System.Drawing.Size(150, 24)
        Me.FontFamilyBox.TabIndex = 52
        '
        'Velkost
        '
        Me.Velkost.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Velkost.Location = New System.Drawing.Point(178, 2)
        Me.Velkost.Name = "Velkost"
        Me.Velkost.Size = New System.Drawing.Size(48, 24)
        Me.Velkost.TabIndex = 53
        '
        'DiacriticsButton
        '
        Me.DiacriticsButton.Image = CType(resources.GetObject("B26.Image"), System.Drawing.Image)
        Me.DiacriticsButton.Location = New System.Drawing.Point(344, 26)
        Me.DiacriticsButton.Name = "B26"
        Me.DiacriticsButton.Size = New System.Drawing.Size(35, 24)
        Me.DiacriticsButton.TabIndex = 54
        Me.DiacriticsButton.TabStop = False
        '
        'Farba
        '
        Me.Farba.AnyColor = True
        '
        'FontSizeList
        '
        Me.FontSizeList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FontSizeList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FontSizeList.ItemHeight = 16
        Me.FontSizeList.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.FontSizeList.Location = New System.Drawing.Point(176, 26)
        Me.FontSizeList.Name = "lstFiles2"
        Me.FontSizeList.Size = New System.Drawing.Size(50, 226)
        Me.FontSizeList.TabIndex = 56
        Me.FontSizeList.Visible = False
        '
        'CursorTimer
        '
        Me.CursorTimer.Enabled = True
        '
        'Tab2
        '
        Me.Tab2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tab2.Controls.Add(Me.RtfBox)
        Me.Tab2.Controls.Add(Me.AccentLetters)
        Me.Tab2.Controls.Add(Me.AccentMarks)
        Me.Tab2.Controls.Add(Me.Triedene)
        Me.Tab2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Tab2.Location = New System.Drawing.Point(4, 25)
        Me.Tab2.Name = "Tab2"
        Me.Tab2.Size = New System.Drawing.Size(714, 455)
        Me.Tab2.TabIndex = 1
        Me.Tab2.Text = "RTF"
        '
        'RtfBox
        '
        Me.RtfBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RtfBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtfBox.Location = New System.Drawing.Point(0, 1)
        Me.RtfBox.MaxLength = 65535
        Me.RtfBox.Name = "RTF"
        Me.RtfBox.Size = New System.Drawing.Size(712, 347)
        Me.RtfBox.TabIndex = 1
        Me.RtfBox.Text = ""
        Me.RtfBox.WordWrap = False
        '
        'AccentLetters
        '
        Me.AccentLetters.ItemHeight = 18
        Me.AccentLetters.Items.AddRange(New Object() {"ÃĨÑÕŨỸ", "ǍČĎĚǏĽŇǑŘŠŤǓŽ", "ÂĈÊĜĤÎĴÔŜÛŴŶ", "ĞŬ", "ÅŮ", "ĄĘĮŲ", "ÀÈÌÒÙẀỲ", "ĊĖĠŻ", "ÁĆÉÍĹŃÓŔŚÚẂÝŹ" & ChrW(9), "ŐŰ", "ÄËÏÖÜŸ", "ÇĢĶĻŅŖŞ"})
        Me.AccentLetters.Location = New System.Drawing.Point(436, 110)
        Me.AccentLetters.Name = "L2"
        Me.AccentLetters.Size = New System.Drawing.Size(124, 184)
        Me.AccentLetters.TabIndex = 3
        Me.AccentLetters.Visible = False
        '
        'AccentMarks
        '
        Me.AccentMarks.ItemHeight = 18
        Me.AccentMarks.Items.AddRange(New Object() {"~AINOUY", "ˇACDEILNORSTUZ", "^ACEGHIJOSUWY", "˘GU", "°AU", "˛AEIU", "`AEIOUWY", "·CEGZ", "´ACEILNORSUWYZ", "˝OU", "¨AEIOUY", "¸CGKLNRS"})
        Me.AccentMarks.Location = New System.Drawing.Point(312, 110)
        Me.AccentMarks.Name = "L1"
        Me.AccentMarks.Size = New System.Drawing.Size(124, 184)
        Me.AccentMarks.TabIndex = 2
        Me.AccentMarks.Visible = False
        '
        'Triedene
        '
        Me.Triedene.ItemHeight = 18
        Me.Triedene.Location = New System.Drawing.Point(560, 110)
        Me.Triedene.Name = "Triedene"
        Me.Triedene.Size = New System.Drawing.Size(124, 184)
        Me.Triedene.Sorted = True
        Me.Triedene.TabIndex = 0
        Me.Triedene.Visible = False
        '
        'Tab1
        '
        Me.Tab1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tab1.Controls.Add(Me.TXT)
        Me.Tab1.Controls.Add(Me.TxtTemp)
        Me.Tab1.Location = New System.Drawing.Point(4, 25)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.Size = New System.Drawing.Size(714, 455)
        Me.Tab1.TabIndex = 0
        Me.Tab1.Text = "TXT"
        '
        'TXT
        '
        Me.TXT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXT.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TXT.Location = New System.Drawing.Point(0, 0)
        Me.TXT.MaxLength = 0
        Me.TXT.Multiline = True
        Me.TXT.Name = "TXT"
        Me.TXT.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TXT.Size = New System.Drawing.Size(712, 349)
        Me.TXT.TabIndex = 0
        Me.TXT.WordWrap = False
        '
        'TxtTemp
        '
        Me.TxtTemp.Location = New System.Drawing.Point(457, 3)
        Me.TxtTemp.Multiline = True
        Me.TxtTemp.Name = "TXTtmp"
        Me.TxtTemp.Size = New System.Drawing.Size(143, 46)
        Me.TxtTemp.TabIndex = 1
        Me.TxtTemp.Visible = False
        '
        'TabC
        '
        Me.TabC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabC.Controls.Add(Me.Tab1)
        Me.TabC.Controls.Add(Me.Tab2)
        Me.TabC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabC.Location = New System.Drawing.Point(0, 48)
        Me.TabC.Name = "TabC"
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(722, 484)
        Me.TabC.TabIndex = 2
        Me.TabC.TabStop = False
        '
        'BackgroundPicture
        '
        Me.BackgroundPicture.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BackgroundPicture.Location = New System.Drawing.Point(0, 0)
        Me.BackgroundPicture.Name = "BGR"
        Me.BackgroundPicture.Size = New System.Drawing.Size(722, 50)
        Me.BackgroundPicture.TabIndex = 57
        Me.BackgroundPicture.TabStop = False
        Me.BackgroundPicture.Visible = False
        '
        'ToBox
        '
        Me.ToBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToBox.Location = New System.Drawing.Point(75, 12)
        Me.ToBox.Name = "KT"
        Me.ToBox.Size = New System.Drawing.Size(212, 22)
        Me.ToBox.TabIndex = 58
        Me.ToBox.Tag = "1"
        Me.ToBox.Visible = False
        '
        'SubjectBox
        '
        Me.SubjectBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SubjectBox.Location = New System.Drawing.Point(363, 12)
        Me.SubjectBox.Name = "PT"
        Me.SubjectBox.Size = New System.Drawing.Size(212, 22)
        Me.SubjectBox.TabIndex = 59
        Me.SubjectBox.TabStop = False
        Me.SubjectBox.Tag = "2"
        Me.SubjectBox.Visible = False
        '
        'ToLabel
        '
        Me.ToLabel.AutoSize = True
        Me.ToLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLabel.Location = New System.Drawing.Point(27, 15)
        Me.ToLabel.Name = "K"
        Me.ToLabel.Size = New System.Drawing.Size(42, 14)
        Me.ToLabel.TabIndex = 60
        Me.ToLabel.Text = "Komu:"
        Me.ToLabel.Visible = False
        '
        'SubjectLabel
        '
        Me.SubjectLabel.AutoSize = True
        Me.SubjectLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubjectLabel.Location = New System.Drawing.Point(299, 17)
        Me.SubjectLabel.Name = "P"
        Me.SubjectLabel.Size = New System.Drawing.Size(58, 14)
        Me.SubjectLabel.TabIndex = 61
        Me.SubjectLabel.Text = "Predmet:"
        Me.SubjectLabel.Visible = False
        '
        'SendButton
        '
        Me.SendButton.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SendButton.Location = New System.Drawing.Point(605, 10)
        Me.SendButton.Name = "O"
        Me.SendButton.Size = New System.Drawing.Size(89, 24)
        Me.SendButton.TabIndex = 62
        Me.SendButton.Text = "Odoslať"
        Me.SendButton.UseVisualStyleBackColor = True
        Me.SendButton.Visible = False
        '
        'TXForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(722, 424)
        Me.Controls.Add(Me.SendButton)
        Me.Controls.Add(Me.SubjectLabel)
        Me.Controls.Add(Me.ToLabel)
        Me.Controls.Add(Me.SubjectBox)
        Me.Controls.Add(Me.ToBox)
        Me.Controls.Add(Me.BackgroundPicture)
        Me.Controls.Add(Me.FontSizeList)
        Me.Controls.Add(Me.FontFamilyList)
        Me.Controls.Add(Me.FontFamilyBox)
        Me.Controls.Add(Me.DiacriticsButton)
        Me.Controls.Add(Me.DefaultStyleButton)
        Me.Controls.Add(Me.EndButton)
        Me.Controls.Add(Me.HomeButton)
        Me.Controls.Add(Me.TxtRtfSwapButton)
        Me.Controls.Add(Me.ToTxtButton)
        Me.Controls.Add(Me.ToRtfButton)
        Me.Controls.Add(Me.TipLabel)
        Me.Controls.Add(Me.LineNumbersButton)
        Me.Controls.Add(Me.WrapButton)
        Me.Controls.Add(Me.ToUpperButton)
        Me.Controls.Add(Me.ToLowerButton)
        Me.Controls.Add(Me.InsertTimeButton)
        Me.Controls.Add(Me.InsertDateButton)
        Me.Controls.Add(Me.SelectAllButton)
        Me.Controls.Add(Me.TriedAzButton)
        Me.Controls.Add(Me.TriedZaButton)
        Me.Controls.Add(Me.InvertCaseButton)
        Me.Controls.Add(Me.BackColorSample)
        Me.Controls.Add(Me.ForeColorSample)
        Me.Controls.Add(Me.ItalicButton)
        Me.Controls.Add(Me.UnderlineButton)
        Me.Controls.Add(Me.StrikeoutButton)
        Me.Controls.Add(Me.AlignLeftButton)
        Me.Controls.Add(Me.AlignCenterButton)
        Me.Controls.Add(Me.AlignRightButton)
        Me.Controls.Add(Me.BackColorButton)
        Me.Controls.Add(Me.BoldButton)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.ForeColorButton)
        Me.Controls.Add(Me.Lista2)
        Me.Controls.Add(Me.Velkost)
        Me.Controls.Add(Me.Lista1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(254, 200)
        Me.Name = "TXForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MousePad"
        CType(Me.BoldButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackColorButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ForeColorButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlignRightButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlignCenterButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlignLeftButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrikeoutButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnderlineButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItalicButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ForeColorSample, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackColorSample, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvertCaseButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriedZaButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriedAzButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectAllButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsertDateButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsertTimeButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToLowerButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToUpperButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrapButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineNumbersButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToRtfButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToTxtButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRtfSwapButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lista1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lista2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiacriticsButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab2.ResumeLayout(False)
        Me.Tab1.ResumeLayout(False)
        Me.Tab1.PerformLayout()
        Me.TabC.ResumeLayout(False)
        CType(Me.BackgroundPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
