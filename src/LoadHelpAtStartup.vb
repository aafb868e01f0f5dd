''' <summary>
''' The help window that CenterChildForm opens over Main.
''' </summary>
Public Class LoadHelpAtStartup
    Inherits System.Windows.Forms.Form
End Class
