Imports GMap.NET

''' <summary>
''' The map window: it follows the main window's records, drives its replay, places the markers the
''' settings choose, changes its data panel from Ansicht, zooms, shows the crosshair and gives the
''' manual entry form its picture.
''' </summary>
<Collection("Oberflaeche")>
Public Class BigMapTests

    ''' <summary>
    ''' Read through the My.Forms default instance on each use, which hands out a new form only once
    ''' the old one has been disposed.
    ''' </summary>
    Private ReadOnly Property Karte As BigMap
        Get
            Return My.MyProject.Forms.BigMap
        End Get
    End Property

    ''' <summary>
    ''' The map opens with German texts on the log from SchreibeLog(12), standing at scrollbar value
    ''' 2, as the status "2/11" and the position 48.002, 11.002 asserted in these tests show.
    ''' </summary>
    Private Sub OeffneMitZwoelf()
        LadeLog(SchreibeLog(12))
        AufUI(Sub()
                  SetzeGerman()
                  Haupt.ToolStripButton18.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Public Sub KarteFolgtDenSaetzenMitDatenUndWarnungen()
        OeffneMitZwoelf()
        AufUI(Sub()
                  Assert.True(Karte.Visible)
                  Assert.Equal("2/11", Karte.ToolStripStatusLabel1.Text)
                  ' The limits are strings set low, so record 5 already shows Label2 and Label12
                  ' and turns Label9 orange; with 120 and 60 the same flight leaves Label9
                  ' Transparent at record 7.
                  var_GE_MaxHoehe = "5"
                  var_GE_maxTemp = "16"
                  Haupt.HScrollBar1.Value = 5
                  ' Scrollbar value n puts the map at 48.00n, 11.00n, so 5 gives 48.005, 11.005
                  ' and the status "5/11".
                  Assert.Equal(New PointLatLng(48.005, 11.005), Karte.GMap1.Position)
                  Assert.Equal({"48.005", "11.005", "9", "15.24", "8.05", "00:00:05", "5/11"},
                               {Karte.Label221.Text, Karte.Label222.Text, Karte.Label220.Text, Karte.Label217.Text, Karte.Label155.Text, Karte.Label8.Text, Karte.ToolStripStatusLabel1.Text})
                  Assert.True(Karte.Label2.Visible)
                  Assert.True(Karte.Label12.Visible)
                  Assert.Equal(Color.Orange, Karte.Label9.BackColor)
                  Assert.False(Karte.Label33.Visible)
                  Haupt.HScrollBar1.Value = 8
                  Assert.True(Karte.Label33.Visible)
                  Assert.Equal(Color.Red, Karte.Label6.BackColor)
                  var_GE_MaxHoehe = "120"
                  var_GE_maxTemp = "60"
                  Haupt.HScrollBar1.Value = 7
                  Assert.Equal(Color.Transparent, Karte.Label9.BackColor)
                  ' Closing only hides it, so the menu shows the same window again.
                  Dim Fenster As BigMap = Karte
                  Fenster.Close()
                  Haupt.BingHybridMapToolStripMenuItem1.PerformClick()
                  Assert.Same(Fenster, Karte)
                  Assert.True(Fenster.Visible)
              End Sub)
        ' A flight west of Greenwich moves the map as well.
        Dim West As String = SchreibeLog(12)
        ' Turning each ",11." into ",-11." in the log's text makes the longitudes negative, so the
        ' loaded position becomes 48.002, -11.002.
        IO.File.WriteAllText(West, IO.File.ReadAllText(West).Replace(",11.", ",-11."))
        LadeLog(West)
        AufUI(Sub() Assert.Equal(New PointLatLng(48.002, -11.002), Karte.GMap1.Position))
    End Sub

    <Fact>
    Public Sub KnoepfeSpielenPausierenUndHaltenDieWiedergabe()
        OeffneMitZwoelf()
        AufUI(Sub()
                  Assert.True(Karte.Button1.Enabled)
                  ' The handler pauses the replay from inside ValueChanged once the scrollbar
                  ' reaches 5. The assertions after Button1's click expect the replay to have
                  ' stopped there by the time the click returns. The handler is removed first so
                  ' later value changes click nothing.
                  Dim Pause As EventHandler = Sub() If Haupt.HScrollBar1.Value = 5 Then Karte.Button2.PerformClick()
                  AddHandler Haupt.HScrollBar1.ValueChanged, Pause
                  Haupt.Analyse1xToolStripMenuItem.PerformClick()
                  Karte.Button1.PerformClick()
                  RemoveHandler Haupt.HScrollBar1.ValueChanged, Pause
                  Assert.True(AniPause)
                  Assert.Equal(5, Haupt.HScrollBar1.Value)
                  Assert.Equal(New PointLatLng(48.005, 11.005), Karte.GMap1.Position)
                  Karte.Button3.PerformClick()
                  Assert.True(AniStop)
              End Sub)
    End Sub

    <Fact>
    Public Sub MarkerUndKarteNachDenEinstellungen()
        OeffneMitZwoelf()
        AufUI(Sub()
                  var_LandePunkt = False
                  var_FlugHoehe = False
                  ' With var_StandartMap "1" the map type follows var_VorzugsKarteIndex: 3 is the
                  ' fourth MapType name, OpenStreetMap. With "0" it comes out BingHybrid although
                  ' the index is still 3.
                  var_StandartMap = "1"
                  var_VorzugsKarteIndex = 3
                  Karte.KarteNeuAufbauenToolStripMenuItem.PerformClick()
                  ' Start and the fastest record, then the flight symbol at the position.
                  Assert.Equal({New PointLatLng(48.001, 11.001), New PointLatLng(48.012, 11.012), Karte.GMap1.Position},
                               Karte.GMap1.Overlays(0).Markers.Select(Function(m) m.Position))
                  Assert.Equal(MapType.OpenStreetMap, Karte.GMap1.MapType)
                  var_StandartMap = "0"
                  var_LandePunkt = True
                  var_FlugHoehe = True
                  Karte.KarteNeuAufbauenToolStripMenuItem.PerformClick()
                  Assert.Equal(MapType.BingHybrid, Karte.GMap1.MapType)
                  ' With the landing point and altitude on, the overlay holds five markers instead
                  ' of three, and the last one still follows the scrollbar, to 48.007 at value 7.
                  Assert.Equal(5, Karte.GMap1.Overlays(0).Markers.Count)
                  Haupt.HScrollBar1.Value = 7
                  Assert.Equal(New PointLatLng(48.007, 11.007), Karte.GMap1.Overlays(0).Markers.Last().Position)
              End Sub)
    End Sub

    <Fact>
    Public Sub AnsichtSetztPanelUndFarbenInBeidenSprachen()
        OeffneMitZwoelf()
        AufUI(Sub()
                  Karte.SolidToolStripMenuItem1.PerformClick()
                  Assert.False(var_transparent)
                  Assert.Equal(Color.White, Karte.Panel1.BackColor)
                  Karte.GelbToolStripMenuItem1.PerformClick()
                  Karte.BlauToolStripMenuItem.PerformClick()
                  ' Gelb and Blau store 5 and 4 in the settings and recolour the panel background
                  ' and Label220's text at once.
                  Assert.Equal({5, 4}, {var_Farbe, var_VGFarbIndex})
                  Assert.Equal(Color.Yellow, Karte.Panel1.BackColor)
                  Assert.Equal(Color.Blue, Karte.Label220.ForeColor)
                  Karte.TransparentStandartToolStripMenuItem.PerformClick()
                  Assert.Equal(Color.Transparent, Karte.Panel1.BackColor)
                  Karte.DatenToolStripMenuItem.PerformClick()
                  Assert.False(Karte.Panel1.Visible)
                  Karte.DatenToolStripMenuItem.PerformClick()
                  SetzeEnglisch()
                  Karte.ToolStripDropDownButton2.ShowDropDown()
                  Karte.VordergrundfarbeToolStripMenuItem.ShowDropDown()
                  Assert.Equal("blue", Karte.BlauToolStripMenuItem.Text)
                  Karte.ToolStripDropDownButton2.HideDropDown()
                  SetzeGerman()
                  ' The var_ settings are module-wide and keep their values after this test, so
                  ' the colour indexes are set to 1 and 0 and the map rebuilt with them.
                  var_Farbe = 1
                  var_VGFarbIndex = 0
                  Karte.KarteNeuAufbauenToolStripMenuItem.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Public Sub ZoomFadenkreuzUndBildFuerDieDatenbank()
        OeffneMitZwoelf()
        AufUI(Sub()
                  ' The first click zooms out to a level between 2 and 16 while the position stays
                  ' on record 2, and the second click goes back to zoom 17.
                  Karte.Button4.PerformClick()
                  Dim Zoom As Double = Karte.GMap1.Zoom
                  Assert.InRange(Zoom, 2, 16)
                  Assert.Equal(New PointLatLng(48.002, 11.002), Karte.GMap1.Position)
                  Karte.Button4.PerformClick()
                  Assert.Equal(17, Karte.GMap1.Zoom)
                  Karte.Button6.PerformClick()
                  Assert.True(Karte.Fadenkreuz_h.Visible And Karte.Fadenkreuz_v.Visible)
                  Karte.Button6.PerformClick()
                  Assert.False(Karte.Fadenkreuz_v.Visible)
                  ' Hole Karte shows the crosshair and stores the window's picture with it.
                  Dim Eingabe As DBFormular = My.MyProject.Forms.DBFormular
                  Eingabe.Show()
                  Eingabe.Button1.PerformClick()
                  Dim Bild As Bitmap = Eingabe.PictureBox1.Image
                  Eingabe.Close()
                  Dim Innen As Point = Karte.PointToScreen(Point.Empty)
                  ' The client origin on screen minus the window's Left and Top gives the frame's
                  ' offset inside the window's picture. Adding the map's Left and the vertical
                  ' crosshair's Left, and going 5 pixels below the map's top, lands on that line,
                  ' which must be red.
                  Dim Farbe As Color = Bild.GetPixel(Innen.X - Karte.Left + Karte.GMap1.Left + Karte.Fadenkreuz_v.Left, Innen.Y - Karte.Top + Karte.GMap1.Top + 5)
                  Assert.Equal(Color.Red.ToArgb(), Farbe.ToArgb())
              End Sub)
    End Sub

End Class
