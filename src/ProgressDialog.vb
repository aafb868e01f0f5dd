''' <summary>
''' Shown while Main checks for updates at start.
''' </summary>
Public Class ProgressDialog
    Inherits System.Windows.Forms.Form
End Class
