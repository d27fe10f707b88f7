' Builds an in-memory dictionary from an XML document. The constructor checks the root, fills the
' metadata from the info element, then turns every pair element into a TranslationPair. Each
' TranslationPair reads its own W1 and W2 words into Word objects, and each Word reads its
' attributes, note and rel children. Relation maps a relation name to enmRelation. Related words
' nested in rel elements become extra TranslationPair objects, which are added to the same list
' passed down as AdditionalPairsSaveTo, so Pairs holds both top-level and nested pairs. Failures
' other than cancellation come out as ImportException, and an optional BackgroundWorker carries
' progress and cancellation.
Imports Tools

Namespace ImportExport
''' <summary>
''' Raised for malformed input; the Dictionary constructor also wraps every other failure except
''' cancellation in it, keeping the original exception as InnerException.
''' </summary>
Public Class ImportException
    Inherits System.Exception

    Public Sub New(ByVal Message As String, Optional ByVal InnerException As Exception = Nothing)
        MyBase.New(Message, InnerException)
    End Sub
End Class
End Namespace

Namespace ImportExport.Simple
Public Class Dictionary
    Inherits MidaRel.Dictionary
    ''' <summary>
    ''' Reads the info metadata first, then the pairs. Progress is reported only when a worker is
    ''' given and has WorkerReportsProgress set, while cancellation is checked whenever a worker is
    ''' given.
    ''' </summary>
    Public Sub New(ByVal doc As Xml.XmlDocument, Optional ByVal ReportProgress As System.ComponentModel.BackgroundWorker = Nothing)
        MyBase.New()

        Try
            If Not ReportProgress Is Nothing AndAlso ReportProgress.WorkerReportsProgress Then ReportProgress.ReportProgress(0, My.Resources.LoadingDictionaryInformations)
            Dim root As Xml.XmlElement = doc.DocumentElement
            If Not root.Name = MiscXML.tagDictionary Then Throw New ImportException(String.Format(My.Resources.errRootMustBe, "<" & MiscXML.tagDictionary & ">"))
            ' Takes the first info element anywhere below the root; if there is none, Info is
            ' Nothing, the next line throws NullReferenceException and the catch turns it into an
            ' ImportException.
            Dim Info As Xml.XmlElement = CType(root.GetElementsByTagName(MiscXML.tagInfo)(0), Xml.XmlElement)
            If Not Info.Name = MiscXML.tagInfo Then Throw New ImportException(String.Format(My.Resources.errFirstChildMustBe, "<" & MiscXML.tagDictionary & ">", "<" & MiscXML.tagInfo & ">"))

            ImportInfo(Info)

            Dim PrimaryNs As System.Xml.XmlNodeList = Info.GetElementsByTagName(MiscXML.tagPrimary)
            ' Primary and Original are set only when their elements exist, whereas the author
            ' element is read without a count check.
            If PrimaryNs.Count > 0 Then Me.Primary = New PrimaryInfo(CType(PrimaryNs(0), Xml.XmlElement))

            Me.Author = New AuthorInfo(CType(Info.GetElementsByTagName(MiscXML.tagAuthor)(0), Xml.XmlElement))
            Dim Ns As System.Xml.XmlNodeList = Info.GetElementsByTagName(MiscXML.tagOriginal)
            If Ns.Count > 0 Then Me.Original = New OriginalAuthorInfo(CType(Ns(0), Xml.XmlElement))

            If Not ReportProgress Is Nothing AndAlso ReportProgress.WorkerReportsProgress Then ReportProgress.ReportProgress(0, My.Resources.LoadingTranslationPairs)
            ' This local XmlNodeList shadows the Pairs property inside the constructor, which is
            ' why the list being filled is written Me.Pairs.
            Dim Pairs As Xml.XmlNodeList = root.GetElementsByTagName(MiscXML.tagPair)
            Dim i As Int32 = 0
            For Each el As Xml.XmlElement In Pairs
                i += 1
                If Not ReportProgress Is Nothing Then
                    ' Percent of pairs done: the 3rd of 8 pairs gives 3 / 8 * 100 = 37.5, which
                    ' CInt rounds to 38.
                    If ReportProgress.WorkerReportsProgress Then ReportProgress.ReportProgress(CInt(i / Pairs.Count * 100))
                    If ReportProgress.CancellationPending Then Throw New OperationCanceledException(My.Resources.LoadingOfDictionaryCanceled)
                End If
                ' Nested related pairs are added to Me.Pairs while this pair is still being built,
                ' so they end up ahead of the pair that holds them.
                Me.Pairs.Add(New Dictionary.TranslationPair(el, Me.Pairs))
            Next
        Catch ex As Exception
            ' Cancellation passes through unwrapped so callers can tell it apart from a bad file.
            If TypeOf ex Is OperationCanceledException Then Throw
            Throw New ImportException(My.Resources.ErrorDuringImport & " " & ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Holds both the top-level pairs and every related pair found nested inside rel elements.
    ''' </summary>
    Private _Pairs As New List(Of TranslationPair)

    Public Property Pairs() As List(Of TranslationPair)
        Get
            Return _Pairs
        End Get
        Set(ByVal value As List(Of TranslationPair))
            _Pairs = value
        End Set
    End Property

    ''' <summary>
    ''' Not set by the constructor; it stays Nothing until assigned.
    ''' </summary>
    Private _Path As IOt.Path

    Public Property Path() As IOt.Path
        Get
            Return _Path
        End Get
        Set(ByVal value As IOt.Path)
            _Path = value
        End Set
    End Property

    <Diagnostics.DebuggerDisplay("{ToString}")> _
    Public Class TranslationPair
        ''' <summary>
        ''' Shows only the first word of each side: W1 words "a" and "b" with W2 word "x" give "a -
        ''' x", and an empty side leaves a blank next to the dash.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Words1.Count > 0 AndAlso Words2.Count > 0 Then
                Return Words1(0).Native & " - " & Words2(0).Native
            ElseIf Words1.Count > 0 Then
                Return Words1(0).Native & " - "
            ElseIf Words2.Count > 0 Then
                Return " - " & Words2(0).Native
            Else
                Return " - "
            End If
        End Function

        ''' <summary>
        ''' Pair is either a pair element or a relatedword element, and it needs at least one direct
        ''' W1 child and one direct W2 child. AdditionalPairsSaveTo receives every nested pair and
        ''' must really be a List(Of TranslationPair), because it is cast to that type for Word.
        ''' </summary>
        Public Sub New(ByVal Pair As Xml.XmlElement, ByVal AdditionalPairsSaveTo As IList(Of TranslationPair))
            Dim foundW1 As Boolean = False
            ' Only the pair's own words: those of a related pair inside it belong to that pair.
            For Each el As Xml.XmlElement In Pair.GetElementsByTagName(MiscXML.tagW1)
                If el.ParentNode IsNot Pair Then Continue For
                foundW1 = True
                Words1.Add(New Word(el, CType(AdditionalPairsSaveTo, List(Of TranslationPair))))
            Next
            If Not foundW1 Then Throw New ImportException(String.Format(My.Resources.ThereMustBeAtLeast1InTranslationPair, "<W1>", "<" & MiscXML.tagPair & ">"))
            Dim foundW2 As Boolean = False
            For Each el As Xml.XmlElement In Pair.GetElementsByTagName(MiscXML.tagW2)
                If el.ParentNode IsNot Pair Then Continue For
                foundW2 = True
                Words2.Add(New Word(el, CType(AdditionalPairsSaveTo, List(Of TranslationPair))))
            Next
            If Not foundW2 Then Throw New ImportException(String.Format(My.Resources.ThereMustBeAtLeast1InTranslationPair, "<W2>", "<" & MiscXML.tagPair & ">"))

            ' For each direct rel child, the first relatedword is parsed as a new pair and stored,
            ' and its words become relations of this pair's words on the matching side. For
            ' example, own W1 words "a" and "b" with a seealso rel whose relatedword has W1 "c"
            ' give both "a" and "b" a SeeAlso relation to "c".
            For Each relEL As Xml.XmlElement In Pair.GetElementsByTagName(MiscXML.tagRel)
                If relEL.ParentNode Is Pair Then

                    Dim np As New TranslationPair(CType(relEL.GetElementsByTagName(MiscXML.tagRelatedWord)(0), Xml.XmlElement), AdditionalPairsSaveTo)
                    AdditionalPairsSaveTo.Add(np)
                    Dim Rel1 As New List(Of Relation)
                    For Each w As Word In np.Words1
                        ' The nested pair always has at least one word per side, so a missing or
                        ' unknown rel attribute always throws ImportException here.
                        Rel1.Add(New Relation(relEL.GetAttribute(MiscXML.attrRel), w.Native))
                    Next
                    Dim Rel2 As New List(Of Relation)
                    For Each w As Word In np.Words2
                        Rel2.Add(New Relation(relEL.GetAttribute(MiscXML.attrRel), w.Native))
                    Next

                    For Each w As Word In Words1
                        For Each r As Relation In Rel1
                            w.Relations.Add(r)
                        Next
                    Next
                    For Each w As Word In Words2
                        For Each r As Relation In Rel2
                            w.Relations.Add(r)
                        Next
                    Next

                End If
            Next
        End Sub

        ''' <summary>
        ''' The constructor guarantees at least one word here, and likewise in Words2.
        ''' </summary>
        Private _Words1 As New List(Of Word)

        Public Property Words1() As List(Of Word)
            Get
                Return _Words1
            End Get
            Set(ByVal value As List(Of Word))
                _Words1 = value
            End Set
        End Property

        Private _Words2 As New List(Of Word)

        Public Property Words2() As List(Of Word)
            Get
                Return _Words2
            End Get
            Set(ByVal value As List(Of Word))
                _Words2 = value
            End Set
        End Property

    End Class

    <Diagnostics.DebuggerDisplay("{Native} {Latin} ({Type})")> _
    Public Class Word

        Public Overrides Function ToString() As String
            Return Native
        End Function

        Public Property Latin() As String
        Public Property Type As enmType
        Public Property Native() As String
        Public Property Relations() As New List(Of Relation)
        Public Property Note() As String
        ''' <summary>
        ''' Never assigned by this constructor, so it stays 0 after import.
        ''' </summary>
        Public Property ID() As Int64

        ''' <summary>
        ''' Reads one W1 or W2 element. W.Name decides which side of a nested relatedword pair
        ''' supplies this word's relations.
        ''' </summary>
        Public Sub New(ByVal W As Xml.XmlElement, ByVal AdditionalPairsSaveTo As List(Of TranslationPair))
            ' N is required: if it is empty after MTrim, ImportException is thrown.
            Native = TextT.MTrim(W.GetAttribute(MiscXML.attrN))
            If Native = "" Then Throw New ImportException(String.Format(My.Resources.AttributeMissingOrEmpty, MiscXML.attrN))
            Latin = TextT.MTrim(W.GetAttribute(MiscXML.attrL))

            ' Matches the trimmed attribute. A missing attribute gives an empty string, and that
            ' or any unlisted value yields enmType.NA rather than an error.
            Select Case W.GetAttribute(MiscXML.attrType).Trim
                Case MiscXML.valNoun
                    Me.Type = enmType.Noun
                Case MiscXML.valAdj
                    Me.Type = enmType.Adjective
                Case MiscXML.valPron
                    Me.Type = enmType.Pronoun
                Case MiscXML.valNum
                    Me.Type = enmType.Numeral
                Case MiscXML.valVerb
                    Me.Type = enmType.Verb
                Case MiscXML.valAdv
                    Me.Type = enmType.Adverb
                Case MiscXML.valPrep
                    Me.Type = enmType.Preposition
                Case MiscXML.valConj
                    Me.Type = enmType.Conjuction
                Case MiscXML.valPart
                    Me.Type = enmType.Particle
                Case MiscXML.valIntj
                    Me.Type = enmType.Interjection
                Case MiscXML.valPhrase
                    Me.Type = enmType.Phrase
                Case MiscXML.valArt
                    Me.Type = enmType.Article
                Case Else
                    Me.Type = enmType.NA
            End Select


            ' Only the word's own first note element is used, not one of a related word inside it.
            Dim NoteEl As Xml.XmlElement = W(MiscXML.tagNote)
            ' Note stays Nothing when there is no note child.
            If NoteEl IsNot Nothing Then Note = TextT.MTrim(NoteEl.InnerText, True)

            ' A rel with a relw child records a plain word reference. Otherwise a relatedword child
            ' is parsed as an extra pair. The rel elements of the words inside it are theirs.
            For Each el As System.Xml.XmlElement In W.GetElementsByTagName(MiscXML.tagRel)
                If el.ParentNode IsNot W Then Continue For
                Dim rel As Xml.XmlElement
                Try
                    ' Any exception from this lookup skips the whole rel element.
                    rel = el(MiscXML.tagRelw)
                Catch
                    Continue For
                End Try
                ' A rel element that has both a relw child and a relatedword child is read through
                ' relw only.
                If Not rel Is Nothing Then
                    Relations.Add(New Relation(el.GetAttribute(MiscXML.attrRel), TextT.MTrim(rel.GetAttribute(MiscXML.attrWord))))

                Else
                    rel = el(MiscXML.tagRelatedWord)
                    If Not rel Is Nothing Then
                        Dim p As New TranslationPair(rel, AdditionalPairsSaveTo)
                        AdditionalPairsSaveTo.Add(p)
                        ' A W1 word relates to the nested pair's W1 words and a W2 word to its W2
                        ' words. For any other element name the nested pair is still stored but
                        ' adds no relations.
                        If W.Name = MiscXML.tagW1 Then
                            For Each relword As Word In p.Words1
                                Relations.Add(New Relation(el.GetAttribute(MiscXML.attrRel), relword.Native))
                            Next
                        ElseIf W.Name = MiscXML.tagW2 Then
                            For Each relword As Word In p.Words2
                                Relations.Add(New Relation(el.GetAttribute(MiscXML.attrRel), relword.Native))
                            Next
                        End If
                    End If
                End If
            Next
            

        End Sub

    End Class

    <Diagnostics.DebuggerDisplay("{Rel} {Word}")> _
    Public Class Relation
        Public Property Rel As enmRelation
        Public Property Word As String
        ''' <summary>
        ''' Accepts only "phrase" and "seealso" after trimming; any other text, including the empty
        ''' string from a missing attribute, throws ImportException naming the value.
        ''' </summary>
        Public Sub New(ByVal Relation As String, ByVal Word As String)
            Select Case Relation.Trim
                Case MiscXML.valPhrase
                    Me.Rel = enmRelation.Phrase
                Case MiscXML.valSeealso
                    Me.Rel = enmRelation.SeeAlso
                Case Else
                    Throw New ImportException(String.Format(My.Resources.UnknownRelation, Relation))
            End Select
            Me.Word = Word
        End Sub

        ''' <summary>
        ''' Builds a relation without parsing, for callers that already hold an enmRelation.
        ''' </summary>
        Public Sub New(ByVal Relation As enmRelation, ByVal Word As String)
            Rel = Relation
            Me.Word = Word
        End Sub

    End Class

End Class
End Namespace
