Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tab1 As System.Windows.Forms.TabPage
    Friend WithEvents TabC As System.Windows.Forms.TabControl
    Friend WithEvents Tab2 As System.Windows.Forms.TabPage
    Friend WithEvents Tab3 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents DateFormatGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DecimalSeparatorBox As System.Windows.Forms.ComboBox
    Friend WithEvents SecondFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents PreviewLabel As System.Windows.Forms.Label
    Friend WithEvents MonthFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents HourFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents MinuteFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents TimeSeparatorBox As System.Windows.Forms.ComboBox
    Friend WithEvents DayFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents KeyboardLayoutGroup As System.Windows.Forms.GroupBox
    Friend WithEvents QwertyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents QwertzRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LanguageGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CzechRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SlovakRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OpenOnStartGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TabSpacesBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabSpacesLabel As System.Windows.Forms.Label
    Friend WithEvents RtfRadio As System.Windows.Forms.RadioButton
    Friend WithEvents TxtRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BUILD As System.Windows.Forms.Label
    Friend WithEvents YearFormatBox As System.Windows.Forms.ComboBox
    Private WithEvents DAY As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DefaultFontGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Sada As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents FontPreviewLabel As System.Windows.Forms.Label
    Friend WithEvents FontSizeLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents RtfWarningCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.TabC = New System.Windows.Forms.TabControl()
        Me.Tab1 = New System.Windows.Forms.TabPage()
        Me.DateFormatGroup = New System.Windows.Forms.GroupBox()
        Me.DAY = New System.Windows.Forms.CheckBox()
        Me.DecimalSeparatorBox = New System.Windows.Forms.ComboBox()
        Me.SecondFormatBox = New System.Windows.Forms.ComboBox()
        Me.PreviewLabel = New System.Windows.Forms.Label()
        Me.MonthFormatBox = New System.Windows.Forms.ComboBox()
        Me.HourFormatBox = New System.Windows.Forms.ComboBox()
        Me.YearFormatBox = New System.Windows.Forms.ComboBox()
        Me.MinuteFormatBox = New System.Windows.Forms.ComboBox()
        Me.TimeSeparatorBox = New System.Windows.Forms.ComboBox()
        Me.DayFormatBox = New System.Windows.Forms.ComboBox()
        Me.KeyboardLayoutGroup = New System.Windows.Forms.GroupBox()
        Me.QwertyRadio = New System.Windows.Forms.RadioButton()
        Me.QwertzRadio = New System.Windows.Forms.RadioButton()
        Me.LanguageGroup = New System.Windows.Forms.GroupBox()
        Me.CzechRadio = New System.Windows.Forms.RadioButton()
        Me.SlovakRadio = New System.Windows.Forms.RadioButton()
        Me.Tab2 = New System.Windows.Forms.TabPage()
        Me.RtfWarningCheck = New System.Windows.Forms.CheckBox()
        Me.DefaultFontGroup = New System.Windows.Forms.GroupBox()
        Me.FontSizeLabel = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Sada = New System.Windows.Forms.Label()
        Me.TabSpacesBox = New System.Windows.Forms.NumericUpDown()
        Me.TabSpacesLabel = New System.Windows.Forms.Label()
        Me.OpenOnStartGroup = New System.Windows.Forms.GroupBox()
        Me.RtfRadio = New System.Windows.Forms.RadioButton()
        Me.TxtRadio = New System.Windows.Forms.RadioButton()
        Me.FontPreviewLabel = New System.Windows.Forms.Label()
        Me.Tab3 = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.BUILD = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.TabC.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.DateFormatGroup.SuspendLayout()
        Me.KeyboardLayoutGroup.SuspendLayout()
        Me.LanguageGroup.SuspendLayout()
        Me.Tab2.SuspendLayout()
        Me.DefaultFontGroup.SuspendLayout()
        CType(Me.TabSpacesBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpenOnStartGroup.SuspendLayout()
        Me.Tab3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabC
        '
        Me.TabC.Controls.Add(Me.Tab1)
        Me.TabC.Controls.Add(Me.Tab2)
        Me.TabC.Controls.Add(Me.Tab3)
        Me.TabC.Location = New System.Drawing.Point(0, 0)
        Me.TabC.Name = "TabC"
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(326, 346)
        Me.TabC.TabIndex = 0
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.DateFormatGroup)
        Me.Tab1.Controls.Add(Me.KeyboardLayoutGroup)
        Me.Tab1.Controls.Add(Me.LanguageGroup)
        Me.Tab1.Location = New System.Drawing.Point(4, 22)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.Size = New System.Drawing.Size(318, 320)
        Me.Tab1.TabIndex = 0
        Me.Tab1.Text = "Jazykové nastavenia"
        '
        'DateFormatGroup
        '
        Me.DateFormatGroup.Controls.Add(Me.DAY)
        Me.DateFormatGroup.Controls.Add(Me.DecimalSeparatorBox)
        Me.DateFormatGroup.Controls.Add(Me.SecondFormatBox)
        Me.DateFormatGroup.Controls.Add(Me.PreviewLabel)
        Me.DateFormatGroup.Controls.Add(Me.MonthFormatBox)
        Me.DateFormatGroup.Controls.Add(Me.HourFormatBox)
        Me.DateFormatGroup.Controls.Add(Me.YearFormatBox)
        Me.DateFormatGroup.Controls.Add(Me.MinuteFormatBox)
        Me.DateFormatGroup.Controls.Add(Me.TimeSeparatorBox)
        Me.DateFormatGroup.Controls.Add(Me.DayFormatBox)
        Me.DateFormatGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DateFormatGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DateFormatGroup.Location = New System.Drawing.Point(12, 104)
        Me.DateFormatGroup.Name = "DateFormatGroup"
        Me.DateFormatGroup.Size = New System.Drawing.Size(292, 172)
        Me.DateFormatGroup.TabIndex = 0
        Me.DateFormatGroup.TabStop = False
        Me.DateFormatGroup.Text = "Formát dátumu a času"
        '
        'DAY
        '
        Me.DAY.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DAY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DAY.Location = New System.Drawing.Point(14, 104)
        Me.DAY.Name = "DAY"
        Me.DAY.Size = New System.Drawing.Size(110, 24)
        Me.DAY.TabIndex = 9
        Me.DAY.TabStop = False
        Me.DAY.Text = "Zobraziť deň"
        '
        'DecimalSeparatorBox
        '
        Me.DecimalSeparatorBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DecimalSeparatorBox.Items.AddRange(New Object() {".", "-"})
        Me.DecimalSeparatorBox.Location = New System.Drawing.Point(250, 26)
        Me.DecimalSeparatorBox.Name = "DecimalSeparatorBox"
        Me.DecimalSeparatorBox.Size = New System.Drawing.Size(36, 24)
        Me.DecimalSeparatorBox.TabIndex = 7
        '
        'SecondFormatBox
        '
        Me.SecondFormatBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SecondFormatBox.Items.AddRange(New Object() {"", "H", "HH", "m", "mm", "s", "ss"})
        Me.SecondFormatBox.Location = New System.Drawing.Point(168, 70)
        Me.SecondFormatBox.Name = "SecondFormatBox"
        Me.SecondFormatBox.Size = New System.Drawing.Size(72, 24)
        Me.SecondFormatBox.TabIndex = 6
        '
        'PreviewLabel
        '
        Me.PreviewLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PreviewLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PreviewLabel.Location = New System.Drawing.Point(14, 140)
        Me.PreviewLabel.Name = "PreviewLabel"
        Me.PreviewLabel.Size = New System.Drawing.Size(264, 24)
        Me.PreviewLabel.TabIndex = 0
        Me.PreviewLabel.Text = "23 január 2007, utorok 23:14:00"
        '
        'MonthFormatBox
        '
        Me.MonthFormatBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MonthFormatBox.Items.AddRange(New Object() {"d", "dd", "M", "MM", "MMMM", "RR", "RRRR"})
        Me.MonthFormatBox.Location = New System.Drawing.Point(90, 26)
        Me.MonthFormatBox.Name = "MonthFormatBox"
        Me.MonthFormatBox.Size = New System.Drawing.Size(72, 24)
        Me.MonthFormatBox.TabIndex = 2
        '
        'HourFormatBox
        '
        Me.HourFormatBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HourFormatBox.Items.AddRange(New Object() {"", "H", "HH", "m", "mm", "s", "ss"})
        Me.HourFormatBox.Location = New System.Drawing.Point(12, 70)
        Me.HourFormatBox.Name = "HourFormatBox"
        Me.HourFormatBox.Size = New System.Drawing.Size(72, 24)
        Me.HourFormatBox.TabIndex = 4
        '
        'YearFormatBox
        '
        Me.YearFormatBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.YearFormatBox.Items.AddRange(New Object() {"d", "dd", "M", "MM", "MMMM", "RR", "RRRR"})
        Me.YearFormatBox.Location = New System.Drawing.Point(168, 26)
        Me.YearFormatBox.Name = "YearFormatBox"
        Me.YearFormatBox.Size = New System.Drawing.Size(72, 24)
        Me.YearFormatBox.TabIndex = 3
        '
        'MinuteFormatBox
        '
        Me.MinuteFormatBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MinuteFormatBox.Items.AddRange(New Object() {"", "H", "HH", "m", "mm", "s", "ss"})
        Me.MinuteFormatBox.Location = New System.Drawing.Point(90, 70)
        Me.MinuteFormatBox.Name = "MIN"
        Me.MinuteFormatBox.Size = New System.Drawing.Size(72, 24)
        Me.MinuteFormatBox.TabIndex = 5
        '
        'TimeSeparatorBox
        '
        Me.TimeSeparatorBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TimeSeparatorBox.Items.AddRange(New Object() {":", "-"})
        Me.TimeSeparatorBox.Location = New System.Drawing.Point(250, 70)
        Me.TimeSeparatorBox.Name = "TimeSeparatorBox"
        Me.TimeSeparatorBox.Size = New System.Drawing.Size(36, 24)
        Me.TimeSeparatorBox.TabIndex = 8
        '
        'DayFormatBox
        '
        Me.DayFormatBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DayFormatBox.Items.AddRange(New Object() {"d", "dd", "M", "MM", "MMMM", "RR", "RRRR"})
        Me.DayFormatBox.Location = New System.Drawing.Point(12, 26)
        Me.DayFormatBox.Name = "DayFormatBox"
        Me.DayFormatBox.Size = New System.Drawing.Size(72, 24)
        Me.DayFormatBox.TabIndex = 1
        '
        'KeyboardLayoutGroup
        '
        Me.KeyboardLayoutGroup.Controls.Add(Me.QwertyRadio)
        Me.KeyboardLayoutGroup.Controls.Add(Me.QwertzRadio)
        Me.KeyboardLayoutGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KeyboardLayoutGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KeyboardLayoutGroup.Location = New System.Drawing.Point(166, 12)
        Me.KeyboardLayoutGroup.Name = "KeyboardLayoutGroup"
        Me.KeyboardLayoutGroup.Size = New System.Drawing.Size(138, 78)
        Me.KeyboardLayoutGroup.TabIndex = 2
        Me.KeyboardLayoutGroup.TabStop = False
        Me.KeyboardLayoutGroup.Text = "Rozloženie klávesnice"
        '
        'QwertyRadio
        '
        Me.QwertyRadio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.QwertyRadio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.QwertyRadio.Location = New System.Drawing.Point(10, 48)
        Me.QwertyRadio.Name = "QwertyRadio"
        Me.QwertyRadio.Size = New System.Drawing.Size(104, 18)
        Me.QwertyRadio.TabIndex = 2
        Me.QwertyRadio.Text = "QWERTY"
        '
        'QwertzRadio
        '
        Me.QwertzRadio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.QwertzRadio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.QwertzRadio.Location = New System.Drawing.Point(10, 22)
        Me.QwertzRadio.Name = "QwertzRadio"
        Me.QwertzRadio.Size = New System.Drawing.Size(104, 24)
        Me.QwertzRadio.TabIndex = 1
        Me.QwertzRadio.Text = "QWERTZ"
        '
        'LanguageGroup
        '
        Me.LanguageGroup.Controls.Add(Me.CzechRadio)
        Me.LanguageGroup.Controls.Add(Me.SlovakRadio)
        Me.LanguageGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LanguageGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LanguageGroup.Location = New System.Drawing.Point(12, 12)
        Me.LanguageGroup.Name = "LanguageGroup"
        Me.LanguageGroup.Size = New System.Drawing.Size(138, 78)
        Me.LanguageGroup.TabIndex = 1
        Me.LanguageGroup.TabStop = False
        Me.LanguageGroup.Text = "Jazyk"
        '
        'CzechRadio
        '
        Me.CzechRadio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CzechRadio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CzechRadio.Location = New System.Drawing.Point(10, 48)
        Me.CzechRadio.Name = "CzechRadio"
        Me.CzechRadio.Size = New System.Drawing.Size(104, 24)
        Me.CzechRadio.TabIndex = 1
        Me.CzechRadio.Text = "Čeština"
        '
        'SlovakRadio
        '
        Me.SlovakRadio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SlovakRadio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SlovakRadio.Location = New System.Drawing.Point(10, 22)
        Me.SlovakRadio.Name = "SlovakRadio"
        Me.SlovakRadio.Size = New System.Drawing.Size(104, 24)
        Me.SlovakRadio.TabIndex = 0
        Me.SlovakRadio.Text = "Slovenčina"
        '
        'Tab2
        '
        Me.Tab2.Controls.Add(Me.RtfWarningCheck)
        Me.Tab2.Controls.Add(Me.DefaultFontGroup)
        Me.Tab2.Controls.Add(Me.TabSpacesBox)
        Me.Tab2.Controls.Add(Me.TabSpacesLabel)
        Me.Tab2.Controls.Add(Me.OpenOnStartGroup)
        Me.Tab2.Controls.Add(Me.FontPreviewLabel)
        Me.Tab2.Location = New System.Drawing.Point(4, 22)
        Me.Tab2.Name = "Tab2"
        Me.Tab2.Size = New System.Drawing.Size(318, 320)
        Me.Tab2.TabIndex = 2
        Me.Tab2.Text = "Nastavenia programu"
        '
        'RtfWarningCheck
        '
        Me.RtfWarningCheck.AutoSize = True
        Me.RtfWarningCheck.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RtfWarningCheck.Location = New System.Drawing.Point(43, 217)
        Me.RtfWarningCheck.Name = "RtfWarningCheck"
        Me.RtfWarningCheck.Size = New System.Drawing.Size(213, 18)
        Me.RtfWarningCheck.TabIndex = 6
        Me.RtfWarningCheck.Text = "Upozorňovať na formátovanie RTF"
        Me.RtfWarningCheck.UseVisualStyleBackColor = True
        '
        'DefaultFontGroup
        '
        Me.DefaultFontGroup.Controls.Add(Me.FontSizeLabel)
        Me.DefaultFontGroup.Controls.Add(Me.Button1)
        Me.DefaultFontGroup.Controls.Add(Me.Sada)
        Me.DefaultFontGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DefaultFontGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DefaultFontGroup.Location = New System.Drawing.Point(14, 122)
        Me.DefaultFontGroup.Name = "DefaultFontGroup"
        Me.DefaultFontGroup.Size = New System.Drawing.Size(278, 76)
        Me.DefaultFontGroup.TabIndex = 5
        Me.DefaultFontGroup.TabStop = False
        Me.DefaultFontGroup.Text = "Východzie písmo"
        '
        'FontSizeLabel
        '
        Me.FontSizeLabel.BackColor = System.Drawing.Color.White
        Me.FontSizeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FontSizeLabel.Location = New System.Drawing.Point(206, 30)
        Me.FontSizeLabel.Name = "FontSizeLabel"
        Me.FontSizeLabel.Size = New System.Drawing.Size(30, 24)
        Me.FontSizeLabel.TabIndex = 4
        Me.FontSizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(242, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "..."
        '
        'Sada
        '
        Me.Sada.BackColor = System.Drawing.Color.White
        Me.Sada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sada.Location = New System.Drawing.Point(12, 30)
        Me.Sada.Name = "Sada"
        Me.Sada.Size = New System.Drawing.Size(186, 24)
        Me.Sada.TabIndex = 0
        Me.Sada.Text = "Sada"
        Me.Sada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabSpacesBox
        '
        Me.TabSpacesBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabSpacesBox.Location = New System.Drawing.Point(216, 78)
        Me.TabSpacesBox.Name = "TabSpacesBox"
        Me.TabSpacesBox.Size = New System.Drawing.Size(40, 23)
        Me.TabSpacesBox.TabIndex = 3
        Me.TabSpacesBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabSpacesLabel
        '
        Me.TabSpacesLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.TabSpacesLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabSpacesLabel.Location = New System.Drawing.Point(60, 82)
        Me.TabSpacesLabel.Name = "TabSpacesLabel"
        Me.TabSpacesLabel.Size = New System.Drawing.Size(190, 18)
        Me.TabSpacesLabel.TabIndex = 4
        Me.TabSpacesLabel.Text = "Počet medzier tabulátora"
        '
        'OpenOnStartGroup
        '
        Me.OpenOnStartGroup.Controls.Add(Me.RtfRadio)
        Me.OpenOnStartGroup.Controls.Add(Me.TxtRadio)
        Me.OpenOnStartGroup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpenOnStartGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OpenOnStartGroup.Location = New System.Drawing.Point(14, 12)
        Me.OpenOnStartGroup.Name = "OpenOnStartGroup"
        Me.OpenOnStartGroup.Size = New System.Drawing.Size(278, 52)
        Me.OpenOnStartGroup.TabIndex = 2
        Me.OpenOnStartGroup.TabStop = False
        Me.OpenOnStartGroup.Text = "Pri štarte otvárať súbor"
        '
        'RtfRadio
        '
        Me.RtfRadio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RtfRadio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RtfRadio.Location = New System.Drawing.Point(172, 20)
        Me.RtfRadio.Name = "RtfRadio"
        Me.RtfRadio.Size = New System.Drawing.Size(50, 24)
        Me.RtfRadio.TabIndex = 1
        Me.RtfRadio.Text = "RTF"
        '
        'TxtRadio
        '
        Me.TxtRadio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.TxtRadio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtRadio.Location = New System.Drawing.Point(38, 20)
        Me.TxtRadio.Name = "TxtRadio"
        Me.TxtRadio.Size = New System.Drawing.Size(48, 24)
        Me.TxtRadio.TabIndex = 0
        Me.TxtRadio.Text = "TXT"
        '
        'FontPreviewLabel
        '
        Me.FontPreviewLabel.Location = New System.Drawing.Point(20, 100)
        Me.FontPreviewLabel.Name = "FontPreviewLabel"
        Me.FontPreviewLabel.Size = New System.Drawing.Size(254, 23)
        Me.FontPreviewLabel.TabIndex = 1
        Me.FontPreviewLabel.Text = "Font"
        Me.FontPreviewLabel.Visible = False
        '
        'Tab3
        '
        Me.Tab3.Controls.Add(Me.PictureBox4)
        Me.Tab3.Controls.Add(Me.PictureBox3)
        Me.Tab3.Controls.Add(Me.Label2)
        Me.Tab3.Controls.Add(Me.Label5)
        Me.Tab3.Controls.Add(Me.PictureBox5)
        Me.Tab3.Controls.Add(Me.BUILD)
        Me.Tab3.Controls.Add(Me.Label3)
        Me.Tab3.Controls.Add(Me.PictureBox2)
        Me.Tab3.Location = New System.Drawing.Point(4, 22)
        Me.Tab3.Name = "Tab3"
        Me.Tab3.Size = New System.Drawing.Size(318, 320)
        Me.Tab3.TabIndex = 3
        Me.Tab3.Text = "O programe"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(198, 212)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(78, 34)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(118, 245)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 48)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(74, 260)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "©2007"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(166, 210)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Autori:"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(188, 186)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(96, 15)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 11
        Me.PictureBox5.TabStop = False
        '
        'BUILD
        '
        Me.BUILD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BUILD.Location = New System.Drawing.Point(8, 27)
        Me.BUILD.Name = "BUILD"
        Me.BUILD.Size = New System.Drawing.Size(152, 18)
        Me.BUILD.TabIndex = 1
        Me.BUILD.Text = "Build"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 28)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "MousePad 2.0"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(180, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(112, 181)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'FontDialog1
        '
        Me.FontDialog1.AllowScriptChange = False
        Me.FontDialog1.FontMustExist = True
        Me.FontDialog1.ShowEffects = False
        '
        'SettingsForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(320, 319)
        Me.Controls.Add(Me.TabC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nastavenia"
        Me.TopMost = True
        Me.TabC.ResumeLayout(False)
        Me.Tab1.ResumeLayout(False)
        Me.DateFormatGroup.ResumeLayout(False)
        Me.KeyboardLayoutGroup.ResumeLayout(False)
        Me.LanguageGroup.ResumeLayout(False)
        Me.Tab2.ResumeLayout(False)
        Me.Tab2.PerformLayout()
        Me.DefaultFontGroup.ResumeLayout(False)
        CType(Me.TabSpacesBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OpenOnStartGroup.ResumeLayout(False)
        Me.Tab3.ResumeLayout(False)
        Me.Tab3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
