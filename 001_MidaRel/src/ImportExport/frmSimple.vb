' Runs a wizard that imports a dictionary XML file into the local SQL Server CE database in four
' steps: pick and load the file, review its details, import it, and finish. Loading and importing
' each run on their own BackgroundWorker, and their completion handlers move the wizard forward by
' updating CurrentStep and enabling the next step's group. CurrentStep is shared with FormClosing,
' which uses it to block closing or turn a close into a cancel request while a worker runs.
' ImportDictionary runs on the import worker, so every prompt it shows is sent to the UI thread
' with Invoke. All database writes happen in one transaction, which is committed only when the
' whole import succeeds.
#Region " Imports "

Imports Tools.IOt
Imports System.Xml
Imports System.Data.SqlServerCe
Imports MidaRel.MidaRelData
Imports MidaRel.Misc

#End Region

Namespace ImportExport
Public Class frmSimple

    ''' <summary>
    ''' Outcome of ImportDictionary. bgwImport_RunWorkerCompleted turns it into the form's
    ''' DialogResult.
    ''' </summary>
    Private Enum Results
        OK
        Aborted
        Canceled
    End Enum

    ''' <summary>
    ''' Delegate types that ImportDictionary uses with Invoke, so the conflict dialog and message
    ''' boxes open on the UI thread and their results come back to the worker.
    ''' </summary>
    Private Delegate Function dDicConflict(ByVal ConflictWith As DictionaryDataTable) As frmDictionaryExists
    Private Delegate Function dShowMessageBox(ByVal [Prompt] As String, _
                           ByVal Buttons As MsgBoxStyle, _
                           ByVal Title As String) As MsgBoxResult

    ''' <summary>
    ''' Wizard state: 0 before a file is chosen, 1 while loading, 2 reviewing, 3 importing, 4 done.
    ''' 255 means the form is closing on purpose, and FormClosing then lets the close through.
    ''' </summary>
    Private CurrentStep As Byte = 0
    ''' <summary>
    ''' Written by bgwLoad on its worker thread and read on the UI thread only after bgwLoad
    ''' completes. The import worker then gets it as its argument.
    ''' </summary>
    Private LoadedDictionary As ImportExport.Simple.Dictionary

    ''' <summary>
    ''' Closing while a worker runs does not close the form. It asks the worker to cancel, and the
    ''' worker's completion handler closes the form later with CurrentStep set to 255. Steps 2, 4
    ''' and 255 have no cancelling branch, so the close goes through.
    ''' </summary>
    Private Sub frmSimple_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case CurrentStep
            Case 0 'We are loading file
                e.Cancel = True
            Case 1 'File is loading
                cmdStep1Cancel_Click(sender, e)
                e.Cancel = True
            Case 2, 4 'Continue?
            Case 3 'Dictionary is importing
                cmdStep3Cancel_Click(sender, e)
                e.Cancel = True
        End Select
    End Sub

    Private Sub frmSimple_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim XMLdoc As XmlDocument
        ' Mono grows an auto-sized group whose table fills it on every layout; docked to the top, each step keeps its rows' height.
        tlpStep1.Dock = DockStyle.Top
        tlpStep2.Dock = DockStyle.Top
        tlpStep3.Dock = DockStyle.Top
        tlpStep4.Dock = DockStyle.Top
        ' Windows gives the table's spare height to its last row, where Close is; Mono does not, so that row fits its step.
        tlpMain.RowStyles(3).SizeType = SizeType.AutoSize
        tlpMain.AutoScroll = True

        ' The form is shown before the file dialog so the wizard is visible behind it. At this
        ' point CurrentStep is still 0, so the user cannot close the form yet.
        Me.Show()

        'Start by selecting file for loading
        If ofdSimple.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'Let's try to load the XML file
            XMLdoc = New XmlDocument
            ' With no resolver, loading the document does not fetch any external resource the file
            ' refers to, such as a DTD.
            XMLdoc.XmlResolver = Nothing

            Try
                XMLdoc.Load(ofdSimple.FileName)
            Catch ex As Exception
                MsgBox(My.Resources.ErrorWhileLoadingXMLFile & vbNewLine & ex.Message, MsgBoxStyle.Critical, My.Resources.Error_)
                ' CurrentStep is set to 255 first, so the Close call below passes FormClosing
                ' instead of being cancelled by the step-0 branch.
                CurrentStep = 255
                Me.Close()
                Me.DialogResult = Windows.Forms.DialogResult.Abort
                Exit Sub
            End Try

            lblStep1FileName.Text = ofdSimple.FileName
            CurrentStep = 1

            ' The parsed XmlDocument is the worker's argument. Parsing it into a dictionary
            ' happens off the UI thread.
            bgwLoad.RunWorkerAsync(XMLdoc)
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            CurrentStep = 255
            Me.Close()
        End If
    End Sub

#Region " Load sub procedures and functions"

    ''' <summary>
    ''' Exceptions are caught and stored in e.Result instead of being allowed to reach e.Error. The
    ''' completion handler therefore checks Result to find failures. The worker itself is passed to
    ''' the Dictionary constructor.
    ''' </summary>
    Private Sub bgwLoad_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad.DoWork
        Try
            LoadedDictionary = New ImportExport.Simple.Dictionary(e.Argument, sender)
        Catch ex As Exception
            e.Result = ex
        End Try
    End Sub

    ''' <summary>
    ''' The percentage always moves the bar. The info label changes only when a report carries a
    ''' string.
    ''' </summary>
    Private Sub bgwLoad_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwLoad.ProgressChanged
        pgbStep1.Value = e.ProgressPercentage

        If e.UserState IsNot Nothing AndAlso TypeOf e.UserState Is String Then _
            lblStep1Info.Text = CStr(e.UserState)
    End Sub

    ''' <summary>
    ''' A cancel can arrive in two ways: as e.Cancelled, or as an OperationCanceledException stored
    ''' in Result by DoWork. Both close the form with Cancel. The check order matters, because
    ''' OperationCanceledException is also an Exception and would otherwise be shown as a load
    ''' error.
    ''' </summary>
    Private Sub bgwLoad_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad.RunWorkerCompleted
        If e.Cancelled OrElse (e.Result IsNot Nothing AndAlso TypeOf e.Result Is OperationCanceledException) Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            CurrentStep = 255
            Me.Close()
        ElseIf e.Result IsNot Nothing AndAlso TypeOf e.Result Is Exception Then
            MsgBox(My.Resources.ErrorWhileLoadingXMLDictionary & vbNewLine & CType(e.Result, Exception).Message, MsgBoxStyle.Critical, My.Resources.Error_)
            Me.DialogResult = Windows.Forms.DialogResult.Abort
            CurrentStep = 255
            Me.Close()
        Else
            ' The file path is kept on the dictionary so the import can later find icon files next
            ' to it.
            LoadedDictionary.Path = ofdSimple.FileName

            CurrentStep = 2

            Me.EnabledStep(1) = False
            Me.EnabledStep(2) = True

            lblStep1Status.Text = My.Resources.MarkDone
            lblStep1Status.ForeColor = Color.Green
            lblStep2Status.Text = My.Resources.MarkActual

            lblDictionaryName1.Text = LoadedDictionary.Name1
            lblDictionaryName2.Text = LoadedDictionary.Name2
            lblDictionaryNameE.Text = LoadedDictionary.NameE

            lblLangauge1_1.Text = LoadedDictionary.Native1
            lblLangauge1_2.Text = LoadedDictionary.Other1
            lblLanguage2_1.Text = LoadedDictionary.Other2
            lblLangauge2_2.Text = LoadedDictionary.Native2

            lblAuthor.Text = LoadedDictionary.Author.Nick
            ' The original author is optional, so its label stays unchanged when the file has
            ' none.
            If LoadedDictionary.Original IsNot Nothing Then _
                lblOriginalAuthor.Text = LoadedDictionary.Original.Nick

            lblTrnsPairs.Text = LoadedDictionary.Pairs.Count

            ' The checkbox only reflects whether the file has a primary section. ImportDictionary
            ' may still clear that section after asking the user.
            chkPrimary.Checked = LoadedDictionary.Primary IsNot Nothing
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Enables or disables the group box for steps 1 to 4. Any other number does nothing.
    ''' </summary>
    Private WriteOnly Property EnabledStep(ByVal [Step] As Byte) As Boolean
        Set(ByVal value As Boolean)
            Select Case [Step]
                Case 1
                    fraStep1.Enabled = value
                Case 2
                    fraStep2.Enabled = value
                Case 3
                    fraStep3.Enabled = value
                Case 4
                    fraStep4.Enabled = value
            End Select
        End Set
    End Property

#Region " Step 2 controls (review dictionary information) "

    Private Sub cmdStep1Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStep1Cancel.Click
        ' Only requests cancellation. The form closes in bgwLoad_RunWorkerCompleted once the
        ' worker actually stops.
        bgwLoad.CancelAsync()
    End Sub

    ''' <summary>
    ''' Step 2 has no running worker, so cancelling here closes at once with Cancel.
    ''' </summary>
    Private Sub cmdStep2Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStep2Cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        CurrentStep = 255
        Me.Close()
    End Sub

    Private Sub cmdStep2Continue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStep2Continue.Click
        lblStep2Status.ForeColor = Color.Green 'Ok icon
        lblStep3Status.Text = My.Resources.MarkActual

        lblStep2Status.Text = My.Resources.MarkDone

        Me.EnabledStep(2) = False
        Me.EnabledStep(3) = True

        CurrentStep = 3
        ' CurrentStep becomes 3 before the worker starts, so a close request during the import is
        ' turned into a cancel request.
        bgwImport.RunWorkerAsync(LoadedDictionary)
    End Sub

#End Region

#Region " Step 3 import work "

    ''' <summary>
    ''' Runs on the UI thread through Invoke. It returns the dialog after it has closed, so the
    ''' caller reads its DialogResult and the names the user chose.
    ''' </summary>
    Private Function DicConflict(ByVal ConflictWith As DictionaryDataTable) As frmDictionaryExists
        DicConflict = New frmDictionaryExists(ConflictWith)
        DicConflict.ShowDialog(Me)
    End Function

    ''' <summary>
    ''' Callable from the worker thread. Invoke blocks the worker until the user answers, then
    ''' returns that answer. Prompt, Buttons and Title are passed in the same order as in
    ''' dShowMessageBox.
    ''' </summary>
    Private Function ModalMsgBox([Prompt] As String, Optional ByVal Buttons As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal Title As String = Nothing) As MsgBoxResult
        Return CType(Invoke(New dShowMessageBox(AddressOf ShowMessageBox), [Prompt], Buttons, Title), MsgBoxResult)
    End Function

    Private Function ShowMessageBox([Prompt] As String, Optional ByVal Buttons As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal Title As String = Nothing) As MsgBoxResult
        Return MsgBox([Prompt], Buttons, Title)
    End Function

    ''' <summary>
    ''' Accepts a single file name only. It must be non-empty, contain no character invalid in file
    ''' names (directory separators are among them), and not be "." or "..". Icon names from the
    ''' file are checked with this before they are joined to a folder.
    ''' </summary>
    Private Shared Function IsIconName(ByVal Name As String) As Boolean
        Return Not String.IsNullOrEmpty(Name) AndAlso _
               Name.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) < 0 AndAlso _
               Name <> "." AndAlso Name <> ".."
    End Function

    ''' <summary>
    ''' Runs on the import worker. It writes the dictionary row, its words, translation links and
    ''' relations, then copies any icons. The work runs in one transaction, and Commit turns true
    ''' only after every step. A Canceled return or an exception leaves Commit false, so the Finally
    ''' block rolls the transaction back. Exceptions still propagate and show up as e.Error in the
    ''' completion handler.
    ''' </summary>
    Private Function ImportDictionary(ByVal Dic As ImportExport.Simple.Dictionary, _
                                      ByVal WK As System.ComponentModel.BackgroundWorker) As Results
        Dim sccn As New SqlCeConnection(ConnectionString)
        Dim sccmd, scIdentity, scWord1, scWord2, scRel, scWC, sclWf, sclWt, scRelation, scRC As SqlCeCommand
        Dim sctr As SqlCeTransaction
        Dim IconPath, SourceIconPath As Path
        Dim DicID, Current As Integer
        Dim DT As DictionaryDataTable
        Dim taD As MidaRelDataTableAdapters.taDictionary
        Dim CnfDC As frmDictionaryExists
        Dim Row As DictionaryRow
        Dim Commit As Boolean
        Dim Twd1, Twd2 As Long
        Dim Twds1, Twds2 As List(Of Long)
        Dim Pair As ImportExport.Simple.Dictionary.TranslationPair
        Dim W As ImportExport.Simple.Dictionary.Word
        Dim IDw1, IDw2 As Object
        Dim Wt1, Wt2 As ImportExport.Simple.Dictionary.Word
        Dim Rel As ImportExport.Simple.Dictionary.Relation
        Dim WR1, WR2 As Object
        Dim ShouldCopyIcon As Boolean
        Dim Paths, CoreDirPaths As Path()
        Dim IconNames As String()
        Dim i As Integer
        Dim ShouldCopy As Boolean

        sccn.Open()

        Commit = False

        sctr = sccn.BeginTransaction

        Try
            WK.ReportProgress(0, My.Resources.CheckingExistingDictionaries)

            'Properties of dictionary
            taD = New MidaRel.MidaRelDataTableAdapters.taDictionary
            ' Looks for existing dictionaries that share any of the three names. If one is found,
            ' the user must pick new names or cancel the import.
            DT = taD.GetDictionaryByEitherName(Dic.Name1, Dic.Name2, Dic.NameE)

            If DT.Rows.Count > 0 Then
                CnfDC = CType(Invoke(New dDicConflict(AddressOf DicConflict), DT), frmDictionaryExists)

                If CnfDC.DialogResult = Windows.Forms.DialogResult.OK Then
                    Dic.NameE = CnfDC.LangE
                    Dic.Name1 = CnfDC.Lang1
                    Dic.Name2 = CnfDC.Lang2
                Else
                    Return Results.Canceled
                End If
            End If

            ' The check runs only when the file claims to be primary. Exit For makes sure the user
            ' is asked at most once, at the first existing primary dictionary with the same
            ' language codes. Yes keeps this dictionary primary, No imports it as non-primary, and
            ' Cancel stops the import.
            If Dic.Primary IsNot Nothing Then
                DT = taD.GetDictionaryByLngComb(Dic.Lang1Code, Dic.Lang2Code)
                If DT.Rows.Count > 0 Then
                    For Each Row In DT
                        If Row.Primary Then
                            Select Case ModalMsgBox(My.Resources.impPrimaryDictionaryConfilct, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, My.Resources.PrimaryDictionaryConflict)
                                Case MsgBoxResult.Yes
                                Case MsgBoxResult.No
                                    Dic.Primary = Nothing 'set primary to false
                                Case Else
                                    Return Results.Canceled
                            End Select
                            Exit For
                        End If
                    Next
                End If
            End If

            WK.ReportProgress(0, My.Resources.CreatingDictionary)

            sccmd = New SqlCeCommand( _
                                "INSERT INTO Dictionary ([Primary], English1, English2, Lang1Code, Lang2Code, " & _
                                "Native1, Native2, Other1, Other2, Name1, Name2, NameE, Version, ICO, [Date], " & _
                                "PriICO1, PriICO2, AuthNick, AuthFirstN, AuthLastN, AuthEMail, AuthWWW, AuthNote, " & _
                                "OrigNick, OrigFirstN, OrigLastN, OrigEMail, OrigWWW, OrigSource, OrigNote) VALUES     (@Primary, @English1, @English2, @Lang1Code, @Lang2Code, " & _
                                "@Native1, @Native2, @Other1, @Other2, @Name1, @Name2, @NameE, @Version, @ICO, @Date, " & _
                                "@PriICO1, @PriICO2, @AuthNick, @AuthFirstN, @AuthLastN, @AuthEMail, @AuthWWW, @AuthNote, " & _
                                "@OrigNick, @OrigFirstN, @OrigLastN, @OrigEMail, @OrigWWW, @OrigSource, @OrigNote)", sccn, sctr)

            ' Uses the same connection and transaction, so it returns the identity produced by the
            ' most recent insert. It is run right after each insert that needs the new row's ID.
            scIdentity = New SqlCeCommand("SELECT @@IDENTITY", sccn, sctr)

            With sccmd.Parameters
                ' The stored flag comes from whether a primary section exists. The primary icon
                ' columns below are NULL when there is none.
                .Add("@Primary", (Dic.Primary IsNot Nothing))
                .Add("@English1", Dic.English1)
                .Add("@English2", Dic.English2)
                .Add("@Lang1Code", Dic.Lang1Code)
                .Add("@Lang2Code", Dic.Lang2Code)
                .Add("@Native1", Dic.Native1)
                .Add("@Native2", Dic.Native2)
                .Add("@Other1", Dic.Other1)
                .Add("@Other2", Dic.Other2)
                .Add("@Name1", Dic.Name1)
                .Add("@Name2", Dic.Name2)
                .Add("@NameE", Dic.NameE)
                .Add("@Version", Dic.Version)
                .Add("@ICO", Dic.ICO)
                .Add("@Date", Dic.Date)
                If Dic.Primary IsNot Nothing Then
                    .Add("@PriICO1", Dic.Primary.ICO1)
                    .Add("@PriICO2", Dic.Primary.ICO2)
                Else
                    .Add("@PriICO1", DBNull.Value).IsNullable = True
                    .Add("@PriICO2", DBNull.Value).IsNullable = True
                End If
                'Add author
                .Add("@AuthNick", Dic.Author.Nick)
                .Add("@AuthFirstN", Dic.Author.FirstName)
                .Add("@AuthLastN", Dic.Author.LastName)
                .Add("@AuthEMail", Dic.Author.EMail)
                .Add("@AuthWWW", Dic.Author.WWW).IsNullable = True
                .Add("@AuthNote", Dic.Author.Note).IsNullable = True
                'Add original author
                If Dic.Original IsNot Nothing Then
                    .Add("@OrigNick", Dic.Original.Nick)
                    .Add("@OrigFirstN", Dic.Original.FirstName)
                    .Add("@OrigLastN", Dic.Original.LastName)
                    .Add("@OrigEMail", Dic.Original.EMail)
                    .Add("@OrigWWW", Dic.Original.WWW).IsNullable = True
                    .Add("@OrigSource", Dic.Original.Source)
                    .Add("@OrigNote", Dic.Original.Note).IsNullable = True
                Else
                    .Add("@OrigNick", DBNull.Value).IsNullable = True
                    .Add("@OrigFirstN", DBNull.Value).IsNullable = True
                    .Add("@OrigLastN", DBNull.Value).IsNullable = True
                    .Add("@OrigEMail", DBNull.Value).IsNullable = True
                    .Add("@OrigWWW", DBNull.Value).IsNullable = True
                    .Add("@OrigSource", DBNull.Value).IsNullable = True
                    .Add("@OrigNote", DBNull.Value).IsNullable = True
                End If
            End With
            sccmd.ExecuteNonQuery()

            ' DicID is an integer from the database. It is formatted straight into the word
            ' commands below, which limits every lookup and insert to this new dictionary.
            DicID = CInt(scIdentity.ExecuteScalar())

            WK.ReportProgress(0, My.Resources.ImportingTranslationPairs)

            Current = 0

            ' Lookup by exact native text within one language of this dictionary. A word used in
            ' several pairs is therefore stored once and reused.
            sclWf = New SqlCeCommand(String.Format("SELECT ID From Word WHERE Dic={0} AND " & _
                                                   "Lang=1 AND Native = @Word", DicID), sccn, sctr)
            sclWt = New SqlCeCommand(String.Format("SELECT ID From Word WHERE Dic={0} AND " & _
                                                   "Lang=2 AND Native = @Word", DicID), sccn, sctr)
            sclWf.Parameters.Add("@Word", SqlDbType.NVarChar)
            sclWt.Parameters.Add("@Word", SqlDbType.NVarChar)

            scWord1 = New SqlCeCommand(String.Format("INSERT INTO Word (Dic,Lang,Native,Latin,Type,Note) VALUES ({0},1,@Native,@Latin,@Type,@Note)", DicID), sccn, sctr)
            scWord2 = New SqlCeCommand(String.Format("INSERT INTO Word (Dic,Lang,Native,Latin,Type,Note) VALUES ({0},2,@Native,@Latin,@Type,@Note)", DicID), sccn, sctr)
            With scWord1.Parameters
                .Add("@Native", SqlDbType.NVarChar)
                .Add("@Latin", SqlDbType.NVarChar).IsNullable = True
                .Add("@Type", SqlDbType.SmallInt).IsNullable = True
                .Add("@Note", SqlDbType.NVarChar).IsNullable = True
            End With
            With scWord2.Parameters
                .Add("@Native", SqlDbType.NVarChar)
                .Add("@Latin", SqlDbType.NVarChar).IsNullable = True
                .Add("@Type", SqlDbType.SmallInt).IsNullable = True
                .Add("@Note", SqlDbType.NVarChar).IsNullable = True
            End With

            ' Translation links are inserted only after scWC finds no row for the same word pair.
            ' This stops a second pair that repeats two words from making duplicate links.
            scRel = New SqlCeCommand("INSERT INTO Translation (W1,W2) VALUES (@W1,@W2)", sccn, sctr)
            scRel.Parameters.Add("@W1", SqlDbType.BigInt)
            scRel.Parameters.Add("@W2", SqlDbType.BigInt)

            scWC = New SqlCeCommand("SELECT COUNT(*) FROM Translation WHERE W1 = @W1 AND W2 = @W2", sccn, sctr)
            scWC.Parameters.Add("@W1", SqlDbType.BigInt)
            scWC.Parameters.Add("@W2", SqlDbType.BigInt)

            'Now process all translation pairs in dictionary
            For Each Pair In Dic.Pairs
                ' Current counts the pairs handled so far and is used only for the percentage.
                Current += 1

                'Do we have cancellation pending?
                If WK.CancellationPending Then Return Results.Canceled

                'If word won't be added, we still have to find his ID
                Twds1 = New List(Of Long)
                Twds2 = New List(Of Long)

                'Add words
                For Each W In Pair.Words1
                    'First try to find same word
                    sclWf.Parameters(0).Value = W.Native
                    IDw1 = sclWf.ExecuteScalar
                    If IDw1 Is Nothing OrElse TypeOf IDw1 Is DBNull Then
                        'OK, lets add it
                        scWord1.Parameters("@Native").Value = W.Native
                        ' Empty Latin text and an empty note are stored as NULL, and a Type of NA
                        ' is stored as NULL too.
                        scWord1.Parameters("@Latin").Value = IIf(W.Latin = "", DBNull.Value, W.Latin)
                        If Not W.Type = enmType.NA Then
                            scWord1.Parameters("@Type").Value = W.Type
                        Else
                            scWord1.Parameters("@Type").Value = DBNull.Value
                        End If
                        scWord1.Parameters("@Note").Value = IIf(W.Note = "", DBNull.Value, W.Note)

                        scWord1.ExecuteNonQuery()

                        Twds1.Add(CLng(scIdentity.ExecuteScalar))
                    Else
                        'We already have this word in DB, add ID to the list
                        Twds1.Add(CLng(IDw1))
                    End If

                    'Mark it's ID
                    W.ID = Twds1(Twds1.Count - 1)
                Next

                For Each W In Pair.Words2
                    'First try to find same word
                    sclWt.Parameters(0).Value = W.Native
                    IDw2 = sclWt.ExecuteScalar
                    If IDw2 Is Nothing OrElse TypeOf IDw2 Is DBNull Then
                        'Still no, lets add it
                        scWord2.Parameters("@Native").Value = W.Native
                        scWord2.Parameters("@Latin").Value = IIf(W.Latin = "", DBNull.Value, W.Latin)
                        If Not W.Type = enmType.NA Then
                            scWord2.Parameters("@Type").Value = W.Type
                        Else
                            scWord2.Parameters("@Type").Value = DBNull.Value
                        End If
                        scWord2.Parameters("@Note").Value = IIf(W.Note = "", DBNull.Value, W.Note)

                        scWord2.ExecuteNonQuery()

                        Twds2.Add(CLng(scIdentity.ExecuteScalar))
                    Else
                        'We already have this word in DB, add ID to the list
                        Twds2.Add(CLng(IDw2))
                    End If

                    'Mark it's ID
                    W.ID = Twds2(Twds2.Count - 1)
                Next

                'Link all existing words together
                For Each Twd1 In Twds1
                    scRel.Parameters("@W1").Value = Twd1
                    scWC.Parameters("@W1").Value = Twd1

                    For Each Twd2 In Twds2
                        scWC.Parameters("@W2").Value = Twd2
                        If CInt(scWC.ExecuteScalar) = 0 Then
                            scRel.Parameters("@W2").Value = Twd2
                            scRel.ExecuteNonQuery()
                        End If
                    Next
                Next

                ' The percentage is taken over all pairs. For pair 3 of 8, 3/8*100 = 37.5, and
                ' CInt rounds it to 38. Count is at least 1 whenever this loop body runs, so the
                ' division never divides by zero.
                WK.ReportProgress(CInt((Current / Dic.Pairs.Count) * 100)) 'Update progress
            Next

            'Now, let's add relations
            scRelation = New SqlCeCommand("INSERT INTO Relation ([From], [To], Type) VALUES (@From, @To, @Type)", sccn, sctr)
            With scRelation.Parameters
                .Add("@From", SqlDbType.BigInt)
                .Add("@To", SqlDbType.BigInt)
                .Add("@Type", SqlDbType.TinyInt)
            End With

            ' The duplicate check compares only From and To. A relation between two words that are
            ' already related is skipped even when its Type differs.
            scRC = New SqlCeCommand("SELECT COUNT(*) FROM Relation WHERE [From]=@From AND [To]=@To", sccn, sctr)
            scRC.Parameters.Add("@From", SqlDbType.BigInt)
            scRC.Parameters.Add("@To", SqlDbType.BigInt)

            WK.ReportProgress(0, My.Resources.CreatingReferences)

            Current = 0

            For Each Pair In Dic.Pairs
                Current += 1

                'Do we have cancellation pending?
                If WK.CancellationPending Then Return Results.Canceled

                For Each Wt1 In Pair.Words1
                    scRelation.Parameters("@From").Value = Wt1.ID
                    scRC.Parameters("@From").Value = Wt1.ID
                    For Each Rel In Wt1.Relations
                        'Find the target word in the same language
                        sclWf.Parameters(0).Value = Rel.Word
                        WR1 = sclWf.ExecuteScalar
                        If WR1 IsNot Nothing AndAlso Not TypeOf WR1 Is DBNull Then
                            scRC.Parameters("@To").Value = WR1
                            'Now let's se if same relation does not exist yet
                            If CInt(scRC.ExecuteScalar) = 0 Then 'relation does not exist, let's add it
                                scRelation.Parameters("@To").Value = WR1
                                scRelation.Parameters("@Type").Value = Rel.Rel
                                scRelation.ExecuteNonQuery()
                            End If
                        End If
                    Next
                Next

                For Each Wt2 In Pair.Words2
                    scRelation.Parameters("@From").Value = Wt2.ID
                    scRC.Parameters("@From").Value = Wt2.ID
                    For Each Rel In Wt2.Relations
                        'Find the target word in the same language
                        sclWt.Parameters(0).Value = Rel.Word
                        WR2 = sclWt.ExecuteScalar
                        If WR2 IsNot Nothing AndAlso Not TypeOf WR2 Is DBNull Then
                            scRC.Parameters("@To").Value = WR2
                            'Now let's se if same relation does not exist yet
                            If CInt(scRC.ExecuteScalar) = 0 Then 'relation does not exist, let's add it
                                scRelation.Parameters("@To").Value = WR2
                                scRelation.Parameters("@Type").Value = Rel.Rel
                                scRelation.ExecuteNonQuery()
                            End If
                        End If
                    Next
                Next

                WK.ReportProgress(CInt((Current / Dic.Pairs.Count) * 100)) 'Update progress
            Next

            'Let's move icon, if there is any
            WK.ReportProgress(100, My.Resources.Finishing)

            ' Both paths are built with the Path type's operators: the source from the loaded
            ' file's path and the icon name, the target from the icon folder and the icon name.
            SourceIconPath = Dic.Path - 1 + Dic.ICO
            IconPath = IconFolder + Dic.ICO

            ' An icon is copied only when its name passes IsIconName and the source file exists.
            ' An existing target is overwritten only if the user answers Yes.
            If IsIconName(Dic.ICO) AndAlso SourceIconPath.IsFile Then 'has icon
                ShouldCopyIcon = True
                If IconPath.IsFile Then 'File already exists, overwrite?
                    ShouldCopyIcon = ModalMsgBox(String.Format(My.Resources.ThisDictionaryContainsIconButIconWithSameNameAlreadyExistsWithinYourIconDirectory, Dic.ICO), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Resources.OverwriteIcon) = MsgBoxResult.Yes
                End If
                If ShouldCopyIcon Then
                    ' A failed copy is reported, but the import goes on and is still committed.
                    Try
                        SourceIconPath.Copy(IconPath, False)
                    Catch ex As Exception
                        ModalMsgBox(My.Resources.CopyingOfDictionaryIconFailed & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, My.Resources.Error_)
                    End Try
                End If
            End If

            'Copy Primary icons
            If Dic.Primary IsNot Nothing Then
                ' The three arrays are matched by index. Entry 0 is the first language's icon and
                ' entry 1 the second's.
                Paths = New Path() {Dic.Path - 1 + Dic.Primary.ICO1, Dic.Path - 1 + Dic.Primary.ICO2}
                CoreDirPaths = New Path() {Misc.IconFolder + Dic.Primary.ICO1, Misc.IconFolder + Dic.Primary.ICO2}
                IconNames = New String() {Dic.Primary.ICO1, Dic.Primary.ICO2}
                For i = 0 To Paths.Length - 1
                    If IsIconName(IconNames(i)) AndAlso Paths(i).IsFile Then 'language icon
                        ShouldCopy = True
                        If CoreDirPaths(i).IsFile Then 'file already exists, overwrite?
                            ShouldCopy = ModalMsgBox(String.Format(My.Resources.ThisDictionaryContainsLanguageIconButIconWithSameNameAlreadyExists, Paths(i).FileName), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Resources.OverwriteIcon) = MsgBoxResult.Yes
                        End If
                        If ShouldCopy Then
                            Try
                                Paths(i).Copy(CoreDirPaths(i), False)
                            Catch ex As Exception
                                ModalMsgBox(My.Resources.CopyingOfLanguageIconFailed & vbNewLine & ex.Message, MsgBoxStyle.Critical, My.Resources.Error_)
                            End Try
                        End If
                    End If
                Next
            End If

            Commit = True
        Finally
            If Commit Then
                sctr.Commit()
            Else
                sctr.Rollback()
            End If
            sccn.Close()
        End Try

        Return Results.OK
    End Function

    ''' <summary>
    ''' Unlike bgwLoad, exceptions are not caught here. They reach RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub bgwImport_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwImport.DoWork
        e.Result = Me.ImportDictionary(e.Argument, CType(sender, System.ComponentModel.BackgroundWorker))
    End Sub

    ''' <summary>
    ''' Only the report at the start of each stage carries a message. Per-pair reports leave the
    ''' label showing the current stage.
    ''' </summary>
    Private Sub bgwImport_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwImport.ProgressChanged
        pgbStep3.Value = e.ProgressPercentage

        If e.UserState IsNot Nothing Then _
            lblStep3Progress.Text = CStr(e.UserState)
    End Sub

    ''' <summary>
    ''' Cancellation comes back as a Results value, not as e.Cancelled, so Result decides between
    ''' Cancel, Abort and going on to step 4.
    ''' </summary>
    Private Sub bgwImport_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwImport.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MsgBox(String.Concat(My.Resources.ErrorDuringImport, vbNewLine, e.Error.Message), MsgBoxStyle.Critical, My.Resources.Error_)
            ' The import was rolled back, so the wizard ends as aborted instead of showing it done.
            Me.DialogResult = Windows.Forms.DialogResult.Abort
            CurrentStep = 255
            Me.Close()
            Exit Sub
        Else
            Select Case CType(e.Result, Results)
                Case Results.Aborted
                    Me.DialogResult = Windows.Forms.DialogResult.Abort
                    CurrentStep = 255
                    Me.Close()
                    Exit Sub
                Case Results.Canceled
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    CurrentStep = 255
                    Me.Close()
                    Exit Sub
            End Select
        End If

        lblStep3Status.ForeColor = Color.Green 'Ok icon
        lblStep3Status.Text = My.Resources.MarkDone

        ' Step 4 is shown as done at once. It has only the Close button left.
        lblStep4Status.Text = My.Resources.MarkDone
        lblStep4Status.ForeColor = Color.Green

        Me.EnabledStep(3) = False
        Me.EnabledStep(4) = True

        CurrentStep = 4
    End Sub

#End Region

#Region " Step 4 controls "

    ''' <summary>
    ''' The worker checks for this request only between pairs. The icon stage at the end cannot be
    ''' cancelled.
    ''' </summary>
    Private Sub cmdStep3Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStep3Cancel.Click
        bgwImport.CancelAsync()
    End Sub

    ''' <summary>
    ''' At step 4 the close goes through directly. During loading or importing, FormClosing turns it
    ''' into a cancel request.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

#End Region

End Class
End Namespace
