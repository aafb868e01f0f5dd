''' <summary>
''' The help window that CenterChildForm opens over Main.
''' </summary>
Public Class LoadHelpAtStartup
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' CenterChildForm sets the location before Show, which only a manual start position keeps.
        StartPosition = System.Windows.Forms.FormStartPosition.Manual
    End Sub

End Class
