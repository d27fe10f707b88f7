''' <summary>
''' Where the database file and the icons folder are kept. Misc names the first three places by
''' where they lie: Debug is the AppData folder beside the program, User the user's application data
''' and AllUsersApplicationData the one shared by all users.
''' </summary>
Public Enum enmDatabaseLocations
    ProgramFiles
    [Private]
    [Shared]
    UserDefined
    Debug = ProgramFiles
    User = [Private]
    AllUsersApplicationData = [Shared]
End Enum
