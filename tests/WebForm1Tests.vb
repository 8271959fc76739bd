Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Web
Imports Xunit

Public Class WebForm1Tests

    ' Runs the real page as the host does and returns what it wrote.
    Private Shared Function RenderPage() As String
        ' With the invariant culture, numbers print with a "." decimal separator, as the expected
        ' strings need.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim Writer As New StringWriter
        Dim Response As New HttpResponse(Writer)
        Dim Context As New HttpContext(New HttpRequest("WebForm1.aspx", "http://localhost/WebForm1.aspx", ""), Response)
        Dim Page As New WebForm1
        Page.ProcessRequest(Context)
        ' The page's output may sit in the response buffer until it is flushed, so reading the
        ' writer earlier could miss it.
        Response.Flush()
        Return Writer.ToString()
    End Function

    <Fact>
    Public Sub PageReportsTheCircleTheSphereAndTheirShapeInfo()
        Dim Html = RenderPage()
        ' 12.56637 fits a radius of 2, where π·4 and 2·π·2 happen to be equal.
        Assert.Contains("Circle area: 12.56637<br>Circle circumference: 12.56637<br>", Html)
        Assert.Contains("Sphere top: 10<br>Sphere left: 0<br>Sphere front: 15<br>Sphere volume: 4188.79<br>Sphere surface area: 1256.637<br>", Html)
        ' 62.83185 is 2·π·10, the perimeter for the sphere's radius of 10.
        Assert.Contains("Shape top: 10<br>Shape left: 0<br>Shape surface area: 1256.637<br>Shape perimeter: 62.83185<br>", Html)
        ' This second shape report carries the circle's figures, with Left 8 and Top 0.
        Assert.Contains("Shape top: 0<br>Shape left: 8<br>Shape surface area: 12.56637<br>Shape perimeter: 12.56637<br>", Html)
    End Sub

End Class
