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
        
        Friend ReadOnly Property AuthorsNickMustBeFilledIn() As String
            Get
                Return ResourceManager.GetString("AuthorsNickMustBeFilledIn", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ChangingScript() As String
            Get
                Return ResourceManager.GetString("ChangingScript", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CheckDestinationPermision() As String
            Get
                Return ResourceManager.GetString("CheckDestinationPermision", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ConnectionError() As String
            Get
                Return ResourceManager.GetString("ConnectionError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CopyIcons() As String
            Get
                Return ResourceManager.GetString("CopyIcons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DatabaseFileProvided() As String
            Get
                Return ResourceManager.GetString("DatabaseFileProvided", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorWhileCopyingDatabaseFile() As String
            Get
                Return ResourceManager.GetString("ErrorWhileCopyingDatabaseFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorWhileUpdatingDictionaryInfo() As String
            Get
                Return ResourceManager.GetString("ErrorWhileUpdatingDictionaryInfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FailedToCreateIconsDirectory() As String
            Get
                Return ResourceManager.GetString("FailedToCreateIconsDirectory", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NoDatabaseFileProvided() As String
            Get
                Return ResourceManager.GetString("NoDatabaseFileProvided", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NoLocationSelected() As String
            Get
                Return ResourceManager.GetString("NoLocationSelected", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TestConnectionToSelectedDatabaseFileFailed() As String
            Get
                Return ResourceManager.GetString("TestConnectionToSelectedDatabaseFileFailed", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ThereWasAnErrorDuringCopyingIcons() As String
            Get
                Return ResourceManager.GetString("ThereWasAnErrorDuringCopyingIcons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ThereWereSomeErrorDuringCopyingIcons() As String
            Get
                Return ResourceManager.GetString("ThereWereSomeErrorDuringCopyingIcons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WordsIn() As String
            Get
                Return ResourceManager.GetString("WordsIn", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property YouMustSelectALocationOfDatabase() As String
            Get
                Return ResourceManager.GetString("YouMustSelectALocationOfDatabase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Noun() As String
            Get
                Return ResourceManager.GetString("Noun", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Noun_sh() As String
            Get
                Return ResourceManager.GetString("Noun_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Adjective() As String
            Get
                Return ResourceManager.GetString("Adjective", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Adjective_sh() As String
            Get
                Return ResourceManager.GetString("Adjective_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Pronoun() As String
            Get
                Return ResourceManager.GetString("Pronoun", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Pronoun_sh() As String
            Get
                Return ResourceManager.GetString("Pronoun_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Numeral() As String
            Get
                Return ResourceManager.GetString("Numeral", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Numeral_sh() As String
            Get
                Return ResourceManager.GetString("Numeral_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Verb() As String
            Get
                Return ResourceManager.GetString("Verb", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Verb_sh() As String
            Get
                Return ResourceManager.GetString("Verb_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Adverb() As String
            Get
                Return ResourceManager.GetString("Adverb", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Adverb_sh() As String
            Get
                Return ResourceManager.GetString("Adverb_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Preposition() As String
            Get
                Return ResourceManager.GetString("Preposition", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Preposition_sh() As String
            Get
                Return ResourceManager.GetString("Preposition_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Conjuction() As String
            Get
                Return ResourceManager.GetString("Conjuction", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Conjuction_sh() As String
            Get
                Return ResourceManager.GetString("Conjuction_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Particle() As String
            Get
                Return ResourceManager.GetString("Particle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Particle_sh() As String
            Get
                Return ResourceManager.GetString("Particle_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Interjection() As String
            Get
                Return ResourceManager.GetString("Interjection", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Interjection_sh() As String
            Get
                Return ResourceManager.GetString("Interjection_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Phrase() As String
            Get
                Return ResourceManager.GetString("Phrase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Phrase_sh() As String
            Get
                Return ResourceManager.GetString("Phrase_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Article() As String
            Get
                Return ResourceManager.GetString("Article", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Article_sh() As String
            Get
                Return ResourceManager.GetString("Article_sh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AboutInfo() As String
            Get
                Return ResourceManager.GetString("AboutInfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LicenseInfo() As String
            Get
                Return ResourceManager.GetString("LicenseInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CodePlex() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CodePlex", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VisualStudio2005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VisualStudio2005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ĐTools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ĐTools", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vista() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vista", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WXP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WXP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SQLCE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SQLCE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property NETFramework() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NETFramework", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property XML() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XML", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MSDNAA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSDNAA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Start() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Start", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Exact() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Exact", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Contains() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Contains", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ж() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ж", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MidaRel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MidaRel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ClickOnce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ClickOnce", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property NoClickOnce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoClickOnce", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Noun_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Noun_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Adjective_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Adjective_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Pronoun_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pronoun_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Numeral_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Numeral_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Verb_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Verb_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Adverb_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Adverb_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Preposition_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Preposition_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Conjuction_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Conjuction_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Particle_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Particle_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interjection_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interjection_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Phrase_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Phrase_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Article_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Article_img", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
