<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lupa2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Zoom = New System.Windows.Forms.PictureBox
        Me.PositionTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Zoom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Zoom
        '
        Me.Zoom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Zoom.Location = New System.Drawing.Point(0, 0)
        Me.Zoom.Name = "Zoom"
        Me.Zoom.Size = New System.Drawing.Size(250, 250)
        Me.Zoom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Zoom.TabIndex = 0
        Me.Zoom.TabStop = False
        Me.Zoom.Tag = "1"
        '
        'PositionTimer
        '
        '
        'Lupa2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(250, 250)
        Me.ControlBox = False
        Me.Controls.Add(Me.Zoom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Lupa2"
        Me.ShowInTaskbar = False
        Me.Text = "Lupa"
        Me.TopMost = True
        CType(Me.Zoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Zoom As System.Windows.Forms.PictureBox
    Friend WithEvents PositionTimer As System.Windows.Forms.Timer
End Class
