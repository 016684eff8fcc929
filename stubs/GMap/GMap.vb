' Stand-in for the map control GMap.NET (GMap.NET.Core and GMap.NET.WindowsForms), which no package
' source here serves. It draws no map tiles: a plain background with the map's name, the position, and
' the overlays' markers placed around the centre as the zoom level's Web Mercator projection puts them.
' It holds only the members that Haubtansicht and BigMap call.
Namespace Global.GMap.NET

    Public Structure PointLatLng
        Public Sub New(lat As Double, lng As Double)
            Me.Lat = lat
            Me.Lng = lng
        End Sub
        Public Property Lat As Double
        Public Property Lng As Double
    End Structure

    ''' <summary>
    ''' An area given by its top left corner and its extent in degrees.
    ''' </summary>
    Public Structure RectLatLng
        Public Shared Function FromLTRB(leftLng As Double, topLat As Double, rightLng As Double, bottomLat As Double) As RectLatLng
            Return New RectLatLng With {.Lat = topLat, .Lng = leftLng, .WidthLng = rightLng - leftLng, .HeightLat = topLat - bottomLat}
        End Function
        Public Property Lat As Double
        Public Property Lng As Double
        Public Property WidthLng As Double
        Public Property HeightLat As Double
    End Structure

    ''' <summary>
    ''' The maps the control can show; here only their names are drawn.
    ''' </summary>
    Public Enum MapType
        BingHybrid
        BingSatellite
        BingMap
        OpenStreetMap
    End Enum

End Namespace

Namespace Global.GMap.NET.WindowsForms

    ''' <summary>
    ''' A point on the map. The control sets LocalPosition, the marker's pixel in the control, before
    ''' it asks the marker to draw itself.
    ''' </summary>
    Public MustInherit Class GMapMarker
        Protected Sub New(pos As PointLatLng)
            Position = pos
        End Sub
        Public Property Position As PointLatLng
        Public Property LocalPosition As System.Drawing.Point
        Public MustOverride Sub OnRender(g As System.Drawing.Graphics)
    End Class

    Public Class GMapOverlay
        ' The id names the overlay; nothing here looks an overlay up by it.
        Public Sub New(id As String)
        End Sub
        Public ReadOnly Property Markers As New List(Of GMapMarker)
    End Class

    Public Class GMapControl
        Inherits System.Windows.Forms.Control

        Private _Position As PointLatLng
        Private _Zoom As Double = 17
        Private Const MinZoom As Integer = 2
        Private Const MaxZoom As Integer = 19

        Public Event OnPositionChanged(point As PointLatLng)

        Public Sub New()
            DoubleBuffered = True
            BackColor = System.Drawing.Color.FromArgb(214, 222, 200)
        End Sub

        Public Property MapType As MapType
        Public Property ShowCenter As Boolean = True
        Public ReadOnly Property Overlays As New List(Of GMapOverlay)

        ''' <summary>
        ''' The point in the middle of the control.
        ''' </summary>
        Public Property Position As PointLatLng
            Get
                Return _Position
            End Get
            Set(value As PointLatLng)
                _Position = value
                RaiseEvent OnPositionChanged(value)
                Invalidate()
            End Set
        End Property

        Public Property Zoom As Double
            Get
                Return _Zoom
            End Get
            Set(value As Double)
                _Zoom = Math.Max(MinZoom, Math.Min(MaxZoom, value))
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Takes the largest zoom at which the area fits into the control and centres the area.
        ''' False when it fits at no zoom.
        ''' </summary>
        Public Function SetZoomToFitRect(rect As RectLatLng) As Boolean
            For z As Integer = MaxZoom To MinZoom Step -1
                Dim LinksOben As System.Drawing.PointF = Pixel(New PointLatLng(rect.Lat, rect.Lng), z)
                Dim RechtsUnten As System.Drawing.PointF = Pixel(New PointLatLng(rect.Lat - rect.HeightLat, rect.Lng + rect.WidthLng), z)
                If RechtsUnten.X - LinksOben.X <= Width And RechtsUnten.Y - LinksOben.Y <= Height Then
                    Zoom = z
                    Position = New PointLatLng(rect.Lat - rect.HeightLat / 2, rect.Lng + rect.WidthLng / 2)
                    Return True
                End If
            Next
            Return False
        End Function

        Public Sub ReloadMap()
            Invalidate()
        End Sub

        ' The point's pixel on the whole world map of 256 * 2^zoom pixels a side.
        Private Shared Function Pixel(p As PointLatLng, z As Double) As System.Drawing.PointF
            Dim Groesse As Double = 256 * 2 ^ z
            Dim Sinus As Double = Math.Sin(p.Lat * Math.PI / 180)
            Return New System.Drawing.PointF(CSng((p.Lng + 180) / 360 * Groesse),
                                             CSng((0.5 - Math.Log((1 + Sinus) / (1 - Sinus)) / (4 * Math.PI)) * Groesse))
        End Function

        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As System.Drawing.Graphics = e.Graphics
            Dim Mitte As System.Drawing.PointF = Pixel(_Position, _Zoom)
            For Each Ebene As GMapOverlay In Overlays
                For Each Marker As GMapMarker In Ebene.Markers
                    Dim p As System.Drawing.PointF = Pixel(Marker.Position, _Zoom)
                    Marker.LocalPosition = New System.Drawing.Point(CInt(p.X - Mitte.X + Width / 2), CInt(p.Y - Mitte.Y + Height / 2))
                    Marker.OnRender(g)
                Next
            Next
            If ShowCenter Then
                g.DrawLine(System.Drawing.Pens.Red, Width \ 2 - 5, Height \ 2, Width \ 2 + 5, Height \ 2)
                g.DrawLine(System.Drawing.Pens.Red, Width \ 2, Height \ 2 - 5, Width \ 2, Height \ 2 + 5)
            End If
            Dim Text As String = MapType.ToString() & "   " & Format(_Position.Lat, "0.000000") & ", " & Format(_Position.Lng, "0.000000") & "   Zoom " & _Zoom
            Dim Groesse As System.Drawing.SizeF = g.MeasureString(Text, Font)
            g.DrawString(Text, Font, System.Drawing.Brushes.DimGray, Width - Groesse.Width - 4, Height - Groesse.Height - 4)
        End Sub

    End Class

End Namespace
