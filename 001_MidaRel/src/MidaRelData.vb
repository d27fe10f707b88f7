Option Strict On
Partial Class MidaRelData
    Partial Class WordRow
        ''' <summary>
        ''' The word's type; NA for a word stored without one.
        ''' </summary>
        Public ReadOnly Property WordType() As ImportExport.enmType
            Get
                If IsTypeNull() Then Return ImportExport.enmType.NA
                Return CType(Type, ImportExport.enmType)
            End Get
        End Property
    End Class
End Class
