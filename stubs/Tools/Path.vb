' Stand-in for the author's own helper library Tools, which no registry serves: only the members that
' MidaRel calls, written from their callers.
Namespace IOt
    ''' <summary>
    ''' A file or folder path. "+" goes below it, "- n" goes n folders up; it turns into and from a
    ''' String.
    ''' </summary>
    Public Class Path
        Public ReadOnly Property Path As String

        Public Sub New(ByVal Path As String)
            Me.Path = Path
        End Sub

        Public Shared Widening Operator CType(ByVal Path As String) As Path
            Return New Path(Path)
        End Operator

        Public Shared Widening Operator CType(ByVal Path As Path) As String
            Return Path.Path
        End Operator

        Public Shared Operator +(ByVal Path As Path, ByVal Name As String) As Path
            Return New Path(IO.Path.Combine(Path.Path, Name))
        End Operator

        Public Shared Operator +(ByVal Path As Path, ByVal Other As Path) As Path
            Return Path + Other.Path
        End Operator

        Public Shared Operator -(ByVal Path As Path, ByVal Levels As Integer) As Path
            Dim Result As String = Path.Path
            For i As Integer = 1 To Levels
                Result = IO.Path.GetDirectoryName(Result)
            Next
            Return New Path(Result)
        End Operator

        Public ReadOnly Property IsFile As Boolean
            Get
                Return IO.File.Exists(Path)
            End Get
        End Property

        Public ReadOnly Property FileName As String
            Get
                Return IO.Path.GetFileName(Path)
            End Get
        End Property

        ''' <summary>
        ''' Copies a file, or a folder with all it holds, over any file of the same name (callers ask
        ''' before). A file that fails throws; with ContinueOnError a folder's entry that fails is
        ''' skipped and the answer is False.
        ''' </summary>
        Public Function Copy(ByVal Target As Path, ByVal ContinueOnError As Boolean) As Boolean
            If IsFile Then
                IO.File.Copy(Path, Target.Path, True)
                Return True
            End If
            Dim AllCopied As Boolean = True
            IO.Directory.CreateDirectory(Target.Path)
            For Each Entry As String In IO.Directory.GetFileSystemEntries(Path)
                Try
                    If Not New Path(Entry).Copy(Target + IO.Path.GetFileName(Entry), ContinueOnError) Then AllCopied = False
                Catch When ContinueOnError
                    AllCopied = False
                End Try
            Next
            Return AllCopied
        End Function

        Public Class SystemPaths
            Public Shared ReadOnly Property AllUsersApplicationData As Path
                Get
                    Return Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
                End Get
            End Property
        End Class
    End Class
End Namespace
