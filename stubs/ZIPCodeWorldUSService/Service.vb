' Stand-in for the ZIP code web service, which checks licence keys and cannot be had here.
' Like a licence server's stand-in it refuses every key: a look-up answers only a message that
' the licence key is invalid, and no free licence key is issued.

Public Class ZIPCODEWORLD_US
    Public MESSAGE As String
End Class

<ServiceContract(Namespace:="http://tempuri.org/")>
Public Class ZIPCodeWorldUS_WebService

    <OperationContract(Action:="http://tempuri.org/ZIPCodeWorld_US")>
    Public Function ZIPCodeWorld_US(ZIPCode As String, LicenseKey As String) As ZIPCODEWORLD_US
        Return New ZIPCODEWORLD_US With {.MESSAGE = "The license key is not valid."}
    End Function

    <OperationContract(Action:="http://tempuri.org/FreeLicense")>
    Public Function FreeLicense(EmailAddress As String) As String
        Throw New FaultException("No free license key can be issued.")
    End Function

End Class

Module Program
    Sub Main(args As String())
        Dim builder = WebApplication.CreateBuilder(args)
        builder.Services.AddSoapCore()
        builder.Services.AddSingleton(Of ZIPCodeWorldUS_WebService)()
        Dim app As IApplicationBuilder = builder.Build()
        app.UseSoapEndpoint(Of ZIPCodeWorldUS_WebService)("/ZIPCodeWorldUS.asmx", New SoapEncoderOptions(), SoapSerializer.XmlSerializer)
        DirectCast(app, WebApplication).Run()
    End Sub
End Module
