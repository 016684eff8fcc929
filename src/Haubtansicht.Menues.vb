' Event handlers for the main form's menus, toolbar buttons and status fields. Speed entries store
' a step value in var_Step and label it in the current language. The range controls keep two bound
' buttons in order and move the scroll bar to the lower bound. Export entries turn the loaded log
' lines in LogZeilen into a KML or GPX document: each is written to a file named after DB_Kennzahl
' and cached in a text box for the next request. Text-change handlers copy readings onto BigMap
' and colour them when they pass the configured limits.
Imports System.IO

Partial Public Class Haubtansicht
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, while the Finally block makes sure
        ' the base form is disposed even if that release throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

#Region " Toolstrip  Einstellungen "

    Private Sub ToolStripButton16_Click(sender As Object, e As EventArgs) Handles ToolStripButton16.Click
        ' Show alone does not raise a form that is already open behind others, so BringToFront
        ' follows it.
        Settings.Show()
        Settings.BringToFront()
    End Sub

    Private Sub InfoÜberGPSLocAnalyzerMavicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Click
        Info.Show()
    End Sub

    Private Sub FeedbackSendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackSendenToolStripMenuItem.Click
        Process.Start("https://www.maker-site.example/kontakte.php")
    End Sub

    Private Sub SchnellToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchnellToolStripMenuItem.Click
        ' Each speed entry stores its multiplier in var_Step and writes a label in the language
        ' chosen by the German flag; the same pairs are set again by the duplicate menu items
        ' further down.
        var_Step = 2
        If German = True Then
            Geschw.Text = "Schnell 2x"
        Else
            Geschw.Text = "Fast 2x"
        End If
    End Sub

    Private Sub SchnellerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchnellerToolStripMenuItem.Click
        var_Step = 5
        If German = True Then
            Geschw.Text = "Schnell 5x"
        Else
            Geschw.Text = "Faster 5x"
        End If
    End Sub

    Private Sub TurboToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TurboToolStripMenuItem.Click
        var_Step = 30
        If German = True Then
            Geschw.Text = "Schnell 30x"
        Else
            Geschw.Text = "Turbo 30x"
        End If
    End Sub

    Private Sub AnalyseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnalyseToolStripMenuItem.Click
        var_Step = 1
        If German = True Then
            Geschw.Text = "Standart  1x"
        Else
            Geschw.Text = "Default 1x"
        End If
    End Sub

    Private Sub ToolStripButton23_Click(sender As Object, e As EventArgs)
        Me.UseWaitCursor = True
        Me.UseWaitCursor = False
    End Sub

    Private Sub ToolStripButton27_Click(sender As Object, e As EventArgs) Handles ToolStripButton27.Click
        ' Without at least one loaded record the data form is not opened at all.
        If AnzahlDatensaetze < 1 Then Exit Sub
        DBFormular.Show()
        DBFormular.BringToFront()
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinstellungenToolStripMenuItem.Click
        Settings.Show()
    End Sub

    Private Sub StatusStrip1_Resize(sender As Object, e As EventArgs) Handles StatusStrip1.Resize
        ' Forces the status strip to repaint at once after a resize instead of waiting for the
        ' next paint cycle.
        StatusStrip1.Update()
    End Sub

    Private Sub SetRange_Click(sender As Object, e As EventArgs) Handles SetRange.Click


        ' The bound texts are compared by Val, so non-numeric text counts as 0. Example: Button1
        ' "500" and Button2 "120" are swapped, leaving 120 as the start and 500 as the end.
        If Val(Button2.Text) < Val(Button1.Text) Then
            Dim x As String
            x = Button1.Text
            Button1.Text = Button2.Text
            Button2.Text = x
        End If

        ' The scroll bar jumps to the lower bound. The value must lie within the scroll bar's
        ' Minimum and Maximum, or the assignment throws.
        HScrollBar1.Value = Val(Button1.Text)

    End Sub

    Private Sub SetRange_CheckedChanged(sender As Object, e As EventArgs) Handles SetRange.CheckedChanged
        ' Changing range mode leaves playback paused by setting these three flags before the
        ' controls are switched.
        AniStop = False
        AniPause = True
        Animation = False

        ' In range mode the two bound buttons replace the position and total labels. Leaving range
        ' mode reverses the swap.
        If SetRange.Checked = True Then
            Button1.Visible = True
            Button2.Visible = True
            Label111.Visible = False
            Label113.Visible = False
            Label114.Visible = True
        Else
            Button1.Visible = False
            Button2.Visible = False
            Label111.Visible = True
            Label113.Visible = True
            Label114.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Takes the current scroll position as the start bound, formatted as a whole number
        ' without grouping.
        Button1.Text = Format(HScrollBar1.Value, "######0")

        ' If the new start lies past the end bound, the two are swapped so Button1 always holds
        ' the smaller value.
        If Val(Button2.Text) < Val(Button1.Text) Then
            Dim x As String
            x = Button1.Text
            Button1.Text = Button2.Text
            Button2.Text = x
        End If

        HScrollBar1.Value = Val(Button1.Text)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Takes the current scroll position as the end bound, then applies the same ordering as
        ' the start button.
        Button2.Text = Format(HScrollBar1.Value, "######0")

        If Val(Button2.Text) < Val(Button1.Text) Then
            Dim x As String
            x = Button1.Text
            Button1.Text = Button2.Text
            Button2.Text = x
        End If

        ' The scroll bar is moved to the lower bound, which after a swap is the position just
        ' captured.
        HScrollBar1.Value = Val(Button1.Text)

    End Sub

    Private Sub Label111_TextChanged(sender As Object, e As EventArgs) Handles Label111.TextChanged
        ' The big map's status text is mirrored only while that form is visible. In range mode it
        ' shows Label114 against the end bound instead of the position against the total.
        If BigMap.Visible = True Then

            If SetRange.Checked = False Then
                BigMap.ToolStripStatusLabel1.Text = Label111.Text & "/" & Label113.Text
            Else
                BigMap.ToolStripStatusLabel1.Text = Label114.Text & "/" & Button2.Text
            End If

        End If
    End Sub

    Private Sub ToolStripButton3_EnabledChanged(sender As Object, e As EventArgs) Handles ToolStripButton3.EnabledChanged
        ' These three handlers keep the big map's playback buttons enabled exactly when the
        ' matching toolbar buttons are.
        BigMap.Button1.Enabled = ToolStripButton3.Enabled
    End Sub

    Private Sub ToolStripButton5_EnabledChanged(sender As Object, e As EventArgs) Handles ToolStripButton5.EnabledChanged
        BigMap.Button2.Enabled = ToolStripButton5.Enabled
    End Sub

    Private Sub ToolStripButton4_EnabledChanged(sender As Object, e As EventArgs) Handles ToolStripButton4.EnabledChanged
        BigMap.Button3.Enabled = ToolStripButton4.Enabled
    End Sub

#End Region

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click

        STAT_Temperatur.Show()

    End Sub

    Private Sub Schnell2xToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Schnell2xToolStripMenuItem.Click
        var_Step = 2
        If German = True Then
            Geschw.Text = "Schnell 2x"
        Else
            Geschw.Text = "Fast 2x"
        End If
    End Sub

    Private Sub Analyse1xToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Analyse1xToolStripMenuItem.Click
        var_Step = 1
        If German = True Then
            Geschw.Text = "Standart  1x"
        Else
            Geschw.Text = "Default 1x"
        End If
    End Sub

    Private Sub Schneller5xToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Schneller5xToolStripMenuItem.Click
        var_Step = 5
        If German = True Then
            Geschw.Text = "Schneller 5x"
        Else
            Geschw.Text = "Faster 5x"
        End If
    End Sub

    Private Sub Turbo30xToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Turbo30xToolStripMenuItem.Click
        var_Step = 30
        If German = True Then
            Geschw.Text = "Turbo 30x"
        Else
            Geschw.Text = "Turbo 30x"
        End If
    End Sub

    Private Sub ManuelleDatenEinpflegenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManuelleDatenEinpflegenToolStripMenuItem.Click
        ' Same guard and target as the toolbar data button.
        If AnzahlDatensaetze < 1 Then Exit Sub
        DBFormular.Show()
        DBFormular.BringToFront()
    End Sub

    Private Sub AufUpdatePrüfenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AufUpdatePrüfenToolStripMenuItem.Click
        UpdateCheck()
    End Sub

#Region "   Export KML / GPX  "

    Private Sub FlugdatenInKMLKonvertierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugdatenInKMLKonvertierenToolStripMenuItem.Click


        ' Nothing is exported when no records are loaded.
        If AnzahlDatensaetze < 1 Then Exit Sub

        KMLGPXContainer.Visible = True
        KMLGPXContainer.Update()

        Label120.Text = "KML"
        Label120.Update()

        ' A KML text from an earlier export in this session is simply shown again; the file is not
        ' rewritten. Clearing KMLtext is what allows a new export.
        If KMLtext.Text <> "" Then
            GPXtext.Visible = False
            KMLtext.Visible = True
            Exit Sub
        End If

        ' Ensures the folder path ends in a backslash so the file name can be appended directly.
        If Microsoft.VisualBasic.Right(KMLGPXpfad, 1) <> "\" Then KMLGPXpfad = KMLGPXpfad & "\"

        Dim Lines As String = Nothing

        Dim fs As FileStream

        ' FileMode.Create overwrites an existing file with the same record code.
        fs = New FileStream(KMLGPXpfad & DB_Kennzahl.Text & ".kml", FileMode.Create)

        Dim sw As New StreamWriter(fs)

        Dim i As Int32
        Dim Lat As String
        Dim lon As String

        SatzArray = Split(LogZeilen(1), ",")
        If UBound(SatzArray) < 3 Then ReDim Preserve SatzArray(3)
        Lat = SatzArray(0)
        lon = SatzArray(1)

        ' The whole document is built as one string in memory and written in a single call after
        ' the loop. Up to the opening coordinates tag the header is fixed: namespaces, a line
        ' style, and a placemark that uses it.
        Lines = Lines & ("<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & "?>")
        Lines = Lines & vbNewLine
        Lines = Lines & ("<kml xmlns=" & Chr(34) & "http://www.opengis.net/kml/2.2" & Chr(34) & " xmlns:gx=" & Chr(34) & "http://www.google.com/kml/ext/2.2" & Chr(34) & ">")
        Lines = Lines & vbNewLine
        Lines = Lines & "<Document>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<name>Evvedex Viewer</name>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<Snippet>Created " & DB_Kennzahl.Text & "</Snippet>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<description>Flugdatenkennung : " & DB_Kennzahl.Text & "</description>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<Style id='green'>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<LineStyle>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<color>ff0000ff</color>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<width>3</width>"
        Lines = Lines & vbNewLine
        Lines = Lines & "</LineStyle>"
        Lines = Lines & vbNewLine
        Lines = Lines & "</Style>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<Placemark>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<styleUrl>#green</styleUrl>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<LineString>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<tessellate>1</tessellate>"
        Lines = Lines & vbNewLine
        Lines = Lines & "<coordinates>"
        Lines = Lines & vbNewLine
        ' The bar's maximum equals the record count, so Value = i runs from 1 up to full.
        ProgressBar1.Maximum = AnzahlDatensaetze

        GPXtext.Visible = False
        KMLtext.Visible = False
        ProzessPanel.Visible = True
        ProzessPanel.Update()

        ' The loop reads records 1 through AnzahlDatensaetze; LogZeilen must hold at least that
        ' many entries.
        For i = 1 To AnzahlDatensaetze

            ProgressBar1.Value = i
            ProgressBar1.Update()

            ' Records run from index 1 to AnzahlDatensaetze. Field 0 is latitude, field 1
            ' longitude and field 3 altitude. A row with fewer than four fields is padded with
            ' empty fields, so the check below leaves it out.
            SatzArray = Split(LogZeilen(i), ",")
            If UBound(SatzArray) < 3 Then ReDim Preserve SatzArray(3)
            Lat = SatzArray(0)
            lon = SatzArray(1)

            ' Rows lacking latitude or longitude add no point.
            If Lat <> "" And lon <> "" Then

                If German = True Then
                    ' KML wants longitude first. In German mode the altitude field is multiplied
                    ' by 0.3048 and rounded to two decimals. Example: row "48.1,11.5,x,100"
                    ' becomes "11.5,48.1,30.48". Otherwise the raw field is copied unchanged.
                    Lines = Lines & lon & "," & Lat & "," & Format((Val(SatzArray(3)) * 0.3048), "###0.##") & vbCrLf
                Else
                    Lines = Lines & lon & "," & Lat & "," & SatzArray(3) & vbCrLf
                End If

            End If

        Next

        Lines = Lines & "</coordinates>"
        Lines = Lines & vbNewLine
        Lines = Lines & "</LineString>"
        Lines = Lines & vbNewLine
        Lines = Lines & "</Placemark>"
        Lines = Lines & vbNewLine
        Lines = Lines & "</Document>"
        Lines = Lines & vbNewLine
        Lines = Lines & "</kml>"

        ProzessPanel.Visible = False

        ' The finished text is kept in KMLtext, which serves as the cache checked at the start of
        ' the next export.
        KMLtext.Text = Lines

        KMLtext.Visible = True

        sw.WriteLine(Lines)
        ' Closing the writer also closes the underlying FileStream and flushes the content to
        ' disk.
        sw.Close()
        KMLGPXContainer.Update()

        Lines = Nothing

        ' The confirmation language here is taken from the German menu item's check state, not
        ' from the German flag.
        If GermanToolStripMenuItem.Checked = True Then
            MsgBox("KML-Datei wurde erfolgreich erstellt und unter " & vbNewLine & vbNewLine & KMLGPXpfad & DB_Kennzahl.Text & ".kml" & vbNewLine & vbNewLine & "saved.", , " Erstelle KML Datei")
        Else
            MsgBox("KML file was successfully created and saved under " & vbNewLine & vbNewLine & KMLGPXpfad & DB_Kennzahl.Text & ".kml" & vbNewLine & vbNewLine & "saved.", , " Create KML file")
        End If

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Only hides the panel; the cached KML and GPX texts remain for the next request.
        KMLGPXContainer.Visible = False
    End Sub

    Private Sub FlugdatenInGPXKonvertierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugdatenInGPXKonvertierenToolStripMenuItem.Click
        If AnzahlDatensaetze < 1 Then Exit Sub

        KMLGPXContainer.Visible = True
        KMLGPXContainer.Update()

        Label120.Text = "GPX"
        Label120.Update()

        ' As with KML, a cached GPX text is redisplayed without writing the file again.
        If GPXtext.Text <> "" Then
            KMLtext.Visible = False
            GPXtext.Visible = True
            Exit Sub
        End If

        If Microsoft.VisualBasic.Right(KMLGPXpfad, 1) <> "\" Then KMLGPXpfad = KMLGPXpfad & "\"

        Dim Lines As String = ""

        Dim fs As FileStream

        fs = New FileStream(KMLGPXpfad & DB_Kennzahl.Text & ".gpx", FileMode.Create)

        Dim sw As New StreamWriter(fs)

        Lines = Lines & ("<?xml version=" & Chr(34) & "1.0" & Chr(34) & " ?>")
        Lines = Lines & vbCrLf
        ' GPX 1.0 header with its schema location; the track and segment are opened inside the
        ' loop.
        Lines = Lines & "<gpx creator=" & Chr(34) & "Evvedex Viewer https://www.maker-site.example/" & Chr(34) & " version=" & Chr(34) & "1.0" & Chr(34) & " xmlns=" & Chr(34) & "http://www.topografix.com/GPX/1/0" & Chr(34) & " xmlns:xsi=" & Chr(34) & "http://www.w3.org/2001/XMLSchema-instance" & Chr(34) & " xsi:schemaLocation=" & Chr(34) & "http://www.topografix.com/GPX/1/0 http://www.topografix.com/GPX/1/0/gpx.xsd" & Chr(34) & ">"
        Lines = Lines & vbCrLf

        Dim i As Int32
        Dim Lat As String
        Dim lon As String
        Dim AnzahlSatelliten As String

        ProgressBar1.Maximum = AnzahlDatensaetze

        GPXtext.Visible = False
        KMLtext.Visible = False
        ProzessPanel.Visible = True
        ProzessPanel.Update()

        For i = 1 To AnzahlDatensaetze

            ProgressBar1.Value = i
            ProgressBar1.Update()

            SatzArray = Split(LogZeilen(i), ",")
            ' Rows are padded to 14 fields so that index 13 exists; padded fields are empty.
            If UBound(SatzArray) < 13 Then ReDim Preserve SatzArray(13)
            Lat = SatzArray(0)
            lon = SatzArray(1)


            'only save first row
            If i = 1 Then
                ' The track and segment are opened on the first record whether or not that row
                ' carries coordinates, so they are always closed after the loop.
                Lines = Lines & "<trk>"
                Lines = Lines & vbCrLf
                Lines = Lines & "<name>Evvedex Viewer</name>"
                Lines = Lines & vbCrLf
                Lines = Lines & "<trkseg>"
                Lines = Lines & vbCrLf

            End If

            If Lat <> "" And lon <> "" Then

                Lines = Lines & "<trkpt lat='" & Lat & "' lon='" & lon & "'>"
                Lines = Lines & vbCrLf

                'GPX Altitude
                If German = True Then
                    ' Elevation uses the same 0.3048 scaling as the KML export in German mode.
                    ' Example: 100 becomes 30.48.
                    Lines = Lines & "<ele>" & Format((Val(SatzArray(3)) * 0.3048), "###0.##") & "</ele>"
                Else
                    Lines = Lines & "<ele>" & SatzArray(3) & "</ele>"
                End If
                Lines = Lines & vbCrLf

                'GPX Speed
                If German = True Then
                    ' In German mode speed is multiplied by 1.609344 and rounded to two decimals.
                    ' Example: 10 becomes 16.09. Otherwise the field is copied as is.
                    Lines = Lines & "<speed>" & Format((Val(SatzArray(4)) * 1.609344), "#0.##") & "</speed>"
                Else
                    Lines = Lines & "<speed>" & SatzArray(4) & "</speed>"
                End If
                Lines = Lines & vbCrLf

                ' Field 13 holds the satellite count; a shorter row was padded above, so its count is
                ' empty.
                AnzahlSatelliten = SatzArray(13)
                Lines = Lines & "<sat>" & AnzahlSatelliten & "</sat>"
                Lines = Lines & vbCrLf

                Lines = Lines & "</trkpt>"
                Lines = Lines & vbCrLf
            End If

        Next

        Lines = Lines & "</trkseg>"
        Lines = Lines & vbCrLf
        Lines = Lines & "</trk>"
        Lines = Lines & vbCrLf
        Lines = Lines & "</gpx>"

        ProzessPanel.Visible = False

        ' GPXtext doubles as the cache for later requests, just as KMLtext does.
        GPXtext.Text = Lines

        GPXtext.Visible = True

        sw.WriteLine(Lines)
        sw.Close()
        KMLGPXContainer.Update()

        Lines = Nothing

        If German = False Then
            MsgBox("GPX file has been successfully created and saved under " & vbNewLine & vbNewLine & KMLGPXpfad & DB_Kennzahl.Text & ".gpx" & vbNewLine & vbNewLine & "saved.", , " Create GPX file")
        Else
            MsgBox("GPX-Datei wurde erfolgreich erstellt und unter " & vbNewLine & vbNewLine & KMLGPXpfad & DB_Kennzahl.Text & ".gpx" & vbNewLine & vbNewLine & "gespeichert.", , " Erzeuge GPX-Datei")
        End If

    End Sub

#End Region

    Private Sub LizenzvereinbarungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LizenzvereinbarungToolStripMenuItem.Click

        ' Shown modally, so the main form waits until the licence dialog closes.
        Lizenz.ShowDialog()

    End Sub

    Private Sub BerichtToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If AnzahlDatensaetze < 1 Then Exit Sub
        Me.UseWaitCursor = False
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        ' LADB is cleared before the viewer opens, so it starts in its plain display mode rather
        ' than the load mode set below.
        LADB = False
        Viewer.Show()
    End Sub

    Private Sub DatenbankAnzeigenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DatenbankAnzeigenToolStripMenuItem.Click
        ' Opened modally without touching LADB, so the flag keeps whatever value it last had.
        Viewer.ShowDialog()
    End Sub

    Private Sub txt_Altitude_TextChanged(sender As Object, e As EventArgs) Handles txt_Altitude.TextChanged

    End Sub

    Private Sub txt_Speed_TextChanged(sender As Object, e As EventArgs) Handles txt_Speed.TextChanged
        ' The current speed is mirrored onto the big map as it changes.
        BigMap.Label155.Text = txt_Speed.Text
    End Sub

    Private Sub GermanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GermanToolStripMenuItem.Click
        SetzeGerman()
    End Sub

    Private Sub EnglischToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglischToolStripMenuItem.Click
        SetzeEnglisch()
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        GeschwSS.Show()
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        STAT_FlugH.Show()
    End Sub

    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        Satelliten.Show()
    End Sub

    Private Sub ToolStripButton25_Click(sender As Object, e As EventArgs) Handles ToolStripButton25.Click
        Stat_Drehung.Show()
    End Sub

    Private Sub ToolStripButton15_Click(sender As Object, e As EventArgs) Handles ToolStripButton15.Click
        LuftDruck.Show()
    End Sub

    Private Sub ToolStripButton24_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton24.Click
        STAT_All.Show()
    End Sub

    Private Sub StatistikSpeedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatistikSpeedToolStripMenuItem.Click
        GeschwSS.Show()
    End Sub

    Private Sub StatistikStreckeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatistikStreckeToolStripMenuItem.Click

        STAT_FlugH.Show()
    End Sub

    Private Sub DiagrammTemperaturToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagrammTemperaturToolStripMenuItem.Click
        STAT_Temperatur.Show()
    End Sub

    Private Sub DiagrammSatellitenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagrammSatellitenToolStripMenuItem.Click
        Satelliten.Show()
    End Sub

    Private Sub DiagrammGesamtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagrammGesamtToolStripMenuItem.Click
        STAT_All.Show()
    End Sub

    Private Sub DiagrammLuftdruckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagrammLuftdruckToolStripMenuItem.Click
        LuftDruck.Show()
    End Sub

    Private Sub DiagrammKopterDrehungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagrammKopterDrehungToolStripMenuItem.Click
        Stat_Drehung.Show()
    End Sub

    Private Sub txt_ascent_Click(sender As Object, e As EventArgs) Handles txt_ascent.Click

    End Sub

    Private Sub txt_ascent_TextAlignChanged(sender As Object, e As EventArgs) Handles txt_ascent.TextAlignChanged

    End Sub

    Private Sub txt_NumberOfSat_Click(sender As Object, e As EventArgs) Handles txt_NumberOfSat.Click

    End Sub

    Private Sub txt_NumberOfSat_TextChanged(sender As Object, e As EventArgs) Handles txt_NumberOfSat.TextChanged

        ' The satellite count is always mirrored to the big map, but it is only coloured while the
        ' ascent value is above 0.
        BigMap.Label220.Text = txt_NumberOfSat.Text

        ' red if numbers of satellites are low

        If Val(txt_ascent.Text) > 0 Then
            ' Compared numerically with the configured minimum. Example: with a minimum of 6, a
            ' count of 4 turns both displays red and shows the big map's warning label; 8 resets
            ' them. While the ascent is 0 or less, the last colours stay as they were.
            If Val(txt_NumberOfSat.Text) < Val(var_minSatelliten) Then

                With BigMap
                    .Label6.BackColor = Color.Red
                    .Label33.Visible = True
                End With

                With txt_NumberOfSat
                    .BackColor = Color.Red
                    .ForeColor = Color.Transparent
                End With
            Else
                With BigMap
                    .Label6.BackColor = Color.Transparent
                    .Label33.Visible = False
                End With

                With txt_NumberOfSat
                    .BackColor = Color.Transparent
                    .ForeColor = Color.MidnightBlue
                End With
            End If
        End If

    End Sub

    Private Sub txt_time_Click(sender As Object, e As EventArgs) Handles txt_time.Click

    End Sub

    Private Sub txt_maxaltitude_Click(sender As Object, e As EventArgs) Handles txt_maxaltitude.Click

    End Sub

    Private Sub txt_ascent_TextChanged(sender As Object, e As EventArgs) Handles txt_ascent.TextChanged

        ' The ascent is always mirrored to the big map, but it is only checked against a limit
        ' while it is above 0.
        BigMap.Label217.Text = txt_ascent.Text

        ' Change Color if MaxHeight is reached - orange

        If Val(txt_ascent.Text) > 0 Then

            ' The language decides which height limit applies, var_GE_MaxHoehe or var_EN_MaxHoehe.
            ' Example: with a limit of 120, an ascent of 130 turns the field and the big map label
            ' orange and shows the warning; 100 clears them.
            If German = True Then
                If Val(txt_ascent.Text) > Val(var_GE_MaxHoehe) Then
                    txt_ascent.BackColor = Color.Orange
                    BigMap.Label9.BackColor = txt_ascent.BackColor
                    BigMap.Label2.Visible = True
                Else
                    txt_ascent.BackColor = Color.Transparent
                    BigMap.Label9.BackColor = txt_ascent.BackColor
                    BigMap.Label2.Visible = False
                End If
            Else
                If Val(txt_ascent.Text) > Val(var_EN_MaxHoehe) Then
                    txt_ascent.BackColor = Color.Orange
                    BigMap.Label9.BackColor = txt_ascent.BackColor
                    BigMap.Label2.Visible = True
                Else
                    txt_ascent.BackColor = Color.Transparent
                    BigMap.Label9.BackColor = txt_ascent.BackColor
                    BigMap.Label2.Visible = False
                End If
            End If
        End If

    End Sub

    Private Sub txt_temperature_Click(sender As Object, e As EventArgs) Handles txt_temperature.Click

    End Sub

    Private Sub txt_temperature_TextChanged(sender As Object, e As EventArgs) Handles txt_temperature.TextChanged

        ' Change Color if MaxTemp is reached - orange

        If Val(txt_temperature.Text) > 0 Then

            ' The language picks var_GE_maxTemp or var_EN_maxTemp as the limit. Exceeding it turns
            ' the field orange and shows the big map's warning label.
            If German = True Then

                If Val(txt_temperature.Text) > Val(var_GE_maxTemp) Then
                    txt_temperature.BackColor = Color.Orange
                    BigMap.Label12.Visible = True
                Else
                    txt_temperature.BackColor = Color.Transparent
                    BigMap.Label12.Visible = False
                End If

            Else

                If Val(txt_temperature.Text) > Val(var_EN_maxTemp) Then
                    txt_temperature.BackColor = Color.Orange
                    BigMap.Label12.Visible = True
                Else
                    txt_temperature.BackColor = Color.Transparent
                    BigMap.Label12.Visible = False
                End If


            End If
        End If

    End Sub

    Private Sub FlugdatenAusDBLadenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugdatenAusDBLadenToolStripMenuItem.Click
        ' Show returns without waiting for the viewer to close. LADB therefore reads True only for
        ' code that runs during the Show call, such as the viewer's Load on its first display, and
        ' is False again afterwards.
        LADB = True
        Viewer.Show()
        LADB = False
    End Sub

End Class
