Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.tacografo_digital.dt

    ''' <summary>
    ''' Client of the central SOAP service (document/literal, namespace http://tmp.net/) with the operations
    ''' WebComm calls; the result types are those of the *CompletedEventArgs in obratorService.vb. Its address
    ''' is the setting ObratorLite_net_tacografo_digital_dt_DTService, which points at this machine.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DTServiceSoap", [Namespace]:="http://tmp.net/")>  _
    Public Class DTService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Private sessionHeaderValueField As SessionHeader

        Public Sub New()
            MyBase.New()
            Me.Url = Global.ObratorLite.My.MySettings.Default.ObratorLite_net_tacografo_digital_dt_DTService
        End Sub

        Public Property SessionHeaderValue() As SessionHeader
            Get
                Return Me.sessionHeaderValueField
            End Get
            Set
                Me.sessionHeaderValueField = value
            End Set
        End Property

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/GetSettingsDate", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSettingsDate(ByVal computerId As String) As Date
            Dim results() As Object = Me.Invoke("GetSettingsDate", New Object() {computerId})
            Return CType(results(0), Date)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/GetSettingsContent", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSettingsContent(ByVal computerId As String) As String
            Dim results() As Object = Me.Invoke("GetSettingsContent", New Object() {computerId})
            Return CType(results(0), String)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/UpdateSettings", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateSettings(ByVal hardwareId As String, ByVal content As String)
            Me.Invoke("UpdateSettings", New Object() {hardwareId, content})
        End Sub

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/GetLicense", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicense(ByVal password As String, ByVal hardwareId As String) As String
            Dim results() As Object = Me.Invoke("GetLicense", New Object() {password, hardwareId})
            Return CType(results(0), String)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/GetLicenseAuto", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenseAuto(ByVal password As String, ByVal hardwareId As String, ByVal newHardwareId As String) As String
            Dim results() As Object = Me.Invoke("GetLicenseAuto", New Object() {password, hardwareId, newHardwareId})
            Return CType(results(0), String)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/SendMessage", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMessage(ByVal password As String, ByVal hardwareId As String, ByVal message As String) As Boolean
            Dim results() As Object = Me.Invoke("SendMessage", New Object() {password, hardwareId, message})
            Return CType(results(0), Boolean)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/SaveReg", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveReg(ByVal password As String, ByVal hardwareId As String, ByVal license As String, ByVal country As String, ByVal card As String, ByVal holder As String, ByVal fileName As String) As Integer
            Dim results() As Object = Me.Invoke("SaveReg", New Object() {password, hardwareId, license, country, card, holder, fileName})
            Return CType(results(0), Integer)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/SaveVersion", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveVersion(ByVal password As String, ByVal hardwareId As String, ByVal major As Short, ByVal minor As Short, ByVal build As Short, ByVal revision As Short) As Boolean
            Dim results() As Object = Me.Invoke("SaveVersion", New Object() {password, hardwareId, major, minor, build, revision})
            Return CType(results(0), Boolean)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/GetCurrentDate", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentDate() As Date
            Dim results() As Object = Me.Invoke("GetCurrentDate", New Object() {})
            Return CType(results(0), Date)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/isHardwareActive", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function isHardwareActive(ByVal password As String, ByVal hardwareId As String) As String
            Dim results() As Object = Me.Invoke("isHardwareActive", New Object() {password, hardwareId})
            Return CType(results(0), String)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tmp.net/isAdvertismentActive", RequestNamespace:="http://tmp.net/", ResponseNamespace:="http://tmp.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function isAdvertismentActive(ByVal password As String, ByVal hardwareId As String) As String
            Dim results() As Object = Me.Invoke("isAdvertismentActive", New Object() {password, hardwareId})
            Return CType(results(0), String)
        End Function
    End Class
End Namespace
