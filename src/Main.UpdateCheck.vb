Imports System
Imports System.IO
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any exception from the ping, such as no network, is turned into False, so the caller treats
    ''' it as offline and skips the check.
    ''' </summary>
    Public Function IsConnected() As Boolean

        Try
            Return My.Computer.Network.Ping("http://JalbeZa.com/latestversion")
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Downloads the version record to a temp file, compares it with this build, and on a mismatch
    ''' offers to open the download address and then ends the program; each of the three branches
    ''' after the comparison deletes the temp file and ignores any delete failure.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl _
        (System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Private Sub CheckForUpdates()

        ' When offline, nothing is downloaded and no temp file is created.
        If (IsConnected() = True) Then
            Dim responseText As String
            Dim generator As New Random()
            ' Next() returns 0 to Int32.MaxValue - 1, so the file gets a name such as 12345.tmp in
            ' the temp folder.
            Dim randomNumber As Integer = generator.Next()
            Dim versionName As String = "0.6B Pro Tweaker"
            Dim version As String = My.Application.Info.Version.ToString
            Dim arr() As String
            Dim reader As StreamReader
            Dim MustDownload As Boolean = False
            My.Computer.Network.DownloadFile("http://JalbeZa.com/latestversion", My.Computer.FileSystem.SpecialDirectories.Temp & "\" & randomNumber.ToString & ".tmp")


            reader = New StreamReader(My.Computer.FileSystem.SpecialDirectories.Temp & "\" + randomNumber.ToString & ".tmp")

            responseText = reader.ReadToEnd()
            reader.Close()
            ' The record is read as name;version;address, and field 2 is used only when an update
            ' is offered.
            arr = responseText.Split(";"c)
            ' Any difference in either field counts as a new version, including a record older
            ' than this build.
            If arr(1) = version AndAlso arr(0) = versionName Then
                MustDownload = False
            Else
                MustDownload = True
            End If
            If MustDownload = True Then
                ProgressDialog.Hide()
                If MsgBox("A New Version Is Available, Do you want to download it now.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim downloadUri As Uri = Nothing
                    ' Only absolute http or https addresses are opened. Anything else is skipped
                    ' silently, yet the program still ends below.
                    If Uri.TryCreate(arr(2), UriKind.Absolute, downloadUri) AndAlso (downloadUri.Scheme = Uri.UriSchemeHttp OrElse downloadUri.Scheme = Uri.UriSchemeHttps) Then
                        Process.Start(downloadUri.AbsoluteUri)
                    End If
                    Try
                        FileIO.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & randomNumber.ToString & ".tmp")
                    Catch ex As Exception

                    End Try
                    End
                Else
                    Try
                        ' Declining keeps the program running but still removes the temp file.
                        FileIO.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & randomNumber.ToString & ".tmp")
                    Catch ex As Exception

                    End Try
                End If
            Else
                Try
                    FileIO.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & randomNumber.ToString & ".tmp")
                Catch ex As Exception

                End Try
            End If


        End If
    End Sub
End Class
