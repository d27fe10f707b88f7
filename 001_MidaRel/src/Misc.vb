' Resolves where the database file and the icon folder live, and builds the database connection
' string from that path. A settings value chooses among common application data, a fixed data
' directory and per-user application data. Any other choice falls back to a path the user gives.
' The parameterless overloads read both choices from My.Settings on each call, so ConnectionString
' and IconFolder follow the current settings.
Imports Tools.My.Resources
Imports Tools.Text
Imports Tools.Security.Cryptography
Imports Tools.IO
Imports System.ComponentModel
Imports Tools
Imports MidaRel.My

Module Misc
Public Const DataDirectory As String = "DataDirectory"
Public Const MidaRelsdf As String = "MidaRel.sdf"
Private Const Icons As String = "Icons"
Public ReadOnly VInfo As String = My.Resources.Nightly
#Region "Versions"

#End Region

#Region "Databases"
Public Function StorageLocation(ByVal Loc As enmDatabaseLocations, ByVal UserLoc As String) As String
    Select Case Loc
        Case enmDatabaseLocations.CommonApplicationData : Return System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, Misc.MidaRelsdf)
        ' The fixed location is the DataDirectory entry stored in the current application domain's
        ' data.
        Case enmDatabaseLocations.FixedLocation : Return System.IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData(DataDirectory)), MidaRelsdf)
        Case enmDatabaseLocations.UserApplicationData : Return System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, Misc.MidaRelsdf)
        ' Any other enum value returns the user path as given, without the file name appended.
        Case Else : Return UserLoc
    End Select
End Function
Public Function IconsLocation(ByVal Loc As enmDatabaseLocations, ByVal UserLoc As String) As String
    Select Case Loc
        Case enmDatabaseLocations.CommonApplicationData : Return System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, Icons)
        Case enmDatabaseLocations.FixedLocation : Return System.IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData(DataDirectory)), Icons)
        Case enmDatabaseLocations.UserApplicationData : Return System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, Icons)
        Case Else : Return UserLoc
    End Select
End Function

Public Function StorageLocation() As String
    With My.Settings
        Return StorageLocation(.StorageLocation, .StorageUserDefinedLocation)
    End With
End Function
Public Function IconsLocation() As String
    With My.Settings
        Return IconsLocation(.IconLocation, .IconUserDefinedLocation)
    End With
End Function
''' <summary>
''' Example: a storage path of C:\Data\MidaRel.sdf gives Data Source ='C:\Data\MidaRel.sdf'.
''' </summary>
Public Function ConnectionString() As String
    Return String.Format("Data Source ='{0}'", StorageLocation())
End Function
#End Region
#Region "ConnectionString"

#End Region

#Region "Icons"
Public ReadOnly Property IconFolder() As Tools.IO.Path
    Get
        ' Recomputed on every read and converted to Tools.IO.Path, so a changed icon setting takes
        ' effect at once.
        Return IconsLocation()
    End Get
End Property
#End Region

End Module
