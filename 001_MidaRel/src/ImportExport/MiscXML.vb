' Holds the element names, attribute names and attribute values used to read dictionary XML, so
' that every reader shares one spelling of each. The tag constants name elements and the attr
' constants name attributes. The val constants are the values of the type attribute on words and
' of the rel attribute on relations.
Namespace ImportExport
Friend Module MiscXML
    ''' <summary>
    ''' Element names are matched through XmlElement.Name and GetElementsByTagName, which compare
    ''' case-sensitively, so W1 and w1 are different tags.
    ''' </summary>
    Public Const tagAuthor As String = "author"
    Public Const tagDictionary As String = "Dictionary"
    Public Const tagInfo As String = "info"
    Public Const tagNote As String = "note"
    Public Const tagOriginal As String = "original"
    Public Const tagPair As String = "pair"
    Public Const tagPrimary As String = "Primary"
    Public Const tagRel As String = "rel"
    Public Const tagRelatedWord As String = "relatedword"
    Public Const tagRelw As String = "relw"
    Public Const tagW1 As String = "W1"
    Public Const tagW2 As String = "W2"

    ''' <summary>
    ''' Attribute names are passed to GetAttribute, where a missing attribute reads as an empty
    ''' string rather than Nothing.
    ''' </summary>
    Public Const attrDate As String = "Date"
    Public Const attrEMail As String = "e-mail"
    Public Const attrEnglish1 As String = "English1"
    Public Const attrEnglish2 As String = "English2"
    Public Const attrFirstName As String = "FirstName"
    Public Const attrICO As String = "ICO"
    Public Const attrL As String = "L"
    Public Const attrLang1Code As String = "Lang1Code"
    Public Const attrLang2Code As String = "Lang2Code"
    Public Const attrLastName As String = "LastName"
    Public Const attrN As String = "N"
    Public Const attrName1 As String = "Name1"
    Public Const attrName2 As String = "Name2"
    Public Const attrNameE As String = "NameE"
    Public Const attrNative1 As String = "Native1"
    Public Const attrNative2 As String = "Native2"
    Public Const attrNick As String = "nick"
    Public Const attrNote As String = "note"
    Public Const attrOther1 As String = "Other1"
    Public Const attrOther2 As String = "Other2"
    Public Const attrRel As String = "rel"
    Public Const attrSource As String = "source"
    Public Const attrVersion As String = "Version"
    Public Const attrWord As String = "word"
    Public Const attrWww As String = "www"


#Region "Values"
    ''' <summary>
    ''' phrase serves both as a word type and as a relation kind, while seealso appears here only as
    ''' a relation kind.
    ''' </summary>
    Public Const valNoun As String = "noun"
    Public Const valAdj As String = "adj"
    Public Const valAdv As String = "adv"
    Public Const valIntj As String = "intj"
    Public Const valConj As String = "conj"
    Public Const valNum As String = "num"
    Public Const valPart As String = "part"
    Public Const valPhrase As String = "phrase"
    Public Const valPrep As String = "prep"
    Public Const valPron As String = "pron"
    Public Const valSeealso As String = "seealso"
    ''' <summary>
    ''' The attribute that holds a word's part of speech.
    ''' </summary>
    Public Const attrType As String = "type"
    Public Const valVerb As String = "verb"
#End Region
End Module
End Namespace
