Imports MidaRel
Imports MidaRel.MidaRelDataTableAdapters.taWord

''' <summary>
''' One test a job of JOBS.md, through the windows and classes as the program joins them.
''' </summary>
<Collection("Program")>
Public Class Jobs

    ''' <summary>
    ''' Show raises the form's Load, so the tests see the window as it is on opening; the caller
    ''' disposes it, mostly through Using.
    ''' </summary>
    Private Function MainWindow() As frmMain
        Dim F As New frmMain
        F.Show()
        Return F
    End Function

    ''' <summary>
    ''' Types the text into the search box and passes the search button's handler name to Click,
    ''' then hands back the tree's top nodes, which the tests read as the results.
    ''' </summary>
    Private Function Search(ByVal F As frmMain, ByVal Text As String) As TreeNodeCollection
        F.ttxSearch.Text = Text
        Click(F, "tsbSearch_Click")
        Return F.tvwMain.Nodes
    End Function

    ''' <summary>
    ''' Both locations are set to user-defined paths inside a new folder; after the wizard steps,
    ''' the checks outside Using confirm that the database opens, the icons folder exists and the
    ''' settings keep the database path.
    ''' </summary>
    <Fact>
    Public Sub FirstStart_CopiesEmptyDatabaseAndCreatesIconsFolder()
        NewDatabase()
        Dim Folder As String = NewFolder()
        Using F As New frmFirstRun
            F.optLocUserDefined.Checked = True
            F.txtLocUserDefined.Text = IO.Path.Combine(Folder, "My.sdf")
            F.optIcoUserDefined.Checked = True
            F.txtIcoUserDefined.Text = IO.Path.Combine(Folder, "Icons")
            ' Three Next steps walk the first-run pages to the end, where Finish must be enabled.
            For i As Integer = 1 To 3
                Click(F, "cmdNext_Click")
            Next
            Assert.True(F.cmdFinish.Enabled)
        End Using
        Assert.True(Misc.TestConnection(IO.Path.Combine(Folder, "My.sdf")))
        Assert.True(IO.Directory.Exists(IO.Path.Combine(Folder, "Icons")))
        Assert.Equal(IO.Path.Combine(Folder, "My.sdf"), Global.MidaRel.My.MySettings.Default.StorageUserDefinedLocation)
    End Sub

    ''' <summary>
    ''' TestConnection must be True for the new database, and False both for a path with no file and
    ''' for a text file.
    ''' </summary>
    <Fact>
    Public Sub DatabaseCheck_OpensOnlyADatabaseFile()
        Dim File As String = NewDatabase()
        Assert.True(Misc.TestConnection(File))
        Assert.False(Misc.TestConnection(File & ".missing"))
        Dim Broken As String = File & ".txt"
        ' This file exists, so the refusal must come from opening it, not from the check for a
        ' missing file.
        IO.File.WriteAllText(Broken, "not a database, just text that is long enough to fill a header page")
        Assert.False(Misc.TestConnection(Broken))
    End Sub

    ''' <summary>
    ''' An empty database gives no pairs, a disabled search box and the no-dictionary message; after
    ''' two imports the pairs come sorted, en - de before hr - en, and the first is picked, its
    ''' direction shown as "en &gt; de".
    ''' </summary>
    <Fact>
    Public Sub LanguagePairs_ListsEachPairOrDisablesTheSearch()
        NewDatabase()
        Using F As frmMain = MainWindow()
            Assert.Equal(0, F.tscLanguages.Items.Count)
            Assert.False(F.ttxSearch.Enabled)
            Assert.Equal(Global.MidaRel.My.Resources.NoDictionaryAvailable, F.tslAction.Text)
        End Using
        Import("hr-en.xml")
        Import("en-de.xml")
        Using F As frmMain = MainWindow()
            Assert.Equal({"en - de", "hr - en"}, F.tscLanguages.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
            Assert.True(F.ttxSearch.Enabled)
            Assert.Equal("en > de", F.tslDirection.Text)
            ' The user's pick: Down in the pair list.
            Run(F.tscLanguages.ComboBox, "OnKeyDown", New KeyEventArgs(Keys.Down))
            ' Down moves to the second pair, so the direction follows it to "hr > en".
            Assert.Equal("hr > en", F.tslDirection.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Icons of the same names are written first so the import meets existing files; the hook
    ''' answers Yes to each message box, Import must give 0, and the icons must then match the files
    ''' in Data byte for byte.
    ''' </summary>
    <Fact>
    Public Sub Import_StoresDictionaryWordsLinksAndIcons()
        NewDatabase()
        For Each Icon As String In {"dic.ico", "hr.ico", "en.ico"}
            IO.File.WriteAllText(Misc.IconFolder + Icon, "old")
        Next
        ' Each "overwrite icon?" is answered Yes.
        Answering(Sub(W) If W.GetType().Name = "MessageBoxForm" Then W.DialogResult = DialogResult.Yes,
                  Sub() Assert.Equal(0, CInt(Import("hr-en.xml"))))
        ' One primary dictionary with its first icon and the original author's source, five words
        ' in language 1 and one relation each of types 1 and 2: the numbers that hr-en.xml must
        ' yield.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Dictionary WHERE [Primary] = 1 AND PriICO1 = 'hr.ico' AND OrigSource = 'Old book'"))
        Assert.Equal(5L, Scalar("SELECT COUNT(*) FROM Word WHERE Lang = 1"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Relation WHERE Type = 2"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Relation WHERE Type = 1"))
        For Each Icon As String In {"dic.ico", "hr.ico", "en.ico"}
            Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(Data, Icon)), IO.File.ReadAllBytes(Misc.IconFolder + Icon))
        Next
    End Sub

    ''' <summary>
    ''' CancelAsync sets CancellationPending at once, although the worker never runs, so Import must
    ''' give 2 and leave no dictionary and no word behind.
    ''' </summary>
    <Fact>
    Public Sub Import_CancelRollsBack()
        NewDatabase()
        Dim Worker As New ComponentModel.BackgroundWorker With {.WorkerReportsProgress = True, .WorkerSupportsCancellation = True}
        Worker.CancelAsync()
        Assert.Equal(2, CInt(Import("hr-en.xml", Worker)))
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Dictionary"))
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Word"))
    End Sub

    ''' <summary>
    ''' "kuć" must list three words in this order; the first word's children are two translations, a
    ''' phrase and a word linking back to it, told apart by ImageKey; a search with no match gives
    ''' one node whose ImageKey is "Nothing".
    ''' </summary>
    <Fact>
    Public Sub Search_ListsTranslationsPhrasesAndLinksBack()
        NewDatabase()
        Import("hr-en.xml")
        Using F As frmMain = MainWindow()
            F.tscLanguages.SelectedIndex = 0
            Dim Nodes As TreeNodeCollection = Search(F, "kuć")
            Assert.Equal({"kuća", "kućica", "kućni ljubimac"}, Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
            Dim Kuca As TreeNode = Nodes(0)
            Assert.Equal({"home", "house", "kućni ljubimac", "kućica"}, Kuca.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
            Assert.Equal({"Lng2", "Lng2", "Phrase", "SeeAlsoBack"}, Kuca.Nodes.Cast(Of TreeNode).Select(Function(n) n.ImageKey).ToArray())
            Assert.Equal("Nothing", Search(F, "xyz")(0).ImageKey)
        End Using
    End Sub

    ''' <summary>
    ''' A search result comes expanded; the second child's own child ("kuća") starts without
    ''' children and gets its links only when that second child is expanded.
    ''' </summary>
    <Fact>
    Public Sub Expand_AddsTheChildrensOwnLinks()
        NewDatabase()
        Import("hr-en.xml")
        Using F As frmMain = MainWindow()
            Dim Kuca As TreeNode = Search(F, "kuća")(0)
            Assert.True(Kuca.IsExpanded)
            Assert.Equal("kuća", Kuca.Nodes(1).Nodes(0).Text)
            Assert.Equal(0, Kuca.Nodes(1).Nodes(0).Nodes.Count)
            Kuca.Nodes(1).Expand()
            Assert.Equal("home", Kuca.Nodes(1).Nodes(0).Nodes(0).Text)
        End Using
    End Sub

    ''' <summary>
    ''' Selecting a result fills the note, the dictionary name and the word type; "okućnica" has no
    ''' type, so the type label is hidden.
    ''' </summary>
    <Fact>
    Public Sub Select_ShowsNoteDictionaryAndType()
        NewDatabase()
        Import("hr-en.xml")
        Using F As frmMain = MainWindow()
            F.tvwMain.SelectedNode = Search(F, "kuća")(0)
            Assert.Equal("A building to live in.", F.txtInfo.Text)
            Assert.Equal("Hrvatsko-engleski", F.tslWordInfo.Text)
            Assert.Equal(Global.MidaRel.My.Resources.Noun_sh, F.tslType.Text)
            F.tvwMain.SelectedNode = Search(F, "okućnica")(0)
            Assert.False(F.tslType.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Direction_SwapsLanguagesAndClearsResults()
        NewDatabase()
        Using F As frmMain = MainWindow()
            ' Imported while the window is open, as Tools > Import does; en has an icon and de has
            ' none, so the direction button changes its width.
            Import("hr-en.xml")
            Import("en-de.xml")
            ' Run by hand so the open window picks up the pairs imported after it opened.
            Run(F, "LoadCombinations")
            ' Both directions are tried; after each, tsbNative must stay on the strip, to the
            ' right of tsbSearchType, whatever width the direction button takes.
            For i As Integer = 1 To 2
                Click(F, "tmiDir_Click", F.tslDirection)
                Application.DoEvents()
                Assert.True(F.tsbNative.Placement = ToolStripItemPlacement.Main AndAlso F.tsbNative.Bounds.Left >= F.tsbSearchType.Bounds.Right)
            Next
            F.tscLanguages.SelectedIndex = 1
            Search(F, "kuća")
            ' Swapping to language 2 > 1 must clear the old results; the reverse search for
            ' "house" then finds "kuća" under it.
            Click(F, "tmiDir_Click", F.tmiDir21)
            Assert.Equal(0, F.tvwMain.Nodes.Count)
            Assert.Equal("en > hr", F.tslDirection.Text)
            Assert.Equal("kuća", Search(F, "house")(0).Nodes(0).Text)
            F.ttxSearch.Focus()
            ' Ctrl+A, passed to the window's key handler, must swap the direction back from "en >
            ' hr" to "hr > en".
            Run(F, "frmMain_KeyDown", F, New KeyEventArgs(Keys.Control Or Keys.A))
            Assert.Equal("hr > en", F.tslDirection.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Exact finds only the whole word and is saved to the settings; Contains finds "ućnica" inside
    ''' "okućnica" and unchecks Exact, and a new window opens with Contains still checked.
    ''' </summary>
    <Fact>
    Public Sub SearchMode_IsCheckedAndRemembered()
        NewDatabase()
        Import("hr-en.xml")
        Using F As frmMain = MainWindow()
            Click(F, "tmiSrch_Click", F.tmiSrchExact)
            Assert.Equal({"kuća"}, Search(F, "kuća").Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
            Assert.Equal(SearchMode.Exact, Global.MidaRel.My.MySettings.Default.SearchMode)
            Click(F, "tmiSrch_Click", F.tmiSrchContains)
            Assert.Equal("okućnica", Search(F, "ućnica")(0).Text)
            Assert.False(F.tmiSrchExact.Checked)
        End Using
        Using F As frmMain = MainWindow()
            Assert.True(F.tmiSrchContains.Checked)
        End Using
    End Sub

    ''' <summary>
    ''' With native script off, the tree shows "kuća" as "kuca", leaves the English child unchanged,
    ''' and a Latin-letter query finds "kucica".
    ''' </summary>
    <Fact>
    Public Sub Script_RelabelsTheTreeAndSearchesLatin()
        NewDatabase()
        Import("hr-en.xml")
        Using F As frmMain = MainWindow()
            Search(F, "kuća")
            F.tsbNative.Checked = False
            Click(F, "tsbNative_Click")
            Assert.Equal("kuca", F.tvwMain.Nodes(0).Text)
            Assert.Equal("house", F.tvwMain.Nodes(0).Nodes(1).Text)
            Assert.Equal("kucica", Search(F, "kucic")(0).Text)
        End Using
    End Sub

    ''' <summary>
    ''' Enter in the search box must run the search and suppress the key; Space in the tree must
    ''' suppress the key and select the search text again, all three letters of "pas".
    ''' </summary>
    <Fact>
    Public Sub Keyboard_EnterSearchesAndSpaceGoesBack()
        NewDatabase()
        Import("hr-en.xml")
        Using F As frmMain = MainWindow()
            F.ttxSearch.Text = "pas"
            Dim Enter As New KeyEventArgs(Keys.Enter)
            Run(F, "ttxSearch_KeyDown", F.ttxSearch, Enter)
            Assert.True(Enter.SuppressKeyPress)
            Assert.Equal("pas", F.tvwMain.Nodes(0).Text)
            Dim Space As New KeyEventArgs(Keys.Space)
            Run(F, "tvwMain_KeyDown", F.tvwMain, Space)
            Assert.True(Space.SuppressKeyPress)
            Assert.Equal(3, F.ttxSearch.SelectionLength)
        End Using
    End Sub

    ''' <summary>
    ''' The hook acts only on the visible settings window: it records the database path shown when
    ''' user-defined is checked, sets a new icons folder and presses OK; the pair list must then be
    ''' reloaded and the new folder saved and used.
    ''' </summary>
    <Fact>
    Public Sub Settings_ShowsSavesAndReloadsThePairs()
        NewDatabase()
        Dim Icons As String = NewFolder()
        Dim Shown As String = Nothing
        Using F As frmMain = MainWindow()
            Import("hr-en.xml")
            Answering(Sub(W)
                          If TypeOf W Is frmSettings AndAlso W.Visible Then
                              With CType(W, frmSettings)
                                  If .optLocUserDefined.Checked Then Shown = .txtLocUserDefined.Text
                                  .txtIcoUserDefined.Text = Icons
                                  .cmdOK.PerformClick()
                              End With
                          End If
                      End Sub, Sub() Click(F, "tmiSettings_Click"))
            Assert.Equal("hr - en", F.tscLanguages.Text)
        End Using
        Assert.Equal(Global.MidaRel.My.MySettings.Default.StorageUserDefinedLocation, Shown)
        Assert.Equal(Icons, Global.MidaRel.My.MySettings.Default.IconUserDefinedLocation)
        Assert.Equal(Icons, CStr(Misc.IconFolder))
    End Sub

    ''' <summary>
    ''' Selecting the first of the two dictionaries fills its English name, its word counts in each
    ''' language and a hand cursor on the e-mail box; after Edit, a changed version must save and
    ''' reach the database.
    ''' </summary>
    <Fact>
    Public Sub Dictionaries_ListsDetailsCountsAndSavesEdits()
        NewDatabase()
        Import("hr-en.xml")
        Import("en-de.xml")
        Using F As New frmDicManagement
            F.Show()
            Assert.Equal(2, F.lvwDics.Items.Count)
            F.lvwDics.Items(0).Selected = True
            Assert.Equal("Croatian-English", F.txtNameE.Text)
            Assert.Equal("5", F.lblIn1Cnt.Text)
            Assert.Equal("6", F.lblIn2Cnt.Text)
            Assert.Equal(Cursors.Hand, F.txtAuthEMail.Cursor)
            ' The details keep their height, so the list and the basic info stay in view.
            Application.DoEvents()
            ' The list must keep more than 100 pixels of height, and the English name must stay
            ' inside the basic-info frame.
            Assert.True(F.lvwDics.Height > 100 AndAlso F.txtNameE.Bottom < F.fraBasic.Height)
            Click(F, "cmdEdit_Click")
            F.txtVersion.Text = "1.1"
            Assert.True(CBool(Run(F, "SaveChanges")))
        End Using
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Dictionary WHERE Version = '1.1'"))
    End Sub

    ''' <summary>
    ''' The About window must show the program name, release, a path ending in MidaRel.exe, the
    ''' about text and two links; OK must close or dispose it.
    ''' </summary>
    <Fact>
    Public Sub About_ShowsProgramInformation()
        NewDatabase()
        Using F As New frmAbout
            F.Show()
            Assert.Equal("MidaRel", F.lblAppTitle.Text)
            Assert.Equal(Misc.VInfo, F.lblRelease.Text)
            Assert.EndsWith("MidaRel.exe", F.lblPath.Text)
            Assert.Contains("dictionary program", F.rtbAbout.Text)
            ' Only the total is fixed, so the check holds whether both links sit on one label or
            ' one sits on each.
            Assert.Equal(2, F.llbCodePlex.Links.Count + F.llbJaltario.Links.Count)
            Click(F, "cmdOK_Click")
            Assert.True(F.IsDisposed OrElse Not F.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Not put in Using: the exit handler must dispose the window itself, which IsDisposed checks.
    ''' </summary>
    <Fact>
    Public Sub Exit_ClosesTheMainWindow()
        NewDatabase()
        Dim F As frmMain = MainWindow()
        Click(F, "tmiExit_Click")
        Assert.True(F.IsDisposed)
    End Sub
End Class
