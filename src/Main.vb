Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not from the finalizer.
            If disposing Then
                If Not (_components Is Nothing) Then
                    _components.Dispose()
                End If
            End If
        Finally
            ' In Finally so the base form is still disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

#End Region

    Private Sub Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ProgressDialog.Show()
        CheckForUpdates()
        ProgressDialog.Hide()
        Dim openFileDialog1 As New OpenFileDialog()
        If openFileDialog1.ShowDialog() <> DialogResult.OK Then
            Close()
            Exit Sub
        End If
        _dataFile = New TweakState(openFileDialog1.FileName)
        LoadAll(sender, e)
    End Sub

End Class
