' Runs at startup: sets the data directory, then uses the stored AppVersion setting to choose
' between upgrading old settings, showing the first-run dialog, or recording a newer version. If
' the first-run dialog is not accepted, the process is killed before anything is saved, so the
' dialog appears again next launch. Finally it applies any saved UI culture and saves settings.
Namespace My
	
	Partial Class MyApplication
		
		Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        AppDomain.CurrentDomain.SetData(Misc.DataDirectory, IO.Path.Combine(My.Application.Info.DirectoryPath, "AppData"))

        Dim Install As Boolean
        If My.Settings.AppVersion Is Nothing Then
            If My.Settings.GetPreviousVersion("AppVersion") IsNot Nothing Then
                'old version installed. ask user if he wants to upgrade?
                Install = MsgBox(String.Format(My.Resources.NewVersionOfApplicationInstalled, My.Application.Info.Title), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Application.Info.Title) = vbYes
                If Install Then
                    My.Settings.Upgrade()
                    My.Settings.AppVersion = My.Application.Info.Version
                Else
                    'write current version so upgrade will not be suggested again
                    My.Settings.AppVersion = My.Application.Info.Version
                    ' Install is True here only when the dialog was not accepted.
                    Install = Not FirstRun()
                    If Install Then
                        My.Settings.AppVersion = Nothing
                        Process.GetCurrentProcess.Kill()
                    End If
                End If
            Else
                'first installation.
                My.Settings.AppVersion = My.Application.Info.Version
                Install = Not FirstRun()
                If Install Then
                    My.Settings.AppVersion = Nothing
                    Process.GetCurrentProcess.Kill()
                End If
            End If
        Else
            Install = My.Settings.AppVersion < My.Application.Info.Version
            If Install Then
                My.Settings.AppVersion = My.Application.Info.Version
            End If
        End If
        If My.Settings.UICulture <> "" Then
            Try
                Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(My.Settings.UICulture)
            Catch
                My.Settings.UICulture = ""
            End Try
        End If
        My.Settings.Save()
    End Sub

    Function FirstRun() As Boolean
      ' Only OK counts as acceptance.
      Return New frmFirstRun().ShowDialog = Windows.Forms.DialogResult.OK
    End Function
  End Class
End Namespace
