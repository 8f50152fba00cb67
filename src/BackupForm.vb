''' <summary>
''' Holds the keyboard pictures that Caps Lock and Shift swap: its own BackgroundImage is the
''' lower-case keyboard and UP's is the upper-case one. The pictures are missing art and stay
''' blank.
''' </summary>
Public Class BackupForm

End Class
