Option Strict On
Option Explicit On 
Option Infer Off

Imports System
Imports System.Environment
Imports System.ComponentModel
Imports System.Enum

Imports Đ = MidaRel.ImportExport

Namespace My

    Partial Friend NotInheritable Class MySettings

        'handy on application startup
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            ' Overwrites any saved ConnectionString at every load.
            Me.ConnectionString = Misc.ConnectionString
        End Sub

        'fixes connectionstring automatically if storage location settings are changed
        Private Sub MySettings_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Handles Me.PropertyChanged
            Select Case e.PropertyName
            ' Names are matched as strings; renaming either setting without updating them stops
            ' the connection from following the location.
            Case "StorageLocation", "StorageUserDefinedLocation"
                Me.ConnectionString = Misc.ConnectionString()
            End Select
        End Sub

        ''' <summary>
        ''' Mono keeps one settings file for every version of the program, so there are no settings
        ''' of a previous version to find; its own GetPreviousVersion is not implemented.
        ''' </summary>
        Public Shadows Function GetPreviousVersion(ByVal propertyName As String) As Object
            Try
                Return MyBase.GetPreviousVersion(propertyName)
            Catch ex As NotImplementedException
                Return Nothing
            End Try
        End Function
    End Class

End Namespace

Namespace ImportExport
    ''' <summary>
    ''' Values are implicit, so NA is 0 and the default; inserting a member shifts every later
    ''' value.
    ''' </summary>
    Public Enum enmType
        NA
        Noun 'imenica
        Adjective 'pridjev
        Pronoun 'Zamjenica
        Numeral 'Brojevi
        Verb 'glagol
        Adverb 'prilog
        Preposition 'prijedlog
        Conjuction 'veznik
        Particle 'čestica
        Interjection
        Phrase
        Article
    End Enum

    ''' <summary>
    ''' No member is 0, so an unset value is unnamed.
    ''' </summary>
    Public Enum enmRelation
        SeeAlso = 1	'(usp. = pogledaj =)
        Phrase = 2 '(fraza =)
    End Enum

End Namespace
