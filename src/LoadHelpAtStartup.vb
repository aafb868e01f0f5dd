''' <summary>
''' The help window that ShowHelp opens over Main.
''' </summary>
Public Class LoadHelpAtStartup
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' ShowHelp sets the location before Show, which only a manual start position keeps.
        StartPosition = System.Windows.Forms.FormStartPosition.Manual
    End Sub

End Class
