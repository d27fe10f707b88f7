Imports MidaRel.ImportExport

''' <summary>
''' The information of a dictionary: names, languages, version, icon and date from the info element,
''' and its primary, author and original author parts.
''' </summary>
Public MustInherit Class Dictionary

    Public Property Name1 As String
    Public Property Name2 As String
    Public Property NameE As String
    Public Property English1 As String
    Public Property English2 As String
    Public Property Native1 As String
    Public Property Native2 As String
    Public Property Other1 As String
    Public Property Other2 As String
    Public Property Lang1Code As String
    Public Property Lang2Code As String
    Public Property Version As String
    Public Property ICO As String
    Public Property [Date] As Date
    ''' <summary>Nothing for a dictionary that is not primary.</summary>
    Public Property Primary As PrimaryInfo
    Public Property Author As AuthorInfo
    ''' <summary>Nothing when the dictionary has no original author.</summary>
    Public Property Original As OriginalAuthorInfo

    ''' <summary>
    ''' Reads the attributes of the info element. A Date that is not a date throws ImportException.
    ''' </summary>
    Protected Sub ImportInfo(ByVal Info As Xml.XmlElement)
        Name1 = Info.GetAttribute(MiscXML.attrName1)
        Name2 = Info.GetAttribute(MiscXML.attrName2)
        NameE = Info.GetAttribute(MiscXML.attrNameE)
        English1 = Info.GetAttribute(MiscXML.attrEnglish1)
        English2 = Info.GetAttribute(MiscXML.attrEnglish2)
        Native1 = Info.GetAttribute(MiscXML.attrNative1)
        Native2 = Info.GetAttribute(MiscXML.attrNative2)
        Other1 = Info.GetAttribute(MiscXML.attrOther1)
        Other2 = Info.GetAttribute(MiscXML.attrOther2)
        Lang1Code = Info.GetAttribute(MiscXML.attrLang1Code)
        Lang2Code = Info.GetAttribute(MiscXML.attrLang2Code)
        Version = Info.GetAttribute(MiscXML.attrVersion)
        ICO = Info.GetAttribute(MiscXML.attrICO)
        If Not Date.TryParse(Info.GetAttribute(MiscXML.attrDate), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Me.Date) Then
            Throw New ImportException(String.Format(My.Resources.ErrorWhileConvertingStringToDate, Info.GetAttribute(MiscXML.attrDate)))
        End If
    End Sub

    ''' <summary>
    ''' Icons of the two languages, named by the ICO1 and ICO2 attributes of the Primary element.
    ''' </summary>
    Public Class PrimaryInfo
        Public Property ICO1 As String
        Public Property ICO2 As String

        Public Sub New(ByVal Primary As Xml.XmlElement)
            ICO1 = Primary.GetAttribute(MiscXML.attrICO & "1")
            ICO2 = Primary.GetAttribute(MiscXML.attrICO & "2")
        End Sub
    End Class

    Public Class AuthorInfo
        Public Property Nick As String
        Public Property FirstName As String
        Public Property LastName As String
        Public Property EMail As String
        Public Property WWW As String
        Public Property Note As String

        Public Sub New(ByVal Author As Xml.XmlElement)
            Nick = Author.GetAttribute(MiscXML.attrNick)
            FirstName = Author.GetAttribute(MiscXML.attrFirstName)
            LastName = Author.GetAttribute(MiscXML.attrLastName)
            EMail = Author.GetAttribute(MiscXML.attrEMail)
            WWW = Author.GetAttribute(MiscXML.attrWww)
            Note = Author.GetAttribute(MiscXML.attrNote)
        End Sub
    End Class

    Public Class OriginalAuthorInfo
        Inherits AuthorInfo
        Public Property Source As String

        Public Sub New(ByVal Original As Xml.XmlElement)
            MyBase.New(Original)
            Source = Original.GetAttribute(MiscXML.attrSource)
        End Sub
    End Class
End Class
