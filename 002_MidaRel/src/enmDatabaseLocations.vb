''' <summary>
''' Where the database file and the icons folder are kept: ProgramFiles is the AppData folder beside
''' the program, Private the user's application data and Shared the one shared by all users.
''' </summary>
Public Enum enmDatabaseLocations
    ProgramFiles
    [Private]
    [Shared]
    UserDefined
End Enum
