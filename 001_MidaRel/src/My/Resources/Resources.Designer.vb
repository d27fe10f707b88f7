Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("MidaRel.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property Alpha() As String
            Get
                Return ResourceManager.GetString("Alpha", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ApplicationTitle() As String
            Get
                Return ResourceManager.GetString("ApplicationTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AttributeMissingOrEmpty() As String
            Get
                Return ResourceManager.GetString("AttributeMissingOrEmpty", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Beta() As String
            Get
                Return ResourceManager.GetString("Beta", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CheckingExistingDictionaries() As String
            Get
                Return ResourceManager.GetString("CheckingExistingDictionaries", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ClickForBrowse() As String
            Get
                Return ResourceManager.GetString("ClickForBrowse", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CopyDatabase() As String
            Get
                Return ResourceManager.GetString("CopyDatabase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CopyingOfDictionaryIconFailed() As String
            Get
                Return ResourceManager.GetString("CopyingOfDictionaryIconFailed", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CopyingOfLanguageIconFailed() As String
            Get
                Return ResourceManager.GetString("CopyingOfLanguageIconFailed", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CreatingDictionary() As String
            Get
                Return ResourceManager.GetString("CreatingDictionary", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CreatingReferences() As String
            Get
                Return ResourceManager.GetString("CreatingReferences", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DatabaseFilesFilter() As String
            Get
                Return ResourceManager.GetString("DatabaseFilesFilter", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DirectoryNotFound() As String
            Get
                Return ResourceManager.GetString("DirectoryNotFound", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DoYouWantToKeepOldDatabase() As String
            Get
                Return ResourceManager.GetString("DoYouWantToKeepOldDatabase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DoYouWantToUseContemporaryFileFromNewLoacation() As String
            Get
                Return ResourceManager.GetString("DoYouWantToUseContemporaryFileFromNewLoacation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property MidaRelIcon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("MidaRelIcon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property errFirstChildMustBe() As String
            Get
                Return ResourceManager.GetString("errFirstChildMustBe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_() As String
            Get
                Return ResourceManager.GetString("Error_", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorDetail() As String
            Get
                Return ResourceManager.GetString("ErrorDetail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorDuringImport() As String
            Get
                Return ResourceManager.GetString("ErrorDuringImport", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorWhileConvertingStringToDate() As String
            Get
                Return ResourceManager.GetString("ErrorWhileConvertingStringToDate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorWhileLoadingXMLDictionary() As String
            Get
                Return ResourceManager.GetString("ErrorWhileLoadingXMLDictionary", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorWhileLoadingXMLFile() As String
            Get
                Return ResourceManager.GetString("ErrorWhileLoadingXMLFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorWhileTestingConnectionToSelectedDatabase() As String
            Get
                Return ResourceManager.GetString("ErrorWhileTestingConnectionToSelectedDatabase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorWhileTestingDatabaseConnection() As String
            Get
                Return ResourceManager.GetString("ErrorWhileTestingDatabaseConnection", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorWithAppName() As String
            Get
                Return ResourceManager.GetString("ErrorWithAppName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errRootMustBe() As String
            Get
                Return ResourceManager.GetString("errRootMustBe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Expanding() As String
            Get
                Return ResourceManager.GetString("Expanding", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FailedToCopyIconFoDictionaryImportInterrupted() As String
            Get
                Return ResourceManager.GetString("FailedToCopyIconFoDictionaryImportInterrupted", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FailedToCopyIconOfDictionaryUsingCurrentVersion() As String
            Get
                Return ResourceManager.GetString("FailedToCopyIconOfDictionaryUsingCurrentVersion", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FailedToCopyLanguageIcon() As String
            Get
                Return ResourceManager.GetString("FailedToCopyLanguageIcon", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FailedToCreateDirectory() As String
            Get
                Return ResourceManager.GetString("FailedToCreateDirectory", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FailedToMoveDatabaseToNewLocation() As String
            Get
                Return ResourceManager.GetString("FailedToMoveDatabaseToNewLocation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Final() As String
            Get
                Return ResourceManager.GetString("Final", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Finishing() As String
            Get
                Return ResourceManager.GetString("Finishing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Help", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property IconDirectoryDoesntExists() As String
            Get
                Return ResourceManager.GetString("IconDirectoryDoesntExists", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property IconFileForDictionaryDoesnTExist() As String
            Get
                Return ResourceManager.GetString("IconFileForDictionaryDoesnTExist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ImportingTranslationPairs() As String
            Get
                Return ResourceManager.GetString("ImportingTranslationPairs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ImportTerminated() As String
            Get
                Return ResourceManager.GetString("ImportTerminated", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property impPrimaryDictionaryConfilct() As String
            Get
                Return ResourceManager.GetString("impPrimaryDictionaryConfilct", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property IsClickOnce() As String
            Get
                Return ResourceManager.GetString("IsClickOnce", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property IsNotClickOnce() As String
            Get
                Return ResourceManager.GetString("IsNotClickOnce", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Lng1DefaultIcon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Lng1DefaultIcon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Lng2DefaultIcon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Lng2DefaultIcon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LoadingDictionaryInformations() As String
            Get
                Return ResourceManager.GetString("LoadingDictionaryInformations", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LoadingOfDictionaryCanceled() As String
            Get
                Return ResourceManager.GetString("LoadingOfDictionaryCanceled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LoadingTranslationPairs() As String
            Get
                Return ResourceManager.GetString("LoadingTranslationPairs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MarkActual() As String
            Get
                Return ResourceManager.GetString("MarkActual", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MarkDone() As String
            Get
                Return ResourceManager.GetString("MarkDone", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NewVersionOfApplicationInstalled() As String
            Get
                Return ResourceManager.GetString("NewVersionOfApplicationInstalled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Nightly() As String
            Get
                Return ResourceManager.GetString("Nightly", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NoDictionaryAvailable() As String
            Get
                Return ResourceManager.GetString("NoDictionaryAvailable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NothingFound() As String
            Get
                Return ResourceManager.GetString("NothingFound", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OldFileWasNotDeletedDueToError() As String
            Get
                Return ResourceManager.GetString("OldFileWasNotDeletedDueToError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OverwriteIcon() As String
            Get
                Return ResourceManager.GetString("OverwriteIcon", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PrimaryDictionaryConflict() As String
            Get
                Return ResourceManager.GetString("PrimaryDictionaryConflict", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ready() As String
            Get
                Return ResourceManager.GetString("Ready", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ReleaseCandidate() As String
            Get
                Return ResourceManager.GetString("ReleaseCandidate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Searching() As String
            Get
                Return ResourceManager.GetString("Searching", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SelectDatabaseFile() As String
            Get
                Return ResourceManager.GetString("SelectDatabaseFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ThereMustBeAtLeast1InTranslationPair() As String
            Get
                Return ResourceManager.GetString("ThereMustBeAtLeast1InTranslationPair", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ThisDictionaryContainsIconButIconWithSameNameAlreadyExistsWithinYourIconDirectory() As String
            Get
                Return ResourceManager.GetString("ThisDictionaryContainsIconButIconWithSameNameAlreadyExistsWithinYourIconDirectory", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ThisDictionaryContainsLanguageIconButIconWithSameNameAlreadyExists() As String
            Get
                Return ResourceManager.GetString("ThisDictionaryContainsLanguageIconButIconWithSameNameAlreadyExists", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property UnknownRelation() As String
            Get
                Return ResourceManager.GetString("UnknownRelation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Warning() As String
            Get
                Return ResourceManager.GetString("Warning", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property YouMustProvideUniqueNames() As String
            Get
                Return ResourceManager.GetString("YouMustProvideUniqueNames", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property YouWillBeAskedForAnotherDatabaseFile() As String
            Get
                Return ResourceManager.GetString("YouWillBeAskedForAnotherDatabaseFile", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
