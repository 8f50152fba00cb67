Partial Class Calc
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

    Public WithEvents ClearButton As System.Windows.Forms.Label
    Public WithEvents Digit5Button As System.Windows.Forms.Label
    Public WithEvents Digit6Button As System.Windows.Forms.Label
    Public WithEvents Digit2Button As System.Windows.Forms.Label
    Public WithEvents Digit3Button As System.Windows.Forms.Label
    Public WithEvents Digit8Button As System.Windows.Forms.Label
    Public WithEvents Digit9Button As System.Windows.Forms.Label
    Public WithEvents MultiplyButton As System.Windows.Forms.Label
    Public WithEvents MinusButton As System.Windows.Forms.Label
    Public WithEvents PlusButton As System.Windows.Forms.Label
    Public WithEvents EqualsButton As System.Windows.Forms.Label
    Public WithEvents SignButton As System.Windows.Forms.Label
    Public WithEvents DecimalButton As System.Windows.Forms.Label
    Public WithEvents Digit0Button As System.Windows.Forms.Label
    Public WithEvents Digit1Button As System.Windows.Forms.Label
    Public WithEvents Digit4Button As System.Windows.Forms.Label
    Public WithEvents Digit7Button As System.Windows.Forms.Label
    Public WithEvents DivideButton As System.Windows.Forms.Label
    Public WithEvents SquareRootButton As System.Windows.Forms.Label
    Public WithEvents PowerButton As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calc))
        Me.ClearButton = New System.Windows.Forms.Label
        Me.Digit5Button = New System.Windows.Forms.Label
        Me.Digit6Button = New System.Windows.Forms.Label
        Me.Digit2Button = New System.Windows.Forms.Label
        Me.Digit3Button = New System.Windows.Forms.Label
        Me.Digit8Button = New System.Windows.Forms.Label
        Me.Digit9Button = New System.Windows.Forms.Label
        Me.MultiplyButton = New System.Windows.Forms.Label
        Me.MinusButton = New System.Windows.Forms.Label
        Me.PlusButton = New System.Windows.Forms.Label
        Me.EqualsButton = New System.Windows.Forms.Label
        Me.SignButton = New System.Windows.Forms.Label
        Me.DecimalButton = New System.Windows.Forms.Label
        Me.Digit0Button = New System.Windows.Forms.Label
        Me.Digit1Button = New System.Windows.Forms.Label
        Me.Digit4Button = New System.Windows.Forms.Label
        Me.Digit7Button = New System.Windows.Forms.Label
        Me.DivideButton = New System.Windows.Forms.Label
        Me.SquareRootButton = New System.Windows.Forms.Label
        Me.PowerButton = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(36, 30)
        Me.ClearButton.TabIndex = 0
        '
        'Digit5Button
        '
        Me.Digit5Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit5Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit5Button.Location = New System.Drawing.Point(44, 70)
        Me.Digit5Button.Name = "Digit5Button"
        Me.Digit5Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit5Button.TabIndex = 1
        Me.Digit5Button.Tag = "5"
        '
        'Digit6Button
        '
        Me.Digit6Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit6Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit6Button.Location = New System.Drawing.Point(84, 70)
        Me.Digit6Button.Name = "Digit6Button"
        Me.Digit6Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit6Button.TabIndex = 2
        Me.Digit6Button.Tag = "6"
        '
        'Digit2Button
        '
        Me.Digit2Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit2Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit2Button.Location = New System.Drawing.Point(44, 104)
        Me.Digit2Button.Name = "Digit2Button"
        Me.Digit2Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit2Button.TabIndex = 3
        Me.Digit2Button.Tag = "2"
        '
        'Digit3Button
        '
        Me.Digit3Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit3Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit3Button.Location = New System.Drawing.Point(84, 104)
        Me.Digit3Button.Name = "Digit3Button"
        Me.Digit3Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit3Button.TabIndex = 4
        Me.Digit3Button.Tag = "3"
        '
        'Digit8Button
        '
        Me.Digit8Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit8Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit8Button.Location = New System.Drawing.Point(44, 38)
        Me.Digit8Button.Name = "Digit8Button"
        Me.Digit8Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit8Button.TabIndex = 5
        Me.Digit8Button.Tag = "8"
        '
        'Digit9Button
        '
        Me.Digit9Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit9Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit9Button.Location = New System.Drawing.Point(84, 38)
        Me.Digit9Button.Name = "Digit9Button"
        Me.Digit9Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit9Button.TabIndex = 6
        Me.Digit9Button.Tag = "9"
        '
        'MultiplyButton
        '
        Me.MultiplyButton.BackColor = System.Drawing.Color.Transparent
        Me.MultiplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MultiplyButton.Location = New System.Drawing.Point(126, 38)
        Me.MultiplyButton.Name = "MultiplyButton"
        Me.MultiplyButton.Size = New System.Drawing.Size(36, 30)
        Me.MultiplyButton.TabIndex = 7
        '
        'MinusButton
        '
        Me.MinusButton.BackColor = System.Drawing.Color.Transparent
        Me.MinusButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinusButton.Location = New System.Drawing.Point(126, 74)
        Me.MinusButton.Name = "DEC"
        Me.MinusButton.Size = New System.Drawing.Size(36, 30)
        Me.MinusButton.TabIndex = 8
        '
        'PlusButton
        '
        Me.PlusButton.BackColor = System.Drawing.Color.Transparent
        Me.PlusButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlusButton.Location = New System.Drawing.Point(126, 104)
        Me.PlusButton.Name = "INC"
        Me.PlusButton.Size = New System.Drawing.Size(36, 30)
        Me.PlusButton.TabIndex = 9
        '
        'EqualsButton
        '
        Me.EqualsButton.BackColor = System.Drawing.Color.Transparent
        Me.EqualsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EqualsButton.Location = New System.Drawing.Point(126, 134)
        Me.EqualsButton.Name = "EqualsButton"
        Me.EqualsButton.Size = New System.Drawing.Size(36, 34)
        Me.EqualsButton.TabIndex = 10
        '
        'SignButton
        '
        Me.SignButton.BackColor = System.Drawing.Color.Transparent
        Me.SignButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SignButton.Location = New System.Drawing.Point(84, 138)
        Me.SignButton.Name = "SignButton"
        Me.SignButton.Size = New System.Drawing.Size(36, 30)
        Me.SignButton.TabIndex = 11
        '
        'DecimalButton
        '
        Me.DecimalButton.BackColor = System.Drawing.Color.Transparent
        Me.DecimalButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DecimalButton.Location = New System.Drawing.Point(44, 136)
        Me.DecimalButton.Name = "DecimalButton"
        Me.DecimalButton.Size = New System.Drawing.Size(36, 30)
        Me.DecimalButton.TabIndex = 12
        Me.DecimalButton.Tag = ","
        '
        'Digit0Button
        '
        Me.Digit0Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit0Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit0Button.Location = New System.Drawing.Point(4, 136)
        Me.Digit0Button.Name = "Digit0Button"
        Me.Digit0Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit0Button.TabIndex = 13
        Me.Digit0Button.Tag = "0"
        '
        'Digit1Button
        '
        Me.Digit1Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit1Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit1Button.Location = New System.Drawing.Point(4, 104)
        Me.Digit1Button.Name = "Digit1Button"
        Me.Digit1Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit1Button.TabIndex = 14
        Me.Digit1Button.Tag = "1"
        '
        'Digit4Button
        '
        Me.Digit4Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit4Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit4Button.Location = New System.Drawing.Point(4, 72)
        Me.Digit4Button.Name = "Digit4Button"
        Me.Digit4Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit4Button.TabIndex = 15
        Me.Digit4Button.Tag = "4"
        '
        'Digit7Button
        '
        Me.Digit7Button.BackColor = System.Drawing.Color.Transparent
        Me.Digit7Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Digit7Button.Location = New System.Drawing.Point(4, 38)
        Me.Digit7Button.Name = "Digit7Button"
        Me.Digit7Button.Size = New System.Drawing.Size(36, 30)
        Me.Digit7Button.TabIndex = 16
        Me.Digit7Button.Tag = "7"
        '
        'DivideButton
        '
        Me.DivideButton.BackColor = System.Drawing.Color.Transparent
        Me.DivideButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DivideButton.Location = New System.Drawing.Point(126, 6)
        Me.DivideButton.Name = "DIV"
        Me.DivideButton.Size = New System.Drawing.Size(36, 30)
        Me.DivideButton.TabIndex = 17
        '
        'SquareRootButton
        '
        Me.SquareRootButton.BackColor = System.Drawing.Color.Transparent
        Me.SquareRootButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SquareRootButton.Location = New System.Drawing.Point(84, 4)
        Me.SquareRootButton.Name = "SquareRootButton"
        Me.SquareRootButton.Size = New System.Drawing.Size(36, 30)
        Me.SquareRootButton.TabIndex = 18
        '
        'PowerButton
        '
        Me.PowerButton.BackColor = System.Drawing.Color.Transparent
        Me.PowerButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PowerButton.Location = New System.Drawing.Point(42, 4)
        Me.PowerButton.Name = "PowerButton"
        Me.PowerButton.Size = New System.Drawing.Size(36, 30)
        Me.PowerButton.TabIndex = 19
        '
        'Calc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(162, 168)
        Me.Controls.Add(Me.PowerButton)
        Me.Controls.Add(Me.SquareRootButton)
        Me.Controls.Add(Me.DivideButton)
        Me.Controls.Add(Me.Digit7Button)
        Me.Controls.Add(Me.Digit4Button)
        Me.Controls.Add(Me.Digit1Button)
        Me.Controls.Add(Me.Digit0Button)
        Me.Controls.Add(Me.DecimalButton)
        Me.Controls.Add(Me.SignButton)
        Me.Controls.Add(Me.EqualsButton)
        Me.Controls.Add(Me.PlusButton)
        Me.Controls.Add(Me.MinusButton)
        Me.Controls.Add(Me.MultiplyButton)
        Me.Controls.Add(Me.Digit9Button)
        Me.Controls.Add(Me.Digit8Button)
        Me.Controls.Add(Me.Digit3Button)
        Me.Controls.Add(Me.Digit2Button)
        Me.Controls.Add(Me.Digit6Button)
        Me.Controls.Add(Me.Digit5Button)
        Me.Controls.Add(Me.ClearButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Calc"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Kalkulačka"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
