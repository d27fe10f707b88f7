' At startup, points DataDirectory to an App_Data folder beside the executable, then records the
' running version in user settings, offering on the first run after an upgrade to carry over
' earlier settings.
Imports System.IO
Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Assign the DataDirectory to a sub-path of the EXE path.
            System.AppDomain.CurrentDomain.SetData("DataDirectory", Path.Combine(My.Application.Info.DirectoryPath, "App_Data"))

            ' Update settings
            If My.Settings.AppVersion Is Nothing Then
                If Not My.Settings.GetPreviousVersion("AppVersion") Is Nothing Then
                    If MsgBox(String.Format(My.Resources.NewVersionOfApplicationInstalled, My.Application.Info.Title), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Application.Info.Title) = MsgBoxResult.Yes Then
                        ' Upgrade runs first because it also brings back the old AppVersion, and
                        ' the assignment after it replaces that with the running version.
                        My.Settings.Upgrade()
                        My.Settings.AppVersion = My.Application.Info.Version
                    Else
                        ' Declining still stores the version, so the prompt does not appear again.
                        My.Settings.AppVersion = My.Application.Info.Version
                    End If
                Else
                    My.Settings.AppVersion = My.Application.Info.Version
                End If
                My.Settings.Save()
            ElseIf My.Settings.AppVersion Is Nothing OrElse _
                My.Settings.AppVersion < My.Application.Info.Version Then
                ' For example, a stored 1.0 with a running 1.1 saves 1.1.
                My.Settings.AppVersion = My.Application.Info.Version
                My.Settings.Save()
            End If
        End Sub
    End Class

End Namespace
