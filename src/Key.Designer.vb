Partial Public Class Key
    Inherits System.Windows.Forms.Form

    Friend WithEvents StandardKeyLabel4 As System.Windows.Forms.Label
    Friend WithEvents StandardKeyLabel3 As System.Windows.Forms.Label
    Friend WithEvents StandardKeyLabel6 As System.Windows.Forms.Label
    Friend WithEvents StandardKeyLabel5 As System.Windows.Forms.Label
    Friend WithEvents StandardKeyLabel2 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKeyLabel As System.Windows.Forms.Label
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
    Friend WithEvents Panel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Panel0 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CapsLockPanel As System.Windows.Forms.StatusBarPanel
    Friend WithEvents NUM As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ScrollLockPanel As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents CharsetKeyLabel As System.Windows.Forms.Label
End Class
