' Manages the dictionaries stored in the database through one form: a list view shows each
' dictionary row, and selecting one fills a details frame with its fields, language icons and word
' counts. The frame is read-only until the edit button is pressed. Edits are written back only
' when focus leaves the frame, whose Validating handler runs the validation and save routine and
' keeps focus inside on failure. Whether editing is active is read from cmdEdit.Enabled, which the
' EditMode setter turns off while editing, so several handlers use it as the shared edit flag.
' Each list item's Tag holds its data row, which is replaced by a freshly fetched row after every
' save attempt.
Imports Tools

Public Class frmDicManagement
#Region "Fields"
    ''' <summary>
    ''' Key under which both image lists keep the fallback icon. LoadDictionaries preserves it
    ''' across clearing, and items whose own icon is missing or fails to load use it.
    ''' </summary>
    Private Const DefaultImage As String = "default"
#End Region

#Region "Constructor and Load events"
    ''' <summary>
    ''' Fills the list view with one item per dictionary row. The item text is NameE and the
    ''' sub-items follow in a fixed order that UpdateRow later addresses through the column headers'
    ''' indices, so this order must match the column order. The image lists are rebuilt so that only
    ''' the default image and the icons loaded in this pass remain.
    ''' </summary>
    Private Sub LoadDictionaries()
        'remember default images
        Dim LargeDefault As Image = Me.imlIconsLarge.Images.Item(DefaultImage)
        Dim SmallDefault As Image = Me.imlIconsSmall.Images.Item(DefaultImage)
        Me.imlIconsLarge.Images.Clear()
        Me.imlIconsSmall.Images.Clear()
        'add default images back
        Me.imlIconsLarge.Images.Add(DefaultImage, LargeDefault)
        Me.imlIconsSmall.Images.Add(DefaultImage, SmallDefault)
        Dim taDictionary As New MidaRelDataTableAdapters.taDictionary

        For Each Row As MidaRelData.DictionaryRow In taDictionary.GetData
            With Me.lvwDics.Items.Add(Row.NameE)
                .SubItems.Add(Row.Name1)
                .SubItems.Add(Row.Name2)
                .SubItems.Add(Row.English1)
                .SubItems.Add(Row.Native1)
                .SubItems.Add(Row.Other1)
                .SubItems.Add(Row.Lang1Code)
                .SubItems.Add(Row.English2)
                .SubItems.Add(Row.Other2)
                .SubItems.Add(Row.Native2)
                .SubItems.Add(Row.Lang2Code)
                .SubItems.Add(Row.Version)

                ' The row itself is kept on the item so selection can show every field, including
                ' ones not shown as columns, and so SaveChanges can update it.
                .Tag = Row

                ' Each dictionary icon is added to both lists under the dictionary's NameE, and
                ' the item refers to it by that key. A blank ICO value, a path that is not a file,
                ' or an icon that fails to load all leave the item on the default image.
                If Row.ICO <> "" AndAlso (IconFolder + Row.ICO).IsFile Then
                    Try
                        Me.imlIconsLarge.Images.Add(Row.NameE, New Icon(IconFolder + Row.ICO))
                        Me.imlIconsSmall.Images.Add(Row.NameE, New Icon(IconFolder + Row.ICO))
                        .ImageKey = Row.NameE
                    Catch
                        .ImageKey = DefaultImage
                    End Try
                Else
                    .ImageKey = DefaultImage
                End If
            End With
        Next
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' Mono grows an auto-sized group whose table fills it on every layout; these two keep their designed height.
        Me.tlpBasicInfo.Dock = DockStyle.Top
        Me.fraDetails.AutoSize = False
        ' Loading happens here, and the selection handler is then called directly with nothing
        ' selected. This clears and disables the details frame and puts the form into view mode
        ' with the edit button enabled.
        LoadDictionaries()
        Me.lvwDics_SelectedIndexChanged(Me.lvwDics, EventArgs.Empty)
    End Sub
#End Region

    ''' <summary>
    ''' Shows one dictionary's fields in the details frame and enables it. Given Nothing, it instead
    ''' empties every field, sets the primary box to indeterminate and disables the frame. Icon load
    ''' failures are swallowed, so a bad file only leaves its picture box empty.
    ''' </summary>
    Private Sub ShowDetails(ByVal Dictionary As MidaRelData.DictionaryRow)
        'have to clear these pictures because Framework seems not to release reference to them
        Me.picDicIco.Image = Nothing
        Me.picIco1.Image = Nothing
        Me.picIco2.Image = Nothing

        If Not Dictionary Is Nothing Then
            With Dictionary
                If .ICO <> "" AndAlso (IconFolder + .ICO).IsFile Then
                    Try
                        Me.picDicIco.Image = New Icon(IconFolder + .ICO).ToBitmap
                    Catch
                    End Try
                End If

                ' Language icons are looked up by convention as the language code plus .ico in the
                ' icon folder, e.g. code de gives de.ico; this is the same name SaveChanges
                ' demands for primary dictionaries.
                If (IconFolder + (.Lang1Code & ".ico")).IsFile Then
                    Try
                        Me.picIco1.Image = New Icon(IconFolder + (.Lang1Code & ".ico")).ToBitmap
                    Catch
                    End Try
                End If

                If (IconFolder + (.Lang2Code & ".ico")).IsFile Then
                    Try
                        Me.picIco2.Image = New Icon(IconFolder + (.Lang2Code & ".ico")).ToBitmap
                    Catch
                    End Try
                End If

                Me.txtVersion.Text = .Version
                Me.txtNameE.Text = .NameE
                Me.txtName1.Text = .Name1
                Me.txtName2.Text = .Name2
                Me.txtEnglish1.Text = .English1
                Me.txtNative1.Text = .Native1
                Me.txtNative2.Text = .Native2
                Me.txtEnglish2.Text = .English2
                Me.txtOther1.Text = .Other1
                Me.txtOther2.Text = .Other2
                Me.txtLang1Code.Text = .Lang1Code
                Me.txtLang2Code.Text = .Lang2Code
                Me.txtICO.Text = .ICO
                Me.txtPriICO1.Text = .PriICO1
                Me.txtPriICO2.Text = .PriICO2
                ' Checked alone cannot leave the indeterminate state used for an empty frame: from
                ' Indeterminate, Checked already reads True, so assigning True changes nothing.
                ' Forcing Checked first makes the next line yield a definite Checked or Unchecked
                ' state.
                Me.chkPrimary.CheckState = CheckState.Checked
                Me.chkPrimary.Checked = .Primary
                Me.txtAuthNick.Text = .AuthNick
                Me.txtAuthFirstN.Text = .AuthFirstN
                Me.txtAuthLastN.Text = .AuthLastN
                Me.txtAuthEMail.Text = .AuthEMail
                Me.txtAuthWWW.Text = .AuthWWW
                Me.txtAuthNote.Text = .AuthNote
                Me.txtOrigNick.Text = .OrigNick
                Me.txtOrigFirstN.Text = .OrigFirstN
                Me.txtOrigLastN.Text = .OrigLastN
                Me.txtOrigEMail.Text = .OrigEMail
                Me.txtOrigWWW.Text = .OrigWWW
                Me.txtOrigNote.Text = .OrigNote

                ' The WordsIn resource is used as a format string with the language code as its
                ' argument.
                Me.lblIn1CntI.Text = String.Format(My.Resources.WordsIn, .Lang1Code)
                Me.lblIn2CntI.Text = String.Format(My.Resources.WordsIn, .Lang2Code)
                ' Word counts come from a separate query keyed by the dictionary ID; only its
                ' first row is read, and it holds the counts for both languages.
                Dim Counts As dsDicManagement.WordsCountRow = (New dsDicManagementTableAdapters.taWordsCount).GetDataByDic(.ID)(0)
                Me.lblIn1Cnt.Text = Counts.Words1
                Me.lblIn2Cnt.Text = Counts.Words2
            End With

            Me.fraDetails.Enabled = True
        Else
            ' Labels are included so the word count captions are blanked too; chkPrimary has no
            ' text to clear and is handled separately.
            Dim Empty() As Control = { _
            Me.txtVersion, Me.txtNameE, Me.txtName1, Me.txtName2, _
            Me.txtEnglish1, Me.txtNative1, Me.txtNative2, Me.txtOther1, _
            Me.txtOther2, Me.txtLang1Code, Me.txtLang2Code, Me.txtICO, _
            Me.txtPriICO1, Me.txtPriICO2, Me.txtAuthFirstN, Me.txtAuthLastN, _
            Me.txtAuthEMail, Me.txtAuthWWW, Me.txtAuthNote, Me.txtOrigNick, _
            Me.txtOrigFirstN, Me.txtOrigLastN, Me.txtOrigEMail, Me.txtOrigWWW, _
            Me.txtOrigNote, Me.txtAuthNick, Me.lblIn1CntI, Me.lblIn1Cnt, _
            Me.lblIn2CntI, Me.lblIn2Cnt, Me.txtEnglish2}

            For Each C As Control In Empty
                C.Text = ""
            Next

            ' Indeterminate marks that no dictionary is shown. The branch above resets it before
            ' assigning a real value.
            Me.chkPrimary.CheckState = CheckState.Indeterminate

            Me.fraDetails.Enabled = False
        End If
    End Sub

#Region "Form events"
    ''' <summary>
    ''' Only the first selected item is shown, and its Tag must hold the DictionaryRow placed there
    ''' by LoadDictionaries or SaveChanges.
    ''' </summary>
    Private Sub lvwDics_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwDics.SelectedIndexChanged
        If Me.lvwDics.SelectedItems.Count > 0 Then
            ShowDetails(DirectCast(Me.lvwDics.SelectedItems(0).Tag, MidaRelData.DictionaryRow))
        Else
            ShowDetails(Nothing)
        End If

        ' This also re-enables cmdEdit, and comes after ShowDetails so the filled e-mail and web
        ' boxes show as links. Any pending edit has already been saved by fraDetails_Validating
        ' when focus left the frame.
        Me.EditMode = False
    End Sub

#Region "Edit mode"
    ''' <summary>
    ''' Switches the details frame between viewing and editing. Text boxes become editable, the
    ''' primary box becomes clickable through AutoCheck, and the four contact boxes lose or gain
    ''' link styling. cmdEdit.Enabled is set to the opposite of the mode. Other handlers test it to
    ''' know whether editing is active, since this property has no getter.
    ''' </summary>
    Private WriteOnly Property EditMode() As Boolean
        Set(ByVal value As Boolean)
            For Each W As TextBox In {Me.txtVersion, Me.txtNameE, Me.txtName1, Me.txtName2, _
                Me.txtEnglish1, Me.txtNative1, Me.txtNative2, Me.txtOther1, _
                Me.txtOther2, Me.txtLang1Code, Me.txtLang2Code, Me.txtICO, _
                Me.txtPriICO1, Me.txtPriICO2, Me.txtAuthFirstN, Me.txtAuthLastN, _
                Me.txtAuthEMail, Me.txtAuthWWW, Me.txtAuthNote, Me.txtOrigNick, _
                Me.txtOrigFirstN, Me.txtOrigLastN, Me.txtOrigEMail, Me.txtOrigWWW, _
                Me.txtOrigNote, Me.txtAuthNick, Me.txtEnglish2}
                W.ReadOnly = Not value
            Next

            Me.chkPrimary.AutoCheck = value

            ' In view mode a filled e-mail or web box is drawn as a link with a hand cursor. The
            ' hand cursor is what the click handler checks before opening anything, so an empty
            ' box or edit mode never launches a link.
            For Each W As TextBox In {Me.txtAuthEMail, Me.txtAuthWWW, _
                                      Me.txtOrigEMail, Me.txtOrigWWW}
                If Not value AndAlso W.Text <> "" Then
                    ' A new font is built from the current one with only the given style, so
                    ' switching back and forth does not accumulate styles.
                    W.Font = New System.Drawing.Font(W.Font, System.Drawing.FontStyle.Underline)
                    W.Cursor = Cursors.Hand
                    W.ForeColor = DrawingT.SystemColorsExtension.BrowserLink
                Else
                    W.Font = New System.Drawing.Font(W.Font, System.Drawing.FontStyle.Regular)
                    W.Cursor = Cursors.IBeam
                    W.ForeColor = SystemColors.WindowText
                End If
            Next

            Me.cmdEdit.Enabled = Not value
        End Set
    End Property
    ''' <summary>
    ''' Opens the clicked contact box's value as a link when it is shown as one. E-mail boxes get a
    ''' mailto: prefix and web boxes are used as typed, so a web address without a scheme fails the
    ''' absolute parse and nothing opens. Only mailto, http and https targets are started, and any
    ''' error from starting them is ignored.
    ''' </summary>
    Private Sub txtAuthEMail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthWWW.Click, txtAuthEMail.Click, txtOrigWWW.Click, txtOrigEMail.Click
        With DirectCast(sender, TextBox)
            If .Cursor = Cursors.Hand AndAlso .Text <> "" Then
                Dim URI As String = ""
                If sender Is Me.txtAuthEMail OrElse sender Is Me.txtOrigEMail Then URI = "mailto:"
                Try
                    Dim Target As Uri = Nothing
                    If System.Uri.TryCreate(URI & .Text, UriKind.Absolute, Target) AndAlso _
                        (Target.Scheme = System.Uri.UriSchemeMailto OrElse Target.Scheme = System.Uri.UriSchemeHttp OrElse Target.Scheme = System.Uri.UriSchemeHttps) Then
                        System.Diagnostics.Process.Start(URI & .Text)
                    End If
                Catch
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Gives the four link boxes a control-coloured background while read-only and a
    ''' window-coloured one while editable.
    ''' </summary>
    Private Sub txtAuthEMail_ReadOnlyChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtAuthEMail.ReadOnlyChanged, txtAuthWWW.ReadOnlyChanged, txtOrigEMail.ReadOnlyChanged, txtOrigWWW.ReadOnlyChanged
        If DirectCast(sender, TextBox).ReadOnly Then
            DirectCast(sender, TextBox).BackColor = SystemColors.Control
        Else
            DirectCast(sender, TextBox).BackColor = SystemColors.Window
        End If
    End Sub

    ''' <summary>
    ''' Focus is moved into the frame before editing starts, so that leaving it later raises
    ''' fraDetails_Validating, which is where the changes are saved.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Me.fraDetails.Select()
        Me.EditMode = True
    End Sub

    ''' <summary>
    ''' The primary icon fields are usable only while the dictionary is marked primary. When the box
    ''' is ticked during editing, the icon names are filled from the language codes, e.g. codes en
    ''' and cs give en.ico and cs.ico, the names SaveChanges will require.
    ''' </summary>
    Private Sub chkPrimary_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPrimary.CheckedChanged
        Me.lblPriICO1.Enabled = Me.chkPrimary.Checked
        Me.lblPriICO2.Enabled = Me.chkPrimary.Checked
        Me.txtPriICO1.Enabled = Me.chkPrimary.Checked
        Me.txtPriICO2.Enabled = Me.chkPrimary.Checked

        If Me.chkPrimary.Checked AndAlso Not Me.cmdEdit.Enabled Then
            Me.txtPriICO1.Text = Me.txtLang1Code.Text & ".ico"
            Me.txtPriICO2.Text = Me.txtLang2Code.Text & ".ico"
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Validates the details frame, copies it into the selected item's row and writes the row
    ''' through the table adapter. Checks run in a fixed order, and the first failure shows a
    ''' message, focuses the offending box and returns False; True means the database update
    ''' succeeded. A list item must be selected. Values are copied into the row as each check
    ''' passes, so a failed call may leave some fields assigned, but the Finally block replaces the
    ''' item's Tag with a row freshly read by ID on every exit.
    ''' </summary>
    Private Function SaveChanges() As Boolean
        Dim taDictionary As New MidaRelDataTableAdapters.taDictionary
        Dim RowData As MidaRelData.DictionaryRow = Me.lvwDics.SelectedItems(0).Tag

        Try
            ' A non-empty e-mail must match MailMatch, and an empty one is then rejected
            ' separately, so the author e-mail is both required and checked.
            If Me.txtAuthEMail.Text <> "" AndAlso Not MailMatch.IsMatch(Me.txtAuthEMail.Text) Then
                MsgBox("Specified author's @-mail is invalid.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Me.txtAuthEMail.Select()
                Return False
            End If
            If Me.txtAuthEMail.Text = "" Then
                MsgBox("Author's @-mail must be filled in.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Me.txtAuthEMail.Select()
                Return False
            End If

            RowData.AuthEMail = Me.txtAuthEMail.Text

            If Me.txtAuthFirstN.Text = "" Then
                MsgBox("Author's first name must be filled in", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Me.txtAuthFirstN.Select()
                Return False
            End If

            RowData.AuthFirstN = Me.txtAuthFirstN.Text

            If Me.txtAuthLastN.Text = "" Then
                MsgBox("Author's last name must be filled in", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Me.txtAuthLastN.Select()
                Return False
            End If

            RowData.AuthLastN = Me.txtAuthLastN.Text

            If Me.txtAuthNick.Text = "" Then
                MsgBox(My.Resources.AuthorsNickMustBeFilledIn, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Me.txtAuthNick.Select()
                Return False
            End If

            RowData.AuthNick = Me.txtAuthNick.Text
            RowData.AuthNote = Me.txtAuthNote.Text

            If Me.txtAuthWWW.Text <> "" AndAlso Not WWWMatch.IsMatch(Me.txtAuthWWW.Text) Then
                MsgBox("Specified author's web page is invalid. Ensure that http:// is specified", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Me.txtAuthWWW.Select()
                Return False
            End If
            RowData.AuthWWW = Me.txtAuthWWW.Text

            ' Required fields are checked in this listed order, so the first empty one is the one
            ' reported and focused. Their values are copied into the row only after all of them
            ' pass, further down.
            For Each R As KeyValuePair(Of String, TextBox) In {New KeyValuePair(Of String, TextBox)("Name of language 1 in English", Me.txtEnglish1), _
                New KeyValuePair(Of String, TextBox)("Name of language 2 in English", Me.txtEnglish2), _
                New KeyValuePair(Of String, TextBox)("Code of laguage 1", Me.txtLang1Code), _
                New KeyValuePair(Of String, TextBox)("Code of laguage 2", Me.txtLang2Code), _
                New KeyValuePair(Of String, TextBox)("Name of dictionary in language 1", Me.txtName1), _
                New KeyValuePair(Of String, TextBox)("Name of dictionary in language 2", Me.txtName2), _
                New KeyValuePair(Of String, TextBox)("Name of dictionary in English", Me.txtNameE), _
                New KeyValuePair(Of String, TextBox)("Name of language 1 in itself", Me.txtNative1), _
                New KeyValuePair(Of String, TextBox)("Name of language 2 in itself", Me.txtNative2), _
                New KeyValuePair(Of String, TextBox)("Name of language 1 in language 2", Me.txtOther1), _
                New KeyValuePair(Of String, TextBox)("Name of language 2 in language 1", Me.txtOther2), _
                New KeyValuePair(Of String, TextBox)("Version", Me.txtVersion)}

                If R.Value.Text = "" Then
                    MsgBox(String.Format("{0} must be filled in", R.Key), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    R.Value.Select()
                    Return False
                End If
            Next

            RowData.English1 = Me.txtEnglish1.Text
            RowData.English2 = Me.txtEnglish2.Text

            ' The dictionary icon is optional, but if one is named it must exist as a file in the
            ' icon folder.
            If Me.txtICO.Text <> "" AndAlso Not (IconFolder + Me.txtICO.Text).IsFile Then
                MsgBox("Icon file specified doesn't exist", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Me.txtICO.Select()
                Return False
            End If

            RowData.ICO = Me.txtICO.Text
            RowData.Lang1Code = Me.txtLang1Code.Text
            RowData.Lang2Code = Me.txtLang2Code.Text
            RowData.Name1 = Me.txtName1.Text
            RowData.Name2 = Me.txtName2.Text
            RowData.NameE = Me.txtNameE.Text
            RowData.Native1 = Me.txtNative1.Text
            RowData.Native2 = Me.txtNative2.Text
            RowData.Other1 = Me.txtOther1.Text
            RowData.Other2 = Me.txtOther2.Text

            ' Version cannot be empty here because the loop above already required it; this adds
            ' the format check.
            If Not VersionMatch.IsMatch(Me.txtVersion.Text) Then
                MsgBox("Specified version number is invalid. Version must consist of from 2 to 4 groups of numbers. Group of number cannot start with 0 unless it contains only 0. Valid version numbers are 1.3, 1.8.9, 0.0.0.0 etc.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Me.txtVersion.Select()
                Return False
            End If

            RowData.Version = Me.txtVersion.Text

            'if original author is defined, then it must all be defined, but author doesn't
            If Me.txtOrigEMail.Text <> "" OrElse Me.txtOrigFirstN.Text <> "" OrElse Me.txtOrigLastN.Text <> "" OrElse Me.txtOrigNick.Text <> "" OrElse Me.txtOrigNote.Text <> "" OrElse Me.txtOrigWWW.Text <> "" Then
                ' The original-author group is validated and copied only when at least one of its
                ' six boxes is filled. In that case e-mail, first name, last name and nick are
                ' required, while note and web page stay optional.
                If Me.txtOrigEMail.Text <> "" AndAlso Not MailMatch.IsMatch(Me.txtOrigEMail.Text) Then
                    MsgBox("Specified original author's @-mail is invalid.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtOrigEMail.Select()
                    Return False
                End If
                If Me.txtOrigEMail.Text = "" Then
                    MsgBox("Original author's @-mail must be filled in.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtOrigEMail.Select()
                    Return False
                End If

                RowData.OrigEMail = Me.txtOrigEMail.Text

                If Me.txtOrigFirstN.Text = "" Then
                    MsgBox("Original author's first name must be filled in", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtOrigFirstN.Select()
                    Return False
                End If

                RowData.OrigFirstN = Me.txtOrigFirstN.Text

                If Me.txtOrigLastN.Text = "" Then
                    MsgBox("Original authors's last name must be filled in", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtOrigLastN.Select()
                    Return False
                End If

                RowData.OrigLastN = Me.txtOrigLastN.Text

                If Me.txtOrigNick.Text = "" Then
                    MsgBox("Original author's nick must be filled in.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtOrigNick.Select()
                    Return False
                End If

                RowData.OrigNick = Me.txtOrigNick.Text
                RowData.OrigNote = Me.txtOrigNote.Text

                If Me.txtOrigWWW.Text <> "" AndAlso Not WWWMatch.IsMatch(Me.txtOrigWWW.Text) Then
                    MsgBox("Specified oroginal authors's web page is invalid. Ensure that http:// is specified", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtOrigWWW.Select()
                    Return False
                End If

                RowData.OrigWWW = Me.txtOrigWWW.Text
            End If

            RowData.Primary = Me.chkPrimary.Checked
            ' For a primary dictionary, each language icon name must equal its language code plus
            ' .ico, compared case-insensitively (code EN with en.ico passes), and the file must
            ' exist in the icon folder. A non-primary dictionary has both names cleared.
            If Me.chkPrimary.Checked Then
                If Me.txtPriICO1.Text.ToLower <> (Me.txtLang1Code.Text & ".ico").ToLower Then
                    MsgBox("File name for language icon must be same as language code and .ico extension.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtPriICO1.Select()
                    Return False
                End If
                If Not (IconFolder + Me.txtPriICO1.Text).IsFile Then
                    MsgBox("Icon file specified doesn't exist", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtPriICO1.Select()
                    Return False
                End If
                RowData.PriICO1 = Me.txtPriICO1.Text

                If Me.txtPriICO2.Text.ToLower <> (Me.txtLang2Code.Text & ".ico").ToLower Then
                    MsgBox("File name for language icon must be same as language code and .ico extension.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtPriICO2.Select()
                    Return False
                End If
                If Not (IconFolder + Me.txtPriICO2.Text).IsFile Then
                    MsgBox("Icon file specified doesn't exist", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Resources.Error_)
                    Me.txtPriICO2.Select()
                    Return False
                End If
                RowData.PriICO2 = Me.txtPriICO2.Text
            Else
                RowData.PriICO1 = ""
                RowData.PriICO2 = ""
            End If

            ' A database error is reported with its message and counts as a failed save, which
            ' keeps the frame in edit mode through Validating.
            Try
                taDictionary.Update(RowData)
            Catch ex As Exception
                MsgBox(My.Resources.ErrorWhileUpdatingDictionaryInfo & vbNewLine & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, My.Resources.Error_)
                Return False
            End Try

            Return True
        Finally
            ' Runs on every return, including validation failures: the row is read back by ID so
            ' the Tag and the list columns show what the database holds. The text boxes keep the
            ' user's typed values because ShowDetails is not called.
            Me.lvwDics.SelectedItems(0).Tag = taDictionary.GetByID(RowData.ID)(0)
            UpdateRow(Me.lvwDics.SelectedItems(0))
        End Try
    End Function

    ''' <summary>
    ''' Copies a row's values into its list item's columns, finding each column by its header's
    ''' index. Index 0 is the item's own text, so the NameE column updates the item label. The
    ''' item's icon is not changed here.
    ''' </summary>
    Private Sub UpdateRow(ByVal Row As ListViewItem)
        With DirectCast(Row.Tag, MidaRelData.DictionaryRow)
            Row.SubItems(Me.cohEnglish1.Index).Text = .English1
            Row.SubItems(Me.cohEnglish2.Index).Text = .English2
            Row.SubItems(Me.cohLang1Code.Index).Text = .Lang1Code
            Row.SubItems(Me.cohLang2Code.Index).Text = .Lang2Code
            Row.SubItems(Me.cohName1.Index).Text = .Name1
            Row.SubItems(Me.cohName2.Index).Text = .Name2
            Row.SubItems(Me.cohNative1.Index).Text = .Native1
            Row.SubItems(Me.cohNative2.Index).Text = .Native2
            Row.SubItems(Me.cohNameE.Index).Text = .NameE
            Row.SubItems(Me.cohOther1.Index).Text = .Other1
            Row.SubItems(Me.cohOther2.Index).Text = .Other2
            Row.SubItems(Me.cohVersion.Index).Text = .Version
        End With
    End Sub

    ''' <summary>
    ''' The save point for edits, acting only while editing, which is when cmdEdit is disabled. A
    ''' successful save returns to view mode; a failed one cancels validation so focus cannot leave
    ''' the frame until the input is corrected.
    ''' </summary>
    Private Sub fraDetails_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles fraDetails.Validating
        If Not Me.cmdEdit.Enabled Then
            If Me.SaveChanges Then
                Me.EditMode = False
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' While editing a primary dictionary, the first language's icon name follows its code as it is
    ''' typed.
    ''' </summary>
    Private Sub txtLang1Code_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLang1Code.TextChanged
        If Not Me.cmdEdit.Enabled AndAlso Me.chkPrimary.Checked Then
            Me.txtPriICO1.Text = Me.txtLang1Code.Text & ".ico"
        End If
    End Sub

    ''' <summary>
    ''' Same as for the first language, keeping the second language's icon name equal to its code
    ''' plus .ico.
    ''' </summary>
    Private Sub txtLang2Code_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtLang2Code.TextChanged
        If Not Me.cmdEdit.Enabled AndAlso Me.chkPrimary.Checked Then
            Me.txtPriICO2.Text = Me.txtLang2Code.Text & ".ico"
        End If
    End Sub

#End Region
End Class
