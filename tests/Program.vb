Imports System.Reflection
Imports MidaRel

''' <summary>
''' Sets the program up as its start does, on a fresh database file made from the shipped schema, and
''' reaches the handlers of its windows.
''' </summary>
Friend Module Program
    Friend ReadOnly Data As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")

    ''' <summary>
    ''' A new database in a folder of its own, with an Icons folder beside it; the settings point at both.
    ''' </summary>
    Friend Function NewDatabase() As String
        AppDomain.CurrentDomain.SetData("DataDirectory", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppData"))
        Dim Folder As String = NewFolder()
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "Icons"))
        Dim File As String = IO.Path.Combine(Folder, "MidaRel.sdf")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppData", "Empty.sdf"), File)
        With Global.MidaRel.My.MySettings.Default
            .StorageLocation = enmDatabaseLocations.UserDefined
            .StorageUserDefinedLocation = File
            .IconLocation = enmDatabaseLocations.UserDefined
            .IconUserDefinedLocation = IO.Path.Combine(Folder, "Icons")
            .SearchMode = MidaRelDataTableAdapters.taWord.SearchMode.Begins
        End With
        Return File
    End Function

    Friend Function NewFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "midarel-" & Guid.NewGuid.ToString("N"))).FullName
    End Function

    Friend Function Load(ByVal Name As String) As ImportExport.Simple.Dictionary
        Dim Doc As New Xml.XmlDocument
        Doc.Load(IO.Path.Combine(Data, Name))
        Dim Dic As New ImportExport.Simple.Dictionary(Doc)
        Dic.Path = IO.Path.Combine(Data, Name)
        Return Dic
    End Function

    ''' <summary>Imports a file of tests/data through frmSimple's import.</summary>
    Friend Function Import(ByVal Name As String, Optional ByVal Worker As ComponentModel.BackgroundWorker = Nothing) As Object
        Using F As New ImportExport.frmSimple
            ' Its questions are invoked on the window, which the program has shown by then.
            Dim Window As IntPtr = F.Handle
            Return Run(F, "ImportDictionary", Load(Name), If(Worker, New ComponentModel.BackgroundWorker With {.WorkerReportsProgress = True}))
        End Using
    End Function

    Friend Function Run(ByVal Target As Object, ByVal Name As String, ParamArray Args() As Object) As Object
        Try
            Return Target.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Target, Args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Friend Sub Click(ByVal Form As Object, ByVal Handler As String, Optional ByVal Sender As Object = Nothing)
        Run(Form, Handler, If(Sender, Form), EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs Action while a timer hands each open window to Answer, which answers the modal ones it
    ''' knows as a user would.
    ''' </summary>
    Friend Sub Answering(ByVal Answer As Action(Of Form), ByVal Action As Action)
        Using T As New Timer With {.Interval = 200}
            AddHandler T.Tick, Sub() Array.ForEach(Application.OpenForms.Cast(Of Form).ToArray(), Answer)
            T.Start()
            Action()
        End Using
    End Sub

    Friend Function Scalar(ByVal Sql As String) As Long
        Using cn As New System.Data.SqlServerCe.SqlCeConnection(Global.MidaRel.My.MySettings.Default.ConnectionString)
            cn.Open()
            Return CLng(New System.Data.SqlServerCe.SqlCeCommand(Sql, cn).ExecuteScalar())
        End Using
    End Function
End Module
