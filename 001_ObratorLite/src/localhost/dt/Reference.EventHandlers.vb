Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost.dt
    
    ''' <summary>
    ''' UpdateSettings returns no value, so its handler gets the plain AsyncCompletedEventArgs with
    ''' only Error, Cancelled and UserState; check Error and Cancelled before treating the update as
    ''' done.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub UpdateSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Every delegate here is a separate type from the same-named one in
    ''' ObratorLite.net.tacografo_digital.dt, so a handler declared against one cannot be added
    ''' to an event typed with the other, even though the signatures look alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetSettingsContentCompletedEventHandler(ByVal sender As Object, ByVal e As GetSettingsContentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetSettingsDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetSettingsDateCompletedEventArgs)
    
    ''' <summary>
    ''' Like the other handlers after UpdateSettings, GetLicense's handler takes its own args type
    ''' rather than the plain AsyncCompletedEventArgs, so a handler written for UpdateSettings
    ''' cannot be reused here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenseCompletedEventArgs)
    
    ''' <summary>
    ''' The sender parameter is typed Object, so a handler that needs the raising object must cast
    ''' it before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetCustomerNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerNameCompletedEventArgs)
    
    ''' <summary>
    ''' Each operation pairs a handler name with an args name that share the same prefix; renaming
    ''' one side alone breaks every reference that uses that pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetHardwareNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetHardwareNameCompletedEventArgs)
    
    ''' <summary>
    ''' GetCurrentDate's handler is a separate type from GetSettingsDate's, even though both names
    ''' mention a date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetCurrentDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentDateCompletedEventArgs)
    
    ''' <summary>
    ''' The lowercase "is" and the spelling "Advertisment" must stay as they are, since callers
    ''' refer to this exact name; VB ignores case, so a different capitalization still resolves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub isAdvertismentActiveCompletedEventHandler(ByVal sender As Object, ByVal e As isAdvertismentActiveCompletedEventArgs)
    
    ''' <summary>
    ''' isHardwareActive follows the same lowercase naming as isAdvertismentActive, and the same
    ''' case rule applies to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub isHardwareActiveCompletedEventHandler(ByVal sender As Object, ByVal e As isHardwareActiveCompletedEventArgs)
    
    ''' <summary>
    ''' A handler written for one of the "is" operations cannot be attached to another, because each
    ''' delegate takes a different args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub isBetaTesterCompletedEventHandler(ByVal sender As Object, ByVal e As isBetaTesterCompletedEventArgs)
    
    ''' <summary>
    ''' The Save operations after this line each have their own handler and args pair, with none
    ''' shared between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SaveDBTypeCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDBTypeCompletedEventArgs)
    
    ''' <summary>
    ''' The GeneratedCodeAttribute marks these declarations as tool output, so hand edits here can
    ''' be lost if the file is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SaveVersionCompletedEventHandler(ByVal sender As Object, ByVal e As SaveVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers for SaveReg and SaveInfo cannot be swapped, even though their signatures look the
    ''' same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SaveRegCompletedEventHandler(ByVal sender As Object, ByVal e As SaveRegCompletedEventArgs)
    
    ''' <summary>
    ''' SaveInfo's handler is a separate type from the SaveVersion and SaveDBType handlers above it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SaveInfoCompletedEventHandler(ByVal sender As Object, ByVal e As SaveInfoCompletedEventArgs)
    
    ''' <summary>
    ''' SendMessage's handler takes its own SendMessageCompletedEventArgs rather than the plain
    ''' AsyncCompletedEventArgs that UpdateSettings uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SendMessageCompletedEventHandler(ByVal sender As Object, ByVal e As SendMessageCompletedEventArgs)
End Namespace
