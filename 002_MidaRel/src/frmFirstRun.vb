' Runs a first-start wizard in which the user picks where the database file and the icons folder
' live, and stores the choices in My.Settings. The constructor detaches every designer tab page
' into Steps and shows one page at a time through the CurrentStep property. Next and Prev change
' that property. Its setter calls ChangeStep to check and apply the page being left before
' swapping pages, and StepChanged then updates the navigation buttons. The database page reuses or
' seeds a database file and tests a connection to it. The icons page creates the folder and copies
' existing icons into it.
#Region "Imports"

Imports Tools.IOt

#End Region

Public Class frmFirstRun

#Region "Private Variables"

    ''' <summary>
    ''' CurrentStep indexes are cast to this enum in ChangeStep, so the order of these values must
    ''' match the order of the pages in tabWiz.
    ''' </summary>
    Private Enum enmSteps
        Wellcome
        DatabaseLocation
        IconsLocation
    End Enum

    ''' <summary>
    ''' Every wizard page, indexed by step number; tabWiz holds at most one of them at a time.
    ''' </summary>
    Private Steps() As TabPage
    ''' <summary>
    ''' Set by Cancel and Finish just before they call Close, so that the FormClosing handler lets
    ''' their close through.
    ''' </summary>
    Private AllowClose As Boolean = False

#End Region

#Region "Events"

    Private Sub frmFirstRun_FormClosing(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                        Handles Me.FormClosing
        ' Only closes reported with CloseReason.None are blocked while the flag is False; closes
        ' with any other reason pass through.
        If Not AllowClose AndAlso e.CloseReason = CloseReason.None Then
            e.Cancel = True
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        AllowClose = True
        Me.Close()
    End Sub

    Private Sub cmdFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFinish.Click
        ' A caller checking DialogResult can tell Finish from Cancel, because Cancel leaves it
        ' unset.
        DialogResult = Windows.Forms.DialogResult.OK
        AllowClose = True
        Me.Close()
    End Sub

#End Region

#Region "Constructor"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ' Set text for texts
        rtbWellcome.Rtf = Global.My.Resources.WizardTexts.Wellcome
        rtbDatabase.Rtf = Global.My.Resources.WizardTexts.DBLocation
        rtbIco.Rtf = Global.My.Resources.WizardTexts.ICOLocation
        rtbCompleted.Rtf = Global.My.Resources.WizardTexts.Completed

        ' Set labels
        lblClickOnce.Text = If(My.Application.IsNetworkDeployed, My.Resources.Resources.IsClickOnce, My.Resources.Resources.IsNotClickOnce)
        lblClickOnce.Image = If(My.Application.IsNetworkDeployed, My.Resources.Resources.ClickOnce, My.Resources.Resources.NoClickOnce)
        lblIcoClickOnce.Text = lblClickOnce.Text
        lblIcoClickOnce.Image = lblClickOnce.Image
        ' Tells the user whether a database file already exists at the ProgramFiles storage
        ' location.
        lblMidaRelsdf.Text = If(CType(Misc.StorageLocation(enmDatabaseLocations.ProgramFiles, ""), Path).IsFile, _
                                 My.Resources.Resources.DatabaseFileProvided, _
                                 My.Resources.Resources.NoDatabaseFileProvided)

        ' Assemble tabs
        ReDim Steps(tabWiz.TabPages.Count - 1)
        For i As Integer = 0 To Steps.Length - 1
            Steps(i) = tabWiz.TabPages(i)
        Next
        tabWiz.TabPages.Clear()
        ' After the clear no tab is selected, so the getter returns -1. ChangeStep gets -1, falls
        ' to Case Else and returns True, and page 0 is shown.
        CurrentStep = enmSteps.Wellcome

        ' Checking optLocUserDefined here also runs its CheckedChanged handler, which sets the
        ' user-defined text box and browse button to match the saved choice.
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

        ' This runs after the Select so that a network-deployed install replaces the saved choice
        ' with Private and cannot pick ProgramFiles.
        If My.Application.IsNetworkDeployed Then
            optLocProgramFiles.Enabled = False
            optLocPrivate.Checked = True
            cmdDBProgramFiles.Enabled = False
        End If

        txtLocUserDefined.Text = My.Settings.StorageUserDefinedLocation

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

        If My.Application.IsNetworkDeployed Then
            optIcoProgramFiles.Enabled = False
            optIcoPrivate.Checked = True
            cmdIcoProgramFiles.Enabled = False
        End If

        txtIcoUserDefined.Text = My.Settings.IconUserDefinedLocation

        ' The button Tags hold Path objects that cmdPath_Click reads back. The database buttons
        ' store the result of the Path subtraction operator applied with 1, while the icon buttons
        ' store the folder Path itself.
        Dim dbProgram As Path = Misc.StorageLocation(enmDatabaseLocations.ProgramFiles, "")
        cmdDBProgramFiles.Tag = dbProgram - 1
        totHelp.SetToolTip(cmdDBProgramFiles, dbProgram.Path & vbCrLf & My.Resources.Resources.ClickForBrowse)
        Dim dbUser As Path = Misc.StorageLocation(enmDatabaseLocations.Private, "")
        cmdDBUser.Tag = dbUser - 1
        totHelp.SetToolTip(cmdDBUser, dbUser.Path & vbCrLf & My.Resources.Resources.ClickForBrowse)
        Dim dbShared As Path = Misc.StorageLocation(enmDatabaseLocations.Shared, "")
        cmdDBShared.Tag = dbShared - 1
        totHelp.SetToolTip(cmdDBShared, dbShared.Path & vbCrLf & My.Resources.Resources.ClickForBrowse)

        Dim icoProgram As Path = Misc.IconsLocation(enmDatabaseLocations.ProgramFiles, "")
        cmdIcoProgramFiles.Tag = icoProgram
        totHelp.SetToolTip(cmdIcoProgramFiles, icoProgram.Path & vbCrLf & My.Resources.Resources.ClickForBrowse)
        Dim icoUser As Path = Misc.IconsLocation(enmDatabaseLocations.Private, "")
        cmdIcoUser.Tag = icoUser
        totHelp.SetToolTip(cmdIcoUser, icoUser.Path & vbCrLf & My.Resources.Resources.ClickForBrowse)
        Dim icoShared As Path = Misc.IconsLocation(enmDatabaseLocations.Shared, "")
        cmdIcoShared.Tag = icoShared
        totHelp.SetToolTip(cmdIcoShared, icoShared.Path & vbCrLf & My.Resources.Resources.ClickForBrowse)
    End Sub

#End Region

#Region "Controls"

    Private Sub cmdLocBw_Click(sender As System.Object, e As System.EventArgs) Handles cmdLocBw.Click
        ' The save dialog opens on the current text, and the text changes only when the user
        ' confirms with OK.
        sfdLocBw.FileName = txtLocUserDefined.Text
        If sfdLocBw.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtLocUserDefined.Text = sfdLocBw.FileName
        End If
    End Sub

    Private Sub cmdPrev_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrev.Click
        ' The setter checks the page being left, so going back also applies and validates the
        ' current page's choice.
        CurrentStep -= 1
    End Sub

#End Region

#Region "Steps"

    ''' <summary>
    ''' The getter finds the index by reference among Steps and returns -1 when no page is selected.
    ''' The setter swaps the visible page only when ChangeStep accepts the step being left. A value
    ''' outside Steps would fail at Steps(value); StepChanged's button states keep values in range.
    ''' </summary>
    Private Property CurrentStep As Integer
        Get
            For i As Integer = 0 To Steps.Length - 1
                If tabWiz.SelectedTab Is Steps(i) Then
                    Return i
                End If
            Next
            Return -1
        End Get
        Set(value As Integer)
            If ChangeStep(CurrentStep, value) Then
                tabWiz.TabPages.Clear()
                tabWiz.TabPages.Add(Steps(value))
                StepChanged()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Checks and applies the choice on the page being left. Returning False keeps the user on that
    ''' page.
    ''' </summary>
    Private Function ChangeStep(current As enmSteps, [next] As enmSteps) As Boolean
        Select Case current
            Case enmSteps.DatabaseLocation
                'Change wellcome step
                Dim location As enmDatabaseLocations
                ' Select Case True takes the first checked option in this order; with none checked
                ' the user is told and stays on the page.
                Select Case True
                    Case optLocPrivate.Checked
                        location = enmDatabaseLocations.Private
                    Case optLocProgramFiles.Checked
                        location = enmDatabaseLocations.ProgramFiles
                    Case optLocShared.Checked
                        location = enmDatabaseLocations.Shared
                    Case optLocUserDefined.Checked
                        location = enmDatabaseLocations.UserDefined
                    Case Else
                        MsgBox(My.Resources.Resources.YouMustSelectALocationOfDatabase, _
                               MsgBoxStyle.Exclamation, My.Resources.Resources.NoLocationSelected)
                        Return False
                End Select
                ' Combines the chosen location with the user-defined text to get the database file
                ' path.
                Dim targetPath As String = Misc.StorageLocation(location, txtLocUserDefined.Text)
                ' An existing file is never overwritten; it is kept only if a connection to it
                ' succeeds.
                If IO.File.Exists(targetPath) Then
                    If Misc.TestConnection(targetPath) Then
                        My.Settings.StorageLocation = location
                        My.Settings.StorageUserDefinedLocation = txtLocUserDefined.Text
                        Return True
                    Else
                        MsgBox(My.Resources.Resources.TestConnectionToSelectedDatabaseFileFailed, MsgBoxStyle.Critical, My.Resources.Resources.ConnectionError)
                        Return False
                    End If
                Else
                    ' Picks a seed file. A non-network-deployed install uses the ProgramFiles
                    ' database if it exists. A network-deployed install uses the Private one if it
                    ' exists. Otherwise the empty template Misc.Emptysdf in the app domain's data
                    ' directory is used. For example, a network-deployed install choosing Shared
                    ' copies the existing Private file to the shared path.
                    Dim source As String
                    If Not My.Application.IsNetworkDeployed AndAlso IO.File.Exists(Misc.StorageLocation(enmDatabaseLocations.ProgramFiles, "")) Then
                        source = Misc.StorageLocation(enmDatabaseLocations.ProgramFiles, "")
                    ElseIf My.Application.IsNetworkDeployed AndAlso IO.File.Exists(Misc.StorageLocation(enmDatabaseLocations.Private, "")) Then
                        source = Misc.StorageLocation(enmDatabaseLocations.Private, "")
                    Else
                        source = CStr(New Path(AppDomain.CurrentDomain.GetData(Misc.DataDirectory).ToString()) + Misc.Emptysdf)
                    End If
                    Try
                        ' The target file is known not to exist here. Any failure, such as a
                        ' missing folder or no permission, shows the error and keeps the page.
                        IO.File.Copy(source, targetPath)
                    Catch ex As Exception
                        MsgBox(My.Resources.Resources.ErrorWhileCopyingDatabaseFile & vbNewLine & ex.Message & vbNewLine & _
                               My.Resources.Resources.CheckDestinationPermision, MsgBoxStyle.Critical, My.Resources.Resources.Error_)
                        Return False
                    End Try
                    ' Settings are written only after both the copy and the connection test
                    ' succeed.
                    If Misc.TestConnection(targetPath) Then
                        My.Settings.StorageLocation = location
                        My.Settings.StorageUserDefinedLocation = txtLocUserDefined.Text
                        Return True
                    Else
                        MsgBox(My.Resources.Resources.TestConnectionToSelectedDatabaseFileFailed, MsgBoxStyle.Critical, My.Resources.Resources.ConnectionError)
                        Return False
                    End If
                End If
            Case enmSteps.IconsLocation
                'Make icons directory
                Dim location As enmDatabaseLocations
                Select Case True
                    Case optIcoPrivate.Checked
                        location = enmDatabaseLocations.Private
                    Case optIcoProgramFiles.Checked
                        location = enmDatabaseLocations.ProgramFiles
                    Case optIcoShared.Checked
                        location = enmDatabaseLocations.Shared
                    Case optIcoUserDefined.Checked
                        location = enmDatabaseLocations.UserDefined
                    Case Else
                        MsgBox(My.Resources.Resources.YouMustSelectALocationOfDatabase, _
                               MsgBoxStyle.Exclamation, My.Resources.Resources.NoLocationSelected)
                        Return False
                End Select
                ' The folder is created when missing; if creation fails, the user stays on the
                ' page.
                Dim targetPath As String = Misc.IconsLocation(location, txtIcoUserDefined.Text)
                If Not IO.Directory.Exists(targetPath) Then
                    Try
                        IO.Directory.CreateDirectory(targetPath)
                    Catch ex As Exception
                        MsgBox(My.Resources.Resources.FailedToCreateIconsDirectory & vbNewLine & ex.Message, MsgBoxStyle.Critical, My.Resources.Resources.Error_)
                        Return False
                    End Try
                End If
                'Copy icons from old location
                Dim source As String = If(My.Application.IsNetworkDeployed, Misc.IconsLocation(enmDatabaseLocations.Private, ""), _
                                          Misc.IconsLocation(enmDatabaseLocations.ProgramFiles, ""))
                ' Icons are copied from the install's default folder (Private when
                ' network-deployed, ProgramFiles otherwise), unless the user picked that same
                ' location.
                If IO.Directory.Exists(source) AndAlso location <> If(My.Application.IsNetworkDeployed, enmDatabaseLocations.Private, enmDatabaseLocations.ProgramFiles) Then
                    Try
                        ' Copy returns False when some files failed. Yes lets the wizard continue
                        ' anyway, and No keeps the page.
                        If Not CType(source, Path).Copy(CType(targetPath, Path), True) Then
                            If MsgBox(My.Resources.Resources.ThereWereSomeErrorDuringCopyingIcons, _
                                      MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Resources.Resources.CopyIcons) = MsgBoxResult.No Then
                                Return False
                            End If
                        End If
                    Catch ex As Exception
                        ' An exception gets the same choice: Yes continues, and No keeps the page.
                        If MsgBox(My.Resources.Resources.ThereWasAnErrorDuringCopyingIcons & vbNewLine & ex.Message & vbNewLine & vbNewLine & _
                                  "Do you want to ignore it?", _
                                  MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Resources.Resources.CopyIcons) = MsgBoxResult.No Then
                            Return False
                        End If
                    End Try
                End If
                'Setup default values
                My.Settings.IconLocation = location
                My.Settings.IconUserDefinedLocation = txtIcoUserDefined.Text
                Return True
            ' The welcome page, any later page and the initial -1 are left without checks.
            Case Else
                Return True
        End Select
    End Function

    Private Sub cmdNext_Click(sender As System.Object, e As System.EventArgs) Handles cmdNext.Click
        CurrentStep += 1
    End Sub

    Private Sub optLocUserDefined_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optLocUserDefined.CheckedChanged
        txtLocUserDefined.Enabled = optLocUserDefined.Checked
        cmdLocBw.Enabled = optLocUserDefined.Checked
    End Sub

    ''' <summary>
    ''' Reads the index once and derives all three buttons from it. For example, with four pages at
    ''' index 3, Prev and Finish are enabled and Next is disabled; at index 0 only Next is enabled.
    ''' </summary>
    Private Sub StepChanged()
        Dim nCurrentStep As Integer = CurrentStep
        cmdPrev.Enabled = nCurrentStep > 0
        cmdNext.Enabled = nCurrentStep < Steps.Length - 1
        cmdFinish.Enabled = nCurrentStep = Steps.Length - 1
    End Sub

    ''' <summary>
    ''' Opens the folder stored in the clicked button's Tag, preferring an external file manager
    ''' found in the registry.
    ''' </summary>
    Private Sub cmdPath_Click(sender As System.Object, e As System.EventArgs) _
            Handles cmdDBProgramFiles.Click, cmdDBUser.Click, cmdDBShared.Click, cmdIcoProgramFiles.Click, cmdIcoUser.Click, cmdIcoShared.Click

        'Try to locate Total Commander
        Dim tc As String = Nothing
        Try
            ' GetValue returns Nothing when the key or value is missing, so Path.Combine throws
            ' and control moves on to the machine-wide key. If both lookups fail, tc stays
            ' Nothing.
            tc = IO.Path.Combine(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Ghisler\Total Commander", "InstallDir", Nothing), "TOTALCMD.EXE")
        Catch
            Try
                tc = IO.Path.Combine(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Ghisler\Total Commander", "InstallDir", Nothing), "TOTALCMD.EXE")
            Catch
            End Try
        End Try
        Try
            ' The path is quoted so that spaces survive as a single argument. If tc is Nothing or
            ' fails to start, the path is opened through the shell's default handler, and any
            ' error there is ignored.
            Process.Start(tc, """" & CType(CType(sender, Button).Tag, Path).Path & """")
        Catch
            Try
                Process.Start(CType(CType(sender, Button).Tag, Path).Path)
            Catch
            End Try
        End Try

    End Sub

    Private Sub cmdIcoBw_Click(sender As System.Object, e As System.EventArgs) Handles cmdIcoBw.Click
        ' The folder dialog starts at the current text, which changes only when the user confirms
        ' with OK.
        fbdIcons.SelectedPath = txtIcoUserDefined.Text
        If fbdIcons.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtIcoUserDefined.Text = fbdIcons.SelectedPath
        End If
    End Sub

    Private Sub optIcoUserDefined_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optIcoUserDefined.CheckedChanged
        ' The text box and browse button are usable only while the user-defined option is checked.
        txtIcoUserDefined.Enabled = optIcoUserDefined.Checked
        cmdIcoBw.Enabled = optIcoUserDefined.Checked
    End Sub

#End Region

End Class
