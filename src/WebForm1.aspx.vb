''' <summary>
''' Builds a circle and a sphere on load, writes their measurements to the response as HTML lines,
''' then prints both again through the IFigure interface.
''' </summary>
Public Class WebForm1
    Inherits System.Web.UI.Page


    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim C As New Circle
        C.Radius = 2
        C.Center(10, 2)
        ' Radius 2 gives area and circumference both 4π, about 12.57.
        Response.Write("Circle area: " & C.Area() & "<br>")
        Response.Write("Circle circumference: " & C.Perimeter() & "<br>")

        Dim Sp As New Sphere
        Sp.Radius = 10
        Sp.Center(10, 20, 25)
        ' Center 10, 20, 25 minus radius 10 gives top 10, left 0, front 15.
        Response.Write("Sphere top: " & Sp.Top & "<br>")
        Response.Write("Sphere left: " & Sp.Left & "<br>")
        Response.Write("Sphere front: " & Sp.Front & "<br>")
        Response.Write("Sphere volume: " & Sp.Volume() & "<br>")
        ' Radius 10 gives surface area 400π, about 1256.6, and circumference 20π.
        Response.Write("Sphere surface area: " & Sp.Area() & "<br>")
        Response.Write("Sphere circumference: " & Sp.Perimeter() & "<br>")

        ShowShapeInfo(Sp)
        ShowShapeInfo(C)
    End Sub

    ''' <summary>
    ''' Calls go through the overrides, so for the sphere Area still yields surface area.
    ''' </summary>
    Public Sub ShowShapeInfo(ByVal Shape As IFigure)
        Response.Write("Shape top: " & Shape.Top & "<br>")
        Response.Write("Shape left: " & Shape.Left & "<br>")
        Response.Write("Shape surface area: " & Shape.Area & "<br>")
        Response.Write("Shape perimeter: " & Shape.Perimeter & "<br>")
    End Sub

    Private Sub InitializeComponent()

    End Sub


End Class
