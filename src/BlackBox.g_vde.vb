Partial Public Class gövde
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These two are Private, while the other fields are Friend. Only code inside gövde can reach
    ''' the logo and the progress bar; the Friend fields are reachable from anywhere in the
    ''' assembly.
    ''' </summary>
    Private WithEvents load_logo As System.Windows.Forms.PictureBox
    Private WithEvents load_bar As System.Windows.Forms.ProgressBar
    Friend WithEvents hdd_g As System.Windows.Forms.GroupBox
    Friend WithEvents hdd_07 As System.Windows.Forms.Label
End Class
