Imports System.Windows.Forms
Imports System.Drawing
Imports System
Partial Public Class SplashScreen
    Public Shared SplashImage As Image = DialogueResources.SplashScreen

    Private Sub InitializePainting()

    End Sub
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal pevent As PaintEventArgs)
        Dim g As Graphics = pevent.Graphics
        g.DrawImage(SplashImage, New Rectangle(0, 0, Me.Width, Me.Height))

    End Sub


    Private Sub SplashScreen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim aaa_Anti_Debug As System.Diagnostics.Process()
        Dim aaa_Anti_Debug_Length_Count As Integer
        aaa_Anti_Debug = Process.GetProcessesByName("dnSpy")
        aaa_Anti_Debug_Length_Count = aaa_Anti_Debug.Length

        If aaa_Anti_Debug_Length_Count <= 0 Then
        Else
            MsgBox("Unable To Run", MsgBoxStyle.Critical, Text)
            End
        End If
    End Sub
End Class
