' Main window of a dictionary lookup tool that reads a SQL Server Compact database. The
' constructor tests the configured connection and, if that fails, offers to pick another .sdf
' file, saving it to settings when it opens. If no file works, the form closes itself during Load.
' LoadCombinations fills the language-pair combo, and choosing a pair resets the direction menu,
' icons and tree. Search fills the tree with matching words plus one level of translations and
' relations, and expanding a node adds the next level on demand.
Imports Tools

Public Class frmMain

#Region "Form actions"
    ''' <summary>
    ''' The dialog is modal, and the pair list is reloaded once it closes, whatever its result, so
    ''' pairs added by an import appear.
    ''' </summary>
    Private Sub tmiImportSimple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiImportSimple.Click
        With New ImportExport.frmSimple
            .ShowDialog()
        End With
        Me.LoadCombinations()
    End Sub
    ''' <summary>
    ''' Reloads only on OK, because settings can point the application at a different database.
    ''' </summary>
    Private Sub tmiSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiSettings.Click
        With New frmSettings
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.LoadCombinations()
            End If
        End With
    End Sub
    ''' <summary>
    ''' The resource format string receives four arguments in this order: application title,
    ''' version, L1 and L2.
    ''' </summary>
    Private Sub SetTitle(ByVal L1 As String, ByVal L2 As String, ByVal Icon As Icon)
        Me.Text = String.Format(My.Resources.ApplicationTitle, _
            My.Application.Info.Title, _
            My.Application.Info.Version, _
            L1, _
            L2)
        Me.Icon = Icon
    End Sub
#End Region

#Region "Init and connect"
    ''' <summary>
    ''' Set by the constructor when no database opens; the close itself waits for the Load event,
    ''' because the constructor runs before the form is shown.
    ''' </summary>
    Private CloseOnLoad As Boolean = False
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString & " " & VInfo

        ' On failure the pair list is never filled and the form closes in frmMain_Load.
        If Not Me.TestConnection Then
            Me.CloseOnLoad = True
        Else
            Me.LoadCombinations()
        End If
    End Sub
    ''' <summary>
    ''' Returns True when the configured connection opens. Otherwise it asks the user and, on OK,
    ''' repeats a file dialog until a chosen file opens or the user cancels. Cancelling either the
    ''' message box or the file dialog returns False.
    ''' </summary>
    Private Function TestConnection() As Boolean
        Dim vConnection As New Data.SqlServerCe.SqlCeConnection(My.Settings.ConnectionString)
        Try
            vConnection.Open()
            ' Only a test: the file is not kept open.
            vConnection.Close()
            Return True
        Catch vEx As Data.SqlServerCe.SqlCeException
            If MsgBox(String.Format(My.Resources.ErrorWhileTestingDatabaseConnection, vConnection.DataSource) & vbNewLine & _
                                    My.Resources.YouWillBeAskedForAnotherDatabaseFile & vbNewLine & vbNewLine & _
                                    My.Resources.ErrorDetail & vbNewLine & _
                                    vEx.Message, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, _
                      String.Format(My.Resources.ErrorWithAppName, My.Application.Info.Title)) = MsgBoxResult.Ok Then
                ' The loop is left only through a Return: a chosen file opened, or the dialog was
                ' cancelled; a failed open shows its error and reopens the dialog.
                Do
                    With New OpenFileDialog
                        .Title = My.Resources.SelectDatabaseFile
                        ' The filter uses the pipe to separate a description from its pattern, so
                        ' any pipe inside the resource text is replaced with a space to keep
                        ' exactly one description and pattern pair.
                        .Filter = String.Format(My.Resources.DatabaseFilesFilter, "*.sdf").Replace("|"c, " "c) + "|*.sdf"
                        ' The dialog starts at the path of the file that failed to open.
                        .FileName = vConnection.DataSource
                        If .ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' The chosen path is wrapped in single quotes in a new connection
                            ' string, replacing the connection object built from settings.
                            vConnection = New Data.SqlServerCe.SqlCeConnection(String.Format("Data Source ='{0}'", .FileName))
                            Try
                                vConnection.Open()
                                vConnection.Close()
                                ' The user-defined location is written and saved only after the
                                ' chosen file has opened successfully.
                                My.Settings.StorageLocation = enmDatabaseLocations.UserDefined
                                My.Settings.StorageUserDefinedLocation = .FileName
                                My.Settings.Save()
                                Return True
                            Catch ex As Exception
                                ' The message shows the error from the chosen file, whatever its kind.
                                MsgBox(My.Resources.ErrorWhileTestingConnectionToSelectedDatabase + vbNewLine + ex.Message, MsgBoxStyle.Critical, String.Format(My.Resources.ErrorWithAppName, My.Application.Info.Title))
                            End Try
                        Else
                            Return False
                        End If
                    End With
                Loop
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Refills the pair combo from the Combination table and enables or disables the search
    ''' controls to match.
    ''' </summary>
    Private Sub LoadCombinations()
        'Load available dictionaries
        Me.tscLanguages.Items.Clear()
        With New MidaRelDataTableAdapters.taCombination
            For Each nCombination As MidaRelData.CombinationRow In .GetData
                Me.tscLanguages.Items.Add(nCombination)
            Next
        End With

        'If there are some dictionaries avalilable, choose first
        'Otherwise, disable some controlls and display no dictionary found message
        If Me.tscLanguages.Items.Count > 0 Then
            Me.NoLangAvailableControlGroupEnabled = True
            ' Changing the selection changes the combo text, which runs tscLanguages_TextChanged
            ' to set up directions, icons and the window icon for the first pair.
            Me.tscLanguages.SelectedIndex = 0
            Me.tslAction.Text = My.Resources.Ready
        Else
            ' With no pairs, searching is impossible, so the search box, button, direction and
            ' pair combo are all disabled.
            Me.NoLangAvailableControlGroupEnabled = False
            Me.tslAction.Text = My.Resources.NoDictionaryAvailable
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables the four search-related controls together.
    ''' </summary>
    Private WriteOnly Property NoLangAvailableControlGroupEnabled() As Boolean
        Set(ByVal value As Boolean)
            Me.ttxSearch.Enabled = value
            Me.tsbSearch.Enabled = value
            Me.tslDirection.Enabled = value
            Me.tscLanguages.Enabled = value
        End Set
    End Property
    ''' <summary>
    ''' Resets everything tied to the selected pair. The direction always returns to Lang1 &gt;
    ''' Lang2, and old results are cleared because they belong to the previous pair.
    ''' </summary>
    Private Sub tscLanguages_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscLanguages.TextChanged
        With DirectCast(Me.tscLanguages.SelectedItem, MidaRelData.CombinationRow)
            'Set menu text (languages codes)
            Me.tmiDir12.Text = .Lang1Code & " > " & .Lang2Code
            Me.tmiDir21.Text = .Lang2Code & " > " & .Lang1Code
            Me.tmiDir12.Checked = True
            Me.tslDirection.Text = Me.tmiDir12.Text
            Me.tmiDir21.Checked = False

            'Clear tree and info fields
            Try
                Me.tvwMain.SuspendLayout()
                Me.tvwMain.Nodes.Clear()
            Finally
                Me.tvwMain.ResumeLayout()
            End Try
            Me.txtInfo.Text = ""
            Me.tslWordInfo.Text = ""

            'Clear and reload icons
            Me.imlWords.Images.RemoveByKey("Lng1")
            Try
                ' The icon file is the language code plus ".ico" in IconFolder; for a code "en" it
                ' would be IconFolder + "en.ico". Any failure to load falls back to the default
                ' resource icon and a text-only menu item.
                Me.imlWords.Images.Add("Lng1", New Drawing.Icon(IconFolder + (.Lang1Code & ".ico")))
                Me.tmiDir12.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Catch
                Me.imlWords.Images.Add("Lng1", My.Resources.Lng1DefaultIcon)
                Me.tmiDir12.DisplayStyle = ToolStripItemDisplayStyle.Text
            End Try
            Me.tmiDir12.Image = Me.imlWords.Images("Lng1")
            Me.imlWords.Images.RemoveByKey("Lng2")
            Try
                Me.imlWords.Images.Add("Lng2", New Drawing.Icon(IconFolder + (.Lang2Code & ".ico")))
                Me.tmiDir21.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Catch
                Me.imlWords.Images.Add("Lng2", My.Resources.Lng2DefaultIcon)
                Me.tmiDir21.DisplayStyle = ToolStripItemDisplayStyle.Text
            End Try
            Me.tmiDir21.Image = Me.imlWords.Images("Lng2")
            Me.tslDirection.Image = Me.tmiDir12.Image
            ' The direction button copies the Lang1 > Lang2 item, matching the reset direction
            ' above.
            Me.tslDirection.DisplayStyle = Me.tmiDir12.DisplayStyle
        End With
        Me.SetWindowIcon()
    End Sub
    ''' <summary>
    ''' Shared by both direction items and the direction button. Both check marks are flipped, so
    ''' the one left checked is always the opposite of before, even when the click was on the
    ''' already checked item.
    ''' </summary>
    Private Sub tmiDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiDir12.Click, tmiDir21.Click, tslDirection.Click
        ' A click on the arrow part of the split button only opens its menu and must not switch
        ' the direction.
        If sender Is Me.tslDirection AndAlso Me.tslDirection.DropDownButtonPressed Then Exit Sub

        Me.tmiDir12.Checked = Not Me.tmiDir12.Checked
        Me.tmiDir21.Checked = Not Me.tmiDir21.Checked

        If Me.tmiDir12.Checked Then
            Me.tslDirection.Text = Me.tmiDir12.Text
            Me.tslDirection.Image = Me.tmiDir12.Image
            Me.tslDirection.DisplayStyle = Me.tmiDir12.DisplayStyle
        Else
            Me.tslDirection.Text = Me.tmiDir21.Text
            Me.tslDirection.Image = Me.tmiDir21.Image
            Me.tslDirection.DisplayStyle = Me.tmiDir21.DisplayStyle
        End If

        'Clear tree and info fields
        Try
            Me.tvwMain.SuspendLayout()
            Me.tvwMain.Nodes.Clear()
        Finally
            Me.tvwMain.ResumeLayout()
        End Try
        Me.txtInfo.Text = ""
        Me.tslWordInfo.Text = ""

        'Change icons and image
        Me.SetWindowIcon()
    End Sub
    ''' <summary>
    ''' The window icon follows the source language of the current direction: Lang1Code when
    ''' tmiDir12 is checked, otherwise Lang2Code. The application icon is used when there is no
    ''' selection or the file cannot be loaded.
    ''' </summary>
    Private Sub SetWindowIcon()
        If Not Me.tscLanguages.SelectedItem Is Nothing Then
            With DirectCast(Me.tscLanguages.SelectedItem, MidaRelData.CombinationRow)
                Try
                    Me.Icon = New Drawing.Icon(IconFolder + (VisualBasic.iif(Of String)(Me.tmiDir12.Checked, .Lang1Code, .Lang2Code) & ".ico"))
                Catch
                    Me.Icon = My.Resources.MidaRelIcon
                End Try
            End With
        Else
            Me.Icon = My.Resources.MidaRelIcon
        End If
    End Sub
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Performs the close requested by the constructor when no database connection could be
        ' made.
        If Me.CloseOnLoad Then Me.Close()
    End Sub
#End Region

#Region "Search"
    Private Sub tsbSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSearch.Click
        Me.Search()
    End Sub
    ''' <summary>
    ''' Clears the tree and fills it with the rows returned for the typed text in the current
    ''' direction. Each match becomes a top node whose children are its translations and relations;
    ''' deeper levels are added by tvwMain_AfterExpand.
    ''' </summary>
    Private Sub Search()
        Try
            'For notifications
            Me.tslAction.Text = My.Resources.Searching

            'Prepare directions and play with cursor
            Me.Cursor = Cursors.WaitCursor
            ' Lets the status text and wait cursor repaint before the query blocks the UI thread.
            My.Application.DoEvents()
            Me.tvwMain.SuspendLayout()
            Me.tvwMain.Nodes.Clear()
            Dim tHostLanguageCode As String
            Dim tLang1Code As String
            Dim tLang2Code As String
            With DirectCast(Me.tscLanguages.SelectedItem, MidaRelData.CombinationRow)
                ' The host language is always Lang1 of the pair, whatever the direction, so a
                ' node's "Lng1" or "Lng2" icon shows the word's language within the pair, not
                ' search side.
                tHostLanguageCode = .Lang1Code
                If Me.tmiDir12.Checked Then
                    tLang1Code = .Lang1Code
                    tLang2Code = .Lang2Code
                Else
                    tLang1Code = .Lang2Code
                    tLang2Code = .Lang1Code
                End If
            End With

            'Get data
            Dim tWords As MidaRelData.WordDataTable = Me.taWord.GetBySearch(tLang1Code, tLang2Code, Me.ttxSearch.Text, MidaRelDataTableAdapters.taWord.SearchMode.Begins)
            For Each tWord As MidaRelData.WordRow In tWords
                'Create word node
                Dim tWordNode As TreeNode = Me.tvwMain.Nodes.Add(tWord.Native)
                ' For a pair en/de, a word whose LngCode is "de" gets "Lng2" in either direction.
                tWordNode.ImageKey = VisualBasic.iif(Of String)(tWord.LngCode = tHostLanguageCode, "Lng1", "Lng2")
                tWordNode.SelectedImageKey = tWordNode.ImageKey
                ' The Tag keeps the row so tvwMain_AfterExpand and tvwMain_AfterSelect can read it
                ' later.
                tWordNode.Tag = tWord

                'Translations
                For Each tTranslated As MidaRelData.WordRow In tWord.GetTranslations
                    Me.AddWord(tWordNode, tTranslated, tHostLanguageCode)
                Next

                'Relations
                ' - Phrases
                For Each tPhrase As MidaRelData.WordRow In tWord.GetRelations(MidaRel.ImportExport.enmRelation.Phrase, False)
                    Me.AddWord(tWordNode, tPhrase, tHostLanguageCode, "Phrase")
                Next

                ' - See also
                For Each tSeeAlso As MidaRelData.WordRow In tWord.GetRelations(MidaRel.ImportExport.enmRelation.SeeAlso, False)
                    Me.AddWord(tWordNode, tSeeAlso, tHostLanguageCode, "SeeAlso")
                Next

                ' - Inverted phrases
                For Each tPhraseInverted As MidaRelData.WordRow In tWord.GetRelations(MidaRel.ImportExport.enmRelation.Phrase, True)
                    Me.AddWord(tWordNode, tPhraseInverted, tHostLanguageCode, "PhraseBack")
                Next

                ' - Inverted see also
                For Each tSeeAlsoInverted As MidaRelData.WordRow In tWord.GetRelations(MidaRel.ImportExport.enmRelation.SeeAlso, True)
                    Me.AddWord(tWordNode, tSeeAlsoInverted, tHostLanguageCode, "SeeAlsoBack")
                Next
            Next

            If Me.tvwMain.Nodes.Count > 0 Then
                'Expand first node
                If Me.tvwMain.Nodes(0).Nodes.Count > 0 Then
                    Me.tvwMain.Nodes(0).Expand()
                    Me.tvwMain.SelectedNode = Me.tvwMain.Nodes(0).Nodes(0)
                Else
                    Me.tvwMain.SelectedNode = Me.tvwMain.Nodes(0)
                End If
            Else
                'No words found
                'Display message
                Dim tNode As TreeNode = Me.tvwMain.Nodes.Add(My.Resources.NothingFound)
                ' This placeholder node has no Tag, so selecting it clears the note in
                ' tvwMain_AfterSelect.
                tNode.ImageKey = "Nothing"
                tNode.SelectedImageKey = tNode.ImageKey
            End If

        Finally
            'Restore control
            Me.tvwMain.ResumeLayout()
            ' The Finally block restores layout, cursor and status even if the query throws; the
            ' exception itself still propagates.
            Me.Cursor = Cursors.Default

            'For notifications
            Me.tslAction.Text = My.Resources.Ready

            'Ensure top node is visible
            If Not Me.tvwMain.SelectedNode Is Nothing Then Me.tvwMain.SelectedNode.EnsureVisible()
        End Try
    End Sub
    ''' <summary>
    ''' Adds Source as a child of Target and returns the new node. An empty ImgKey picks "Lng1" or
    ''' "Lng2" by comparing the row's language with Lang1; any other key, such as "Phrase", is used
    ''' as given.
    ''' </summary>
    Private Function AddWord(ByVal Target As TreeNode, ByVal Source As MidaRelData.WordRow, ByVal Lang1 As String, Optional ByVal ImgKey As String = "") As TreeNode
        Dim tWordNode As TreeNode = Target.Nodes.Add(Source.Native)
        tWordNode.Tag = Source
        If ImgKey = "" Then
            tWordNode.ImageKey = VisualBasic.iif(Of String)(Source.LngCode = Lang1, "Lng1", "Lng2")
        Else
            tWordNode.ImageKey = ImgKey
        End If
        tWordNode.SelectedImageKey = tWordNode.ImageKey
        Return tWordNode
    End Function
#End Region

#Region "Details"
    ''' <summary>
    ''' Fills on demand the level below the expanded node: each child that holds a WordRow and has
    ''' no children yet gets its translations and relations, so it can in turn be expanded.
    ''' </summary>
    Private Sub tvwMain_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwMain.AfterExpand
        Try
            Me.tslAction.Text = My.Resources.Expanding

            ' Refresh repaints the status strip at once, since nothing else lets it paint before
            ' the loop.
            Me.Cursor = Cursors.WaitCursor : Me.stsStatus.Refresh()
            Dim tHostLanguageCode As String = DirectCast(Me.tscLanguages.SelectedItem, MidaRelData.CombinationRow).Lang1Code
            For Each tThisNode As TreeNode In e.Node.Nodes
                ' The Nodes.Count = 0 test keeps repeated expansions from adding the same children
                ' twice.
                If Not tThisNode.Tag Is Nothing AndAlso TypeOf (tThisNode.Tag) Is MidaRelData.WordRow AndAlso tThisNode.Nodes.Count = 0 Then
                    With DirectCast(tThisNode.Tag, MidaRelData.WordRow)
                        'Translations
                        For Each tTranslated As MidaRelData.WordRow In .GetTranslations
                            Me.AddWord(tThisNode, tTranslated, tHostLanguageCode, "")
                        Next

                        'Relations
                        ' - Phrases
                        For Each tPhrase As MidaRelData.WordRow In .GetRelations(MidaRel.ImportExport.enmRelation.Phrase, False)
                            Me.AddWord(tThisNode, tPhrase, tHostLanguageCode, "Phrase")
                        Next

                        ' - See also
                        For Each tSeeAlso As MidaRelData.WordRow In .GetRelations(MidaRel.ImportExport.enmRelation.SeeAlso, False)
                            Me.AddWord(tThisNode, tSeeAlso, tHostLanguageCode, "SeeAlso")
                        Next

                        ' - Inverted phrases
                        For Each tPhraseInverted As MidaRelData.WordRow In .GetRelations(MidaRel.ImportExport.enmRelation.Phrase, True)
                            Me.AddWord(tThisNode, tPhraseInverted, tHostLanguageCode, "PhraseBack")
                        Next

                        ' - Inverted see also
                        For Each tSeeAlsoInverted As MidaRelData.WordRow In .GetRelations(MidaRel.ImportExport.enmRelation.SeeAlso, True)
                            Me.AddWord(tThisNode, tSeeAlsoInverted, tHostLanguageCode, "SeeAlsoBack")
                        Next
                    End With
                End If
            Next
        Finally
            Me.Cursor = Cursors.Default

            Me.tslAction.Text = My.Resources.Ready
        End Try
    End Sub
    Private Sub tvwMain_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwMain.AfterSelect
        ' Only nodes carrying a WordRow have a note; for others the note box is cleared, while
        ' tslWordInfo keeps its previous text.
        If Not e.Node.Tag Is Nothing AndAlso TypeOf (e.Node.Tag) Is MidaRelData.WordRow Then
            With DirectCast(e.Node.Tag, MidaRelData.WordRow)
                Me.txtInfo.Text = .Note
                ' A Lang of 1 shows Name1 of the row's dictionary; any other value shows Name2.
                If .Lang = 1 Then
                    Me.tslWordInfo.Text = .GetDictionary.Name1
                Else
                    Me.tslWordInfo.Text = .GetDictionary.Name2
                End If
            End With
        Else
            Me.txtInfo.Text = ""
        End If

    End Sub
#End Region
End Class
