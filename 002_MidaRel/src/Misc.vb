' Works out where the SQL Server Compact database and the icons folder live for each
' enmDatabaseLocations choice. It also builds connection strings for that database, checks whether
' a file opens, and holds regular expressions for e-mail, web address and version input. The
' parameterless overloads read the choice and the user-defined path from My.Settings at call time,
' and ConnectionString and IconFolder build on them.
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Data.SqlServerCe
Imports Tools
Imports Tools.TextT.Validations
Module Misc
    ''' <summary>
    ''' Key looked up in the AppDomain data to find the database and icons for the ProgramFiles location.
    ''' </summary>
    Public Const DataDirectory As String = "DataDirectory"

    Public Const MidaRelsdf As String = "MidaRel.sdf"

    Public Const Icons As String = "Icons"
    Public Const Emptysdf As String = "Empty.sdf"

    ''' <summary>
    ''' The local part and the domain must each start with a letter or digit and may hold letters,
    ''' digits, hyphens, underscores and single dots. "a.b@c-d.e" matches, while "a..b@c" and
    ''' anything containing "+" do not.
    ''' </summary>
    Public MailMatch As New Regex("^[a-zA-Z0-9]([a-zA-Z0-9\-_]\.?)*@[a-zA-Z0-9]([a-zA-Z0-9\-_]\.?)*$", RegexOptions.Compiled Or RegexOptions.CultureInvariant Or RegexOptions.ExplicitCapture)

    ''' <summary>
    ''' Only http, https and ftp addresses are accepted. An optional port, path and query may follow
    ''' the host.
    ''' </summary>
    Public WWWMatch As New Regex("^(https?|ftp)\://[a-zA-Z0-9]([a-zA-Z0-9\-_]\.?)*(\:[0-9]+)?(/[^\?]*)?(\?.*)?$", RegexOptions.Compiled Or RegexOptions.CultureInvariant Or RegexOptions.ExplicitCapture)
    Public VersionMatch As New Regex("^(0|([1-9][0-9]*))\.(0|([1-9][0-9]*))(\.(0|([1-9][0-9]*)))?(\.(0|([1-9][0-9]*)))?$", RegexOptions.Compiled Or RegexOptions.CultureInvariant) '1.0[.x[.x]]

    Public ReadOnly VInfo As String = My.Resources.Alpha

    ''' <summary>
    ''' Loc picks the branch. UserLoc is returned unchanged and unchecked, and only for values other
    ''' than Shared, ProgramFiles and Private.
    ''' </summary>
    Public Function StorageLocation(ByVal Loc As enmDatabaseLocations, ByVal UserLoc As String) As String
        Select Case Loc
            Case enmDatabaseLocations.Shared
                If My.Application.IsNetworkDeployed Then
                    ' The file version attribute is preferred, with a fallback to the assembly
                    ' version when none is present.
                    Dim FileVersionAttributes As Reflection.AssemblyFileVersionAttribute() = CType(System.Reflection.Assembly.GetCallingAssembly.GetCustomAttributes(GetType(System.Reflection.AssemblyFileVersionAttribute), True), System.Reflection.AssemblyFileVersionAttribute())
                    Dim v As String
                    If Not FileVersionAttributes Is Nothing AndAlso FileVersionAttributes.Length > 0 Then
                        v = FileVersionAttributes(0).Version
                    Else
                        v = My.Application.Info.Version.ToString
                    End If
                    ' Product name, title and version are part of this path, so each
                    ' network-deployed version resolves to its own database path.
                    Return CStr(IOt.Path.SystemPaths.AllUsersApplicationData + My.Application.Info.ProductName + My.Application.Info.Title + v + MidaRelsdf)
                Else
                    Return IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, MidaRelsdf)
                End If
            Case enmDatabaseLocations.ProgramFiles
                ' Relies on DataDirectory having been stored in the AppDomain; if it is absent,
                ' GetData returns Nothing and Path.Combine throws ArgumentNullException.
                Return IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData(DataDirectory)), MidaRelsdf)
            Case enmDatabaseLocations.Private
                If My.Application.IsNetworkDeployed Then
                    ' Late bound, so a runtime without ClickOnce (Mono) can still compile this method.
                    Return IO.Path.Combine(CObj(My.Application).Deployment.DataDirectory, MidaRelsdf)
                Else
                    Return IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, MidaRelsdf)
                End If
            Case Else
                Return UserLoc
        End Select

    End Function

    ''' <summary>
    ''' Has the same branches as StorageLocation but ends in the Icons folder name, so a change to
    ''' one location rule needs the same change here.
    ''' </summary>
    Public Function IconsLocation(ByVal Loc As enmDatabaseLocations, ByVal UserLoc As String) As String
        Select Case Loc
            Case enmDatabaseLocations.Shared
                If My.Application.IsNetworkDeployed Then
                    Dim FileVersionAttributes As Reflection.AssemblyFileVersionAttribute() = CType(System.Reflection.Assembly.GetCallingAssembly.GetCustomAttributes(GetType(System.Reflection.AssemblyFileVersionAttribute), True), System.Reflection.AssemblyFileVersionAttribute())
                    Dim v As String
                    If Not FileVersionAttributes Is Nothing AndAlso FileVersionAttributes.Length > 0 Then
                        v = FileVersionAttributes(0).Version
                    Else
                        v = My.Application.Info.Version.ToString
                    End If
                    Return CStr(IOt.Path.SystemPaths.AllUsersApplicationData + My.Application.Info.ProductName + My.Application.Info.Title + v + Icons)
                Else
                    Return IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, Icons)
                End If
            Case enmDatabaseLocations.ProgramFiles
                Return IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData(DataDirectory)), Icons)
            Case enmDatabaseLocations.Private
                If My.Application.IsNetworkDeployed Then
                    Return IO.Path.Combine(CObj(My.Application).Deployment.DataDirectory, Icons)
                Else
                    Return IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, Icons)
                End If
            Case Else
                Return UserLoc
        End Select

    End Function

    Public Function StorageLocation() As String
        Return StorageLocation(My.Settings.StorageLocation, My.Settings.StorageUserDefinedLocation)
    End Function

    Public Function IconsLocation() As String
        Return IconsLocation(My.Settings.IconLocation, My.Settings.IconUserDefinedLocation)
    End Function

    Public Function ConnectionString() As String
        Return ConnectionString(StorageLocation)
    End Function

    Public Function ConnectionString(ByVal DataSource As String) As String
        ' For example, "D:\Data\MidaRel.sdf" becomes "Data Source ='D:\Data\MidaRel.sdf'".
        Return String.Format("Data Source ='{0}'", DataSource)
    End Function

    ''' <summary>
    ''' Returns False only for a SqlCeException while opening; other exceptions still propagate.
    ''' Either way the connection is closed, and any error from Close is ignored.
    ''' </summary>
    Public Function TestConnection(ByVal File As String) As Boolean
        Dim c As New SqlCeConnection(ConnectionString(File))
        Try
            c.Open()
            Return True
        Catch ex As SqlCeException
            Return False
        Finally
            Try
                c.Close()
            Catch
            End Try
        End Try

    End Function

    Public ReadOnly Property IconFolder() As IOt.Path
        Get
            ' Relies on a conversion from String that IOt.Path provides.
            Return CType(Misc.IconsLocation, IOt.Path)
        End Get
    End Property

End Module
