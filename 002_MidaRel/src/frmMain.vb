' Main dictionary window. On construction it checks that the configured SQL Server CE file opens,
' offering to pick another .sdf file and saving that choice. It then fills the language-pair combo
' and restores the saved search mode. Choosing a pair resets the direction items and loads the
' "Lng1"/"Lng2" icons into imlWords. A search fills tvwMain with one node per matching word, each
' holding its WordRow in Tag with child nodes for translations and relations; expanding a node
' fills the next level. The direction comes from which of tmiDir12/tmiDir21 is checked, tsbNative
' picks native or Latin text, and CloseOnLoad carries a failed connection test from the
' constructor to Load.
Imports Tools.IOt
Imports MidaRel.ImportExport
Imports MidaRel.My.Resources
Imports System.Data.SqlServerCe

Partial Public Class frmMain

    ''' <summary>
    ''' The pairs are reloaded however the import dialog was closed, so pairs added by the import
    ''' appear in the combo.
    ''' </summary>
    Private Sub tmiImportSimple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiImportSimple.Click
        Dim F As New MidaRel.ImportExport.frmSimple
        F.ShowDialog()
        LoadCombinations()
    End Sub

    ''' <summary>
    ''' Unlike the import, the pairs are reloaded only when the settings dialog returns OK.
    ''' </summary>
    Private Sub tmiSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiSettings.Click
        Using F As New frmSettings
            If F.ShowDialog() = Windows.Forms.DialogResult.OK Then
                LoadCombinations()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The title comes from the ApplicationTitle format resource, filled with the application
    ''' title, version, L1 and L2 in that order.
    ''' </summary>
    Private Sub SetTitle(ByVal L1 As String, ByVal L2 As String, ByVal Icon As Drawing.Icon)
        Me.Text = String.Format(Resources.ApplicationTitle, My.Application.Info.Title, My.Application.Info.Version, L1, L2)
        Me.Icon = Icon
    End Sub

    ''' <summary>
    ''' Set by the constructor when no usable database was found; frmMain_Load reads it and closes
    ''' the form.
    ''' </summary>
    Private CloseOnLoad As Boolean = False


    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent() 
        ' Mono sizes a tool strip text box by its text, so an empty search box would have no width.
        ttxSearch.TextBox.MinimumSize = ttxSearch.Size

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString & " " & VInfo
        ' On failure the pairs are not loaded and the search mode is not restored, so the combo
        ' stays empty until the form closes in Load.
        If Not TestConnection() Then
            CloseOnLoad = True
            Exit Sub
        End If
        LoadCombinations()
        ' The setter goes through tmiSrch_Click, which checks the matching menu item and writes
        ' the mode back to My.Settings.
        SearchType = My.Settings.SearchMode
    End Sub

    ''' <summary>
    ''' Returns True when the configured file opens, or when the user picks a file that opens.
    ''' Returns False when the user cancels the message box or the file dialog. Only a
    ''' SqlCeException on the first attempt leads to the prompt; any other exception from that
    ''' attempt leaves this method unhandled.
    ''' </summary>
    Private Function TestConnection() As Boolean

        Dim cn As New SqlCeConnection(My.Settings.ConnectionString)
        Try
            cn.Open()
            ' Only a test: the file is not kept open.
            cn.Close()
            Return True
        Catch ex As SqlCeException
            If MsgBox(String.Format(Resources.ErrorWhileTestingDatabaseConnection, cn.DataSource) & vbNewLine _
                      & Resources.YouWillBeAskedForAnotherDatabaseFile & vbNewLine & vbNewLine _
                      & Resources.ErrorDetail & vbNewLine _
                      & ex.Message, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, String.Format(Resources.ErrorWithAppName, My.Application.Info.Title)) = MsgBoxResult.Ok Then
                ' Repeats until a chosen file opens (True) or the file dialog is cancelled
                ' (False); each failed file shows a message and reopens the dialog.
                Do
                    Dim OFD As New OpenFileDialog
                    OFD.Title = Resources.SelectDatabaseFile
                    ' Pipes in the localized description are turned into spaces so they cannot
                    ' split the filter, then the pattern is appended; a description "A|B" becomes
                    ' "A B|*.sdf".
                    OFD.Filter = String.Format(Resources.DatabaseFilesFilter, "*.sdf").Replace("|"c, " "c) & "|*.sdf"
                    ' The dialog starts at the file that just failed.
                    OFD.FileName = cn.DataSource
                    If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The new connection string holds only the Data Source, with the chosen
                        ' path in quotes.
                        cn = New SqlCeConnection(String.Format("Data Source =""{0}""", OFD.FileName))
                        Try
                            cn.Open()
                            cn.Close()
                            ' The choice is stored as a user-defined location and saved only after
                            ' the file has opened, so a failing file is never remembered.
                            My.Settings.StorageLocation = enmDatabaseLocations.UserDefined
                            My.Settings.StorageUserDefinedLocation = OFD.FileName
                            My.Settings.Save()
                            Return True
                        Catch exInner As Exception
                            ' The message shows the error from the chosen file, whatever its kind,
                            ' rather than the first one.
                            MsgBox(ErrorWhileTestingConnectionToSelectedDatabase & vbNewLine & exInner.Message, MsgBoxStyle.Critical, String.Format(Resources.ErrorWithAppName, My.Application.Info.Title))
                        End Try
                    Else
                        Return False
                    End If
                Loop
            End If
            ' Reached when the user answers Cancel to the first error message.
            Return False
        End Try
    End Function

#Region " LOAD Combinations "
    ''' <summary>
    ''' Rebuilds the pair combo from taCombination, adding each CombinationRow itself as an item so
    ''' later handlers can cast SelectedItem back to the row.
    ''' </summary>
    Private Sub LoadCombinations()
        tscLanguages.Items.Clear()
        Dim t As New MidaRelDataTableAdapters.taCombination
        For Each c As MidaRelData.CombinationRow In t.GetData
            tscLanguages.Items.Add(c)
        Next
        ' With no pairs, the selection handler is not raised and the search controls stay
        ' disabled, so Search cannot run without a selected pair.
        If tscLanguages.Items.Count > 0 Then
            NoLangAvailableControlGroupEnabled = True
            ' Selecting index 0 raises tscLanguages_SelectedIndexChanged, which sets up the direction
            ' items, icons and window icon.
            tscLanguages.SelectedIndex = 0
            tslAction.Text = Ready
        Else
            NoLangAvailableControlGroupEnabled = False
            tslAction.Text = NoDictionaryAvailable
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables together the four toolbar controls that need a selected pair, the pair
    ''' combo among them.
    ''' </summary>
    Private WriteOnly Property NoLangAvailableControlGroupEnabled() As Boolean
        Set(ByVal Value As Boolean)
            ttxSearch.Enabled = Value
            tsbSearch.Enabled = Value
            tslDirection.Enabled = Value
            tscLanguages.Enabled = Value
        End Set
    End Property
#End Region

#Region " Combination Changed (tscLanguages_SelectedIndexChanged) "
    ''' <summary>
    ''' Resets the direction to Lang1 &gt; Lang2, clears results and info, and reloads the "Lng1"
    ''' and "Lng2" images in imlWords from the language-code icon files in IconFolder; tree nodes
    ''' refer to these keys.
    ''' </summary>
    Private Sub tscLanguages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscLanguages.SelectedIndexChanged
        ' Items.Clear in LoadCombinations leaves no pair selected.
        If tscLanguages.SelectedItem Is Nothing Then Exit Sub
        With CType(tscLanguages.SelectedItem, MidaRelData.CombinationRow)
            tmiDir12.Text = .Lang1Code & " > " & .Lang2Code
            tmiDir21.Text = .Lang2Code & " > " & .Lang1Code
            tmiDir12.Checked = True
            tslDirection.Text = tmiDir12.Text
            tmiDir21.Checked = False
            Try
                tvwMain.SuspendLayout()
                tvwMain.Nodes.Clear()
                NoNodeSelected()
            Finally
                tvwMain.ResumeLayout()
            End Try
            txtInfo.Text = ""
            tslWordInfo.Text = ""
            ' The old image is removed before adding so the key "Lng1" names only the current
            ' pair's first language.
            imlWords.Images.RemoveByKey("Lng1")
            Try
                imlWords.Images.Add("Lng1", New Drawing.Icon(CStr(IconFolder + (.Lang1Code & ".ico"))))
                tmiDir12.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Catch
                imlWords.Images.Add("Lng1", My.Resources.Lng1DefaultIcon)
                tmiDir12.DisplayStyle = ToolStripItemDisplayStyle.Text
            End Try
            ' Taken from the image list so the menu item and the tree nodes show the same icon.
            tmiDir12.Image = imlWords.Images("Lng1")
            imlWords.Images.RemoveByKey("Lng2")
            Try
                imlWords.Images.Add("Lng2", New Drawing.Icon(CStr(IconFolder + (.Lang2Code & ".ico"))))
                tmiDir21.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Catch
                imlWords.Images.Add("Lng2", My.Resources.Lng2DefaultIcon)
                tmiDir21.DisplayStyle = ToolStripItemDisplayStyle.Text
            End Try
            tmiDir21.Image = imlWords.Images("Lng2")
            ' The direction button mirrors the Lang1 > Lang2 item that was just checked.
            tslDirection.Image = tmiDir12.Image
            tslDirection.DisplayStyle = tmiDir12.DisplayStyle
        End With
        SetWindowIcon()
    End Sub
#End Region

#Region " Change serach direction (tmiDir_Click) "
    ''' <summary>
    ''' Handles both menu items, the direction button and Ctrl+A. Each accepted call flips both
    ''' checked states, whichever item was clicked, so exactly one stays checked as long as exactly
    ''' one was checked before.
    ''' </summary>
    Private Sub tmiDir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmiDir12.Click, tmiDir21.Click, tslDirection.Click
        ' Pressing the button's drop-down part only opens the menu and must not flip the
        ' direction.
        If sender Is tslDirection AndAlso tslDirection.DropDownButtonPressed Then Exit Sub
        tmiDir12.Checked = Not tmiDir12.Checked
        tmiDir21.Checked = Not tmiDir21.Checked
        If tmiDir12.Checked Then
            tslDirection.Text = tmiDir12.Text
            tslDirection.Image = tmiDir12.Image
            tslDirection.DisplayStyle = tmiDir12.DisplayStyle
        Else
            tslDirection.Text = tmiDir21.Text
            tslDirection.Image = tmiDir21.Image
            tslDirection.DisplayStyle = tmiDir21.DisplayStyle
        End If
        ' The shown results belong to the other direction, so they are cleared and a new search is
        ' needed.
        Try
            tvwMain.SuspendLayout()
            tvwMain.Nodes.Clear()
            NoNodeSelected()
        Finally
            tvwMain.ResumeLayout()
        End Try
        txtInfo.Text = ""
        tslWordInfo.Text = ""
        SetWindowIcon()
    End Sub

    ''' <summary>
    ''' The window icon is the icon of the current source language: Lang1Code when tmiDir12 is
    ''' checked, otherwise Lang2Code. If that file fails to load, or no pair is selected, the
    ''' application icon is used.
    ''' </summary>
    Private Sub SetWindowIcon()
        If tscLanguages.SelectedItem IsNot Nothing Then
            With CType(tscLanguages.SelectedItem, MidaRelData.CombinationRow)
                Try
                    Me.Icon = New Drawing.Icon(CStr(IconFolder + (If(tmiDir12.Checked, .Lang1Code, .Lang2Code) & ".ico")))
                Catch
                    Me.Icon = My.Resources.MidaRelIcon
                End Try
            End With

        Else
            Icon = My.Resources.MidaRelIcon
        End If
    End Sub

#End Region

#Region " OnLoad (frmMain_Load) "
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing is done here rather than in the constructor, which only sets the flag.
        If CloseOnLoad Then Me.Close() : Exit Sub
        ' Puts the caret in the search box so the user can type at once.
        ttxSearch.Select()
    End Sub
#End Region

#Region " OnClick Search (tsbSearch_Click) "
    Private Sub tsbSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSearch.Click
        Search()
        ' Focus moves to the results so arrow keys browse them straight away.
        tvwMain.Select()
    End Sub
#End Region

#Region " NoNodeSelected "
    ''' <summary>
    ''' Clears the word info label, its image, the type label and the note text.
    ''' </summary>
    Private Sub NoNodeSelected()
        tslWordInfo.Text = ""
        tslType.Visible = False
        tslWordInfo.Image = Nothing
        txtInfo.Text = ""
    End Sub
#End Region

#Region " Function Search (Search) "
    ''' <summary>
    ''' Needs a selected pair; the search controls are disabled when none is loaded. Results and the
    ''' selection are rebuilt from scratch. The Finally block restores cursor, status and layout
    ''' even when the query throws, and the exception still propagates.
    ''' </summary>
    Private Sub Search()
        Try
            tslAction.Text = Searching
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            ' Lets the status text and wait cursor repaint before the query blocks the UI thread.
            My.Application.DoEvents()
            tvwMain.SuspendLayout()
            tvwMain.Nodes.Clear()
            NoNodeSelected()
            Dim Lang1Code As String
            Dim FromLng As String
            Dim ToLng As String
            With CType(tscLanguages.SelectedItem, MidaRelData.CombinationRow)
                ' Lang1Code is kept apart from FromLng because node icons follow the pair's first
                ' language, not the search direction.
                Lang1Code = .Lang1Code
                If tmiDir12.Checked Then
                    FromLng = .Lang1Code
                    ToLng = .Lang2Code
                Else
                    FromLng = .Lang2Code
                    ToLng = .Lang1Code
                End If
            End With
            Dim tbl As MidaRelData.WordDataTable
            ' The native-script button chooses which query runs as well as which text is shown.
            If tsbNative.Checked Then
                tbl = taWord.GetBySearch(FromLng, ToLng, ttxSearch.Text, SearchType)
            Else
                tbl = taWord.GetBySearchLatin(FromLng, ToLng, ttxSearch.Text, SearchType)
            End If

            For Each row As MidaRelData.WordRow In tbl
                ' Latin text is shown only when it is non-empty and native mode is off; otherwise
                ' the native text is used.
                Dim WordNode As TreeNode = tvwMain.Nodes.Add(If(row.Latin <> "" AndAlso Not tsbNative.Checked, row.Latin, row.Native))
                ' For a pair en/de, a row with LngCode "de" gets "Lng2" in either direction.
                WordNode.ImageKey = If(row.LngCode = Lang1Code, "Lng1", "Lng2")
                WordNode.SelectedImageKey = WordNode.ImageKey
                WordNode.Tag = row

                ' Children are added one level deep now; grandchildren are added by
                ' tvwMain_AfterExpand when this node is expanded.
                For Each trans As MidaRelData.WordRow In row.GetTranslations
                    AddWord(WordNode, trans, Lang1Code)
                Next

                For Each Phrase As MidaRelData.WordRow In row.GetRelations(enmRelation.Phrase, False)
                    AddWord(WordNode, Phrase, Lang1Code, "Phrase")
                Next

                For Each SeeAlso As MidaRelData.WordRow In row.GetRelations(enmRelation.SeeAlso, False)
                    AddWord(WordNode, SeeAlso, Lang1Code, "SeeAlso")
                Next
                ' Calls with True as the second argument are drawn with the "PhraseBack" and
                ' "SeeAlsoBack" images to keep them apart from the False calls above.
                For Each PhrasesBack As MidaRelData.WordRow In row.GetRelations(enmRelation.Phrase, True)
                    AddWord(WordNode, PhrasesBack, Lang1Code, "PhraseBack")
                Next

                For Each SeeAlsoBack As MidaRelData.WordRow In row.GetRelations(enmRelation.SeeAlso, True)
                    AddWord(WordNode, SeeAlsoBack, Lang1Code, "SeeAlsoBack")
                Next
            Next

            ' When the first result has children it is expanded (which fills its grandchildren)
            ' and its first child is selected; otherwise the result itself is selected.
            If tvwMain.Nodes.Count > 0 Then
                If tvwMain.Nodes(0).Nodes.Count > 0 Then
                    tvwMain.Nodes(0).Expand()
                    tvwMain.SelectedNode = tvwMain.Nodes(0).Nodes(0)
                Else
                    tvwMain.SelectedNode = tvwMain.Nodes(0)
                End If
            Else
                ' This message node has no Tag, so selecting it takes the else branch of
                ' tvwMain_AfterSelect and expanding skips it.
                Dim NoneMessage As TreeNode = tvwMain.Nodes.Add(NothingFound)
                NoneMessage.ImageKey = "Nothing"
                NoneMessage.SelectedImageKey = NoneMessage.ImageKey
            End If
        Finally
            tvwMain.ResumeLayout()
            Me.Cursor = Windows.Forms.Cursors.Default
            tslAction.Text = Ready
            ' Runs after layout resumes so scrolling uses the final node positions.
            If tvwMain.SelectedNode IsNot Nothing Then tvwMain.SelectedNode.EnsureVisible()
        End Try
    End Sub
#End Region

#Region " Add Word (AddWord) "
    ''' <summary>
    ''' Adds one child under Target and returns it. Its Tag holds the row so later expand, select
    ''' and script handlers can read it. An empty ImgKey picks the language icon by comparing
    ''' LngCode with Lang1; any other key names a relation icon.
    ''' </summary>
    Private Function AddWord(ByVal Target As TreeNode, ByVal Source As MidaRelData.WordRow, ByVal Lang1 As String, Optional ByVal ImgKey As String = "") As TreeNode
        Dim S As String = Source.Native
        If Source.Latin <> "" AndAlso Not tsbNative.Checked Then S = Source.Latin
        AddWord = Target.Nodes.Add(S)
        AddWord.Tag = Source
        If ImgKey = "" Then
            AddWord.ImageKey = If(Source.LngCode = Lang1, "Lng1", "Lng2")
        Else
            AddWord.ImageKey = ImgKey
        End If
        AddWord.SelectedImageKey = AddWord.ImageKey
    End Function

#End Region

#Region " Expanding (tvwMain_AfterExpand) "
    ''' <summary>
    ''' For each child of the expanded node that holds a WordRow and has no children yet, adds that
    ''' word's translations and relations, keeping one filled level below what is visible. The Count
    ''' = 0 check stops a second expand from adding duplicates; a word with no relations is queried
    ''' again on every expand.
    ''' </summary>
    Private Sub tvwMain_AfterExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwMain.AfterExpand
        Try
            tslAction.Text = Expanding
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            ' Forces the status strip to repaint so "Expanding" shows before the queries run.
            stsStatus.Refresh()
            ' Icons follow the pair selected now, so the combo must still hold a CombinationRow
            ' when a node expands.
            Dim Lang1Code As String = CType(tscLanguages.SelectedItem, MidaRelData.CombinationRow).Lang1Code
            For Each node As TreeNode In e.Node.Nodes
                If node.Tag IsNot Nothing AndAlso TypeOf (node.Tag) Is MidaRelData.WordRow AndAlso node.Nodes.Count = 0 Then
                    With CType(node.Tag, MidaRelData.WordRow)
                        For Each trans As MidaRelData.WordRow In .GetTranslations()
                            AddWord(node, trans, Lang1Code)
                        Next
                        For Each Phrase As MidaRelData.WordRow In .GetRelations(enmRelation.Phrase, False)
                            AddWord(node, Phrase, Lang1Code, "Phrase")
                        Next
                        For Each SeeAlso As MidaRelData.WordRow In .GetRelations(enmRelation.SeeAlso, False)
                            AddWord(node, SeeAlso, Lang1Code, "SeeAlso")
                        Next
                        For Each PhrasesBack As MidaRelData.WordRow In .GetRelations(enmRelation.Phrase, True)
                            AddWord(node, PhrasesBack, Lang1Code, "PhraseBack")
                        Next

                        For Each SeeAlsoBack As MidaRelData.WordRow In .GetRelations(enmRelation.SeeAlso, True)
                            AddWord(node, SeeAlsoBack, Lang1Code, "SeeAlsoBack")
                        Next

                    End With
                End If
            Next
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
            tslAction.Text = Ready
        End Try

    End Sub
#End Region

#Region " Selecting (tvwMain_AfterSelect) "
    Private Sub tvwMain_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwMain.AfterSelect
        ' Nodes without a WordRow, such as the "nothing found" node, only clear the panel.
        If e.Node.Tag IsNot Nothing AndAlso TypeOf (e.Node.Tag) Is MidaRelData.WordRow Then
            With CType(e.Node.Tag, MidaRelData.WordRow)
                txtInfo.Text = .Note
                ' Lang 1 shows the dictionary's first name; any other value shows the second.
                If .Lang = 1 Then
                    tslWordInfo.Text = .GetDictionary.Name1
                Else
                    tslWordInfo.Text = .GetDictionary.Name2
                End If
                ' Every word type but NA has a label. NA or any other value hides the label through
                ' the check below.
                Select Case .WordType
                    Case enmType.Noun
                        tslType.Text = Noun_sh
                        tslType.ToolTipText = Noun
                        tslType.Image = Noun_img
                    Case enmType.Adjective
                        tslType.Text = Adjective_sh
                        tslType.ToolTipText = Adjective
                        tslType.Image = Adjective_img
                    Case enmType.Pronoun
                        tslType.Text = Pronoun_sh
                        tslType.ToolTipText = Pronoun
                        tslType.Image = Pronoun_img
                    Case enmType.Numeral
                        tslType.Text = Numeral_sh
                        tslType.ToolTipText = Numeral
                        tslType.Image = Numeral_img
                    Case enmType.Verb
                        tslType.Text = Verb_sh
                        tslType.ToolTipText = Verb
                        tslType.Image = Verb_img
                    Case enmType.Adverb
                        tslType.Text = Adverb_sh
                        tslType.ToolTipText = Adverb
                        tslType.Image = Adverb_img
                    Case enmType.Preposition
                        tslType.Text = Preposition_sh
                        tslType.ToolTipText = Preposition
                        tslType.Image = Preposition_img
                    Case enmType.Conjuction
                        tslType.Text = Conjuction_sh
                        tslType.ToolTipText = Conjuction
                        tslType.Image = Conjuction_img
                    Case enmType.Particle
                        tslType.Text = Particle_sh
                        tslType.ToolTipText = Particle
                        tslType.Image = Particle_img
                    Case enmType.Interjection
                        tslType.Text = Interjection_sh
                        tslType.ToolTipText = Interjection
                        tslType.Image = Interjection_img
                    Case enmType.Phrase
                        tslType.Text = Phrase_sh
                        tslType.ToolTipText = Phrase
                        tslType.Image = Phrase_img
                    Case enmType.Article
                        tslType.Text = Article_sh
                        tslType.ToolTipText = Article
                        tslType.Image = Article_img
                    Case Else
                        tslType.Text = ""
                        tslType.Image = Nothing
                        tslType.ToolTipText = ""
                End Select
                ' Case Else sets the image to Nothing, so the label is shown only for a known
                ' type.
                tslType.Visible = tslType.Image IsNot Nothing
                ' The dictionary's ICO value is turned into a Path and joined to IconFolder; the
                ' icon is loaded only when that path is an existing file.
                Dim IcoPath = CType(.GetDictionary.ICO, Path)
                IcoPath = IconFolder + IcoPath
                If IcoPath.IsFile Then
                    Dim ic As Drawing.Icon
                    Try
                        ic = New Drawing.Icon(IcoPath.Path)
                        ' The icon and the bitmap shown before are released; only the new bitmap is kept.
                        Dim OldImage As Drawing.Image = tslWordInfo.Image
                        tslWordInfo.Image = ic.ToBitmap
                        ic.Dispose()
                        If OldImage IsNot Nothing Then OldImage.Dispose()
                    Catch
                        ' If loading or converting fails, the word info image is cleared.
                        tslWordInfo.Image = Nothing
                    End Try
                End If
            End With
        Else
            txtInfo.Text = ""
            tslType.Visible = False
            tslWordInfo.Image = Nothing
        End If
    End Sub
#End Region

#Region " Change search method (tmiSrch_Click) "
    ''' <summary>
    ''' Shared by the three search-mode items; a click on the item already checked does nothing.
    ''' Otherwise it unchecks every item in the drop-down, checks the clicked one, copies its image
    ''' to the toolbar button and saves the mode.
    ''' </summary>
    Private Sub tmiSrch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmiSrchExact.Click, tmiSrchStarts.Click, tmiSrchContains.Click
        Dim s As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        If Not s.Checked Then
            For Each m As ToolStripMenuItem In tsbSearchType.DropDown.Items
                m.Checked = False
            Next
            s.Checked = True
            tsbSearchType.Image = s.Image
            ' The getter reads back the item just checked, so the saved value matches the menu.
            My.Settings.SearchMode = SearchType
        End If
    End Sub

    ''' <summary>
    ''' The setter reuses the click handler, so setting a mode updates the menu, the button image
    ''' and the saved setting in one step; setting the mode that is already checked changes nothing.
    ''' </summary>
    Private Property SearchType() As SearchMode
        Get
            ' When more than one item is checked, Contains wins, then Exact. With none checked,
            ' Begins is the default.
            Select Case True
                Case tmiSrchContains.Checked : Return SearchMode.Contains
                Case tmiSrchExact.Checked : Return SearchMode.Exact
                Case Else : Return SearchMode.Begins
            End Select
        End Get
        Set(ByVal value As SearchMode)
            Select Case value
                Case SearchMode.Contains : tmiSrch_Click(tmiSrchContains, System.EventArgs.Empty)
                Case SearchMode.Exact : tmiSrch_Click(tmiSrchExact, System.EventArgs.Empty)
                ' Any value other than Contains or Exact, Begins included, selects the Starts
                ' item.
                Case Else : tmiSrch_Click(tmiSrchStarts, System.EventArgs.Empty)
            End Select
        End Set
    End Property
#End Region

#Region " ttxSearch_KeyDown "
    Private Sub ttxSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ttxSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Search()
                tvwMain.Select()
                ' Suppressing the key stops Enter from going on to the text box after the search.
                e.SuppressKeyPress = True
        End Select
    End Sub
#End Region

#Region " tvwMain_KeyDown "
    Private Sub tvwMain_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tvwMain.KeyDown
        Select Case e.KeyCode
            Case Keys.Space
                ' Space in the results returns to the search box with its text selected, so typing
                ' replaces the last query.
                ttxSearch.Focus()
                ttxSearch.SelectAll()
                e.SuppressKeyPress = True
        End Select
    End Sub
#End Region

#Region " Form KeyDown "
    Private Sub frmMain_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The sender here is the form, not tslDirection, so the drop-down check in tmiDir_Click
        ' never blocks Ctrl+A.
        If e.Control AndAlso e.KeyCode = Keys.A Then tmiDir_Click(sender, e)
    End Sub

#End Region

#Region " Change Script (tsbNative_Click) "
    ''' <summary>
    ''' Switches the script of the tree already shown without querying again; later searches read
    ''' tsbNative.Checked to choose the query.
    ''' </summary>
    Private Sub tsbNative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNative.Click
        Try
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            tslAction.Text = ChangingScript
            For Each n As TreeNode In tvwMain.Nodes
                SetScript(n)
            Next
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
            tslAction.Text = Ready
        End Try
    End Sub
    ''' <summary>
    ''' Walks the whole subtree recursively. Only nodes tagged with a WordRow get new text, using
    ''' the same Latin-if-present rule as AddWord, but the children of every node are still visited.
    ''' </summary>
    Private Sub SetScript(ByVal node As TreeNode)
        If TypeOf node.Tag Is MidaRelData.WordRow Then
            With CType(node.Tag, MidaRelData.WordRow)
                If tsbNative.Checked Then
                    node.Text = .Native
                ElseIf .Latin <> "" Then
                    node.Text = .Latin
                Else
                    node.Text = .Native
                End If
            End With
        End If
        For Each n As TreeNode In node.Nodes
            SetScript(n)
        Next
    End Sub
#End Region

#Region " Show About (tmiAbout_Click) "
    Private Sub tmiAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiAbout.Click
        ' The default instance of frmAbout is shown modally.
        frmAbout.ShowDialog()
    End Sub
#End Region

#Region " Exit (tmiExit_Click) "
    Private Sub tmiExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiExit.Click
        Me.Close()
    End Sub
#End Region

#Region " Open frmDicManagement (tmiDictionaries_Click) "
    ''' <summary>
    ''' The main window is hidden while dictionary management is open and is shown again by the
    ''' FormClosed handler.
    ''' </summary>
    Private Sub tmiDictionaries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiDictionaries.Click
        Me.Hide()
        Dim F As New frmDicManagement
        AddHandler F.FormClosed, AddressOf frmDicManagement_FormClosed
        F.Show()
    End Sub

    Private Sub frmDicManagement_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        ' The handler is detached from the closed form before the main window is shown again.
        RemoveHandler CType(sender, frmDicManagement).FormClosed, AddressOf frmDicManagement_FormClosed
        Me.Show()
    End Sub
#End Region

End Class
