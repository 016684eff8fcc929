''' <summary>
''' The main window's jobs: loading a log, showing its records, range mode, the replay, hiding the
''' coordinates, the KML and GPX export, the language and closing.
''' </summary>
<Collection("Oberflaeche")>
Public Class HauptansichtTests

    ''' <summary>
    ''' Every test below that reads German texts or metric values starts from here, so the language
    ''' is German whatever an earlier test left behind.
    ''' </summary>
    Private Sub LadeZwoelf()
        LadeLog(SchreibeLog(12))
        AufUI(Sub() SetzeGerman())
    End Sub

    <Fact>
    Public Sub LadenZeigtSatzZweiMitKennungUndMaxima()
        ' The load first opens the file dialog, which LadeLog answers with the path; that is why
        ' entry 0 is skipped, and any later entry would be an unexpected message box.
        Dim Meldungen = LadeLog(SchreibeLog(12))
        AufUI(Sub()
                  ' The load selects record 2 of 12. The identifier ends with the record count,
                  ' and both Label113 and db_maxSats hold 11, the most satellites, reached at
                  ' record 7 where 4 + (7 Mod 8) = 11.
                  Assert.Equal(2, Haupt.HScrollBar1.Value)
                  Assert.Equal("2018020308111112", Haupt.DB_Kennzahl.Text)
                  Assert.Equal(12, AnzahlDatensaetze)
                  Assert.Equal("11", Haupt.Label113.Text)
                  Assert.Equal("11", db_maxSats)
                  Assert.Equal("48.002", Haupt.txt_Latitude.Text)
                  Assert.True(Haupt.ToolStripButton11.Enabled)
                  Assert.True(Haupt.Chk_vertraulich.Enabled)
              End Sub)
        Assert.Empty(Meldungen.Skip(1))
        ' Two records leave one in the scroll range, and the load shows it.
        Assert.Empty(LadeLog(SchreibeLog(2)).Skip(1))
        AufUI(Sub()
                  Assert.Equal(1, Haupt.HScrollBar1.Value)
                  Assert.Equal("201802030811112", Haupt.DB_Kennzahl.Text)
                  Assert.Equal("48.001", Haupt.txt_Latitude.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub FremdeDateiGibtFormatfehlerUndSperrtDieAktionen()
        ' GetTempFileName creates an empty file of its own. Appending the extension gives a
        ' second, new path that holds only the foreign three-column text.
        Dim Pfad As String = IO.Path.GetTempFileName() & ".csv"
        IO.File.WriteAllText(Pfad, "a,b,c" & vbCrLf & "1,2,3" & vbCrLf)
        Dim Meldungen = LadeLog(Pfad)
        ' Column headers that are not the log's own give a message beginning "Formatfehler", and
        ' the buttons that need a loaded log stay disabled.
        Assert.Contains(Meldungen, Function(m) m.StartsWith("Formatfehler"))
        AufUI(Sub()
                  Assert.False(Haupt.ToolStripButton11.Enabled)
                  Assert.False(Haupt.SetRange.Enabled)
                  Assert.False(Haupt.Chk_vertraulich.Enabled)
              End Sub)
    End Sub

    <Fact>
    Public Sub SaetzeMetrischAufDeutschUndRohAufEnglischMitWarnungen()
        LadeZwoelf()
        AufUI(Sub()
                  var_GE_MaxHoehe = "5"
                  var_GE_maxTemp = "16"
                  ' The load already left the bar at 2, and setting the same value raises no
                  ' ValueChanged. The detour through 3 makes record 2 be shown again with the
                  ' lowered limits.
                  Haupt.HScrollBar1.Value = 3
                  Haupt.HScrollBar1.Value = 2
                  ' Record 2 in metric units: 120 ft is 36.58 m, 2 mph is 3.22 km/h and 62 F is
                  ' 16.7 °C. Its ascent of 20 ft (6.1 m) is over the limit of 5, and 16.7 is over
                  ' 16, so both turn orange.
                  Assert.Equal("36.58", Haupt.txt_Altitude.Text)
                  Assert.Equal("3.22", Haupt.txt_Speed.Text)
                  Assert.Equal("16.7", Haupt.txt_temperature.Text)
                  Assert.Equal("2018-02-03", Haupt.txt_Date.Text)
                  Assert.Equal("08:11:12", Haupt.txt_dateTime.Text)
                  Assert.Equal(Color.Orange, Haupt.txt_ascent.BackColor)
                  Assert.Equal(Color.Orange, Haupt.txt_temperature.BackColor)
                  Assert.NotEqual(Color.Red, Haupt.txt_NumberOfSat.BackColor)
                  ' Record 1 has 4 + 1 = 5 satellites and is marked red, while record 2 with 6 is
                  ' not.
                  Haupt.HScrollBar1.Value = 1
                  Assert.Equal(Color.Red, Haupt.txt_NumberOfSat.BackColor)
                  var_GE_MaxHoehe = "120"
                  var_GE_maxTemp = "60"
                  ' In English the same record shows the log's raw values. With the limits back at
                  ' 120 and 60, the ascent is no longer marked.
                  SetzeEnglisch()
                  Haupt.HScrollBar1.Value = 2
                  Assert.Equal("120", Haupt.txt_Altitude.Text)
                  Assert.Equal("2", Haupt.txt_Speed.Text)
                  Assert.Equal("62", Haupt.txt_temperature.Text)
                  Assert.Equal(Color.Transparent, Haupt.txt_ascent.BackColor)
                  SetzeGerman()
              End Sub)
    End Sub

    <Fact>
    Public Sub RangeNimmtStartUndEndeInJederReihenfolge()
        LadeZwoelf()
        AufUI(Sub()
                  ' Button2 is clicked at record 3 and Button1 at record 9. Yet Button1 ends up
                  ' with the lower number and Button2 with the higher, and the bar moves to the
                  ' start.
                  Haupt.SetRange.PerformClick()
                  Assert.True(Haupt.Button1.Visible)
                  Haupt.HScrollBar1.Value = 3
                  Haupt.Button2.PerformClick()
                  Haupt.HScrollBar1.Value = 9
                  Haupt.Button1.PerformClick()
                  Assert.Equal("3", Haupt.Button1.Text)
                  Assert.Equal("9", Haupt.Button2.Text)
                  Assert.Equal(3, Haupt.HScrollBar1.Value)
                  ' After a stop at 5 the replay starts again from Button1's record.
                  Dim Erster As Integer = 0
                  Dim Merke As EventHandler = Sub() If Erster = 0 Then Erster = Haupt.HScrollBar1.Value
                  ' The handler is added only after the stop click, so it catches only values the
                  ' replay sets; the first of them shows where the replay began.
                  Haupt.HScrollBar1.Value = 5
                  Haupt.ToolStripButton4.PerformClick()
                  AddHandler Haupt.HScrollBar1.ValueChanged, Merke
                  ' The click returns only when the replay has finished, so the asserts right
                  ' after it see the last record, 9, which is the range's end.
                  Haupt.ToolStripButton3.PerformClick()
                  RemoveHandler Haupt.HScrollBar1.ValueChanged, Merke
                  Assert.Equal(3, Erster)
                  Assert.Equal(9, Haupt.HScrollBar1.Value)
                  Haupt.SetRange.PerformClick()
                  Assert.False(Haupt.Button1.Visible)
              End Sub)
    End Sub

    <Fact>
    Public Sub AbspielenPausierenUndAnhaltenJeGeschwindigkeit()
        LadeZwoelf()
        Dim Gesehen As New List(Of Integer)
        AufUI(Sub()
                  ' Merke logs every record the bar reaches. Pause and Halt act from inside
                  ' ValueChanged, which clicks the menu while the replay is still running.
                  Dim Merke As EventHandler = Sub() Gesehen.Add(Haupt.HScrollBar1.Value)
                  Dim Pause As EventHandler = Sub() If Haupt.HScrollBar1.Value = 5 Then Haupt.PauseFluganimationToolStripMenuItem.PerformClick()
                  Dim Halt As EventHandler = Sub() If Haupt.HScrollBar1.Value = 9 Then Haupt.ToolStripButton4.PerformClick()
                  AddHandler Haupt.HScrollBar1.ValueChanged, Merke
                  AddHandler Haupt.HScrollBar1.ValueChanged, Pause
                  ' At 1x the replay steps one record at a time from the current record 2, so 3, 4
                  ' and 5 are logged before the pause, and Animation is false afterwards.
                  Haupt.Analyse1xToolStripMenuItem.PerformClick()
                  Haupt.StarteFluganimationToolStripMenuItem.PerformClick()
                  Assert.False(Animation)
                  RemoveHandler Haupt.HScrollBar1.ValueChanged, Pause
                  AddHandler Haupt.HScrollBar1.ValueChanged, Halt
                  ' At 2x the replay steps two records at a time: from 5 it logs 7 and then 9,
                  ' where Halt stops it and AniStop is set.
                  Haupt.SchnellToolStripMenuItem.PerformClick()
                  Assert.Equal("Schnell 2x", Haupt.Geschw.Text)
                  Haupt.ToolStripButton3.PerformClick()
                  Assert.True(AniStop)
                  RemoveHandler Haupt.HScrollBar1.ValueChanged, Halt
                  Haupt.Turbo30xToolStripMenuItem.PerformClick()
                  Haupt.ToolStripButton3.PerformClick()
                  ' Setting the bar by hand is logged too, which puts 11 between the two 30x runs.
                  Haupt.HScrollBar1.Value = 11
                  Haupt.BeendeFluiganimationToolStripMenuItem.PerformClick()
                  Haupt.ToolStripButton3.PerformClick()
                  RemoveHandler Haupt.HScrollBar1.ValueChanged, Merke
                  Haupt.Analyse1xToolStripMenuItem.PerformClick()
                  Assert.True(Haupt.SetRange.Enabled)
              End Sub)
        ' 1x from record 2 pauses at 5, 2x goes on to the stop at 9; after each stop 30x starts again at 1.
        Assert.Equal({3, 4, 5, 7, 9, 1, 11, 1}, Gesehen)
    End Sub

    <Fact>
    Public Sub VerbergenVerstecktUndZeigtKoordinatenUndKennung()
        LadeZwoelf()
        AufUI(Sub()
                  ' Checking the box hides the coordinates and replaces the identifier with ten
                  ' hash signs; unchecking it brings the real identifier back.
                  Haupt.Chk_vertraulich.Checked = True
                  Assert.False(Haupt.txt_Latitude.Visible)
                  Assert.Equal("##########", Haupt.DB_Kennzahl.Text)
                  Haupt.Chk_vertraulich.Checked = False
                  Assert.True(Haupt.txt_Latitude.Visible)
                  Assert.Equal("2018020308111112", Haupt.DB_Kennzahl.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub KmlUndGpxNachFlugkennungInKmlGpxPfad()
        LadeZwoelf()
        ' Each run gets a new folder, so the files read below can only come from this export.
        Dim Ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "KMLGPX" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Ordner)
        ' KMLGPXpfad is set on the forms' thread inside the action. Each export ends with one
        ' message box, and each box takes one of the two "OK" answers.
        Dim Meldungen = MitDialogen(Sub()
                                        KMLGPXpfad = Ordner
                                        Haupt.FlugdatenInKMLKonvertierenToolStripMenuItem.PerformClick()
                                        Haupt.FlugdatenInGPXKonvertierenToolStripMenuItem.PerformClick()
                                    End Sub, "OK", "OK")
        Assert.Equal(2, Meldungen.Count)
        ' The files are named after the flight identifier. Each KML line holds longitude, latitude
        ' and the ascent in metres, so record 1's 10 ft becomes 3.05.
        Dim Kml As String = IO.File.ReadAllText(IO.Path.Combine(Ordner, "2018020308111112.kml"))
        Assert.Contains("11.001,48.001,3.05" & vbCrLf & "11.002,48.002,6.1" & vbCrLf, Kml)
        Dim Gpx As String = IO.File.ReadAllText(IO.Path.Combine(Ordner, "2018020308111112.gpx"))
        ' The GPX reaches record 12 and gives speeds in km/h, so record 2's 2 mph becomes 3.22.
        Assert.Contains("<trkpt lat='48.012' lon='11.012'>", Gpx)
        Assert.Contains("<speed>3.22</speed>", Gpx)
        ' A second log gets a GPX file of its own.
        LadeLog(SchreibeLog(9))
        MitDialogen(Sub() Haupt.FlugdatenInGPXKonvertierenToolStripMenuItem.PerformClick(), "OK")
        Assert.Contains("<trkpt lat='48.009' lon='11.009'>", IO.File.ReadAllText(IO.Path.Combine(Ordner, "201802030811119.gpx")))
    End Sub

    <Fact>
    Public Sub FensterGroesseSkaliertDieControls()
        StarteHaupt()
        AufUI(Sub()
                  Dim Vorher As Rectangle = Haupt.HScrollBar1.Bounds
                  Dim Groesse As Size = Haupt.Size
                  ' Adding the client width roughly doubles the client area, so the bar's left
                  ' edge and width double within 2 pixels of rounding. Going back to the old size
                  ' must restore its bounds exactly.
                  Haupt.Width += Haupt.ClientSize.Width
                  Assert.InRange(Haupt.HScrollBar1.Left, 2 * Vorher.Left - 2, 2 * Vorher.Left + 2)
                  Assert.InRange(Haupt.HScrollBar1.Width, 2 * Vorher.Width - 2, 2 * Vorher.Width + 2)
                  Haupt.Size = Groesse
                  Assert.Equal(Vorher, Haupt.HScrollBar1.Bounds)
              End Sub)
    End Sub

    <Fact>
    Public Sub ExtrasWechseltDieSprache()
        StarteHaupt()
        AufUI(Sub()
                  Haupt.EnglischToolStripMenuItem.PerformClick()
                  Assert.False(German)
                  Assert.Equal("Load", Haupt.ToolStripMenuItem2.Text)
                  Haupt.GermanToolStripMenuItem.PerformClick()
                  Assert.True(German)
                  Assert.Equal("Laden", Haupt.ToolStripMenuItem2.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub BeendenFragtUndSchliesst()
        StarteHaupt()
        ' Answering No leaves the window open. The toolbar button asks the same question, and
        ' answering Yes closes the window.
        Dim Fragen = MitDialogen(Sub() Haupt.BeendenToolStripMenuItem.PerformClick(), "No")
        AufUI(Sub() Assert.True(Haupt.Visible))
        Fragen.AddRange(MitDialogen(Sub() Haupt.ToolStripButton9.PerformClick(), "Yes"))
        Assert.All(Fragen, Sub(f) Assert.StartsWith("Anwendung beenden", f))
        ' The test reads the backing field because the My.Forms property would hand out a new form
        ' once the old one is disposed.
        AufUI(Sub() Assert.True(My.MyProject.Forms.m_Haubtansicht.IsDisposed))
    End Sub

End Class
