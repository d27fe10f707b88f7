' Stand-in for the author's own helper library Tools, which no registry serves: only the members that
' MidaRel calls, written from their callers.
Public Module TextT
    ''' <summary>
    ''' Trims white space, line breaks included, from both ends; with EachLine every line of a
    ''' multi-line text is trimmed too.
    ''' </summary>
    Public Function MTrim(ByVal Text As String, Optional ByVal EachLine As Boolean = False) As String
        If Text Is Nothing Then Return Nothing
        If EachLine Then Text = String.Join(vbLf, Text.Replace(vbCrLf, vbLf).Split(CChar(vbLf)).Select(Function(Line) Line.Trim()))
        Return Text.Trim()
    End Function
End Module

Namespace DrawingT
    Public Module SystemColorsExtension
        ''' <summary>Colour of a link in a web browser.</summary>
        Public ReadOnly Property BrowserLink As Drawing.Color
            Get
                Return Drawing.Color.Blue
            End Get
        End Property
    End Module
End Namespace

Namespace VisualBasic
    Public Module Interaction
        ''' <summary>Typed IIf: TruePart when Condition holds, else FalsePart.</summary>
        Public Function iif(Of T)(ByVal Condition As Boolean, ByVal TruePart As T, ByVal FalsePart As T) As T
            Return If(Condition, TruePart, FalsePart)
        End Function
    End Module
End Namespace

Namespace WindowsT.FormsT
    ''' <summary>
    ''' A label that shows each of its Items as a link; a click opens the link's address.
    ''' </summary>
    Public Class LinkLabel
        Inherits Windows.Forms.LinkLabel

        Private WithEvents _Items As New ComponentModel.BindingList(Of LinkLabelItem)

        Public ReadOnly Property Items As IList(Of LinkLabelItem)
            Get
                Return _Items
            End Get
        End Property

        Private Sub Items_ListChanged(ByVal sender As Object, ByVal e As ComponentModel.ListChangedEventArgs) Handles _Items.ListChanged
            Text = String.Join(" ", _Items.Select(Function(Item) Item.Text))
            Links.Clear()
            Dim Start As Integer = 0
            For Each Item As LinkLabelItem In _Items
                Links.Add(Start, Item.Text.Length, Item.Url)
                Start += Item.Text.Length + 1
            Next
        End Sub

        Protected Overrides Sub OnLinkClicked(ByVal e As Windows.Forms.LinkLabelLinkClickedEventArgs)
            MyBase.OnLinkClicked(e)
            Try
                Diagnostics.Process.Start(CStr(e.Link.LinkData))
            Catch
            End Try
        End Sub

        <Serializable()> _
        Public Class LinkLabelItem
            Public Property Text As String
            Public Property Url As String
        End Class
    End Class
End Namespace
