' Lets the user choose where the database file and the icon folder live. On Load, current values
' from My.Settings fill the option buttons, and they are written back only when OK succeeds. The
' OK path runs ValidateData and then StoreData, which may copy the database file to its new
' location and delete the old one; only after both succeed are settings saved and DialogResult set
' to OK. CloseOK is shared between the OK handler and FormClosing, so every other way of closing
' reports Cancel. The constructor stores a path object in the Tag of each of six shortcut buttons,
' and cmdPath_Click reads that Tag back to open the path.
Public Partial Class frmSettings

    ' forma zatvorena zato sto je sa njom nanestenja bila neka nepravilnost
    ' mozda ima boljih metoda, al ja nisam znao
    Private CloseOK As Boolean = False
    Private Sub frmSettings_FormClosing(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles Me.FormClosing

        ' Covers the Cancel button, the close box and any other close alike; after a successful
        ' OK, the OK result set in cmdOK_Click is left as it is.
        If Not CloseOK Then
            Me.DialogResult = DialogResult.Cancel

        End If
    End Sub
    Private Sub frmSettings_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' prikazivanje postojecih vrednosti
        ShowSettings()

    End Sub

    Private Sub ShowSettings()

        ' If the stored value matches none of the four cases, no option is checked, and StoreData
        ' will later treat the choice as UserDefined.
        Select Case My.Settings.StorageLocation
            Case enmDatabaseLocations.Shared
                optLocShared.Checked = True
            Case enmDatabaseLocations.ProgramFiles
                optLocProgramFiles.Checked = True
            Case enmDatabaseLocations.Private
                optLocPrivate.Checked = True
            Case enmDatabaseLocations.UserDefined
                optLocUserDefined.Checked = True
        End Select
        ' The text is shown even when another option is chosen, and StoreData writes it back
        ' unchanged in that case.
        txtLocUserDefined.Text = My.Settings.StorageUserDefinedLocation

        ' Same mapping for icons, but here an unmatched value leaves IconLocation untouched in
        ' StoreData, because that Select has no Case Else.
        Select Case My.Settings.IconLocation
            Case enmDatabaseLocations.Shared
                optIcoShared.Checked = True
            Case enmDatabaseLocations.ProgramFiles
                optIcoProgramFiles.Checked = True
            Case enmDatabaseLocations.Private
                optIcoPrivate.Checked = True
            Case enmDatabaseLocations.UserDefined
                optIcoUserDefined.Checked = True
        End Select
        txtIcoUserDefined.Text = My.Settings.IconUserDefinedLocation

    End Sub

    Private Sub optLocUserDefined_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optLocUserDefined.CheckedChanged
        flpDatabaseCustom.Enabled = optLocUserDefined.Checked
    End Sub

#Region "Buttons - OK, Cancel"

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Settings are saved only when both steps return True; on False, DialogResult stays unset,
        ' so a form shown as a dialog stays open for another try.
        If ValidateData() Then
            If StoreData() Then
                My.Settings.Save()
                CloseOK = True
                ' For a form shown with ShowDialog, setting this closes it, and FormClosing then
                ' keeps OK because CloseOK is already True.
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    Private Function ValidateData() As Boolean

        ' Only the user-defined icon folder is checked here, not the database path. For example, a
        ' missing folder answered with Yes is created and the method returns True; a No answer or
        ' a creation error returns False.
        If optIcoUserDefined.Checked Then
            If System.IO.Directory.Exists(txtIcoUserDefined.Text) = False Then
                If MsgBox(My.Resources.IconDirectoryDoesntExists, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, _
                          My.Resources.DirectoryNotFound) = MsgBoxResult.Yes Then
                    Try
                        System.IO.Directory.CreateDirectory(txtIcoUserDefined.Text)
                    Catch ex As Exception
                        MsgBox(String.Format(My.Resources.FailedToCreateDirectory, txtIcoUserDefined.Text), _
                               MsgBoxStyle.Critical, My.Resources.Error_)
                        Return False
                    End Try
                Else
                    ' if user just can't create directory or want to set some directory that does not exists
                    Return False
                End If

            End If
        End If

        Return True
    End Function

    Private Function StoreData() As Boolean

        Dim LocationValue As enmDatabaseLocations
        ' Select Case True takes the first checked option; if none of the three named ones is
        ' checked, the location becomes UserDefined.
        Select Case True
            Case optLocPrivate.Checked
                LocationValue = enmDatabaseLocations.Private
            Case optLocProgramFiles.Checked
                LocationValue = enmDatabaseLocations.ProgramFiles
            Case optLocShared.Checked
                LocationValue = enmDatabaseLocations.Shared
            Case Else
                LocationValue = enmDatabaseLocations.UserDefined
        End Select

        ' The file is moved only when the kind of location changed or, for UserDefined, the path
        ' text changed; editing the text while another option is selected moves nothing.
        If LocationValue <> My.Settings.StorageLocation OrElse _
           (LocationValue = enmDatabaseLocations.UserDefined AndAlso txtLocUserDefined.Text <> My.Settings.StorageUserDefinedLocation) Then
            ' change database location
            Dim CurrentPath, NewPath As String

            ' Both paths are computed before the settings are overwritten further down, so
            ' CurrentPath still reflects the saved location.
            CurrentPath = Misc.StorageLocation(My.Settings.StorageLocation, My.Settings.StorageUserDefinedLocation)
            NewPath = Misc.StorageLocation(LocationValue, txtLocUserDefined.Text)

            'move or keep database file
            Try
                ' When a file already exists at the target, Yes replaces it with a copy of the
                ' current one, No keeps it as the database to use, and any other answer aborts
                ' without changing settings.
                If System.IO.File.Exists(NewPath) Then
                    Select Case MsgBox(My.Resources.DoYouWantToUseContemporaryFileFromNewLoacation, _
                                       MsgBoxStyle.OkCancel Or MsgBoxStyle.Question Or MsgBoxStyle.AbortRetryIgnore, _
                                       My.Resources.CopyDatabase)

                        Case MsgBoxResult.Yes
                            System.IO.File.Delete(NewPath)
                            System.IO.File.Copy(CurrentPath, NewPath)

                        Case MsgBoxResult.No

                        Case Else
                            Return False
                    End Select
                Else
                    ' File.Copy here does not overwrite; any exception, such as a missing target
                    ' folder, is reported by the Catch below and returns False.
                    System.IO.File.Copy(CurrentPath, NewPath)
                End If
            Catch ex As Exception
                MsgBox(My.Resources.FailedToMoveDatabaseToNewLocation + vbCrLf + ex.Message, _
                       MsgBoxStyle.Critical, My.Resources.Error_)
                Return False
            End Try

            ' DefaultButton2 makes No the default, so accepting the default deletes the old file.
            If MsgBox(My.Resources.DoYouWantToKeepOldDatabase, MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, _
                      My.Resources.CopyDatabase) = MsgBoxResult.No Then
                Try
                    System.IO.File.Delete(CurrentPath)
                Catch ex As Exception
                    ' A failed delete only warns; the new location is still stored and the method
                    ' returns True.
                    MsgBox(My.Resources.OldFileWasNotDeletedDueToError + vbCrLf + ex.Message, MsgBoxStyle.Exclamation, My.Resources.Error_)
                End Try
            End If
        End If

        ' Reached both after a move and when nothing changed, so once validation passes and no
        ' step above returned False, these values are stored.
        My.Settings.StorageLocation = LocationValue
        My.Settings.StorageUserDefinedLocation = txtLocUserDefined.Text

        Select Case True
            Case optIcoPrivate.Checked
                My.Settings.IconLocation = enmDatabaseLocations.Private
            Case optIcoProgramFiles.Checked
                My.Settings.IconLocation = enmDatabaseLocations.ProgramFiles
            Case optIcoShared.Checked
                My.Settings.IconLocation = enmDatabaseLocations.Shared
            Case optIcoUserDefined.Checked
                My.Settings.IconLocation = enmDatabaseLocations.UserDefined
        End Select
        ' Stored whichever icon option is chosen, like the database path above.
        My.Settings.IconUserDefinedLocation = txtIcoUserDefined.Text

        Return True
    End Function

#End Region

#Region "User defined locations"
    Private Sub cmdLocBw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLocBw.Click
        ' The dialog starts at the current text, and the box is updated only on OK, so cancelling
        ' keeps the typed path.
        sfdLocBw.FileName = txtLocUserDefined.Text
        If sfdLocBw.ShowDialog() = DialogResult.OK Then
            txtLocUserDefined.Text = sfdLocBw.FileName
        End If
    End Sub

    Private Sub optIcoUserDefined_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optIcoUserDefined.CheckedChanged
        flpIcoBrowse.Enabled = optIcoUserDefined.Checked
    End Sub

#End Region


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If My.Application.IsNetworkDeployed Then
            ' Whether the program is network-deployed is decided once, at construction.
            lblClickOnce.Text = My.Resources.IsClickOnce
        Else
            lblClickOnce.Text = My.Resources.IsNotClickOnce
        End If

        Dim dbProgramFiles As Tools.IOt.Path, _
            dbUser As Tools.IOt.Path, _
            dbShared As Tools.IOt.Path
        dbProgramFiles = Misc.StorageLocation(enmDatabaseLocations.ProgramFiles, "")
        ' cmdPath_Click casts Tag back to Tools.IOt.Path, so this value must stay that type.
        ' Otherwise the cast fails inside the Try and the button silently does nothing.
        cmdDBProgramFiles.Tag = dbProgramFiles - 1
        totHelp.SetToolTip(cmdDBProgramFiles, dbProgramFiles.Path + vbCrLf + My.Resources.ClickForBrowse)

        dbUser = Misc.StorageLocation(enmDatabaseLocations.Private, "")
        cmdDBUser.Tag = dbUser - 1
        totHelp.SetToolTip(cmdDBUser, dbUser.Path + vbCrLf + My.Resources.ClickForBrowse)

        dbShared = Misc.StorageLocation(enmDatabaseLocations.Shared, "")
        cmdDBShared.Tag = dbShared - 1
        totHelp.SetToolTip(cmdDBShared, dbShared.Path + vbCrLf + My.Resources.ClickForBrowse)

        Dim iconProgramFiles As Tools.IOt.Path, _
            iconsUser As Tools.IOt.Path, _
            iconsShared As Tools.IOt.Path
        iconProgramFiles = Misc.IconsLocation(enmDatabaseLocations.ProgramFiles, "")
        ' The Tag keeps the path object itself; cmdPath_Click casts it back to Tools.IOt.Path and
        ' reads its Path.
        cmdIcoProgramFiles.Tag = iconProgramFiles
        totHelp.SetToolTip(cmdIcoProgramFiles, iconProgramFiles.Path + vbCrLf + My.Resources.ClickForBrowse)

        iconsUser = Misc.IconsLocation(enmDatabaseLocations.Private, "")
        cmdIcoUser.Tag = iconsUser
        totHelp.SetToolTip(cmdIcoUser, iconsUser.Path + vbCrLf + My.Resources.ClickForBrowse)

        iconsShared = Misc.IconsLocation(enmDatabaseLocations.Shared, "")
        cmdIcoShared.Tag = iconsShared
        totHelp.SetToolTip(cmdIcoShared, iconsShared.Path + vbCrLf + My.Resources.ClickForBrowse)


    End Sub

    Private Sub cmdPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdIcoProgramFiles.Click, cmdIcoUser.Click, _
                cmdIcoShared.Click, cmdDBProgramFiles.Click, _
                cmdDBUser.Click, cmdDBShared.Click

        ' Stays Nothing if neither registry lookup yields a folder, which makes the first
        ' Process.Start below fail and fall through to the plain open.
        Dim Command As String = Nothing
        Try
            ' GetValue returns Nothing when the key or value is absent, and Path.Combine then
            ' throws, which moves the lookup on to the machine-wide key.
            Command = System.IO.Path.Combine(CStr(My.Computer.Registry.GetValue( _
                "HKEY_CURRENT_USER\Software\Ghisler\Total Commander", _
                "InstallDir", Nothing)), "TOTALCMD.EXE")


        Catch
            Try

                Command = System.IO.Path.Combine(CStr(My.Computer.Registry.GetValue( _
                    "HKEY_LOCAL_MACHINE\Software\Ghisler\Total Commander", _
                    "InstallDir", Nothing)), "TOTALCMD.EXE")
            Catch
            End Try
        End Try

        Try
            ' The path is quoted so that spaces survive as one argument to the external program;
            ' on any failure, the path is handed to the shell directly, and if that fails too, the
            ' click does nothing.
            Process.Start(Command, """" + CType(CType(sender, Button).Tag, Tools.IOt.Path).Path + """")
        Catch
            Try
                Process.Start(CType(CType(sender, Button).Tag, Tools.IOt.Path).Path)
            Catch
            End Try
        End Try

    End Sub


    Private Sub cmdIcoBw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIcoBw.Click
        ' Same pattern as cmdLocBw_Click but with a folder browser, because the icon location is a
        ' directory, while the database location is a file name.
        fbdIcoLoc.SelectedPath = txtIcoUserDefined.Text
        If fbdIcoLoc.ShowDialog() = DialogResult.OK Then
            txtIcoUserDefined.Text = fbdIcoLoc.SelectedPath
        End If
    End Sub


End Class
