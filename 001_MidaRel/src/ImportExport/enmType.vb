' Word classes numbered implicitly from zero, so NA is the default value.
Option Explicit On
Option Strict On
Namespace ImportExport
    Public Enum enmType
        NA
        Noun
        Adjective
        Pronoun
        Numeral
        Verb
        Adverb
        Preposition
        Conjuction
        Particle
        Interjection
        ''' <summary>
        ''' Phrase is 11 here, unlike 2 in enmRelation.
        ''' </summary>
        Phrase
    End Enum
End Namespace
