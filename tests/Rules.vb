Imports MidaRel
Imports MidaRel.ImportExport

''' <summary>
''' The rules the jobs rest on: reading the dictionary XML, the storage locations and the checks of
''' the dictionaries window.
''' </summary>
<Collection("Program")>
Public Class Rules

    ''' <summary>
    ''' Parses XML text straight into a Simple.Dictionary, with no file path or worker, so any
    ''' ImportException comes from the constructor itself.
    ''' </summary>
    Private Shared Function Read(ByVal Xml As String) As Simple.Dictionary
        Dim Doc As New Xml.XmlDocument
        Doc.LoadXml(Xml)
        Return New Simple.Dictionary(Doc)
    End Function

    ''' <summary>
    ''' A complete info element that the valid cases reuse; the last broken case instead uses a bare
    ''' info whose only bad value is its Date.
    ''' </summary>
    Private Const Info As String = "<info Name1='a' Name2='b' NameE='c' Lang1Code='x' Lang2Code='y' Version='1.0' Date='2008-01-02'><author nick='n' /></info>"

    ''' <summary>
    ''' Each case breaks one rule: a root not named Dictionary, a pair without W2, a blank N, an
    ''' unknown relation kind and an unreadable date. The message must begin with the
    ''' ErrorDuringImport resource and name the offending text.
    ''' </summary>
    <Theory>
    <InlineData("<Dic>" & Info & "</Dic>", "<Dictionary>")>
    <InlineData("<Dictionary>" & Info & "<pair><W1 N='a' /></pair></Dictionary>", "<W2>")>
    <InlineData("<Dictionary>" & Info & "<pair><W1 N=' ' /><W2 N='b' /></pair></Dictionary>", "N")>
    <InlineData("<Dictionary>" & Info & "<pair><W1 N='a'><rel rel='like'><relw word='b' /></rel></W1><W2 N='b' /></pair></Dictionary>", "like")>
    <InlineData("<Dictionary><info Date='soon'><author /></info></Dictionary>", "soon")>
    Public Sub Import_BrokenFilesFailWithTheirReason(ByVal Xml As String, ByVal Reason As String)
        Dim ex As ImportException = Assert.Throws(Of ImportException)(Sub() Read(Xml))
        Assert.StartsWith(Global.MidaRel.My.Resources.ErrorDuringImport, ex.Message)
        Assert.Contains(Reason, ex.Message)
    End Sub

    <Fact>
    Public Sub Import_ReadsWordsTypesNotesAndRelations()
        ' Native text is trimmed, and the note is trimmed line by line, so "  one", "   two "
        ' becomes "one" and "two" joined by vbLf; type 'adj' maps to Adjective while 'Adj' falls
        ' back to NA.
        Dim Dic As Simple.Dictionary = Read("<Dictionary>" & Info & "<pair><W1 N=' a ' L='l' type='adj'><note>  one" & vbLf & "   two </note><rel rel='seealso'><relw word='c' /></rel></W1><W2 N='b' type='Adj' /></pair></Dictionary>")
        Dim W1 As Simple.Dictionary.Word = Dic.Pairs(0).Words1(0)
        Assert.Equal({"a", "l", "one" & vbLf & "two"}, {W1.Native, W1.Latin, W1.Note})
        Assert.Equal(enmType.Adjective, W1.Type)
        Assert.Equal(enmType.NA, Dic.Pairs(0).Words2(0).Type)
        Assert.Equal(enmRelation.SeeAlso, W1.Relations.Single().Rel)
        ' An info element without primary or original entries leaves both Nothing.
        Assert.Null(Dic.Primary)
        Assert.Null(Dic.Original)
        Assert.Equal(New Date(2008, 1, 2), Dic.Date)

        ' Related pairs, in a word and in the pair, keep their own words, notes and links.
        Dic = Read("<Dictionary>" & Info & "<pair><W1 N='a'><rel rel='phrase'><relatedword><W1 N='a b'><note>n</note><rel rel='seealso'><relw word='z' /></rel></W1><W2 N='c d' /></relatedword></rel></W1><W2 N='c' /><rel rel='seealso'><relatedword><W1 N='e' /><W2 N='f' /></relatedword></rel></pair></Dictionary>")
        ' Related pairs come before the pair that holds them: first the phrase pair inside W1,
        ' then the pair-level related pair, and last the outer pair. ToString joins the two sides
        ' with " - ".
        Assert.Equal({"a b - c d", "e - f", "a - c"}, Dic.Pairs.Select(Function(p) p.ToString()).ToArray())
        Dim Outer As Simple.Dictionary.TranslationPair = Dic.Pairs(2)
        ' The outer pair keeps only its own word on each side, but its W1 links to the first word
        ' of both related pairs, including the pair-level one.
        Assert.Equal({1, 1}, {Outer.Words1.Count, Outer.Words2.Count})
        Assert.Null(Outer.Words1(0).Note)
        Assert.Equal({"a b", "e"}, Outer.Words1(0).Relations.Select(Function(r) r.Word).ToArray())
        ' The nested word keeps its own seealso link to z instead of passing it to the outer word.
        Assert.Equal({"z"}, Dic.Pairs(0).Words1(0).Relations.Select(Function(r) r.Word).ToArray())
    End Sub

    <Fact>
    Public Sub Import_CancelledLoadIsNotAnError()
        ' Cancellation is requested before the constructor runs, so the load stops at its first
        ' check with OperationCanceledException rather than an ImportException.
        Dim Worker As New ComponentModel.BackgroundWorker With {.WorkerSupportsCancellation = True}
        Worker.CancelAsync()
        Dim Doc As New Xml.XmlDocument
        Doc.LoadXml("<Dictionary>" & Info & "<pair><W1 N='a' /><W2 N='b' /></pair></Dictionary>")
        Assert.Throws(Of OperationCanceledException)(Function() New Simple.Dictionary(Doc, Worker))
    End Sub

    <Fact>
    Public Sub Import_WordsAlreadyStoredAreLinkedNotRepeated()
        ' The import runs on an empty copy of the schema, so the counts cover only the rows this
        ' file adds.
        NewDatabase()
        Import("en-de.xml")
        Assert.Equal(4L, Scalar("SELECT COUNT(*) FROM Word"))
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Translation"))
    End Sub

    <Fact>
    Public Sub StorageLocations_FollowTheSettings()
        ' NewDatabase selects UserDefined, so the connection string wraps the new file path in
        ' quotes. ProgramFiles ignores the custom path and resolves under DataDirectory, which
        ' NewDatabase sets.
        Dim File As String = NewDatabase()
        Assert.Equal(File, Misc.StorageLocation())
        Assert.Equal("Data Source ='" & File & "'", Global.MidaRel.My.MySettings.Default.ConnectionString)
        Assert.Equal(IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "MidaRel.sdf"), Misc.StorageLocation(enmDatabaseLocations.ProgramFiles, "ignored"))
        Assert.Equal(IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "Icons"), Misc.IconsLocation(enmDatabaseLocations.ProgramFiles, ""))
        Assert.EndsWith("MidaRel.sdf", Misc.StorageLocation(enmDatabaseLocations.Private, ""))
        Assert.Equal("/x/y.sdf", Misc.StorageLocation(enmDatabaseLocations.UserDefined, "/x/y.sdf"))
    End Sub

    <Fact>
    Public Sub DictionaryChecks_MailWebAndVersion()
        ' The version pattern needs at least two dot-separated parts, and its first part may not
        ' have a leading zero.
        Assert.True(Misc.MailMatch.IsMatch("ana.horvat@example.com"))
        Assert.False(Misc.MailMatch.IsMatch("@example.com"))
        Assert.True(Misc.WWWMatch.IsMatch("http://example.com/x?y=1"))
        Assert.False(Misc.WWWMatch.IsMatch("example.com"))
        Assert.True(Misc.VersionMatch.IsMatch("1.0.2"))
        Assert.False(Misc.VersionMatch.IsMatch("01.2"))
        Assert.False(Misc.VersionMatch.IsMatch("1"))
    End Sub

    <Fact>
    Public Sub Dictionaries_InvalidEditIsNotSaved()
        NewDatabase()
        Import("en-de.xml")
        Using F As New frmDicManagement
            ' The window is shown so its list and text boxes are filled before the first
            ' dictionary is selected for editing.
            F.Show()
            F.lvwDics.Items(0).Selected = True
            Click(F, "cmdEdit_Click")
            F.txtVersion.Text = "1.0"
            F.txtLang1Code.Text = "fr"
            F.txtAuthEMail.Text = "max@example.com"
            ' Every field is valid except the empty English name, so the save must fail on that
            ' check alone.
            F.txtNameE.Text = ""
            Dim Shown As String = Nothing
            ' The watcher's ticks run in the message loop that the modal box pumps. Each tick
            ' records the title of any window other than F and then closes it, so SaveChanges can
            ' return.
            Using Watcher As New Timer With {.Interval = 300, .Enabled = True}
                AddHandler Watcher.Tick, Sub()
                                             Dim Box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o IsNot F)
                                             If Box Is Nothing Then Return
                                             Shown = Box.Text
                                             Box.Close()
                                         End Sub
                Assert.False(CBool(Run(F, "SaveChanges")))
            End Using
            Assert.Equal(Global.MidaRel.My.Resources.Error_, Shown)
        End Using
        ' The failed save must leave the stored dictionary unchanged.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Dictionary WHERE Lang1Code = 'fr'"))
    End Sub
End Class
