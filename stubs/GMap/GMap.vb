Namespace Global.GMap.NET
    Public Structure PointLatLng
        Public Sub New(lat As Double, lng As Double)
            Me.Lat = lat
            Me.Lng = lng
        End Sub
        Public Property Lat As Double
        Public Property Lng As Double
    End Structure
End Namespace

Namespace Global.GMap.NET.WindowsForms
    Public Class GMapControl
        Inherits System.Windows.Forms.Control
        Public Property Position As Global.GMap.NET.PointLatLng
        Public Property ShowCenter As Boolean
    End Class
End Namespace
