' Declares the callback signatures for the web-service client's asynchronous operations, one
' delegate per operation, covering instruction and licence marking, registration, responses and
' the updater's version and publishing calls. Every delegate takes the raising object as a plain
' Object and a completion argument type named after the same operation, so each handler is tied to
' one operation's result type. The attribute on each declaration marks it as produced by the
' System.Web.Services tooling.
Namespace PribetiaWebService

    ''' <summary>
    ''' The sender arrives as Object, so a handler must cast it before using it as the client; the
    ''' operation's outcome travels in the typed argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub MarkInstructionDownloadedCompletedEventHandler(ByVal sender As Object, ByVal e As MarkInstructionDownloadedCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub MarkLicenceDownloadedCompletedEventHandler(ByVal sender As Object, ByVal e As MarkLicenceDownloadedCompletedEventArgs)

    ''' <summary>
    ''' Register and RegisterUpdate have separate handler and argument types, so code reacting to
    ''' both needs a handler matching each signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub RegisterCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub RegisterUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterUpdateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub SendResponseCompletedEventHandler(ByVal sender As Object, ByVal e As SendResponseCompletedEventArgs)

    ''' <summary>
    ''' The Updater delegates from here down each keep their own argument type, even where the
    ''' operations look alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterGetManifestCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterGetManifestCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterGetVersionFileCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterGetVersionFileCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterGetVersionsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterGetVersionsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterGetVersionsInReleaseCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterGetVersionsInReleaseCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterMarkUpdateInstalledCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterMarkUpdateInstalledCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterPublishVersionCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterPublishVersionCompletedEventArgs)

    ''' <summary>
    ''' Plain publishing and publishing in a release are separate delegates with separate argument
    ''' types, the same split as GetVersions and GetVersionsInRelease.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterPublishVersionInReleaseCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterPublishVersionInReleaseCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterPublisherCreateFolderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterPublisherCreateFolderCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterPublisherCreateVersionFolderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterPublisherCreateVersionFolderCompletedEventArgs)

    ''' <summary>
    ''' The publisher's create-folder, create-version-folder and send-file operations each report
    ''' through their own delegate, and nothing here sets an order among them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterPublisherSendFileCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterPublisherSendFileCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterUnPublishVersionCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterUnPublishVersionCompletedEventArgs)

    ''' <summary>
    ''' The validate-registration delegate follows the same sender-plus-typed-argument pattern as
    ''' every other delegate here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub UpdaterValidateRegistrationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdaterValidateRegistrationCompletedEventArgs)

End Namespace
