'------------------------------------------------------------------------------
' Proxy of the ZIP code web service. Its address is read from App.config (appSettings).
'------------------------------------------------------------------------------

Namespace ZIPCodeWorldUS_WebService

    ''' <summary>
    ''' The binding's namespace matches the one in each method's SOAP action below, so requests
    ''' carry the names the service expects.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="ZIPCodeWorldUS_WebServiceSoap", [Namespace]:="http://tempuri.org/")> _
    Public Class ZIPCodeWorldUS_WebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ' Read before the first proxy is made: under Mono that swaps in System.Web's configuration,
        ' which finds no App.config where there is no entry assembly (as under a test runner).
        Private Shared ReadOnly urlSetting As String = System.Configuration.ConfigurationManager.AppSettings("ZIPCodeWorldUSDesktop.ZIPCodeWorldUS_WebService.ZIPCodeWorldUS_WebService")

        ''' <summary>
        ''' Every proxy takes its Url from the shared setting read once per process. If the
        ''' appSettings key is absent, Url is Nothing, and building a Uri from it, as
        ''' IsConnectionAvailable and StandIn do, throws.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.Url = urlSetting
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ZIPCodeWorld_US")> _
        Public Function ZIPCodeWorld_US(ByVal ZIPCode As String, ByVal LicenseKey As String) As ZIPCODEWORLD_US
            ' Invoke sends the arguments by position as the operation's parameters, so their order
            ' must match the service's; a SOAP fault comes back as an exception, which
            ' frmFreeLicense shows.
            Dim results() As Object = Me.Invoke("ZIPCodeWorld_US", New Object() {ZIPCode, LicenseKey})
            ' The single return value is the first element of results.
            Return CType(results(0), ZIPCODEWORLD_US)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreeLicense")> _
        Public Function FreeLicense(ByVal EmailAddress As String) As String
            Dim results() As Object = Me.Invoke("FreeLicense", New Object() {EmailAddress})
            Return CType(results(0), String)
        End Function
    End Class

    ''' <summary>
    ''' The XML serializer fills each field by element name; any element the reply lacks leaves its
    ''' field Nothing, as with a reply holding only MESSAGE.
    ''' </summary>
    Public Class ZIPCODEWORLD_US
        Public ZIP_CODE As String
        Public STATE As String
        Public CITY As String
        Public AREA_CODE As String
        Public CITY_ALIAS_ABBR As String
        Public CITY_ALIAS_NAME As String
        Public CITY_TYPE As String
        Public COUNTY_NAME As String
        Public STATE_FIPS As String
        Public COUNTY_FIPS As String
        Public TIME_ZONE As String
        Public DAY_LIGHT_SAVING As String
        Public LATITUDE As String
        Public LONGITUDE As String
        Public ELEVATION As String
        Public ZIPCODE_POPULATION As String
        Public HISPANIC_POPULATION As String
        Public WHITE_POPULATION As String
        Public BLACK_POPULATION As String
        Public HOUSEHOLDS_PER_ZIPCODE As String
        Public INCOME_PER_HOUSEHOLD As String
        Public PERSONS_PER_HOUSEHOLD As String
        Public AVERAGE_HOUSE_VALUE As String
        Public MSA2000 As String
        Public PMSA As String
        Public CBSA As String
        Public CBSA_DIV As String
        Public CBSA_TITLE As String
        Public COUNTIES_AREA As String
        ''' <summary>
        ''' These two carry the service's answer about the request rather than ZIP data: the main
        ''' form shows MESSAGE in txtMessage and CREDITSAVAILABLE in txtCreditsAvailable.
        ''' </summary>
        Public CREDITSAVAILABLE As String
        Public MESSAGE As String
    End Class

End Namespace
