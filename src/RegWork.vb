Option Strict On

Option Explicit On

Imports Microsoft.Win32

''' <summary>
''' Adds or removes AppName under the Run key for all users or the current user.
''' </summary>
Module RegWork


    Public Function StartUpUnInstall(ByVal AppName As String, ByVal InstallToLocalMachine As Boolean) As Boolean

        Try

            If InstallToLocalMachine Then
                Dim rkHKLM As RegistryKey = Registry.LocalMachine
                Using rkApp As RegistryKey = rkHKLM.OpenSubKey _
                    ("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.SetValue)
                    ' Passing False means a missing value is not an error, so uninstalling twice still
                    ' returns True.
                    rkApp.DeleteValue(AppName, False)
                    Return True
                End Using
            Else
                Dim rkHKCU As RegistryKey = Registry.CurrentUser
                Using rkApp As RegistryKey = rkHKCU.OpenSubKey _
                    ("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.SetValue)
                    rkApp.DeleteValue(AppName, False)
                    Return True
                End Using
            End If
        Catch ex As Exception
            ' Any failure only returns False; the exception itself is discarded.
            Return False
        End Try

    End Function


    Public Function StartUpInstall(ByVal AppName As String, ByVal AppPath As String, ByVal InstallToLocalMachine As Boolean) As Boolean

        ' Quoting keeps a path with spaces read as one command when Windows runs it at logon.
        AppPath = ControlChars.Quote & AppPath & ControlChars.Quote
        Try

            If InstallToLocalMachine Then
                Dim rkHKLM As RegistryKey = Registry.LocalMachine
                ' Writing under LocalMachine needs administrator rights; a denied or missing key
                ' ends in the Catch and returns False.
                Using rkApp As RegistryKey = rkHKLM.OpenSubKey _
                    ("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.SetValue)
                    rkApp.SetValue(AppName, AppPath, RegistryValueKind.String)
                    Return True
                End Using
            Else
                Dim rkHKCU As RegistryKey = Registry.CurrentUser
                Using rkApp As RegistryKey = rkHKCU.OpenSubKey _
                    ("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.SetValue)
                    rkApp.SetValue(AppName, AppPath, RegistryValueKind.String)
                    Return True
                End Using
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

End Module
