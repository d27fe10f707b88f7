' Builds an in-memory dictionary from an XML document that holds an info block followed by
' translation pairs. The info block carries a required author and optional primary and original
' data. The constructor reads the info block, then turns each pair element into a TranslationPair,
' which makes a Word for each of its direct W1 and W2 children. Each Word builds Relation objects
' from its own rel children. Related pairs found inside pairs or words are parsed the same way and
' appended to the shared Pairs list as they are met. Any failure except cancellation reaches the
' caller as ImportException.
Imports MidaRel.My.Resources
Imports System.Xml
Imports Tools
Imports System.ComponentModel
Imports Tools.Text

Namespace ImportExport.Simple

    Public Class Dictionary
        Inherits MidaRel.Dictionary

#Region "Import"

        ''' <summary>
        ''' The optional BackgroundWorker sends progress only when WorkerReportsProgress is set, but
        ''' its cancellation is checked between pairs either way.
        ''' </summary>
        Public Sub New(ByVal doc As XmlDocument, Optional ByVal ReportProgress As BackgroundWorker = Nothing)
            Try
                If ReportProgress Is Nothing OrElse Not ReportProgress.WorkerReportsProgress Then
                Else
                    ReportProgress.ReportProgress(0, My.Resources.LoadingDictionaryInformations)
                End If

#Region "Top level nodes"
                Dim root = doc.DocumentElement

                If root.Name <> tagDictionary Then Throw New ImportException(String.Format(My.Resources.errRootMustBe, "<" & tagDictionary & ">"))

                ' Takes the first info element at any depth below the root. If there is none, the
                ' indexer yields Nothing, the Name access then throws, and the catch below turns
                ' that into an ImportException.
                Dim nodeInfo As XmlElement = root.GetElementsByTagName(tagInfo)(0)
                If nodeInfo.Name <> tagInfo Then Throw New ImportException(String.Format(My.Resources.errFirstChildMustBe, "<" & tagDictionary & ">", "<" & tagInfo & ">"))
                ImportInfo(nodeInfo)
                ' Primary and Original stay unset when their element is absent. A missing author
                ' fails the import through the same Nothing path as a missing info element.
                Dim nodesPrimary = nodeInfo.GetElementsByTagName(tagPrimary)
                If nodesPrimary.Count > 0 Then Me.Primary = New PrimaryInfo(nodesPrimary(0))

                Me.Author = New AuthorInfo(DirectCast(nodeInfo.GetElementsByTagName(tagAuthor)(0), XmlElement))
                Dim nodesOriginal = nodeInfo.GetElementsByTagName(tagOriginal)
                If nodesOriginal.Count > 0 Then Me.Original = New OriginalAuthorInfo(DirectCast(nodesOriginal(0), XmlElement))

                If ReportProgress Is Nothing OrElse Not ReportProgress.WorkerReportsProgress Then Else ReportProgress.ReportProgress(0, My.Resources.LoadingTranslationPairs)
                ' Collects every pair element at any depth below the root, not only its direct
                ' children.
                Dim nodesPairs = root.GetElementsByTagName(tagPair)

                Dim pos As Integer
                pos = 0
                For Each Pair As XmlElement In nodesPairs
                    pos += 1
                    If Not ReportProgress Is Nothing Then
                        ' Percentage of pairs read so far: with 4 pairs, the third reports CInt(3
                        ' / 4 * 100) = 75. Count is at least 1 inside the loop, so there is no
                        ' division by zero.
                        If ReportProgress.WorkerReportsProgress Then ReportProgress.ReportProgress(CInt(pos / nodesPairs.Count * 100))
                        If ReportProgress.CancellationPending Then Throw New OperationCanceledException(My.Resources.LoadingOfDictionaryCanceled)
                    End If
                    ' Me.Pairs is passed as the list for related pairs, so any pair nested in this
                    ' one is appended before this one.
                    Me.Pairs.Add(New TranslationPair(Pair, Me.Pairs))
                Next
#End Region
            Catch ex As Exception
                ' Cancellation is rethrown unchanged so callers can tell it apart from a bad file.
                ' Everything else, including an ImportException from a nested constructor, is
                ' wrapped with the generic import error text in front.
                If TypeOf ex Is OperationCanceledException Then Throw
                Throw New ImportException(My.Resources.ErrorDuringImport & " " & ex.Message, ex)
            End Try
        End Sub
#End Region

        Public Property Pairs() As New List(Of TranslationPair)
        Public Property Path() As Tools.IO.Path

        <DebuggerDisplay("{ToString}")> _
        Public Class TranslationPair
            ''' <summary>
            ''' Shows the first native word of each side, so W1 'a' and W2 'b' give 'a - b'. An
            ''' empty side leaves its slot blank.
            ''' </summary>
            Public Overrides Function ToString() As String
                If Words1.Count > 0 AndAlso Words2.Count > 0 Then Return Words1(0).Native & " - " & Words2(0).Native
                If Words1.Count > 0 Then Return Words1(0).Native & " - "
                If Words2.Count > 0 Then Return " - " & Words2(0).Native
                Return " - "
            End Function
            Public Sub New(ByVal Pair As XmlElement, ByVal AdditionalPairsSaveTo As IList(Of TranslationPair))
                Dim AnyW1 = False
                ' Only the pair's own words: those of a related pair inside it belong to that pair.
                For Each W As XmlElement In Pair.GetElementsByTagName(tagW1)
                    If W.ParentNode IsNot Pair Then Continue For
                    AnyW1 = True
                    Me.Words1.Add(New Word(W, AdditionalPairsSaveTo))
                Next
                ' The pair must have at least one direct W1, and likewise at least one direct W2
                ' below, or the import stops.
                If Not AnyW1 Then Throw New ImportException(String.Format(My.Resources.ThereMustBeAtLeast1InTranslationPair, "<" & tagW1 & ">", "<" & tagPair & ">"))

                Dim AnyW2 = False
                For Each W As XmlElement In Pair.GetElementsByTagName(tagW2)
                    If W.ParentNode IsNot Pair Then Continue For
                    AnyW2 = True
                    Me.Words2.Add(New Word(W, AdditionalPairsSaveTo))
                Next
                If Not AnyW2 Then Throw New ImportException(String.Format(My.Resources.ThereMustBeAtLeast1InTranslationPair, "<" & tagW2 & ">", "<" & tagPair & ">"))

                ' Each rel directly under the pair points to the first relatedword inside it,
                ' which is parsed as a whole pair and appended to the shared list. With W1 'a', W2
                ' 'b' and rel='seealso' around W1 'c', W2 'd', every W1 here gets SeeAlso 'c' and
                ' every W2 gets SeeAlso 'd'.
                For Each rel As XmlElement In Pair.GetElementsByTagName(tagRel)
                    If rel.ParentNode Is Pair Then
                        Dim p As New TranslationPair(rel.GetElementsByTagName(tagRelatedWord)(0), AdditionalPairsSaveTo)
                        AdditionalPairsSaveTo.Add(p)
                        Dim r1 As New List(Of Relation), r2 As New List(Of Relation)
                        For Each W In p.Words1
                            ' An unknown or missing rel attribute makes Relation throw here, after
                            ' the related pair has already been added to the list.
                            r1.Add(New Relation(rel.GetAttribute(attrRel), W.Native))
                        Next
                        For Each W In p.Words2
                            r2.Add(New Relation(rel.GetAttribute(attrRel), W.Native))
                        Next
                        For Each W In Words1
                            For Each r As Relation In r1
                                W.Relations.Add(r)
                            Next
                        Next
                        For Each W In Words2
                            For Each r As Relation In r2
                                W.Relations.Add(r)
                            Next
                        Next
                    End If
                Next
            End Sub

            Public Property Words1() As New List(Of Word)
            Public Property Words2() As New List(Of Word)
        End Class

        <DebuggerDisplay("{Native} {Latin} ({Type})")> _
        Public Class Word
            Public Overrides Function ToString() As String
                Return Native
            End Function

            Public Property Latin() As String
            Public Property Type() As enmType
            Public Property Native() As String
            Public Property Relations() As New List(Of Relation)
            Public Property Note() As String
            Public Property ID() As Long
            Public Sub New(ByVal W As XmlElement, ByVal AdditionalPairsSaveTo As List(Of TranslationPair))
                ' N is required: an empty value after MTrim stops the import with
                ' AttributeMissingOrEmpty, while L may be empty.
                Me.Native = Tools.Text.Misc.MTrim(W.GetAttribute(attrN), False)
                If Native = "" Then Throw New ImportException(String.Format(My.Resources.AttributeMissingOrEmpty, attrN))
                Me.Latin = Tools.Text.Misc.MTrim(W.GetAttribute(attrL), False)
                ' Any type value outside the listed ones, including the empty string of a missing
                ' attribute, maps to NA instead of failing.
                Select Case W.GetAttribute(attrType).Trim
                    Case valNoun : Me.Type = enmType.Noun
                    Case valAdj : Me.Type = enmType.Adjective
                    Case valPron : Me.Type = enmType.Pronoun
                    Case valNum : Me.Type = enmType.Numeral
                    Case valVerb : Me.Type = enmType.Verb
                    Case valAdv : Me.Type = enmType.Adverb
                    Case valPrep : Me.Type = enmType.Preposition
                    Case valConj : Me.Type = enmType.Conjuction
                    Case valPart : Me.Type = enmType.Particle
                    Case valIntj : Me.Type = enmType.Interjection
                    Case valPhrase : Me.Type = enmType.Phrase
                    Case Else : Me.Type = enmType.NA
                End Select
                ' Only the word's own first <note> is kept, not one of a related word inside it.
                Dim nodeNote = W(tagNote)
                If nodeNote IsNot Nothing Then
                    Me.Note = Tools.Text.Misc.MTrim(nodeNote.InnerText, True)
                End If
                ' The <rel> elements of the words of a related pair inside this word are theirs.
                For Each rel As XmlElement In W.GetElementsByTagName(tagRel)
                    If rel.ParentNode IsNot W Then Continue For
                    Dim relw As XmlElement

                    Try
                        ' relw takes precedence: when a rel holds both a relw and a relatedword,
                        ' only the relw is read.
                        relw = rel(tagRelw)
                    Catch
                        Continue For
                    End Try

                    ' A relw gives one relation to the word named in its word attribute, without
                    ' creating a pair.
                    If Not relw Is Nothing Then
                        'relative word
                        Me.Relations.Add(New Relation(rel.GetAttribute(attrRel), Tools.Text.Misc.MTrim(relw.GetAttribute(attrWord), False)))
                    Else
                        ' A relatedword is parsed as a whole pair and appended to the shared list.
                        ' This word then relates only to words on its own side, W1 to W1 and W2 to
                        ' W2. For an element with any other name, the pair is still added but no
                        ' relation is made.
                        relw = rel(tagRelatedWord)
                        If Not relw Is Nothing Then
                            'relative TranslationPair
                            Dim p As New TranslationPair(relw, AdditionalPairsSaveTo)
                            AdditionalPairsSaveTo.Add(p)
                            If W.Name = tagW1 Then
                                For Each relword As Word In p.Words1
                                    Me.Relations.Add(New Relation(rel.GetAttribute(attrRel), relword.Native))
                                Next
                            ElseIf W.Name = tagW2 Then
                                For Each relword As Word In p.Words2
                                    Me.Relations.Add(New Relation(rel.GetAttribute(attrRel), relword.Native))
                                Next
                            End If
                        End If
                    End If
                Next

            End Sub
        End Class

        <DebuggerDisplay("{Rel} {Word}")> _
        Public Class Relation
            ''' <summary>
            ''' Accepts only phrase and seealso after trimming, so ' seealso ' gives SeeAlso. Any
            ''' other text, including the empty string of a missing attribute, throws an
            ''' ImportException that shows the untrimmed value.
            ''' </summary>
            Public Sub New(ByVal Relation As String, ByVal Word As String)
                Select Case Relation.Trim
                    Case valPhrase : Me.Rel = enmRelation.Phrase
                    Case valSeealso : Me.Rel = enmRelation.SeeAlso
                    Case Else
                        Throw New ImportException(String.Format(My.Resources.UnknownRelation, Relation))
                End Select
                Me.Word = Word
            End Sub

            ''' <summary>
            ''' Takes an already known relation kind, with no parsing or checking.
            ''' </summary>
            Public Sub New(ByVal Relation As enmRelation, ByVal Word As String)
                Me.Rel = Relation
                Me.Word = Word
            End Sub

            Public Property Rel() As enmRelation
            Public Property Word() As String
        End Class


    End Class
End Namespace
