' Two relation kinds, numbered from one, so zero matches neither member.
Option Explicit On
Option Strict On
Namespace ImportExport
    Public Enum enmRelation
        SeeAlso = 1
        Phrase = 2
    End Enum
End Namespace
