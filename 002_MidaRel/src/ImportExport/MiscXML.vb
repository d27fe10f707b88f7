' Names of XML elements (tag...), attributes (attr...) and attribute values (val...) that the
' import code matches against, kept in one place so every reader uses the same spelling.
Namespace ImportExport
Friend Module MiscXML

    Public Const tagAuthor As String = "author"
    ''' <summary>
    ''' GetElementsByTagName matches names case-sensitively, so the root must be "Dictionary" and
    ''' "Primary" must be capitalized, while the other elements are lower case.
    ''' </summary>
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
    ''' <summary>
    ''' N holds a word's Native text and L its Latin text, as read into Word.
    ''' </summary>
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
    ''' <summary>
    ''' Same text as tagRel: each rel element carries its relation kind in a rel attribute.
    ''' </summary>
    Public Const attrRel As String = "rel"
    Public Const attrSource As String = "source"
    Public Const attrVersion As String = "Version"
    Public Const attrWord As String = "word"
    Public Const attrWww As String = "www"

    ''' <summary>
    ''' Values of a word's type attribute, mapped to enmType in Word; phrase also serves, together
    ''' with seealso, as a relation kind.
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
    ''' An attribute name, even though it sits among the values.
    ''' </summary>
    Public Const attrType As String = "type"
    Public Const valVerb As String = "verb"

    Public Const valArt As String = "art"
End Module
End Namespace
