Imports System.IO
Imports pelnodexModCommon

''' <summary>
''' 수동 설치 of the KT call manager (btnDownload): its program files are fetched into the program folder,
''' then registered to start with Windows.
''' </summary>
Partial Public Class userMS_통화매니저

    Private ReadOnly KT_FILES As String() = {"KTCallManager.exe"}

    ''' <summary>Downloads the call-manager files beside the program; False when any of them fails.</summary>
    Private Function KTFilesDownload() As Boolean
        Try
            For Each f In KT_FILES
                modCommon.IxneNex_HTTPDownLoad(My.Settings.DownloadUrl & "/KT/" & f, Path.Combine(Application.StartupPath, f))
            Next
            Return KT_FILES.All(Function(f) File.Exists(Path.Combine(Application.StartupPath, f)))
        Catch ex As Exception
            Msg("통화매니저 파일을 내려받지 못했습니다." & vbCrLf & ex.Message, MessageBoxButtons.OK, 1, "")
            Return False
        End Try
    End Function

    ''' <summary>Registers the downloaded call manager in the current user's Run key, so it starts with Windows.</summary>
    Private Sub KTRegistRun()
        Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            key.SetValue("KTCallManager", """" & Path.Combine(Application.StartupPath, KT_FILES(0)) & """")
        End Using
    End Sub

End Class
