Imports GMap.NET
Imports GMap.NET.WindowsForms

''' <summary>
''' The map window: the map at the position of the record the main window shows, with the markers
''' the settings switch on, the record's data over the map, the replay buttons of the main window,
''' the automatic zoom and the crosshair. The main window writes the record's values into the labels.
''' </summary>
Public Class BigMap

    ' The maps the settings choose from: StandartMap "0" takes the first, any other value the map
    ' with the index VorzugsKarte.
    Private ReadOnly Karten() As MapType = {MapType.BingHybrid, MapType.BingSatellite, MapType.BingMap, MapType.OpenStreetMap}
    ' The colours of both colour menus, in their order; VFarbeKarte and HFarbeKarte keep the index.
    Private ReadOnly Farben() As Color = {Color.Black, Color.White, Color.Beige, Color.Gray, Color.Blue, Color.Yellow, Color.Green}
    Private Hintergrundmenue() As ToolStripMenuItem
    Private Vordergrundmenue() As ToolStripMenuItem

    Private ReadOnly Markierungen As New GMapOverlay("Marker")
    Private Flugsymbol As Kartenmarker
    ' The area of all records with a position; Nothing while the log has none.
    Private Flugbereich As RectLatLng?
    Private AutoZoom As Boolean = False
    Private Const StandardZoom As Integer = 17

    Private Sub BigMap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Hintergrundmenue = {SchwarzToolStripMenuItem, WeissToolStripMenuItem, BeigeToolStripMenuItem, GrauToolStripMenuItem1, BlauToolStripMenuItem1, GelbToolStripMenuItem1, GruenToolStripMenuItem}
        Vordergrundmenue = {SchwarzToolStripMenuItem1, WeissToolStripMenuItem1, BeigeToolStripMenuItem1, GrauToolStripMenuItem, BlauToolStripMenuItem, GelbToolStripMenuItem, GruenToolStripMenuItem1}
        GMap1.Overlays.Add(Markierungen)
    End Sub

    ''' <summary>
    ''' Each time the window opens it builds the map for the loaded log and shows the record count.
    ''' </summary>
    Private Sub BigMap_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Exit Sub
        KarteAufbauen()
        With Haubtansicht
            ' As the main window does on every record: the range end stands for the total in range mode.
            If .SetRange.Checked Then
                ToolStripStatusLabel1.Text = .Label114.Text & "/" & .Button2.Text
            Else
                ToolStripStatusLabel1.Text = .Label111.Text & "/" & .Label113.Text
            End If
        End With
    End Sub

    ''' <summary>
    ''' Closing only hides the window: it keeps its texts in the language shown, and the main window
    ''' goes on writing the records into it.
    ''' </summary>
    Private Sub BigMap_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub

    ''' <summary>
    ''' Sets the map the settings choose and puts the markers they switch on at the start, the
    ''' landing, the fastest and the highest record of the loaded log, and the flight symbol at the
    ''' position. Records count only where both coordinates are above zero.
    ''' </summary>
    Private Sub KarteAufbauen()
        GMap1.MapType = Karten(If(var_StandartMap = "0", 0, Math.Max(0, Math.Min(var_VorzugsKarteIndex, Karten.Length - 1))))
        Markierungen.Markers.Clear()
        Flugbereich = Nothing

        Dim Start, Landung, Schnellster, Hoechster As PointLatLng
        Dim maxSpeed, maxHoehe As Double
        Dim Nord, Sued, West, Ost As Double
        For i As Long = 1 To AnzahlDatensaetze
            Dim Felder() As String = Split(LogZeilen(i), ",")
            If UBound(Felder) >= 4 AndAlso Val(Felder(0)) > 0 And Val(Felder(1)) > 0 Then
                Dim Punkt As New PointLatLng(Val(Felder(0)), Val(Felder(1)))
                If Flugbereich Is Nothing Then
                    Start = Punkt : Schnellster = Punkt : Hoechster = Punkt
                    maxSpeed = Val(Felder(4)) : maxHoehe = Val(Felder(3))
                    Nord = Punkt.Lat : Sued = Punkt.Lat : West = Punkt.Lng : Ost = Punkt.Lng
                End If
                Landung = Punkt
                If Val(Felder(4)) > maxSpeed Then maxSpeed = Val(Felder(4)) : Schnellster = Punkt
                If Val(Felder(3)) > maxHoehe Then maxHoehe = Val(Felder(3)) : Hoechster = Punkt
                Nord = Math.Max(Nord, Punkt.Lat) : Sued = Math.Min(Sued, Punkt.Lat)
                West = Math.Min(West, Punkt.Lng) : Ost = Math.Max(Ost, Punkt.Lng)
                Flugbereich = RectLatLng.FromLTRB(West, Nord, Ost, Sued)
            End If
        Next

        If Flugbereich IsNot Nothing Then
            If var_HomePoint Then Markiere(Start, Color.Green, "Start", "Home")
            If var_LandePunkt Then Markiere(Landung, Color.Red, "Landung", "Landing")
            If var_Speed Then Markiere(Schnellster, Color.Blue, "max. Geschwindigkeit", "max. speed")
            If var_FlugHoehe Then Markiere(Hoechster, Color.DarkOrange, "max. Flughöhe", "max. ascent")
        End If
        Flugsymbol = New Kartenmarker(GMap1.Position, Color.Magenta, CInt(Val(var_Flugsymbole)), 0)
        Markierungen.Markers.Add(Flugsymbol)

        SetzeFarben()
        Zoomen()
        GMap1.ReloadMap()
    End Sub

    ' A marker with its name on the next free line beside the markers already on the same point.
    Private Sub Markiere(Punkt As PointLatLng, Farbe As Color, Deutsch As String, Englisch As String)
        Dim Zeile As Integer = Markierungen.Markers.Where(Function(m) m.Position.Equals(Punkt)).Count()
        Markierungen.Markers.Add(New Kartenmarker(Punkt, Farbe, 0, Zeile, Deutsch, Englisch))
    End Sub

    ''' <summary>
    ''' With the automatic zoom, the zoom at which the whole flight stays in view from any of its
    ''' positions: the flight's area doubled around its middle. The map stays on the position.
    ''' Without it, the standard zoom.
    ''' </summary>
    Private Sub Zoomen()
        If AutoZoom And Flugbereich IsNot Nothing Then
            Dim b As RectLatLng = Flugbereich.Value
            Dim Hier As PointLatLng = GMap1.Position
            GMap1.SetZoomToFitRect(RectLatLng.FromLTRB(b.Lng - b.WidthLng / 2, b.Lat + b.HeightLat / 2, b.Lng + b.WidthLng * 1.5, b.Lat - b.HeightLat * 1.5))
            GMap1.Position = Hier
        Else
            GMap1.Zoom = StandardZoom
        End If
    End Sub

    Private Sub GMap1_OnPositionChanged(point As PointLatLng) Handles GMap1.OnPositionChanged
        If Flugsymbol IsNot Nothing Then Flugsymbol.Position = point
    End Sub

    ''' <summary>
    ''' Keeps the crosshair on the middle of the map.
    ''' </summary>
    Private Sub GMap1_Resize(sender As Object, e As EventArgs) Handles GMap1.Resize
        Fadenkreuz_h.SetBounds(0, GMap1.Height \ 2, GMap1.Width, 1)
        Fadenkreuz_v.SetBounds(GMap1.Width \ 2, 0, 1, GMap1.Height)
    End Sub

    ''' <summary>
    ''' The data panel shows the map through it unless Solid is chosen. A colour index outside the
    ''' list takes the first colour.
    ''' </summary>
    Private Sub SetzeFarben()
        If var_Farbe < 0 Or var_Farbe >= Farben.Length Then var_Farbe = 0
        If var_VGFarbIndex < 0 Or var_VGFarbIndex >= Farben.Length Then var_VGFarbIndex = 0
        Panel1.BackColor = If(var_transparent, Color.Transparent, Farben(var_Farbe))
        Panel1.ForeColor = Farben(var_VGFarbIndex)
        TransparentStandartToolStripMenuItem.Checked = var_transparent
        SolidToolStripMenuItem1.Checked = Not var_transparent
        For i As Integer = 0 To Farben.Length - 1
            Hintergrundmenue(i).Checked = (i = var_Farbe)
            Vordergrundmenue(i).Checked = (i = var_VGFarbIndex)
        Next
    End Sub

    ''' <summary>
    ''' The picture of the window that the manual entry form stores. Mono's DrawToBitmap draws a
    ''' control without the controls on it, so there each control is drawn in its place, back to front.
    ''' </summary>
    Public Shadows Sub DrawToBitmap(bitmap As Bitmap, targetBounds As Rectangle)
        If Type.GetType("Mono.Runtime") Is Nothing Then
            MyBase.DrawToBitmap(bitmap, targetBounds)
            Exit Sub
        End If
        Using g As Graphics = Graphics.FromImage(bitmap)
            g.SetClip(targetBounds)
            Dim Innen As Point = PointToScreen(Point.Empty)
            Zeichne(Me, g, New Point(targetBounds.X + Innen.X - Left, targetBounds.Y + Innen.Y - Top))
        End Using
    End Sub

    Private Sub Zeichne(Element As Control, g As Graphics, Ort As Point)
        Dim Zustand As Drawing2D.GraphicsState = g.Save()
        g.TranslateTransform(Ort.X, Ort.Y)
        g.IntersectClip(New Rectangle(Point.Empty, Element.ClientSize))
        Dim Flaeche As New PaintEventArgs(g, New Rectangle(Point.Empty, Element.ClientSize))
        InvokePaintBackground(Element, Flaeche)
        InvokePaint(Element, Flaeche)
        For i As Integer = Element.Controls.Count - 1 To 0 Step -1
            If Element.Controls(i).Visible Then Zeichne(Element.Controls(i), g, Element.Controls(i).Location)
        Next
        g.Restore(Zustand)
    End Sub

    '=================================  Wiedergabe: die Knöpfe des Hauptfensters

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Haubtansicht.ToolStripButton3.PerformClick()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Haubtansicht.ToolStripButton5.PerformClick()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Haubtansicht.ToolStripButton4.PerformClick()
    End Sub

    '=================================  Zoom und Fadenkreuz

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        AutoZoom = Not AutoZoom
        Button4.BackColor = If(AutoZoom, Color.LightGreen, SystemColors.Control)
        Zoomen()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Fadenkreuz_h.Visible = Not Fadenkreuz_h.Visible
        Fadenkreuz_v.Visible = Fadenkreuz_h.Visible
    End Sub

    '=================================  Karten und Ansicht

    Private Sub KarteNeuAufbauenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KarteNeuAufbauenToolStripMenuItem.Click
        KarteAufbauen()
    End Sub

    Private Sub DatenToolStripMenuItem_CheckedChanged(sender As Object, e As EventArgs) Handles DatenToolStripMenuItem.CheckedChanged
        Panel1.Visible = DatenToolStripMenuItem.Checked
    End Sub

    Private Sub TransparentStandartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransparentStandartToolStripMenuItem.Click
        var_transparent = True
        SetzeFarben()
    End Sub

    Private Sub SolidToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SolidToolStripMenuItem1.Click
        var_transparent = False
        SetzeFarben()
    End Sub

    ''' <summary>
    ''' A background colour makes the panel solid.
    ''' </summary>
    Private Sub Hintergrundfarbe_Click(sender As Object, e As EventArgs) Handles SchwarzToolStripMenuItem.Click, WeissToolStripMenuItem.Click, BeigeToolStripMenuItem.Click, GrauToolStripMenuItem1.Click, BlauToolStripMenuItem1.Click, GelbToolStripMenuItem1.Click, GruenToolStripMenuItem.Click
        var_Farbe = Array.IndexOf(Hintergrundmenue, sender)
        var_transparent = False
        SetzeFarben()
    End Sub

    Private Sub Vordergrundfarbe_Click(sender As Object, e As EventArgs) Handles SchwarzToolStripMenuItem1.Click, WeissToolStripMenuItem1.Click, BeigeToolStripMenuItem1.Click, GrauToolStripMenuItem.Click, BlauToolStripMenuItem.Click, GelbToolStripMenuItem.Click, GruenToolStripMenuItem1.Click
        var_VGFarbIndex = Array.IndexOf(Vordergrundmenue, sender)
        SetzeFarben()
    End Sub

    ''' <summary>
    ''' The foreground colours take the names of the background colours, which the language switch
    ''' sets.
    ''' </summary>
    Private Sub VordergrundfarbeToolStripMenuItem_DropDownOpening(sender As Object, e As EventArgs) Handles VordergrundfarbeToolStripMenuItem.DropDownOpening
        For i As Integer = 0 To Farben.Length - 1
            Vordergrundmenue(i).Text = Hintergrundmenue(i).Text
        Next
    End Sub

    ''' <summary>
    ''' A marker of this window: a dot in its colour with its name in the language shown, or for the
    ''' flight symbol the shape the setting Flugsymbol chooses (0 dot, 1 cross, 2 diamond). Zeile moves
    ''' the name down a line.
    ''' </summary>
    Private Class Kartenmarker
        Inherits GMapMarker

        Private ReadOnly Farbe As Color
        Private ReadOnly Symbol As Integer
        Private ReadOnly Zeile As Integer
        Private ReadOnly Namen() As String

        Public Sub New(Punkt As PointLatLng, Farbe As Color, Symbol As Integer, Zeile As Integer, ParamArray Namen() As String)
            MyBase.New(Punkt)
            Me.Farbe = Farbe
            Me.Symbol = Symbol
            Me.Zeile = Zeile
            Me.Namen = Namen
        End Sub

        Public Overrides Sub OnRender(g As Graphics)
            Dim x As Integer = LocalPosition.X
            Dim y As Integer = LocalPosition.Y
            Using Stift As New Pen(Farbe, 3), Pinsel As New SolidBrush(Farbe)
                Select Case Symbol
                    Case 1
                        g.DrawLine(Stift, x - 8, y - 8, x + 8, y + 8)
                        g.DrawLine(Stift, x - 8, y + 8, x + 8, y - 8)
                    Case 2
                        g.FillPolygon(Pinsel, {New Point(x, y - 9), New Point(x + 9, y), New Point(x, y + 9), New Point(x - 9, y)})
                    Case Else
                        g.FillEllipse(Pinsel, x - 6, y - 6, 12, 12)
                End Select
                If Namen.Length = 2 Then g.DrawString(If(German, Namen(0), Namen(1)), SystemFonts.DefaultFont, Pinsel, x + 8, y - 6 + 14 * Zeile)
            End Using
        End Sub
    End Class

End Class
