Partial Public Class Key
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated variables "
    Friend WithEvents StandardKeyLabel4 As System.Windows.Forms.Label
    Friend WithEvents StandardKeyLabel3 As System.Windows.Forms.Label
    Friend WithEvents StandardKeyLabel6 As System.Windows.Forms.Label
    Friend WithEvents StandardKeyLabel5 As System.Windows.Forms.Label
    Friend WithEvents StandardKeyLabel2 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey4 As System.Windows.Forms.Label
    Friend WithEvents BlueArrowBox As System.Windows.Forms.PictureBox
    Friend WithEvents GreenArrowBox As System.Windows.Forms.PictureBox
    Friend WithEvents SpecialKeyLabelPP As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelZZ As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelTT As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelRR As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelEE As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelWW As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelQQ As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelLL As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelKK As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelGG As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelFF As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelDD As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelSS As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelNN As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelBB As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelVV As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelCC As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelXX As System.Windows.Forms.Label
    Friend WithEvents SpecialKeyLabelYY As System.Windows.Forms.Label
    Public WithEvents DISP As System.Windows.Forms.ComboBox
    Friend WithEvents LayoutPanel As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TipPanel As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CapsLockPanel As System.Windows.Forms.StatusBarPanel
    Friend WithEvents NUM As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ScrollLockPanel As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ChKey As System.Windows.Forms.Label
#End Region


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Key))
        Me.SBar = New System.Windows.Forms.StatusBar
        Me.TipPanel = New System.Windows.Forms.StatusBarPanel
        Me.CapsLockPanel = New System.Windows.Forms.StatusBarPanel
        Me.NUM = New System.Windows.Forms.StatusBarPanel
        Me.ScrollLockPanel = New System.Windows.Forms.StatusBarPanel
        Me.LayoutPanel = New System.Windows.Forms.StatusBarPanel
        Me.SlovakRadio = New System.Windows.Forms.RadioButton
        Me.CzechRadio = New System.Windows.Forms.RadioButton
        Me.KeyF16 = New System.Windows.Forms.Label
        Me.NationalKey1 = New System.Windows.Forms.Label
        Me.NationalKey3 = New System.Windows.Forms.Label
        Me.NationalKey2 = New System.Windows.Forms.Label
        Me.NationalKey4 = New System.Windows.Forms.Label
        Me.TAB = New System.Windows.Forms.Label
        Me.CAPS = New System.Windows.Forms.Label
        Me.KeyS1 = New System.Windows.Forms.Label
        Me.KeyS2 = New System.Windows.Forms.Label
        Me.KeyBackspace = New System.Windows.Forms.Label
        Me.KeyEnter = New System.Windows.Forms.Label
        Me.KeyKbt = New System.Windows.Forms.Label
        Me.KeyDct = New System.Windows.Forms.Label
        Me.DEL = New System.Windows.Forms.Label
        Me.KeyPageDown = New System.Windows.Forms.Label
        Me.KeyPageUp = New System.Windows.Forms.Label
        Me.EndKey = New System.Windows.Forms.Label
        Me.HomeKey = New System.Windows.Forms.Label
        Me.ArrowUpKey = New System.Windows.Forms.Label
        Me.ArrowLeftKey = New System.Windows.Forms.Label
        Me.ArrowDownKey = New System.Windows.Forms.Label
        Me.ArrowRightKey = New System.Windows.Forms.Label
        Me.UnicodeToggleKey = New System.Windows.Forms.Label
        Me.SpaceKey = New System.Windows.Forms.Label
        Me.LetterKeyQ = New System.Windows.Forms.Label
        Me.CharKeyDE = New System.Windows.Forms.Label
        Me.CharKeyDI = New System.Windows.Forms.Label
        Me.CharKeyDA = New System.Windows.Forms.Label
        Me.CharKeyDY = New System.Windows.Forms.Label
        Me.CharKeyDZ = New System.Windows.Forms.Label
        Me.CharKeyDT = New System.Windows.Forms.Label
        Me.CharKeyDC = New System.Windows.Forms.Label
        Me.CharKeyDS = New System.Windows.Forms.Label
        Me.CharKeyDL = New System.Windows.Forms.Label
        Me.PlusKey = New System.Windows.Forms.Label
        Me.LetterKeyI = New System.Windows.Forms.Label
        Me.LetterKeyU = New System.Windows.Forms.Label
        Me.LetterKeyO = New System.Windows.Forms.Label
        Me.LetterKeyP = New System.Windows.Forms.Label
        Me.LetterKeyT = New System.Windows.Forms.Label
        Me.LetterKeyR = New System.Windows.Forms.Label
        Me.LetterKeyE = New System.Windows.Forms.Label
        Me.LetterKeyW = New System.Windows.Forms.Label
        Me.LetterKeyZ = New System.Windows.Forms.Label
        Me.LetterKeyV = New System.Windows.Forms.Label
        Me.LetterKeyC = New System.Windows.Forms.Label
        Me.LetterKeyX = New System.Windows.Forms.Label
        Me.LetterKeyY = New System.Windows.Forms.Label
        Me.LetterKeyK = New System.Windows.Forms.Label
        Me.LetterKeyH = New System.Windows.Forms.Label
        Me.LetterKeyG = New System.Windows.Forms.Label
        Me.LetterKeyF = New System.Windows.Forms.Label
        Me.LetterKeyA = New System.Windows.Forms.Label
        Me.LetterKeyS = New System.Windows.Forms.Label
        Me.LetterKeyD = New System.Windows.Forms.Label
        Me.LetterKeyJ = New System.Windows.Forms.Label
        Me.LetterKeyL = New System.Windows.Forms.Label
        Me.LetterKeyM = New System.Windows.Forms.Label
        Me.LetterKeyN = New System.Windows.Forms.Label
        Me.LetterKeyB = New System.Windows.Forms.Label
        Me.DÔ = New System.Windows.Forms.Label
        Me.DŇ = New System.Windows.Forms.Label
        Me.DÚ = New System.Windows.Forms.Label
        Me.DÄ = New System.Windows.Forms.Label
        Me.ChKey = New System.Windows.Forms.Label
        Me.FunctionKeyF17 = New System.Windows.Forms.Label
        Me.FunctionKeyF15 = New System.Windows.Forms.Label
        Me.ZoomKey = New System.Windows.Forms.Label
        Me.ClipboardKey = New System.Windows.Forms.Label
        Me.PasteKey = New System.Windows.Forms.Label
        Me.CopyKey = New System.Windows.Forms.Label
        Me.CutKey = New System.Windows.Forms.Label
        Me.SaveAsKey = New System.Windows.Forms.Label
        Me.SaveKey = New System.Windows.Forms.Label
        Me.OpenKey = New System.Windows.Forms.Label
        Me.NewKey = New System.Windows.Forms.Label
        Me.RedoKey = New System.Windows.Forms.Label
        Me.UndoKey = New System.Windows.Forms.Label
        Me.PrintKey = New System.Windows.Forms.Label
        Me.HelpKey = New System.Windows.Forms.Label
        Me.SettingsKey = New System.Windows.Forms.Label
        Me.SpecialKey22 = New System.Windows.Forms.Label
        Me.SpecialKey1 = New System.Windows.Forms.Label
        Me.SpecialKey2 = New System.Windows.Forms.Label
        Me.SpecialKey3 = New System.Windows.Forms.Label
        Me.SpecialKey5 = New System.Windows.Forms.Label
        Me.SpecialKey4 = New System.Windows.Forms.Label
        Me.SpecialKey6 = New System.Windows.Forms.Label
        Me.SpecialKey7 = New System.Windows.Forms.Label
        Me.SpecialKey8 = New System.Windows.Forms.Label
        Me.SpecialKey9 = New System.Windows.Forms.Label
        Me.SpecialKey10 = New System.Windows.Forms.Label
        Me.DÄA = New System.Windows.Forms.Label
        Me.DŇA = New System.Windows.Forms.Label
        Me.DiacriticKey1 = New System.Windows.Forms.Label
        Me.DiacriticKey3 = New System.Windows.Forms.Label
        Me.DiacriticKey2 = New System.Windows.Forms.Label
        Me.SpecialKey11 = New System.Windows.Forms.Label
        Me.SpecialKey13 = New System.Windows.Forms.Label
        Me.SpecialKey12 = New System.Windows.Forms.Label
        Me.SpecialKey14 = New System.Windows.Forms.Label
        Me.SpecialKey16 = New System.Windows.Forms.Label
        Me.SpecialKey15 = New System.Windows.Forms.Label
        Me.SpecialKey17 = New System.Windows.Forms.Label
        Me.SpecialKey19 = New System.Windows.Forms.Label
        Me.SpecialKey18 = New System.Windows.Forms.Label
        Me.SpecialKey20 = New System.Windows.Forms.Label
        Me.SpecialKey21 = New System.Windows.Forms.Label
        Me.DiacriticKey5 = New System.Windows.Forms.Label
        Me.DiacriticKey6 = New System.Windows.Forms.Label
        Me.DiacriticKey7 = New System.Windows.Forms.Label
        Me.DiacriticKey8 = New System.Windows.Forms.Label
        Me.DiacriticKey10 = New System.Windows.Forms.Label
        Me.DiacriticKey11 = New System.Windows.Forms.Label
        Me.DiacriticKey9 = New System.Windows.Forms.Label
        Me.DiacriticKey12 = New System.Windows.Forms.Label
        Me.DiacriticKey13 = New System.Windows.Forms.Label
        Me.DiacriticKey14 = New System.Windows.Forms.Label
        Me.DiacriticKey4 = New System.Windows.Forms.Label
        Me.AccentKey = New System.Windows.Forms.Label
        Me.StandardKey1 = New System.Windows.Forms.Label
        Me.StandardKey0 = New System.Windows.Forms.Label
        Me.StandardKey9 = New System.Windows.Forms.Label
        Me.StandardKey8 = New System.Windows.Forms.Label
        Me.StandardKey7 = New System.Windows.Forms.Label
        Me.StandardKeyLabel4 = New System.Windows.Forms.Label
        Me.StandardKeyLabel3 = New System.Windows.Forms.Label
        Me.StandardKeyLabel6 = New System.Windows.Forms.Label
        Me.StandardKeyLabel5 = New System.Windows.Forms.Label
        Me.StandardKeyLabel2 = New System.Windows.Forms.Label
        Me.BlueArrowBox = New System.Windows.Forms.PictureBox
        Me.GreenArrowBox = New System.Windows.Forms.PictureBox
        Me.SpecialKeyLabelPP = New System.Windows.Forms.Label
        Me.SpecialKeyLabelZZ = New System.Windows.Forms.Label
        Me.SpecialKeyLabelTT = New System.Windows.Forms.Label
        Me.SpecialKeyLabelRR = New System.Windows.Forms.Label
        Me.SpecialKeyLabelEE = New System.Windows.Forms.Label
        Me.SpecialKeyLabelWW = New System.Windows.Forms.Label
        Me.SpecialKeyLabelQQ = New System.Windows.Forms.Label
        Me.SpecialKeyLabelLL = New System.Windows.Forms.Label
        Me.SpecialKeyLabelKK = New System.Windows.Forms.Label
        Me.SpecialKeyLabelGG = New System.Windows.Forms.Label
        Me.SpecialKeyLabelFF = New System.Windows.Forms.Label
        Me.SpecialKeyLabelDD = New System.Windows.Forms.Label
        Me.SpecialKeyLabelSS = New System.Windows.Forms.Label
        Me.SpecialKeyLabelNN = New System.Windows.Forms.Label
        Me.SpecialKeyLabelBB = New System.Windows.Forms.Label
        Me.SpecialKeyLabelVV = New System.Windows.Forms.Label
        Me.SpecialKeyLabelCC = New System.Windows.Forms.Label
        Me.SpecialKeyLabelXX = New System.Windows.Forms.Label
        Me.SpecialKeyLabelYY = New System.Windows.Forms.Label
        Me.DISP = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        CType(Me.TipPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapsLockPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScrollLockPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueArrowBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenArrowBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SBar
        '
        Me.SBar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SBar.Location = New System.Drawing.Point(0, 246)
        Me.SBar.Name = "SBar"
        Me.SBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.TipPanel, Me.CapsLockPanel, Me.NUM, Me.ScrollLockPanel, Me.LayoutPanel})
        Me.SBar.ShowPanels = True
        Me.SBar.Size = New System.Drawing.Size(688, 16)
        Me.SBar.SizingGrip = False
        Me.SBar.TabIndex = 0
        '
        'TipPanel
        '
        Me.TipPanel.Name = "Panel0"
        Me.TipPanel.Width = 536
        '
        'CapsLockPanel
        '
        Me.CapsLockPanel.Name = "CapsLockPanel"
        Me.CapsLockPanel.Text = "CAPS"
        Me.CapsLockPanel.Width = 40
        '
        'NUM
        '
        Me.NUM.Name = "NUM"
        Me.NUM.Text = "NUM"
        Me.NUM.Width = 32
        '
        'ScrollLockPanel
        '
        Me.ScrollLockPanel.Name = "ScrollLockPanel"
        Me.ScrollLockPanel.Text = "SCROLL"
        Me.ScrollLockPanel.Width = 50
        '
        'LayoutPanel
        '
        Me.LayoutPanel.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.LayoutPanel.Name = "Panel1"
        Me.LayoutPanel.Width = 26
        '
        'SlovakRadio
        '
        Me.SlovakRadio.BackColor = System.Drawing.Color.Transparent
        Me.SlovakRadio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SlovakRadio.ForeColor = System.Drawing.Color.White
        Me.SlovakRadio.Location = New System.Drawing.Point(652, 4)
        Me.SlovakRadio.Name = "SlovakRadio"
        Me.SlovakRadio.Size = New System.Drawing.Size(44, 14)
        Me.SlovakRadio.TabIndex = 1
        Me.SlovakRadio.Text = "SK"
        Me.SlovakRadio.UseVisualStyleBackColor = False
        '
        'CzechRadio
        '
        Me.CzechRadio.BackColor = System.Drawing.Color.Transparent
        Me.CzechRadio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CzechRadio.ForeColor = System.Drawing.Color.White
        Me.CzechRadio.Location = New System.Drawing.Point(652, 20)
        Me.CzechRadio.Name = "CzechRadio"
        Me.CzechRadio.Size = New System.Drawing.Size(44, 14)
        Me.CzechRadio.TabIndex = 2
        Me.CzechRadio.Text = "CZ"
        Me.CzechRadio.UseVisualStyleBackColor = False
        '
        'KeyF16
        '
        Me.KeyF16.BackColor = System.Drawing.Color.Transparent
        Me.KeyF16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyF16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyF16.Location = New System.Drawing.Point(616, 40)
        Me.KeyF16.Name = "F16"
        Me.KeyF16.Size = New System.Drawing.Size(30, 34)
        Me.KeyF16.TabIndex = 7
        '
        'NationalKey1
        '
        Me.NationalKey1.BackColor = System.Drawing.Color.Transparent
        Me.NationalKey1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NationalKey1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NationalKey1.Location = New System.Drawing.Point(610, 80)
        Me.NationalKey1.Name = "Kx1"
        Me.NationalKey1.Size = New System.Drawing.Size(34, 32)
        Me.NationalKey1.TabIndex = 8
        Me.NationalKey1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NationalKey3
        '
        Me.NationalKey3.BackColor = System.Drawing.Color.Transparent
        Me.NationalKey3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NationalKey3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NationalKey3.Location = New System.Drawing.Point(610, 146)
        Me.NationalKey3.Name = "Kx3"
        Me.NationalKey3.Size = New System.Drawing.Size(34, 32)
        Me.NationalKey3.TabIndex = 9
        Me.NationalKey3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NationalKey2
        '
        Me.NationalKey2.BackColor = System.Drawing.Color.Transparent
        Me.NationalKey2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NationalKey2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NationalKey2.Location = New System.Drawing.Point(610, 114)
        Me.NationalKey2.Name = "Kx2"
        Me.NationalKey2.Size = New System.Drawing.Size(34, 32)
        Me.NationalKey2.TabIndex = 10
        Me.NationalKey2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NationalKey4
        '
        Me.NationalKey4.BackColor = System.Drawing.Color.Transparent
        Me.NationalKey4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NationalKey4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NationalKey4.Location = New System.Drawing.Point(610, 180)
        Me.NationalKey4.Name = "Kx4"
        Me.NationalKey4.Size = New System.Drawing.Size(34, 32)
        Me.NationalKey4.TabIndex = 11
        Me.NationalKey4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TAB
        '
        Me.TAB.BackColor = System.Drawing.Color.Transparent
        Me.TAB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TAB.Location = New System.Drawing.Point(4, 114)
        Me.TAB.Name = "TAB"
        Me.TAB.Size = New System.Drawing.Size(58, 30)
        Me.TAB.TabIndex = 12
        Me.TAB.Tag = "&H09"
        '
        'CAPS
        '
        Me.CAPS.BackColor = System.Drawing.Color.Transparent
        Me.CAPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAPS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CAPS.ForeColor = System.Drawing.Color.White
        Me.CAPS.Location = New System.Drawing.Point(2, 146)
        Me.CAPS.Name = "CAPS"
        Me.CAPS.Size = New System.Drawing.Size(78, 30)
        Me.CAPS.TabIndex = 13
        Me.CAPS.Text = "CapsLock"
        Me.CAPS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyS1
        '
        Me.KeyS1.BackColor = System.Drawing.Color.Transparent
        Me.KeyS1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyS1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyS1.ForeColor = System.Drawing.Color.White
        Me.KeyS1.Location = New System.Drawing.Point(2, 178)
        Me.KeyS1.Name = "KeyS1"
        Me.KeyS1.Size = New System.Drawing.Size(54, 32)
        Me.KeyS1.TabIndex = 14
        Me.KeyS1.Text = "Shift"
        Me.KeyS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyS2
        '
        Me.KeyS2.BackColor = System.Drawing.Color.Transparent
        Me.KeyS2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyS2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyS2.ForeColor = System.Drawing.Color.White
        Me.KeyS2.Location = New System.Drawing.Point(500, 178)
        Me.KeyS2.Name = "KeyS2"
        Me.KeyS2.Size = New System.Drawing.Size(64, 32)
        Me.KeyS2.TabIndex = 15
        Me.KeyS2.Text = "Shift"
        Me.KeyS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyBackspace
        '
        Me.KeyBackspace.BackColor = System.Drawing.Color.Transparent
        Me.KeyBackspace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyBackspace.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyBackspace.Location = New System.Drawing.Point(522, 80)
        Me.KeyBackspace.Name = "BKS"
        Me.KeyBackspace.Size = New System.Drawing.Size(86, 32)
        Me.KeyBackspace.TabIndex = 16
        Me.KeyBackspace.Tag = "&H08"
        '
        'KeyEnter
        '
        Me.KeyEnter.BackColor = System.Drawing.Color.Transparent
        Me.KeyEnter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyEnter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyEnter.Location = New System.Drawing.Point(544, 116)
        Me.KeyEnter.Name = "ENT"
        Me.KeyEnter.Size = New System.Drawing.Size(60, 62)
        Me.KeyEnter.TabIndex = 17
        Me.KeyEnter.Tag = "&H0D"
        '
        'KeyKbt
        '
        Me.KeyKbt.BackColor = System.Drawing.Color.Transparent
        Me.KeyKbt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyKbt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyKbt.Location = New System.Drawing.Point(4, 212)
        Me.KeyKbt.Name = "KeyKbt"
        Me.KeyKbt.Size = New System.Drawing.Size(56, 32)
        Me.KeyKbt.TabIndex = 18
        '
        'KeyDct
        '
        Me.KeyDct.BackColor = System.Drawing.Color.Transparent
        Me.KeyDct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyDct.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyDct.Location = New System.Drawing.Point(66, 212)
        Me.KeyDct.Name = "KeyDct"
        Me.KeyDct.Size = New System.Drawing.Size(60, 32)
        Me.KeyDct.TabIndex = 19
        '
        'DEL
        '
        Me.DEL.BackColor = System.Drawing.Color.Transparent
        Me.DEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DEL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DEL.ForeColor = System.Drawing.Color.White
        Me.DEL.Location = New System.Drawing.Point(648, 212)
        Me.DEL.Name = "DEL"
        Me.DEL.Size = New System.Drawing.Size(34, 32)
        Me.DEL.TabIndex = 20
        Me.DEL.Tag = "&H2E"
        Me.DEL.Text = "Del"
        Me.DEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyPageDown
        '
        Me.KeyPageDown.BackColor = System.Drawing.Color.Transparent
        Me.KeyPageDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyPageDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyPageDown.Location = New System.Drawing.Point(650, 180)
        Me.KeyPageDown.Name = "KeyPageDown"
        Me.KeyPageDown.Size = New System.Drawing.Size(34, 32)
        Me.KeyPageDown.TabIndex = 21
        Me.KeyPageDown.Tag = "&H22"
        '
        'KeyPageUp
        '
        Me.KeyPageUp.BackColor = System.Drawing.Color.Transparent
        Me.KeyPageUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KeyPageUp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyPageUp.Location = New System.Drawing.Point(650, 146)
        Me.KeyPageUp.Name = "KeyPageUp"
        Me.KeyPageUp.Size = New System.Drawing.Size(34, 32)
        Me.KeyPageUp.TabIndex = 22
        Me.KeyPageUp.Tag = "&H21"
        '
        'EndKey
        '
        Me.EndKey.BackColor = System.Drawing.Color.Transparent
        Me.EndKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EndKey.Location = New System.Drawing.Point(650, 114)
        Me.EndKey.Name = "EndKey"
        Me.EndKey.Size = New System.Drawing.Size(34, 32)
        Me.EndKey.TabIndex = 23
        Me.EndKey.Tag = "&H23"
        '
        'HomeKey
        '
        Me.HomeKey.BackColor = System.Drawing.Color.Transparent
        Me.HomeKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HomeKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HomeKey.Location = New System.Drawing.Point(652, 80)
        Me.HomeKey.Name = "HomeKey"
        Me.HomeKey.Size = New System.Drawing.Size(34, 32)
        Me.HomeKey.TabIndex = 24
        Me.HomeKey.Tag = "&H24"
        '
        'ArrowUpKey
        '
        Me.ArrowUpKey.BackColor = System.Drawing.Color.Transparent
        Me.ArrowUpKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ArrowUpKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ArrowUpKey.Location = New System.Drawing.Point(568, 178)
        Me.ArrowUpKey.Name = "ArrowUpKey"
        Me.ArrowUpKey.Size = New System.Drawing.Size(36, 32)
        Me.ArrowUpKey.TabIndex = 25
        Me.ArrowUpKey.Tag = "&H26"
        '
        'ArrowLeftKey
        '
        Me.ArrowLeftKey.BackColor = System.Drawing.Color.Transparent
        Me.ArrowLeftKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ArrowLeftKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ArrowLeftKey.Location = New System.Drawing.Point(526, 212)
        Me.ArrowLeftKey.Name = "ArrowLeftKey"
        Me.ArrowLeftKey.Size = New System.Drawing.Size(36, 32)
        Me.ArrowLeftKey.TabIndex = 26
        Me.ArrowLeftKey.Tag = "&H25"
        '
        'ArrowDownKey
        '
        Me.ArrowDownKey.BackColor = System.Drawing.Color.Transparent
        Me.ArrowDownKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ArrowDownKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ArrowDownKey.Location = New System.Drawing.Point(568, 212)
        Me.ArrowDownKey.Name = "ArrowDownKey"
        Me.ArrowDownKey.Size = New System.Drawing.Size(36, 32)
        Me.ArrowDownKey.TabIndex = 27
        Me.ArrowDownKey.Tag = "&H28"
        '
        'ArrowRightKey
        '
        Me.ArrowRightKey.BackColor = System.Drawing.Color.Transparent
        Me.ArrowRightKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ArrowRightKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ArrowRightKey.Location = New System.Drawing.Point(610, 212)
        Me.ArrowRightKey.Name = "ArrowRightKey"
        Me.ArrowRightKey.Size = New System.Drawing.Size(36, 32)
        Me.ArrowRightKey.TabIndex = 28
        Me.ArrowRightKey.Tag = "&H27"
        '
        'UnicodeToggleKey
        '
        Me.UnicodeToggleKey.BackColor = System.Drawing.Color.Transparent
        Me.UnicodeToggleKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UnicodeToggleKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UnicodeToggleKey.Location = New System.Drawing.Point(460, 212)
        Me.UnicodeToggleKey.Name = "UnicodeToggleKey"
        Me.UnicodeToggleKey.Size = New System.Drawing.Size(63, 32)
        Me.UnicodeToggleKey.TabIndex = 29
        '
        'SpaceKey
        '
        Me.SpaceKey.BackColor = System.Drawing.Color.Transparent
        Me.SpaceKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpaceKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpaceKey.Location = New System.Drawing.Point(126, 214)
        Me.SpaceKey.Name = "SpaceKey"
        Me.SpaceKey.Size = New System.Drawing.Size(331, 30)
        Me.SpaceKey.TabIndex = 31
        '
        'LetterKeyQ
        '
        Me.LetterKeyQ.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyQ.Location = New System.Drawing.Point(66, 114)
        Me.LetterKeyQ.Name = "LetterKeyQ"
        Me.LetterKeyQ.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyQ.TabIndex = 32
        Me.LetterKeyQ.Tag = "q"
        '
        'CharKeyDE
        '
        Me.CharKeyDE.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDE.Location = New System.Drawing.Point(404, 80)
        Me.CharKeyDE.Name = "CharKeyDE"
        Me.CharKeyDE.Size = New System.Drawing.Size(34, 30)
        Me.CharKeyDE.TabIndex = 33
        Me.CharKeyDE.Tag = "é"
        '
        'CharKeyDI
        '
        Me.CharKeyDI.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDI.Location = New System.Drawing.Point(364, 82)
        Me.CharKeyDI.Name = "CharKeyDI"
        Me.CharKeyDI.Size = New System.Drawing.Size(34, 30)
        Me.CharKeyDI.TabIndex = 34
        Me.CharKeyDI.Tag = "í"
        '
        'CharKeyDA
        '
        Me.CharKeyDA.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDA.Location = New System.Drawing.Point(324, 82)
        Me.CharKeyDA.Name = "CharKeyDA"
        Me.CharKeyDA.Size = New System.Drawing.Size(34, 30)
        Me.CharKeyDA.TabIndex = 35
        Me.CharKeyDA.Tag = "á"
        '
        'CharKeyDY
        '
        Me.CharKeyDY.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDY.Location = New System.Drawing.Point(284, 80)
        Me.CharKeyDY.Name = "CharKeyDY"
        Me.CharKeyDY.Size = New System.Drawing.Size(34, 30)
        Me.CharKeyDY.TabIndex = 36
        Me.CharKeyDY.Tag = "ý"
        '
        'CharKeyDZ
        '
        Me.CharKeyDZ.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDZ.Location = New System.Drawing.Point(244, 82)
        Me.CharKeyDZ.Name = "CharKeyDZ"
        Me.CharKeyDZ.Size = New System.Drawing.Size(34, 30)
        Me.CharKeyDZ.TabIndex = 37
        Me.CharKeyDZ.Tag = "ž"
        '
        'CharKeyDT
        '
        Me.CharKeyDT.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CharKeyDT.Location = New System.Drawing.Point(204, 80)
        Me.CharKeyDT.Name = "DT"
        Me.CharKeyDT.Size = New System.Drawing.Size(34, 30)
        Me.CharKeyDT.TabIndex = 2
        Me.CharKeyDT.Tag = "ř"
        Me.CharKeyDT.Text = "ť"
        Me.CharKeyDT.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CharKeyDC
        '
        Me.CharKeyDC.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDC.Location = New System.Drawing.Point(164, 82)
        Me.CharKeyDC.Name = "CharKeyDC"
        Me.CharKeyDC.Size = New System.Drawing.Size(34, 30)
        Me.CharKeyDC.TabIndex = 39
        Me.CharKeyDC.Tag = "č"
        '
        'CharKeyDS
        '
        Me.CharKeyDS.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDS.Location = New System.Drawing.Point(124, 82)
        Me.CharKeyDS.Name = "CharKeyDS"
        Me.CharKeyDS.Size = New System.Drawing.Size(34, 30)
        Me.CharKeyDS.TabIndex = 40
        Me.CharKeyDS.Tag = "š"
        '
        'CharKeyDL
        '
        Me.CharKeyDL.BackColor = System.Drawing.Color.Transparent
        Me.CharKeyDL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CharKeyDL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CharKeyDL.Location = New System.Drawing.Point(84, 82)
        Me.CharKeyDL.Name = "DL"
        Me.CharKeyDL.Size = New System.Drawing.Size(34, 28)
        Me.CharKeyDL.TabIndex = 1
        Me.CharKeyDL.Tag = "ě"
        Me.CharKeyDL.Text = "ľ"
        Me.CharKeyDL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PlusKey
        '
        Me.PlusKey.BackColor = System.Drawing.Color.Transparent
        Me.PlusKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlusKey.Location = New System.Drawing.Point(44, 80)
        Me.PlusKey.Name = "DigitKey1"
        Me.PlusKey.Size = New System.Drawing.Size(34, 30)
        Me.PlusKey.TabIndex = 42
        Me.PlusKey.Tag = "+"
        '
        'LetterKeyI
        '
        Me.LetterKeyI.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyI.Location = New System.Drawing.Point(344, 112)
        Me.LetterKeyI.Name = "LetterKeyI"
        Me.LetterKeyI.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyI.TabIndex = 43
        Me.LetterKeyI.Tag = "i"
        '
        'LetterKeyU
        '
        Me.LetterKeyU.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyU.Location = New System.Drawing.Point(306, 114)
        Me.LetterKeyU.Name = "LetterKeyU"
        Me.LetterKeyU.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyU.TabIndex = 44
        Me.LetterKeyU.Tag = "u"
        '
        'LetterKeyO
        '
        Me.LetterKeyO.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyO.Location = New System.Drawing.Point(386, 114)
        Me.LetterKeyO.Name = "O"
        Me.LetterKeyO.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyO.TabIndex = 5
        Me.LetterKeyO.Tag = "o"
        '
        'LetterKeyP
        '
        Me.LetterKeyP.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyP.Location = New System.Drawing.Point(426, 114)
        Me.LetterKeyP.Name = "P"
        Me.LetterKeyP.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyP.TabIndex = 6
        Me.LetterKeyP.Tag = "p"
        '
        'LetterKeyT
        '
        Me.LetterKeyT.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyT.Location = New System.Drawing.Point(226, 114)
        Me.LetterKeyT.Name = "LetterKeyT"
        Me.LetterKeyT.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyT.TabIndex = 47
        Me.LetterKeyT.Tag = "t"
        '
        'LetterKeyR
        '
        Me.LetterKeyR.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyR.Location = New System.Drawing.Point(186, 114)
        Me.LetterKeyR.Name = "R"
        Me.LetterKeyR.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyR.TabIndex = 2
        Me.LetterKeyR.Tag = "r"
        '
        'LetterKeyE
        '
        Me.LetterKeyE.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyE.Location = New System.Drawing.Point(146, 114)
        Me.LetterKeyE.Name = "E"
        Me.LetterKeyE.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyE.TabIndex = 1
        Me.LetterKeyE.Tag = "e"
        '
        'LetterKeyW
        '
        Me.LetterKeyW.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyW.Location = New System.Drawing.Point(106, 114)
        Me.LetterKeyW.Name = "LetterKeyW"
        Me.LetterKeyW.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyW.TabIndex = 50
        Me.LetterKeyW.Tag = "w"
        '
        'LetterKeyZ
        '
        Me.LetterKeyZ.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyZ.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LetterKeyZ.Location = New System.Drawing.Point(266, 114)
        Me.LetterKeyZ.Name = "LetterKeyZ"
        Me.LetterKeyZ.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyZ.TabIndex = 10
        Me.LetterKeyZ.Tag = "y"
        Me.LetterKeyZ.Text = "z"
        '
        'LetterKeyV
        '
        Me.LetterKeyV.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyV.Location = New System.Drawing.Point(222, 180)
        Me.LetterKeyV.Name = "V"
        Me.LetterKeyV.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyV.TabIndex = 14
        Me.LetterKeyV.Tag = "v"
        '
        'LetterKeyC
        '
        Me.LetterKeyC.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyC.Location = New System.Drawing.Point(182, 182)
        Me.LetterKeyC.Name = "C"
        Me.LetterKeyC.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyC.TabIndex = 13
        Me.LetterKeyC.Tag = "c"
        '
        'LetterKeyX
        '
        Me.LetterKeyX.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyX.Location = New System.Drawing.Point(142, 180)
        Me.LetterKeyX.Name = "X"
        Me.LetterKeyX.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyX.TabIndex = 12
        Me.LetterKeyX.Tag = "x"
        '
        'LetterKeyY
        '
        Me.LetterKeyY.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LetterKeyY.Location = New System.Drawing.Point(102, 180)
        Me.LetterKeyY.Name = "LetterKeyY"
        Me.LetterKeyY.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyY.TabIndex = 11
        Me.LetterKeyY.Tag = "z"
        Me.LetterKeyY.Text = "y"
        '
        'LetterKeyK
        '
        Me.LetterKeyK.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyK.Location = New System.Drawing.Point(364, 148)
        Me.LetterKeyK.Name = "LetterKeyK"
        Me.LetterKeyK.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyK.TabIndex = 56
        Me.LetterKeyK.Tag = "k"
        '
        'LetterKeyH
        '
        Me.LetterKeyH.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyH.Location = New System.Drawing.Point(284, 148)
        Me.LetterKeyH.Name = "LetterKeyH"
        Me.LetterKeyH.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyH.TabIndex = 57
        Me.LetterKeyH.Tag = "h"
        '
        'LetterKeyG
        '
        Me.LetterKeyG.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyG.Location = New System.Drawing.Point(244, 146)
        Me.LetterKeyG.Name = "LetterKeyG"
        Me.LetterKeyG.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyG.TabIndex = 58
        Me.LetterKeyG.Tag = "g"
        '
        'LetterKeyF
        '
        Me.LetterKeyF.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyF.Location = New System.Drawing.Point(204, 146)
        Me.LetterKeyF.Name = "LetterKeyF"
        Me.LetterKeyF.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyF.TabIndex = 8
        Me.LetterKeyF.Tag = "f"
        '
        'LetterKeyA
        '
        Me.LetterKeyA.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyA.Location = New System.Drawing.Point(84, 146)
        Me.LetterKeyA.Name = "LetterKeyA"
        Me.LetterKeyA.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyA.TabIndex = 60
        Me.LetterKeyA.Tag = "a"
        '
        'LetterKeyS
        '
        Me.LetterKeyS.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyS.Location = New System.Drawing.Point(124, 148)
        Me.LetterKeyS.Name = "S"
        Me.LetterKeyS.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyS.TabIndex = 7
        Me.LetterKeyS.Tag = "s"
        '
        'LetterKeyD
        '
        Me.LetterKeyD.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyD.Location = New System.Drawing.Point(164, 148)
        Me.LetterKeyD.Name = "D"
        Me.LetterKeyD.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyD.TabIndex = 3
        Me.LetterKeyD.Tag = "d"
        '
        'LetterKeyJ
        '
        Me.LetterKeyJ.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyJ.Location = New System.Drawing.Point(324, 146)
        Me.LetterKeyJ.Name = "LetterKeyJ"
        Me.LetterKeyJ.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyJ.TabIndex = 63
        Me.LetterKeyJ.Tag = "j"
        '
        'LetterKeyL
        '
        Me.LetterKeyL.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyL.Location = New System.Drawing.Point(402, 146)
        Me.LetterKeyL.Name = "LetterKeyL"
        Me.LetterKeyL.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyL.TabIndex = 15
        Me.LetterKeyL.Tag = "l"
        '
        'LetterKeyM
        '
        Me.LetterKeyM.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyM.Location = New System.Drawing.Point(342, 180)
        Me.LetterKeyM.Name = "M"
        Me.LetterKeyM.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyM.TabIndex = 4
        Me.LetterKeyM.Tag = "m"
        '
        'LetterKeyN
        '
        Me.LetterKeyN.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyN.Location = New System.Drawing.Point(302, 180)
        Me.LetterKeyN.Name = "N"
        Me.LetterKeyN.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyN.TabIndex = 9
        Me.LetterKeyN.Tag = "n"
        '
        'LetterKeyB
        '
        Me.LetterKeyB.BackColor = System.Drawing.Color.Transparent
        Me.LetterKeyB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LetterKeyB.Location = New System.Drawing.Point(262, 180)
        Me.LetterKeyB.Name = "LetterKeyB"
        Me.LetterKeyB.Size = New System.Drawing.Size(34, 30)
        Me.LetterKeyB.TabIndex = 67
        Me.LetterKeyB.Tag = "b"
        '
        'DÔ
        '
        Me.DÔ.BackColor = System.Drawing.Color.Transparent
        Me.DÔ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DÔ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DÔ.Location = New System.Drawing.Point(444, 148)
        Me.DÔ.Name = "DÔ"
        Me.DÔ.Size = New System.Drawing.Size(34, 28)
        Me.DÔ.TabIndex = 4
        Me.DÔ.Tag = "ů"
        Me.DÔ.Text = "ô"
        Me.DÔ.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DŇ
        '
        Me.DŇ.BackColor = System.Drawing.Color.Transparent
        Me.DŇ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DŇ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DŇ.Location = New System.Drawing.Point(524, 148)
        Me.DŇ.Name = "DŇ"
        Me.DŇ.Size = New System.Drawing.Size(34, 28)
        Me.DŇ.TabIndex = 5
        Me.DŇ.Tag = "'"
        Me.DŇ.Text = "ň"
        Me.DŇ.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DÚ
        '
        Me.DÚ.BackColor = System.Drawing.Color.Transparent
        Me.DÚ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DÚ.Location = New System.Drawing.Point(466, 114)
        Me.DÚ.Name = "DÚ"
        Me.DÚ.Size = New System.Drawing.Size(34, 30)
        Me.DÚ.TabIndex = 70
        Me.DÚ.Tag = "ú"
        '
        'DÄ
        '
        Me.DÄ.BackColor = System.Drawing.Color.Transparent
        Me.DÄ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DÄ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DÄ.Location = New System.Drawing.Point(504, 114)
        Me.DÄ.Name = "DÄ"
        Me.DÄ.Size = New System.Drawing.Size(34, 28)
        Me.DÄ.TabIndex = 3
        Me.DÄ.Tag = "("
        Me.DÄ.Text = "ä"
        Me.DÄ.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ChKey
        '
        Me.ChKey.BackColor = System.Drawing.Color.Transparent
        Me.ChKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChKey.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChKey.ForeColor = System.Drawing.Color.Black
        Me.ChKey.Location = New System.Drawing.Point(62, 182)
        Me.ChKey.Name = "CharsetKeyLabel"
        Me.ChKey.Size = New System.Drawing.Size(34, 28)
        Me.ChKey.TabIndex = 72
        Me.ChKey.Tag = "ch"
        Me.ChKey.Text = "ch"
        Me.ChKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FunctionKeyF17
        '
        Me.FunctionKeyF17.BackColor = System.Drawing.Color.Transparent
        Me.FunctionKeyF17.Cursor = System.Windows.Forms.Cursors.Default
        Me.FunctionKeyF17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FunctionKeyF17.Location = New System.Drawing.Point(652, 40)
        Me.FunctionKeyF17.Name = "F17"
        Me.FunctionKeyF17.Size = New System.Drawing.Size(30, 30)
        Me.FunctionKeyF17.TabIndex = 73
        '
        'FunctionKeyF15
        '
        Me.FunctionKeyF15.BackColor = System.Drawing.Color.Transparent
        Me.FunctionKeyF15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FunctionKeyF15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FunctionKeyF15.Location = New System.Drawing.Point(580, 38)
        Me.FunctionKeyF15.Name = "F15"
        Me.FunctionKeyF15.Size = New System.Drawing.Size(30, 34)
        Me.FunctionKeyF15.TabIndex = 74
        '
        'ZoomKey
        '
        Me.ZoomKey.BackColor = System.Drawing.Color.Transparent
        Me.ZoomKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ZoomKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZoomKey.Location = New System.Drawing.Point(546, 38)
        Me.ZoomKey.Name = "F14"
        Me.ZoomKey.Size = New System.Drawing.Size(30, 34)
        Me.ZoomKey.TabIndex = 75
        '
        'ClipboardKey
        '
        Me.ClipboardKey.BackColor = System.Drawing.Color.Transparent
        Me.ClipboardKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClipboardKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ClipboardKey.Location = New System.Drawing.Point(500, 38)
        Me.ClipboardKey.Name = "F13"
        Me.ClipboardKey.Size = New System.Drawing.Size(30, 34)
        Me.ClipboardKey.TabIndex = 76
        '
        'PasteKey
        '
        Me.PasteKey.BackColor = System.Drawing.Color.Transparent
        Me.PasteKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PasteKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PasteKey.Location = New System.Drawing.Point(460, 38)
        Me.PasteKey.Name = "F12"
        Me.PasteKey.Size = New System.Drawing.Size(30, 34)
        Me.PasteKey.TabIndex = 77
        '
        'CopyKey
        '
        Me.CopyKey.BackColor = System.Drawing.Color.Transparent
        Me.CopyKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CopyKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyKey.Location = New System.Drawing.Point(420, 38)
        Me.CopyKey.Name = "F11"
        Me.CopyKey.Size = New System.Drawing.Size(30, 34)
        Me.CopyKey.TabIndex = 78
        '
        'CutKey
        '
        Me.CutKey.BackColor = System.Drawing.Color.Transparent
        Me.CutKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CutKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CutKey.Location = New System.Drawing.Point(380, 40)
        Me.CutKey.Name = "F10"
        Me.CutKey.Size = New System.Drawing.Size(30, 34)
        Me.CutKey.TabIndex = 79
        '
        'SaveAsKey
        '
        Me.SaveAsKey.BackColor = System.Drawing.Color.Transparent
        Me.SaveAsKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveAsKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SaveAsKey.Location = New System.Drawing.Point(334, 38)
        Me.SaveAsKey.Name = "F9"
        Me.SaveAsKey.Size = New System.Drawing.Size(30, 34)
        Me.SaveAsKey.TabIndex = 80
        '
        'SaveKey
        '
        Me.SaveKey.BackColor = System.Drawing.Color.Transparent
        Me.SaveKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SaveKey.Location = New System.Drawing.Point(294, 38)
        Me.SaveKey.Name = "F8"
        Me.SaveKey.Size = New System.Drawing.Size(30, 34)
        Me.SaveKey.TabIndex = 81
        '
        'OpenKey
        '
        Me.OpenKey.BackColor = System.Drawing.Color.Transparent
        Me.OpenKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OpenKey.Location = New System.Drawing.Point(254, 38)
        Me.OpenKey.Name = "F7"
        Me.OpenKey.Size = New System.Drawing.Size(30, 34)
        Me.OpenKey.TabIndex = 82
        '
        'NewKey
        '
        Me.NewKey.BackColor = System.Drawing.Color.Transparent
        Me.NewKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NewKey.Location = New System.Drawing.Point(214, 38)
        Me.NewKey.Name = "F6"
        Me.NewKey.Size = New System.Drawing.Size(30, 34)
        Me.NewKey.TabIndex = 83
        '
        'RedoKey
        '
        Me.RedoKey.BackColor = System.Drawing.Color.Transparent
        Me.RedoKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RedoKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RedoKey.Location = New System.Drawing.Point(168, 38)
        Me.RedoKey.Name = "F5"
        Me.RedoKey.Size = New System.Drawing.Size(30, 34)
        Me.RedoKey.TabIndex = 84
        '
        'UndoKey
        '
        Me.UndoKey.BackColor = System.Drawing.Color.Transparent
        Me.UndoKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UndoKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UndoKey.Location = New System.Drawing.Point(126, 38)
        Me.UndoKey.Name = "F4"
        Me.UndoKey.Size = New System.Drawing.Size(30, 34)
        Me.UndoKey.TabIndex = 85
        '
        'PrintKey
        '
        Me.PrintKey.BackColor = System.Drawing.Color.Transparent
        Me.PrintKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrintKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PrintKey.Location = New System.Drawing.Point(88, 38)
        Me.PrintKey.Name = "F3"
        Me.PrintKey.Size = New System.Drawing.Size(30, 34)
        Me.PrintKey.TabIndex = 86
        '
        'HelpKey
        '
        Me.HelpKey.BackColor = System.Drawing.Color.Transparent
        Me.HelpKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HelpKey.Location = New System.Drawing.Point(48, 38)
        Me.HelpKey.Name = "F2"
        Me.HelpKey.Size = New System.Drawing.Size(30, 34)
        Me.HelpKey.TabIndex = 87
        '
        'SettingsKey
        '
        Me.SettingsKey.BackColor = System.Drawing.Color.Transparent
        Me.SettingsKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SettingsKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SettingsKey.Location = New System.Drawing.Point(2, 38)
        Me.SettingsKey.Name = "F1"
        Me.SettingsKey.Size = New System.Drawing.Size(30, 34)
        Me.SettingsKey.TabIndex = 88
        '
        'SpecialKey22
        '
        Me.SpecialKey22.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey22.Location = New System.Drawing.Point(4, 82)
        Me.SpecialKey22.Name = "SpecialKey22"
        Me.SpecialKey22.Size = New System.Drawing.Size(34, 14)
        Me.SpecialKey22.TabIndex = 89
        Me.SpecialKey22.Tag = "°"
        '
        'SpecialKey1
        '
        Me.SpecialKey1.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey1.Location = New System.Drawing.Point(4, 96)
        Me.SpecialKey1.Name = "SpecialKey1"
        Me.SpecialKey1.Size = New System.Drawing.Size(34, 14)
        Me.SpecialKey1.TabIndex = 90
        Me.SpecialKey1.Tag = ";"
        '
        'SpecialKey2
        '
        Me.SpecialKey2.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey2.Location = New System.Drawing.Point(444, 82)
        Me.SpecialKey2.Name = "SpecialKey2"
        Me.SpecialKey2.Size = New System.Drawing.Size(34, 16)
        Me.SpecialKey2.TabIndex = 91
        Me.SpecialKey2.Tag = "%"
        '
        'SpecialKey3
        '
        Me.SpecialKey3.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey3.Location = New System.Drawing.Point(444, 98)
        Me.SpecialKey3.Name = "SpecialKey3"
        Me.SpecialKey3.Size = New System.Drawing.Size(34, 12)
        Me.SpecialKey3.TabIndex = 92
        Me.SpecialKey3.Tag = "="
        '
        'SpecialKey5
        '
        Me.SpecialKey5.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey5.Location = New System.Drawing.Point(524, 114)
        Me.SpecialKey5.Name = "SpecialKey5"
        Me.SpecialKey5.Size = New System.Drawing.Size(16, 12)
        Me.SpecialKey5.TabIndex = 93
        Me.SpecialKey5.Tag = "×"
        '
        'SpecialKey4
        '
        Me.SpecialKey4.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey4.Location = New System.Drawing.Point(484, 116)
        Me.SpecialKey4.Name = "SpecialKey4"
        Me.SpecialKey4.Size = New System.Drawing.Size(16, 12)
        Me.SpecialKey4.TabIndex = 94
        Me.SpecialKey4.Tag = "÷"
        '
        'SpecialKey6
        '
        Me.SpecialKey6.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey6.Location = New System.Drawing.Point(542, 148)
        Me.SpecialKey6.Name = "SpecialKey6"
        Me.SpecialKey6.Size = New System.Drawing.Size(16, 12)
        Me.SpecialKey6.TabIndex = 95
        Me.SpecialKey6.Tag = "¤"
        '
        'SpecialKey7
        '
        Me.SpecialKey7.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey7.Location = New System.Drawing.Point(484, 148)
        Me.SpecialKey7.Name = "SpecialKey7"
        Me.SpecialKey7.Size = New System.Drawing.Size(8, 30)
        Me.SpecialKey7.TabIndex = 96
        Me.SpecialKey7.Tag = "!"
        '
        'SpecialKey8
        '
        Me.SpecialKey8.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey8.Location = New System.Drawing.Point(492, 148)
        Me.SpecialKey8.Name = "SpecialKey8"
        Me.SpecialKey8.Size = New System.Drawing.Size(14, 28)
        Me.SpecialKey8.TabIndex = 97
        Me.SpecialKey8.Tag = "§"
        '
        'SpecialKey9
        '
        Me.SpecialKey9.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey9.Location = New System.Drawing.Point(506, 148)
        Me.SpecialKey9.Name = "SpecialKey9"
        Me.SpecialKey9.Size = New System.Drawing.Size(12, 30)
        Me.SpecialKey9.TabIndex = 98
        Me.SpecialKey9.Tag = "ß"
        '
        'SpecialKey10
        '
        Me.SpecialKey10.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey10.Location = New System.Drawing.Point(466, 148)
        Me.SpecialKey10.Name = "SpecialKey10"
        Me.SpecialKey10.Size = New System.Drawing.Size(12, 30)
        Me.SpecialKey10.TabIndex = 99
        Me.SpecialKey10.Tag = "$"
        '
        'DÄA
        '
        Me.DÄA.BackColor = System.Drawing.Color.Transparent
        Me.DÄA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DÄA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DÄA.Location = New System.Drawing.Point(522, 126)
        Me.DÄA.Name = "DÄA"
        Me.DÄA.Size = New System.Drawing.Size(17, 14)
        Me.DÄA.TabIndex = 7
        Me.DÄA.Tag = ")"
        Me.DÄA.Text = "("
        '
        'DŇA
        '
        Me.DŇA.BackColor = System.Drawing.Color.Transparent
        Me.DŇA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DŇA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DŇA.Location = New System.Drawing.Point(542, 160)
        Me.DŇA.Name = "DŇA"
        Me.DŇA.Size = New System.Drawing.Size(12, 16)
        Me.DŇA.TabIndex = 6
        Me.DŇA.Tag = "¨"
        Me.DŇA.Text = ")"
        '
        'DiacriticKey1
        '
        Me.DiacriticKey1.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey1.Location = New System.Drawing.Point(484, 82)
        Me.DiacriticKey1.Name = "DiacriticKey1"
        Me.DiacriticKey1.Size = New System.Drawing.Size(34, 28)
        Me.DiacriticKey1.TabIndex = 100
        Me.DiacriticKey1.Tag = "ˇ"
        '
        'DiacriticKey3
        '
        Me.DiacriticKey3.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey3.Location = New System.Drawing.Point(502, 82)
        Me.DiacriticKey3.Name = "DiacriticKey3"
        Me.DiacriticKey3.Size = New System.Drawing.Size(16, 16)
        Me.DiacriticKey3.TabIndex = 101
        Me.DiacriticKey3.Tag = "¸"
        '
        'DiacriticKey2
        '
        Me.DiacriticKey2.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey2.Location = New System.Drawing.Point(486, 98)
        Me.DiacriticKey2.Name = "DiacriticKey2"
        Me.DiacriticKey2.Size = New System.Drawing.Size(12, 10)
        Me.DiacriticKey2.TabIndex = 102
        Me.DiacriticKey2.Tag = "´"
        '
        'SpecialKey11
        '
        Me.SpecialKey11.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey11.Location = New System.Drawing.Point(382, 180)
        Me.SpecialKey11.Name = "SpecialKey11"
        Me.SpecialKey11.Size = New System.Drawing.Size(18, 30)
        Me.SpecialKey11.TabIndex = 103
        Me.SpecialKey11.Tag = "?"
        '
        'SpecialKey13
        '
        Me.SpecialKey13.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey13.Location = New System.Drawing.Point(400, 180)
        Me.SpecialKey13.Name = "SpecialKey13"
        Me.SpecialKey13.Size = New System.Drawing.Size(16, 30)
        Me.SpecialKey13.TabIndex = 104
        Me.SpecialKey13.Tag = "<"
        '
        'SpecialKey12
        '
        Me.SpecialKey12.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey12.Location = New System.Drawing.Point(382, 198)
        Me.SpecialKey12.Name = "SpecialKey12"
        Me.SpecialKey12.Size = New System.Drawing.Size(16, 10)
        Me.SpecialKey12.TabIndex = 105
        Me.SpecialKey12.Tag = ","
        '
        'SpecialKey14
        '
        Me.SpecialKey14.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey14.Location = New System.Drawing.Point(422, 182)
        Me.SpecialKey14.Name = "SpecialKey14"
        Me.SpecialKey14.Size = New System.Drawing.Size(18, 30)
        Me.SpecialKey14.TabIndex = 106
        Me.SpecialKey14.Tag = ":"
        '
        'SpecialKey16
        '
        Me.SpecialKey16.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey16.Location = New System.Drawing.Point(438, 180)
        Me.SpecialKey16.Name = "SpecialKey16"
        Me.SpecialKey16.Size = New System.Drawing.Size(18, 30)
        Me.SpecialKey16.TabIndex = 107
        Me.SpecialKey16.Tag = ">"
        '
        'SpecialKey15
        '
        Me.SpecialKey15.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey15.Location = New System.Drawing.Point(420, 196)
        Me.SpecialKey15.Name = "SpecialKey15"
        Me.SpecialKey15.Size = New System.Drawing.Size(18, 12)
        Me.SpecialKey15.TabIndex = 108
        Me.SpecialKey15.Tag = "."
        '
        'SpecialKey17
        '
        Me.SpecialKey17.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey17.Location = New System.Drawing.Point(462, 180)
        Me.SpecialKey17.Name = "SpecialKey17"
        Me.SpecialKey17.Size = New System.Drawing.Size(18, 30)
        Me.SpecialKey17.TabIndex = 109
        Me.SpecialKey17.Tag = "_"
        '
        'SpecialKey19
        '
        Me.SpecialKey19.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey19.Location = New System.Drawing.Point(480, 180)
        Me.SpecialKey19.Name = "SpecialKey19"
        Me.SpecialKey19.Size = New System.Drawing.Size(18, 30)
        Me.SpecialKey19.TabIndex = 110
        Me.SpecialKey19.Tag = "*"
        '
        'SpecialKey18
        '
        Me.SpecialKey18.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey18.Location = New System.Drawing.Point(462, 196)
        Me.SpecialKey18.Name = "SpecialKey18"
        Me.SpecialKey18.Size = New System.Drawing.Size(16, 10)
        Me.SpecialKey18.TabIndex = 111
        Me.SpecialKey18.Tag = "-"
        '
        'SpecialKey20
        '
        Me.SpecialKey20.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey20.Location = New System.Drawing.Point(484, 128)
        Me.SpecialKey20.Name = "SpecialKey20"
        Me.SpecialKey20.Size = New System.Drawing.Size(12, 14)
        Me.SpecialKey20.TabIndex = 112
        Me.SpecialKey20.Tag = "/"
        '
        'SpecialKey21
        '
        Me.SpecialKey21.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKey21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKey21.Location = New System.Drawing.Point(446, 148)
        Me.SpecialKey21.Name = "SpecialKey21"
        Me.SpecialKey21.Size = New System.Drawing.Size(12, 8)
        Me.SpecialKey21.TabIndex = 113
        Me.SpecialKey21.Tag = """"
        '
        'DiacriticKey5
        '
        Me.DiacriticKey5.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey5.Location = New System.Drawing.Point(60, 82)
        Me.DiacriticKey5.Name = "DiacriticKey5"
        Me.DiacriticKey5.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey5.TabIndex = 114
        Me.DiacriticKey5.Tag = "~"
        '
        'DiacriticKey6
        '
        Me.DiacriticKey6.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey6.Location = New System.Drawing.Point(102, 82)
        Me.DiacriticKey6.Name = "DiacriticKey6"
        Me.DiacriticKey6.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey6.TabIndex = 115
        Me.DiacriticKey6.Tag = "ˇ"
        '
        'DiacriticKey7
        '
        Me.DiacriticKey7.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey7.Location = New System.Drawing.Point(142, 82)
        Me.DiacriticKey7.Name = "DiacriticKey7"
        Me.DiacriticKey7.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey7.TabIndex = 116
        Me.DiacriticKey7.Tag = "^"
        '
        'DiacriticKey8
        '
        Me.DiacriticKey8.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey8.Location = New System.Drawing.Point(178, 82)
        Me.DiacriticKey8.Name = "DiacriticKey8"
        Me.DiacriticKey8.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey8.TabIndex = 117
        Me.DiacriticKey8.Tag = "˘"
        '
        'DiacriticKey10
        '
        Me.DiacriticKey10.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey10.Location = New System.Drawing.Point(262, 84)
        Me.DiacriticKey10.Name = "DiacriticKey10"
        Me.DiacriticKey10.Size = New System.Drawing.Size(16, 10)
        Me.DiacriticKey10.TabIndex = 118
        Me.DiacriticKey10.Tag = "˛"
        '
        'DiacriticKey11
        '
        Me.DiacriticKey11.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey11.Location = New System.Drawing.Point(300, 82)
        Me.DiacriticKey11.Name = "DiacriticKey11"
        Me.DiacriticKey11.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey11.TabIndex = 119
        Me.DiacriticKey11.Tag = "`"
        '
        'DiacriticKey9
        '
        Me.DiacriticKey9.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey9.Location = New System.Drawing.Point(220, 82)
        Me.DiacriticKey9.Name = "DiacriticKey9"
        Me.DiacriticKey9.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey9.TabIndex = 120
        Me.DiacriticKey9.Tag = "°"
        '
        'DiacriticKey12
        '
        Me.DiacriticKey12.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey12.Location = New System.Drawing.Point(340, 82)
        Me.DiacriticKey12.Name = "DiacriticKey12"
        Me.DiacriticKey12.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey12.TabIndex = 121
        Me.DiacriticKey12.Tag = "·"
        '
        'DiacriticKey13
        '
        Me.DiacriticKey13.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey13.Location = New System.Drawing.Point(382, 82)
        Me.DiacriticKey13.Name = "DiacriticKey13"
        Me.DiacriticKey13.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey13.TabIndex = 122
        Me.DiacriticKey13.Tag = "´"
        '
        'DiacriticKey14
        '
        Me.DiacriticKey14.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey14.Location = New System.Drawing.Point(422, 80)
        Me.DiacriticKey14.Name = "DiacriticKey14"
        Me.DiacriticKey14.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey14.TabIndex = 123
        Me.DiacriticKey14.Tag = "˝"
        '
        'DiacriticKey4
        '
        Me.DiacriticKey4.BackColor = System.Drawing.Color.Transparent
        Me.DiacriticKey4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DiacriticKey4.Location = New System.Drawing.Point(460, 82)
        Me.DiacriticKey4.Name = "DiacriticKeyLabel"
        Me.DiacriticKey4.Size = New System.Drawing.Size(16, 12)
        Me.DiacriticKey4.TabIndex = 124
        Me.DiacriticKey4.Tag = "¨"
        '
        'AccentKey
        '
        Me.AccentKey.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.AccentKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccentKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccentKey.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AccentKey.Location = New System.Drawing.Point(484, 78)
        Me.AccentKey.Name = "UpperCaseKey"
        Me.AccentKey.Size = New System.Drawing.Size(30, 28)
        Me.AccentKey.TabIndex = 125
        Me.AccentKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AccentKey.Visible = False
        '
        'StandardKey1
        '
        Me.StandardKey1.BackColor = System.Drawing.Color.Transparent
        Me.StandardKey1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKey1.Location = New System.Drawing.Point(44, 82)
        Me.StandardKey1.Name = "StandardKey1"
        Me.StandardKey1.Size = New System.Drawing.Size(12, 16)
        Me.StandardKey1.TabIndex = 126
        Me.StandardKey1.Tag = "1"
        '
        'StandardKey0
        '
        Me.StandardKey0.BackColor = System.Drawing.Color.Transparent
        Me.StandardKey0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKey0.Location = New System.Drawing.Point(404, 82)
        Me.StandardKey0.Name = "StandardKey0"
        Me.StandardKey0.Size = New System.Drawing.Size(14, 16)
        Me.StandardKey0.TabIndex = 127
        Me.StandardKey0.Tag = "0"
        '
        'StandardKey9
        '
        Me.StandardKey9.BackColor = System.Drawing.Color.Transparent
        Me.StandardKey9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKey9.Location = New System.Drawing.Point(364, 82)
        Me.StandardKey9.Name = "StandardKey9"
        Me.StandardKey9.Size = New System.Drawing.Size(14, 16)
        Me.StandardKey9.TabIndex = 128
        Me.StandardKey9.Tag = "9"
        '
        'StandardKey8
        '
        Me.StandardKey8.BackColor = System.Drawing.Color.Transparent
        Me.StandardKey8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKey8.Location = New System.Drawing.Point(322, 80)
        Me.StandardKey8.Name = "StandardKey8"
        Me.StandardKey8.Size = New System.Drawing.Size(12, 16)
        Me.StandardKey8.TabIndex = 129
        Me.StandardKey8.Tag = "8"
        '
        'StandardKey7
        '
        Me.StandardKey7.BackColor = System.Drawing.Color.Transparent
        Me.StandardKey7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKey7.Location = New System.Drawing.Point(288, 82)
        Me.StandardKey7.Name = "StandardKey7"
        Me.StandardKey7.Size = New System.Drawing.Size(12, 16)
        Me.StandardKey7.TabIndex = 130
        Me.StandardKey7.Tag = "7"
        '
        'StandardKeyLabel4
        '
        Me.StandardKeyLabel4.BackColor = System.Drawing.Color.Transparent
        Me.StandardKeyLabel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKeyLabel4.Location = New System.Drawing.Point(166, 82)
        Me.StandardKeyLabel4.Name = "StandardKeyLabel4"
        Me.StandardKeyLabel4.Size = New System.Drawing.Size(12, 16)
        Me.StandardKeyLabel4.TabIndex = 131
        Me.StandardKeyLabel4.Tag = "4"
        '
        'StandardKeyLabel3
        '
        Me.StandardKeyLabel3.BackColor = System.Drawing.Color.Transparent
        Me.StandardKeyLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKeyLabel3.Location = New System.Drawing.Point(128, 82)
        Me.StandardKeyLabel3.Name = "StandardKeyLabel3"
        Me.StandardKeyLabel3.Size = New System.Drawing.Size(12, 16)
        Me.StandardKeyLabel3.TabIndex = 132
        Me.StandardKeyLabel3.Tag = "3"
        '
        'StandardKeyLabel6
        '
        Me.StandardKeyLabel6.BackColor = System.Drawing.Color.Transparent
        Me.StandardKeyLabel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKeyLabel6.Location = New System.Drawing.Point(246, 82)
        Me.StandardKeyLabel6.Name = "StandardKeyLabel6"
        Me.StandardKeyLabel6.Size = New System.Drawing.Size(12, 16)
        Me.StandardKeyLabel6.TabIndex = 133
        Me.StandardKeyLabel6.Tag = "6"
        '
        'StandardKeyLabel5
        '
        Me.StandardKeyLabel5.BackColor = System.Drawing.Color.Transparent
        Me.StandardKeyLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKeyLabel5.Location = New System.Drawing.Point(206, 82)
        Me.StandardKeyLabel5.Name = "StandardKeyLabel5"
        Me.StandardKeyLabel5.Size = New System.Drawing.Size(14, 12)
        Me.StandardKeyLabel5.TabIndex = 134
        Me.StandardKeyLabel5.Tag = "5"
        '
        'StandardKeyLabel2
        '
        Me.StandardKeyLabel2.BackColor = System.Drawing.Color.Transparent
        Me.StandardKeyLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StandardKeyLabel2.Location = New System.Drawing.Point(86, 82)
        Me.StandardKeyLabel2.Name = "StandardKeyLabel2"
        Me.StandardKeyLabel2.Size = New System.Drawing.Size(12, 16)
        Me.StandardKeyLabel2.TabIndex = 135
        Me.StandardKeyLabel2.Tag = "2"
        '
        'BlueArrowBox
        '
        Me.BlueArrowBox.BackgroundImage = CType(resources.GetObject("BOXen.BackgroundImage"), System.Drawing.Image)
        Me.BlueArrowBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.BlueArrowBox.Location = New System.Drawing.Point(597, 8)
        Me.BlueArrowBox.Name = "BlueArrowBox"
        Me.BlueArrowBox.Size = New System.Drawing.Size(20, 20)
        Me.BlueArrowBox.TabIndex = 136
        Me.BlueArrowBox.TabStop = False
        '
        'GreenArrowBox
        '
        Me.GreenArrowBox.BackgroundImage = CType(resources.GetObject("BOXgo.BackgroundImage"), System.Drawing.Image)
        Me.GreenArrowBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.GreenArrowBox.Location = New System.Drawing.Point(624, 8)
        Me.GreenArrowBox.Name = "GreenArrowBox"
        Me.GreenArrowBox.Size = New System.Drawing.Size(20, 20)
        Me.GreenArrowBox.TabIndex = 137
        Me.GreenArrowBox.TabStop = False
        '
        'SpecialKeyLabelPP
        '
        Me.SpecialKeyLabelPP.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelPP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelPP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelPP.Location = New System.Drawing.Point(446, 114)
        Me.SpecialKeyLabelPP.Name = "PP"
        Me.SpecialKeyLabelPP.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelPP.TabIndex = 26
        Me.SpecialKeyLabelPP.Tag = "'"
        '
        'SpecialKeyLabelZZ
        '
        Me.SpecialKeyLabelZZ.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelZZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelZZ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelZZ.Location = New System.Drawing.Point(284, 114)
        Me.SpecialKeyLabelZZ.Name = "SpecialKeyLabelZZ"
        Me.SpecialKeyLabelZZ.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelZZ.TabIndex = 30
        Me.SpecialKeyLabelZZ.Tag = "©"
        '
        'SpecialKeyLabelTT
        '
        Me.SpecialKeyLabelTT.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelTT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelTT.Location = New System.Drawing.Point(240, 114)
        Me.SpecialKeyLabelTT.Name = "SpecialKeyLabelTT"
        Me.SpecialKeyLabelTT.Size = New System.Drawing.Size(20, 16)
        Me.SpecialKeyLabelTT.TabIndex = 140
        Me.SpecialKeyLabelTT.Tag = "™"
        '
        'SpecialKeyLabelRR
        '
        Me.SpecialKeyLabelRR.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelRR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelRR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelRR.Location = New System.Drawing.Point(204, 114)
        Me.SpecialKeyLabelRR.Name = "RR"
        Me.SpecialKeyLabelRR.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelRR.TabIndex = 22
        Me.SpecialKeyLabelRR.Tag = "®"
        '
        'SpecialKeyLabelEE
        '
        Me.SpecialKeyLabelEE.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelEE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelEE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelEE.Location = New System.Drawing.Point(166, 114)
        Me.SpecialKeyLabelEE.Name = "EE"
        Me.SpecialKeyLabelEE.Size = New System.Drawing.Size(16, 18)
        Me.SpecialKeyLabelEE.TabIndex = 21
        Me.SpecialKeyLabelEE.Tag = "€"
        '
        'SpecialKeyLabelWW
        '
        Me.SpecialKeyLabelWW.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelWW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelWW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelWW.Location = New System.Drawing.Point(126, 114)
        Me.SpecialKeyLabelWW.Name = "SpecialKeyLabelWW"
        Me.SpecialKeyLabelWW.Size = New System.Drawing.Size(14, 16)
        Me.SpecialKeyLabelWW.TabIndex = 143
        Me.SpecialKeyLabelWW.Tag = "|"
        '
        'SpecialKeyLabelQQ
        '
        Me.SpecialKeyLabelQQ.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelQQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelQQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelQQ.Location = New System.Drawing.Point(84, 114)
        Me.SpecialKeyLabelQQ.Name = "SpecialKeyLabelQQ"
        Me.SpecialKeyLabelQQ.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelQQ.TabIndex = 144
        Me.SpecialKeyLabelQQ.Tag = "\"
        '
        'SpecialKeyLabelLL
        '
        Me.SpecialKeyLabelLL.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelLL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelLL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelLL.Location = New System.Drawing.Point(420, 148)
        Me.SpecialKeyLabelLL.Name = "SpecialKeyLabelLL"
        Me.SpecialKeyLabelLL.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelLL.TabIndex = 35
        Me.SpecialKeyLabelLL.Tag = "Ł"
        '
        'SpecialKeyLabelKK
        '
        Me.SpecialKeyLabelKK.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelKK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelKK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelKK.Location = New System.Drawing.Point(382, 148)
        Me.SpecialKeyLabelKK.Name = "SpecialKeyLabelKK"
        Me.SpecialKeyLabelKK.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelKK.TabIndex = 146
        Me.SpecialKeyLabelKK.Tag = "ł"
        '
        'SpecialKeyLabelGG
        '
        Me.SpecialKeyLabelGG.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelGG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelGG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelGG.Location = New System.Drawing.Point(264, 148)
        Me.SpecialKeyLabelGG.Name = "SpecialKeyLabelGG"
        Me.SpecialKeyLabelGG.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelGG.TabIndex = 147
        Me.SpecialKeyLabelGG.Tag = "]"
        '
        'SpecialKeyLabelFF
        '
        Me.SpecialKeyLabelFF.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelFF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelFF.Location = New System.Drawing.Point(222, 148)
        Me.SpecialKeyLabelFF.Name = "SpecialKeyLabelFF"
        Me.SpecialKeyLabelFF.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelFF.TabIndex = 28
        Me.SpecialKeyLabelFF.Tag = "["
        '
        'SpecialKeyLabelDD
        '
        Me.SpecialKeyLabelDD.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelDD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelDD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelDD.Location = New System.Drawing.Point(182, 148)
        Me.SpecialKeyLabelDD.Name = "DD"
        Me.SpecialKeyLabelDD.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelDD.TabIndex = 23
        Me.SpecialKeyLabelDD.Tag = "Đ"
        '
        'SpecialKeyLabelSS
        '
        Me.SpecialKeyLabelSS.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelSS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelSS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelSS.Location = New System.Drawing.Point(142, 148)
        Me.SpecialKeyLabelSS.Name = "SS"
        Me.SpecialKeyLabelSS.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelSS.TabIndex = 17
        Me.SpecialKeyLabelSS.Tag = "đ"
        '
        'SpecialKeyLabelNN
        '
        Me.SpecialKeyLabelNN.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelNN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelNN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelNN.Location = New System.Drawing.Point(318, 182)
        Me.SpecialKeyLabelNN.Name = "NN"
        Me.SpecialKeyLabelNN.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelNN.TabIndex = 29
        Me.SpecialKeyLabelNN.Tag = "}"
        '
        'SpecialKeyLabelBB
        '
        Me.SpecialKeyLabelBB.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelBB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelBB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelBB.Location = New System.Drawing.Point(280, 182)
        Me.SpecialKeyLabelBB.Name = "SpecialKeyLabelBB"
        Me.SpecialKeyLabelBB.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelBB.TabIndex = 152
        Me.SpecialKeyLabelBB.Tag = "{"
        '
        'SpecialKeyLabelVV
        '
        Me.SpecialKeyLabelVV.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelVV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelVV.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelVV.Location = New System.Drawing.Point(240, 180)
        Me.SpecialKeyLabelVV.Name = "VV"
        Me.SpecialKeyLabelVV.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelVV.TabIndex = 34
        Me.SpecialKeyLabelVV.Tag = "@"
        '
        'SpecialKeyLabelCC
        '
        Me.SpecialKeyLabelCC.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelCC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelCC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelCC.Location = New System.Drawing.Point(198, 182)
        Me.SpecialKeyLabelCC.Name = "CC"
        Me.SpecialKeyLabelCC.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelCC.TabIndex = 33
        Me.SpecialKeyLabelCC.Tag = "&"
        '
        'SpecialKeyLabelXX
        '
        Me.SpecialKeyLabelXX.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelXX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelXX.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelXX.Location = New System.Drawing.Point(160, 180)
        Me.SpecialKeyLabelXX.Name = "XX"
        Me.SpecialKeyLabelXX.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelXX.TabIndex = 32
        Me.SpecialKeyLabelXX.Tag = "#"
        '
        'SpecialKeyLabelYY
        '
        Me.SpecialKeyLabelYY.BackColor = System.Drawing.Color.Transparent
        Me.SpecialKeyLabelYY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialKeyLabelYY.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpecialKeyLabelYY.Location = New System.Drawing.Point(120, 180)
        Me.SpecialKeyLabelYY.Name = "SpecialKeyLabelYY"
        Me.SpecialKeyLabelYY.Size = New System.Drawing.Size(16, 16)
        Me.SpecialKeyLabelYY.TabIndex = 31
        Me.SpecialKeyLabelYY.Tag = ">"
        '
        'DISP
        '
        Me.DISP.Cursor = System.Windows.Forms.Cursors.Default
        Me.DISP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DISP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DISP.Location = New System.Drawing.Point(8, 8)
        Me.DISP.Name = "DISP"
        Me.DISP.Size = New System.Drawing.Size(580, 23)
        Me.DISP.TabIndex = 179
        '
        'Timer1
        '
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Key
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(688, 262)
        Me.Controls.Add(Me.SpaceKey)
        Me.Controls.Add(Me.SpecialKey15)
        Me.Controls.Add(Me.DISP)
        Me.Controls.Add(Me.AccentKey)
        Me.Controls.Add(Me.SpecialKeyLabelYY)
        Me.Controls.Add(Me.SpecialKeyLabelXX)
        Me.Controls.Add(Me.SpecialKeyLabelCC)
        Me.Controls.Add(Me.SpecialKeyLabelVV)
        Me.Controls.Add(Me.SpecialKeyLabelBB)
        Me.Controls.Add(Me.SpecialKeyLabelNN)
        Me.Controls.Add(Me.SpecialKeyLabelSS)
        Me.Controls.Add(Me.SpecialKeyLabelDD)
        Me.Controls.Add(Me.SpecialKeyLabelFF)
        Me.Controls.Add(Me.SpecialKeyLabelGG)
        Me.Controls.Add(Me.SpecialKeyLabelKK)
        Me.Controls.Add(Me.SpecialKeyLabelLL)
        Me.Controls.Add(Me.SpecialKeyLabelQQ)
        Me.Controls.Add(Me.SpecialKeyLabelWW)
        Me.Controls.Add(Me.SpecialKeyLabelEE)
        Me.Controls.Add(Me.SpecialKeyLabelRR)
        Me.Controls.Add(Me.SpecialKeyLabelTT)
        Me.Controls.Add(Me.SpecialKeyLabelZZ)
        Me.Controls.Add(Me.SpecialKeyLabelPP)
        Me.Controls.Add(Me.GreenArrowBox)
        Me.Controls.Add(Me.BlueArrowBox)
        Me.Controls.Add(Me.StandardKeyLabel2)
        Me.Controls.Add(Me.StandardKeyLabel5)
        Me.Controls.Add(Me.StandardKeyLabel6)
        Me.Controls.Add(Me.StandardKeyLabel3)
        Me.Controls.Add(Me.StandardKeyLabel4)
        Me.Controls.Add(Me.StandardKey7)
        Me.Controls.Add(Me.StandardKey8)
        Me.Controls.Add(Me.StandardKey9)
        Me.Controls.Add(Me.StandardKey0)
        Me.Controls.Add(Me.StandardKey1)
        Me.Controls.Add(Me.DiacriticKey4)
        Me.Controls.Add(Me.DiacriticKey14)
        Me.Controls.Add(Me.DiacriticKey13)
        Me.Controls.Add(Me.DiacriticKey12)
        Me.Controls.Add(Me.DiacriticKey9)
        Me.Controls.Add(Me.DiacriticKey11)
        Me.Controls.Add(Me.DiacriticKey10)
        Me.Controls.Add(Me.DiacriticKey8)
        Me.Controls.Add(Me.DiacriticKey7)
        Me.Controls.Add(Me.DiacriticKey6)
        Me.Controls.Add(Me.DiacriticKey5)
        Me.Controls.Add(Me.SpecialKey21)
        Me.Controls.Add(Me.SpecialKey20)
        Me.Controls.Add(Me.SpecialKey18)
        Me.Controls.Add(Me.SpecialKey19)
        Me.Controls.Add(Me.SpecialKey17)
        Me.Controls.Add(Me.SpecialKey16)
        Me.Controls.Add(Me.SpecialKey14)
        Me.Controls.Add(Me.SpecialKey12)
        Me.Controls.Add(Me.SpecialKey13)
        Me.Controls.Add(Me.SpecialKey11)
        Me.Controls.Add(Me.DiacriticKey2)
        Me.Controls.Add(Me.DiacriticKey3)
        Me.Controls.Add(Me.DiacriticKey1)
        Me.Controls.Add(Me.DŇA)
        Me.Controls.Add(Me.DÄA)
        Me.Controls.Add(Me.SpecialKey10)
        Me.Controls.Add(Me.SpecialKey9)
        Me.Controls.Add(Me.SpecialKey8)
        Me.Controls.Add(Me.SpecialKey7)
        Me.Controls.Add(Me.SpecialKey6)
        Me.Controls.Add(Me.SpecialKey4)
        Me.Controls.Add(Me.SpecialKey5)
        Me.Controls.Add(Me.SpecialKey3)
        Me.Controls.Add(Me.SpecialKey2)
        Me.Controls.Add(Me.SpecialKey1)
        Me.Controls.Add(Me.SpecialKey22)
        Me.Controls.Add(Me.SettingsKey)
        Me.Controls.Add(Me.HelpKey)
        Me.Controls.Add(Me.PrintKey)
        Me.Controls.Add(Me.UndoKey)
        Me.Controls.Add(Me.RedoKey)
        Me.Controls.Add(Me.NewKey)
        Me.Controls.Add(Me.OpenKey)
        Me.Controls.Add(Me.SaveKey)
        Me.Controls.Add(Me.SaveAsKey)
        Me.Controls.Add(Me.CutKey)
        Me.Controls.Add(Me.CopyKey)
        Me.Controls.Add(Me.PasteKey)
        Me.Controls.Add(Me.ClipboardKey)
        Me.Controls.Add(Me.ZoomKey)
        Me.Controls.Add(Me.FunctionKeyF15)
        Me.Controls.Add(Me.FunctionKeyF17)
        Me.Controls.Add(Me.ChKey)
        Me.Controls.Add(Me.DÄ)
        Me.Controls.Add(Me.DÚ)
        Me.Controls.Add(Me.DŇ)
        Me.Controls.Add(Me.DÔ)
        Me.Controls.Add(Me.LetterKeyB)
        Me.Controls.Add(Me.LetterKeyN)
        Me.Controls.Add(Me.LetterKeyM)
        Me.Controls.Add(Me.LetterKeyL)
        Me.Controls.Add(Me.LetterKeyJ)
        Me.Controls.Add(Me.LetterKeyD)
        Me.Controls.Add(Me.LetterKeyS)
        Me.Controls.Add(Me.LetterKeyA)
        Me.Controls.Add(Me.LetterKeyF)
        Me.Controls.Add(Me.LetterKeyG)
        Me.Controls.Add(Me.LetterKeyH)
        Me.Controls.Add(Me.LetterKeyK)
        Me.Controls.Add(Me.LetterKeyY)
        Me.Controls.Add(Me.LetterKeyX)
        Me.Controls.Add(Me.LetterKeyC)
        Me.Controls.Add(Me.LetterKeyV)
        Me.Controls.Add(Me.LetterKeyZ)
        Me.Controls.Add(Me.LetterKeyW)
        Me.Controls.Add(Me.LetterKeyE)
        Me.Controls.Add(Me.LetterKeyR)
        Me.Controls.Add(Me.LetterKeyT)
        Me.Controls.Add(Me.LetterKeyP)
        Me.Controls.Add(Me.LetterKeyO)
        Me.Controls.Add(Me.LetterKeyU)
        Me.Controls.Add(Me.LetterKeyI)
        Me.Controls.Add(Me.PlusKey)
        Me.Controls.Add(Me.CharKeyDL)
        Me.Controls.Add(Me.CharKeyDS)
        Me.Controls.Add(Me.CharKeyDC)
        Me.Controls.Add(Me.CharKeyDT)
        Me.Controls.Add(Me.CharKeyDZ)
        Me.Controls.Add(Me.CharKeyDY)
        Me.Controls.Add(Me.CharKeyDA)
        Me.Controls.Add(Me.CharKeyDI)
        Me.Controls.Add(Me.CharKeyDE)
        Me.Controls.Add(Me.LetterKeyQ)
        Me.Controls.Add(Me.UnicodeToggleKey)
        Me.Controls.Add(Me.ArrowRightKey)
        Me.Controls.Add(Me.ArrowDownKey)
        Me.Controls.Add(Me.ArrowLeftKey)
        Me.Controls.Add(Me.ArrowUpKey)
        Me.Controls.Add(Me.HomeKey)
        Me.Controls.Add(Me.EndKey)
        Me.Controls.Add(Me.KeyPageUp)
        Me.Controls.Add(Me.KeyPageDown)
        Me.Controls.Add(Me.DEL)
        Me.Controls.Add(Me.KeyDct)
        Me.Controls.Add(Me.KeyKbt)
        Me.Controls.Add(Me.KeyEnter)
        Me.Controls.Add(Me.KeyBackspace)
        Me.Controls.Add(Me.KeyS2)
        Me.Controls.Add(Me.KeyS1)
        Me.Controls.Add(Me.CAPS)
        Me.Controls.Add(Me.TAB)
        Me.Controls.Add(Me.NationalKey4)
        Me.Controls.Add(Me.NationalKey2)
        Me.Controls.Add(Me.NationalKey3)
        Me.Controls.Add(Me.NationalKey1)
        Me.Controls.Add(Me.KeyF16)
        Me.Controls.Add(Me.CzechRadio)
        Me.Controls.Add(Me.SlovakRadio)
        Me.Controls.Add(Me.SBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Key"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        CType(Me.TipPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapsLockPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScrollLockPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueArrowBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenArrowBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
