' Shared procedures that drive the application's forms through module-level globals and the forms'
' default instances. They cover an HTTP version check, reading the settings file into globals, a
' scan over loaded log records, two procedures that rewrite captions for one language, and loading
' a flight log from the database viewer into the main form. LoadIni fills globals such as German
' and var_PruefenDB, which the other procedures test. LadeFlugdatenAusDB fills sLines, LogZeilen
' and AnzahlDatensaetze, which SchnellanalyseDurchführen then walks, and sets Logfile and
' db_IstVorhanden, which SetzeGerman and SetzeEnglisch read to pick the status caption. The two
' language procedures write largely the same controls, so a caption added to one belongs in the
' other as well.
Imports System.Net
Imports System.IO

Module Module3

    ''' <summary>
    ''' Fetches the published version text and compares it with this assembly's version. When one
    ''' came and differs, it shows the optional description and offers to open the download link in
    ''' the browser.
    ''' </summary>
    Sub UpdateCheck()
        Dim myWebClient As New WebClient()
        Dim myWebClientNews As New WebClient()
        ' sn stays empty when the version download fails. Empty text matches neither branch below,
        ' so the method then ends without showing any message at all.
        Dim sn As String = ""
        Dim sn2 As String = ""
        Dim myurl As String = "https://www.updates.example/"
        Dim Antwort As Integer = 0

        Try
            ' The empty Catch swallows any network, DNS or HTTP error from DownloadString. The
            ' only trace of a failure is the empty sn.
            sn = myWebClient.DownloadString(myurl + "VersionsUpdateEvvedex.txt")
        Catch
        End Try

        If sn = My.Application.Info.Version.ToString Then
            MessageBox.Show("Es liegt kein neues Update vor." + (vbCrLf + ("Sie besitzen bereits die neuste Version!" + vbCrLf)), "EvveDex Viewer UpdateCheck", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf sn <> "" And sn <> My.Application.Info.Version.ToString Then
            Try
                ' The description text is optional. If its download fails, sn2 stays empty and the
                ' dialog simply shows blank lines where the description would be.
                sn2 = myWebClientNews.DownloadString(myurl + "VersionsTextUpdateFT.txt")
            Catch
            End Try

            ' vbInformation + vbOKCancel combines an icon flag with a button flag. MsgBox returns
            ' a MsgBoxResult, which is stored in the Integer Antwort and compared against
            ' MsgBoxResult.Ok below.
            Antwort = MsgBox("Es liegt ein neues Update vor!" + vbCrLf + vbCrLf + "Server Version = " + sn + vbCrLf + "Client Version = " + My.Application.Info.Version.ToString + vbCrLf + vbCrLf + sn2 + vbCrLf + vbCrLf + "Neue Version downloaden?", vbInformation + vbOKCancel, "LogAnalyzer UpdateCheck")
            If Antwort = MsgBoxResult.Ok Then      ' OK gewählt
                ' The Info form's default instance is closed before the browser is launched.
                ' Touching a default instance that is not open still creates it before closing it.
                Info.Close()
                Try
                    ' On .NET Framework, Process.Start with a URL string goes through the shell,
                    ' which opens the link with the default handler. If no handler is registered,
                    ' or the shell call fails, the Catch reports the error instead of letting the
                    ' exception escape.
                    Process.Start("https://www.updates.example/NewAnalyzerUpdate/EvveDex Viewer.exe")
                Catch
                    MessageBox.Show("Fehler beim downloaden der aktuellen Version!" + vbCrLf + ("Fehler" + vbCrLf), "EvveDex Viewer UpdateCheck", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            End If
        End If
    End Sub


    ''' <summary>
    ''' Reads AlbeTor.Ini from sAppPath line by line into the global settings. On first start,
    ''' the license and settings dialogs run before reading.
    ''' </summary>
    Sub LoadIni()
        Dim AssemblyName As System.Reflection.AssemblyName
        ' The assembly version is read here only to show it in the first-start welcome text. The
        ' settings themselves do not depend on it.
        AssemblyName = System.Reflection.Assembly.GetExecutingAssembly().GetName
        Dim aktVersion As String = AssemblyName.Version.ToString
        ' When the settings file is missing, the welcome box and then the two dialogs run in this
        ' order, each modal. The read below begins only after both close. If the file still does
        ' not exist then, the FileStream open throws, the empty Catch takes it, and every global
        ' keeps its previous value.
        If FileExists(sAppPath + "\AlbeTor.Ini") = False Then
            MsgBox("Herzlich Willkommen!" + vbCrLf + vbCrLf + ("Dies ist der erste Start des Evvedex Viewer " + aktVersion + vbCrLf + "Bitte legen sie zuerst die von Evvedex Viewer unbedingt notwendigen Einstellungen fest."), MsgBoxStyle.OkOnly, "Erster Start")
            Lizenz.ShowDialog()
            Settings.ShowDialog()
        End If

        ' The reader is declared outside the Try so that the Finally block can reach it. It stays
        ' Nothing if the open fails, which is why the close is guarded.
        Dim aStreamReader As StreamReader = Nothing
        Try
            ' FileStream(path, FileMode.Open) asks for read/write access with FileShare.Read. A
            ' read-only settings file, or one another process holds open for writing, therefore
            ' fails to open, and the Catch leaves all settings unchanged.
            Dim IniFileStream As New FileStream(sAppPath + "\AlbeTor.Ini", FileMode.Open)
            ' Closing this reader in Finally also closes the FileStream it wraps, so the stream
            ' needs no separate close.
            aStreamReader = New StreamReader(IniFileStream)
            Dim a_Searchstring As String = ""
            ' Peek returns -1 only at end of stream, so blank lines inside the file are still read
            ' and simply match no key.
            While aStreamReader.Peek <> -1       'die IniDatei bis zum Ende lesen
                ' Uppercasing the whole line makes the key match case-insensitive, but the stored
                ' values come out uppercase too. A path written in lower case in the file is
                ' therefore held in capitals in the globals.
                a_Searchstring = UCase(aStreamReader.ReadLine())       'holt die Zeichenfolge bis zum Zeichen Enter
                ' Each key is found anywhere in the line, but the value is cut as everything after
                ' the key's length, which assumes the key starts the line. For example,
                ' "LOGPFAD=C:\LOGS" has 15 characters; minus 8 leaves "C:\LOGS". The first
                ' matching branch wins, and lines with no known key are ignored. Keys read through
                ' Val give 0 for non-numeric text. Sprache goes through CBool, which accepts TRUE,
                ' FALSE or a number and throws on anything else; the Catch below then ends the
                ' read, later lines stay unread, and Finally closes the file.
                If InStr(a_Searchstring, UCase("LogPfad=")) <> 0 Then
                    ' With an empty value, Right(s, 0) gives "", so the fallback below replaces it
                    ' with the startup folder.
                    Logpfad = Right(a_Searchstring, Len(a_Searchstring) - Len("LogPfad="))
                    If Logpfad = "" Then Logpfad = Application.StartupPath
                ElseIf InStr(a_Searchstring, UCase("KMLGPXPfad=")) <> 0 Then
                    KMLGPXpfad = Right(a_Searchstring, Len(a_Searchstring) - Len("KMLGPXPfad="))
                    If KMLGPXpfad = "" Then KMLGPXpfad = Application.StartupPath
                ElseIf InStr(a_Searchstring, UCase("MAPpfad=")) <> 0 Then
                    MAPpfad = Right(a_Searchstring, Len(a_Searchstring) - Len("MAPpfad="))
                    ' This fallback appends a directory separator, unlike the LogPfad and
                    ' KMLGPXPfad fallbacks. Code that joins file names onto MAPpfad gets a
                    ' trailing separator only in this default case, or when the file value already
                    ' ends with one.
                    If MAPpfad = "" Then MAPpfad = Application.StartupPath & Path.DirectorySeparatorChar
                ElseIf InStr(a_Searchstring, UCase("GE_maxHoehe=")) <> 0 Then : var_GE_MaxHoehe = Right(a_Searchstring, Len(a_Searchstring) - Len("GE_maxHoehe="))
                ElseIf InStr(a_Searchstring, UCase("EN_maxHoehe=")) <> 0 Then : var_EN_MaxHoehe = Right(a_Searchstring, Len(a_Searchstring) - Len("EN_maxHoehe="))
                ElseIf InStr(a_Searchstring, UCase("GE_maxTemp=")) <> 0 Then : var_GE_maxTemp = Right(a_Searchstring, Len(a_Searchstring) - Len("GE_maxTemp="))
                ElseIf InStr(a_Searchstring, UCase("EN_maxTemp=")) <> 0 Then : var_EN_maxTemp = Right(a_Searchstring, Len(a_Searchstring) - Len("EN_maxTemp="))
                ElseIf InStr(a_Searchstring, UCase("minSatelliten=")) <> 0 Then : var_minSatelliten = Right(a_Searchstring, Len(a_Searchstring) - Len("minSatelliten="))
                ElseIf InStr(a_Searchstring, UCase("1mph=")) <> 0 Then
                    ' The key text includes the leading digit, so a line must contain "1MPH=" to
                    ' match. An empty value is replaced by the default factor on the next line.
                    var_mph = Right(a_Searchstring, Len(a_Searchstring) - Len("1mph="))
                    If var_mph = "" Then var_mph = "1.609344"
                ElseIf InStr(a_Searchstring, UCase("1feet=")) <> 0 Then
                    var_feet = Right(a_Searchstring, Len(a_Searchstring) - Len("1feet="))
                    If var_feet = "" Then var_feet = "0.3048"
                ElseIf InStr(a_Searchstring, UCase("1Celsius=")) <> 0 Then
                    var_fahr = "-17.7778"
                    If var_fahr = "" Then var_fahr = "-17.7778"
                ElseIf InStr(a_Searchstring, UCase("StandartMap=")) <> 0 Then : var_StandartMap = Right(a_Searchstring, Len(a_Searchstring) - Len("StandartMap="))
                ElseIf InStr(a_Searchstring, UCase("HomePointMarker=")) <> 0 Then : var_HomePoint = Right(a_Searchstring, Len(a_Searchstring) - Len("HomePointMarker="))
                ElseIf InStr(a_Searchstring, UCase("LandePunktMarker=")) <> 0 Then : var_LandePunkt = Right(a_Searchstring, Len(a_Searchstring) - Len("LandePunktMarker="))
                ElseIf InStr(a_Searchstring, UCase("SpeedMarker=")) <> 0 Then : var_Speed = Right(a_Searchstring, Len(a_Searchstring) - Len("SpeedMarker="))
                ElseIf InStr(a_Searchstring, UCase("FlugHoeheMarker=")) <> 0 Then : var_FlugHoehe = Right(a_Searchstring, Len(a_Searchstring) - Len("FlugHoeheMarker="))
                ElseIf InStr(a_Searchstring, UCase("Flugsymbol=")) <> 0 Then : var_Flugsymbole = Right(a_Searchstring, Len(a_Searchstring) - Len("Flugsymbol="))
                ElseIf InStr(a_Searchstring, UCase("UpdateCheck=")) <> 0 Then : var_UpdateCheck = Right(a_Searchstring, Len(a_Searchstring) - Len("UpdateCheck="))
                ElseIf InStr(a_Searchstring, UCase("PruefenDB=")) <> 0 Then : var_PruefenDB = Right(a_Searchstring, Len(a_Searchstring) - Len("PruefenDB="))
                ElseIf InStr(a_Searchstring, UCase("VFarbeKarte=")) <> 0 Then : var_VGFarbIndex = Val(Right(a_Searchstring, Len(a_Searchstring) - Len("VFarbeKarte=")))
                ElseIf InStr(a_Searchstring, UCase("Transparent=")) <> 0 Then : var_transparent = CBool(Val(Right(a_Searchstring, Len(a_Searchstring) - Len("Transparent="))))
                ElseIf InStr(a_Searchstring, UCase("HFarbeKarte=")) <> 0 Then : var_Farbe = Val(Right(a_Searchstring, Len(a_Searchstring) - Len("HFarbeKarte=")))
                ElseIf InStr(a_Searchstring, UCase("VorzugsKarte=")) <> 0 Then : var_VorzugsKarteIndex = Val(Right(a_Searchstring, Len(a_Searchstring) - Len("VorzugsKarte=")))
                ElseIf InStr(a_Searchstring, UCase("Sprache=")) <> 0 Then : German = CBool(Right(a_Searchstring, Len(a_Searchstring) - Len("Sprache=")))
                End If
            End While

        Catch ex As Exception
        Finally
            ' This runs whether the loop ends normally or an exception stops it part way. The file
            ' is never left open, even when later lines stay unread.
            If aStreamReader IsNot Nothing Then aStreamReader.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Zeroes the running value that SchnellanalyseDurchführen raises while it scans. Calling this
    ''' first means a new scan does not start from the previous log's result.
    ''' </summary>
    Sub LoescheMerker()
        var_merkeHoehe = 0
        var_merkeSatelliten = 0
    End Sub

    ''' <summary>
    ''' Walks records 1 through AnzahlDatensaetze of LogZeilen; index 0 is the header line that
    ''' LadeFlugdatenAusDB leaves in place. AnzahlDatensaetze is UBound − 1 there, so the loop never
    ''' reads past the array. Every non-empty record needs at least 20 comma-separated fields,
    ''' because fields 16 and 19 are read unguarded and a shorter line throws
    ''' IndexOutOfRangeException out of this method.
    ''' </summary>
    Sub SchnellanalyseDurchführen()
        ' Resetting first is what lets the maximum below start at 0 for each run.
        LoescheMerker()

        Dim i As Long = 0
        Dim z As String = ""
        Dim aSatzArray() As String = Nothing
        Dim DirectTimeExeedCounter As Integer = 0
        Dim NoWayPointCounter As Integer = 0

        For i = 1 To AnzahlDatensaetze   'in der Schleifnumer Anzahl der Datensätze ausgeben
            z = LogZeilen(i)
            If z <> "" Then '            kopiert eine Zeile in z dann ein Satz - füllt nix
                ' Split on a plain comma has no quoting, so a field that contains a comma shifts
                ' every later index.
                aSatzArray = Split(z, ",")
                ' Counts records whose field 16 is below 3 while field 19 is positive. For
                ' example, 2 and 5 count here.
                If Val(aSatzArray(16)) < 3 And Val(aSatzArray(19)) > 0 Then
                    DirectTimeExeedCounter += 1
                End If
                ' A record can be counted by both tests. Field 16 equal to 0 with field 19 equal
                ' to 2 satisfies the test above (0 < 3, 2 > 0) and this one (0 = 0, 2 > 1).
                If Val(aSatzArray(16)) = 0 And Val(aSatzArray(19)) > 1 Then
                    NoWayPointCounter += 1
                End If
                ' Keeps the largest Val of field 10 seen so far. Because the start value is 0, a
                ' log whose field 10 is never positive leaves the result at 0.
                If Val(aSatzArray(10)) > var_merkeHoehe Then var_merkeHoehe = Val(aSatzArray(10))     'höhe merken
            End If
        Next
    End Sub

    Private Sub SetzeOverlays()

    End Sub

    ''' <summary>
    ''' Switches the interface to German by setting German and then assigning fixed captions to the
    ''' main form, Info, BigMap, Lizenz, Settings, DBFormular and Viewer. Referring to a form's
    ''' default instance creates it if needed, so this also works for forms that are not open.
    ''' SetzeEnglisch writes the counterpart captions, and the two are meant to be applied as a
    ''' pair.
    ''' </summary>
    Sub SetzeGerman()
        With Haubtansicht
            German = True
            ' The menu checks and the Settings radio buttons mirror the German flag. Here
            ' RadioButton1 stands for German and RadioButton2 for English, the same pairing that
            ' SetzeEnglisch uses in reverse.
            .GermanToolStripMenuItem.Checked = True
            .EnglischToolStripMenuItem.Checked = False
            Settings.RadioButton2.Checked = False
            Settings.RadioButton1.Checked = True

            ' An ampersand in a menu caption marks the access key, so "&Datei" underlines D and
            ' opens with Alt+D. When changing a caption, keep the ampersands distinct within each
            ' menu.
            .ToolStripMenuItem1.Text = "&Datei"
            .ToolStripMenuItem2.Text = "Laden"
            .ToolStripStatusLabel6.Text = "Flug : "
            .ToolStripStatusLabel12.Text = "DB-Kennung"
            .FlugdatenAusDBLadenToolStripMenuItem.Text = "Flugdaten aus DB laden"
            .BeendenToolStripMenuItem.Text = "&Beenden"
            .WerkzeugToolStripMenuItem.Text = "&Werkzeuge"
            .FlugdatenInKMLKonvertierenToolStripMenuItem.Text = "Flugdaten in &KLM konvertieren"
            .FlugdatenInGPXKonvertierenToolStripMenuItem.Text = "Flugdaten in &GPX konvertieren"
            .FlugdatenAufnehmenToolStripMenuItem.Text = "Flugdaten in Datenbank schreiben"
            .ManuelleDatenEinpflegenToolStripMenuItem.Text = "User-Daten manuell einpflegen"
            .DatenbankKomprimierenToolStripMenuItem1.Text = "Datenbank komprimieren"
            .DatenbankReparierenToolStripMenuItem.Text = "Datenbank reparieren"
            .AnimationToolStripMenuItem.Text = "&Animation"
            .StarteFluganimationToolStripMenuItem.Text = "&Abspielen"
            .PauseFluganimationToolStripMenuItem.Text = "&Pause"
            .BeendeFluiganimationToolStripMenuItem.Text = "An&halten"
            .AnimationsgeschwindigkeitToolStripMenuItem.Text = "Animationsgeschwindigkeit"
            ' The runs of spaces line up the multipliers in the drop-down, so editing a word means
            ' adjusting its padding.
            .Analyse1xToolStripMenuItem.Text = "Standart       1x"
            .Schnell2xToolStripMenuItem.Text = "Schnell         2x"
            .Schneller5xToolStripMenuItem.Text = "Schneller      5x"
            .Turbo30xToolStripMenuItem.Text = "Turbo         30x"
            .KartenToolStripMenuItem.Text = "&Karten"
            .BingHybridMapToolStripMenuItem1.Text = "Karte anzeigen"
            .FensterToolStripMenuItem.Text = "&Extras"
            .FensterToolStripMenuItem1.Text = "Language/Sprache"
            .GermanToolStripMenuItem.Text = "German"
            .EnglischToolStripMenuItem.Text = "Englisch"
            .EinstellungenToolStripMenuItem.Text = "Einstellungen"
            .AnalysierenToolStripMenuItem.Text = "A&nalyse"
            .StatistikSpeedToolStripMenuItem.Text = "Diagramm Geschwindigkeit"
            .StatistikStreckeToolStripMenuItem.Text = "Diagramm Flughöhe"
            .DiagrammTemperaturToolStripMenuItem.Text = "Diagramm Temperatur"
            .DiagrammSatellitenToolStripMenuItem.Text = "Diagramm Satelliten"
            .DiagrammLuftdruckToolStripMenuItem.Text = "Diagramm Luftdruck"
            .DiagrammKopterDrehungToolStripMenuItem.Text = "Diagramm Kopter-Drehung"
            .DiagrammGesamtToolStripMenuItem.Text = "Diagramm Gesamt"
            .ArchivToolStripMenuItem.Text = "Archi&v"
            .DatenbankAnzeigenToolStripMenuItem.Text = "Daten anzeigen"
            .HilfeToolStripMenuItem.Text = "&Hilfe"
            .AufUpdatePrüfenToolStripMenuItem.Text = "Auf Update prüfen"
            .FeedbackSendenToolStripMenuItem.Text = "Feedback senden"
            .LizenzvereinbarungToolStripMenuItem.Text = "Lizenzvereinbarung"
            .InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Text = "Info über EVVEDEX Viewer"


            '' TOOLTIPS 
            .ToolTip1.SetToolTip(.Button2, " Klick legt Endposition der Range fest ")
            .ToolTip1.SetToolTip(.Button1, " Klick legt Startposition der Range fest ")

            '== Toolbar
            .ToolStripButton17.BackgroundImage = My.Resources.Flagge_German1
            .ToolStripButton8.ToolTipText = " Daten in DB schreiben "
            .ToolStripButton27.ToolTipText = " Manuelle DB-Daten eingeben "
            .ToolStripButton16.ToolTipText = " Programmeinstellungen "
            .ToolStripButton18.ToolTipText = " Kartenauswahl "

            .ToolStripButton3.ToolTipText = " Starte Animation "
            .SetRange.ToolTipText = " Animation innerhalb einer vom User festgelegten Range abspielen "
            .ToolStripButton5.ToolTipText = " Animation pausieren "
            .ToolStripButton4.ToolTipText = " Animation beenden "

            .ToolStripButton11.ToolTipText = " Geschwindigkeit-Diagramm (km/h)"
            .ToolStripButton12.ToolTipText = " Höhen-Diagramm (m)"
            .ToolStripButton13.ToolTipText = " Temperatur-Diagramm (C°)"
            .ToolStripButton14.ToolTipText = " Satelliten-Diagramm "
            .ToolStripButton15.ToolTipText = " Luftdruck-Diagramm "
            .ToolStripButton24.ToolTipText = " Diagramm Zusammenfassung"
            .ToolStripButton25.ToolTipText = " Kopter-Drehung-Diagramm"

            .ToolStripButton9.ToolTipText = " Beenden "
            .ToolTip1.SetToolTip(.Label114, " aktuelle Datensatzposition ")

            .Label225.Text = "EVVEDEX FLUGSCHREIBERDATEN"
            .Chk_vertraulich.Text = "Verberge" + vbCrLf + "Koordinaten"
            .Lab_Date.Text = "Datum"
            .Lab_dateTime.Text = "Uhrzeit (local)"
            .Lab_Longitude.Text = "Longitude"
            .Lab_Latitude.Text = "Latitude"
            .Lab_Altitude.Text = "BARO Höhe (m)"
            .Lab_numberofsat.Text = "Anzahl Sats"
            .Lab_time.Text = "Flugzeit (msek)/(min)"
            .Lab_max_altitude.Text = "max. Baro Höhe (m)"
            .Lab_maxascent.Text = "max. Aufstiegshöhe (m)"
            .Lab_maxspeed.Text = "max. Geschwindigkeit (km/h)"
            .Lab_maxdistance.Text = "max. Entfernung (m)"
            .lab_speed.Text = "Geschwindigkeit (km/h)"
            .lab_ascent.Text = "Aufstiegshöhe (m)"
            .lab_distance.Text = "Entfernung (m)"
            .Lab_pressure.Text = "Luftdruck (Pa)"
            .Lab_temperature.Text = "Temperature (C°)"
            .Label21.Text = "Drehung (Grad)"
            .Lab_xangle.Text = "X Winkel"
            .Lab_yangle.Text = "Y Winkel"
            .Lab_zangle.Text = "Z Winkel"
            .ToolStripStatusLabel3.Text = " Quelle  :  "

            ' Logfile holds whichever marker text LadeFlugdatenAusDB stored for the language
            ' active at load time. Only the German marker matches here. After a load in English,
            ' Logfile holds the English marker and the else branch shows the existence state
            ' instead.
            If Logfile = "Internes Datenbankfile" Then
                .ViewDS.Text = "aus Datenbank geladen"
            Else
                ' db_IstVorhanden comes from the lookups in LadeFlugdatenAusDB. The manual-entry
                ' toolbar button is enabled only when the flight is not yet recorded, which keeps
                ' the same flight from being entered twice through that button.
                If db_IstVorhanden = True Then
                    .ViewDS.Text = "in Datenbank vorhanden"
                    .ToolStripButton27.Enabled = False
                Else
                    .ViewDS.Text = "nicht in Datenbank"
                    .ToolStripButton27.Enabled = True
                End If
            End If
        End With

        With Info
            .Label4.Text = "bei M.Muster"
            .Label5.Text = "Alle Rechte vorbehalten"
            .Label7.Text = "exclusive über"
        End With


        ' BigMap is written in this block and again in a later block of this method. Several
        ' members appear in both, and for those the later assignment is the one that remains.
        With BigMap
            .ToolStripDropDownButton1.Text = "Karten"
            .ToolStripDropDownButton2.Text = "Ansicht"
            .KarteNeuAufbauenToolStripMenuItem.Text = "Karte neu aufbauen"
            .DatenToolStripMenuItem.Text = "Daten"
            .TransparentStandartToolStripMenuItem.Text = "Transparent (Standart)"
            .SolidToolStripMenuItem1.Text = "Solid"
            .FarbeToolStripMenuItem.Text = "Hintergrundfarbe"
            .VordergrundfarbeToolStripMenuItem.Text = "Vordergrundfarbe"
            .SchwarzToolStripMenuItem.Text = "Schwarz"
            .WeissToolStripMenuItem.Text = "Weiss"
            .BeigeToolStripMenuItem.Text = "Beige"
            .GrauToolStripMenuItem1.Text = "Grau"
            .BlauToolStripMenuItem1.Text = "Blau"
            .GelbToolStripMenuItem1.Text = "Gelb"
            .GruenToolStripMenuItem.Text = "Grün"
            .Label33.Text = " wenig Satelliten "
            .Label2.Text = " Aufstieg über Limit "
            .Label12.Text = " Core Temp. über Limit "
        End With

        '=================================

        With Lizenz
            ' Lizenz shows Label2 and Label56 and hides Label3 and Label5 for German.
            ' SetzeEnglisch applies exactly the reverse, so each language sees only its own text
            ' blocks.
            .Label3.Visible = False
            .Label2.Visible = True
            .Label56.Visible = True
            .Label5.Visible = False
            .Label4.Text = "Beziehbar über : "
            .Button1.Text = "Gelesen"
        End With

        '=================================

        With Settings
            .Text = "Einstellungen"
            .Label37.Text = "Speicherorte"
            .Label36.Text = "Programmverhalten"
            .Label12.Text = "Höhe größer"
            .Label3.Text = "Temperatur Evvedex"
            .Label11.Text = "Sprache"
            .Label31.Text = "Warnung"
            .Label33.Text = "Warnung wenn kleiner"
            .Label2.Text = "Warnung wenn höher"
            .Label5.Text = "Standart MAP"
            .Label20.Text = "Pfade"
            .CheckBox3.Text = "Flugdaten auf Existenz in Datenbank überprüfen"
            .CheckBox17.Text = "Auf neue Programmversion prüfen"
            .Button4.Text = "Schließen und übernehmen"
            .GroupBox1.Text = "mögliche Marker"
            .GroupBox2.Text = "Flugsymbol"
        End With

        '=================================


        With DBFormular
            .Text = "Manuelle Dateneingabe"
            .Label20.Text = "* Standartauswahl"
            .Label2.Text = "Flugort :"
            .Label3.Text = "*AE vorhanden :"
            .Label17.Text = "AE-Nr. :"
            .Label4.Text = "*Aufstiegsgrund :"
            .Label5.Text = "Wetter :"
            .Label6.Text = "Kopterkennung/SNr. :"
            .Label19.Text = "Flugdatum :"
            .Label18.Text = "Flugzeitpunkt :"
            .Label15.Text = "*FPVLogAnalyser :"
            .Label16.Text = "Evvedex Viewer :"
            .Label14.Text = "Besonderheiten :"
            .Label13.Text = "*Handlungen/Probleme :"
            .Label21.Text = "Flugkennung : "
            .Label11.Text = "Karte :"
            .Button1.Text = "Hole Karte"
            .Label12.Text = "Bemerkungstext :"
            .Button3.Text = "Neue Daten in DB schreiben"
            .Button2.Text = "Schließen"
            .Label34.Text = "automatisch ermittelte Daten"
            .Label27.Text = "max. Sats"
            .Label25.Text = "max. Höhe"
            .Label22.Text = "ges.Flugdauer"
            .Label24.Text = "max. Geschwindigkeit"
            .Label33.Text = "Startkoordinate Longitude"
            .Label32.Text = "Startkoordinate Latitude"
            .Label41.Text = "Evvedex Temperaturproblem"
            .Label44.Text = "Karte"
            .Label48.Text = "Logdatei"
            .Button4.Text = "Ausblenden"

            ' The lists are cleared before refilling so that switching language repeatedly does
            ' not append duplicates. Clearing the items also resets each box's selection to none.
            .ComboBox1.Items.Clear()
            .ComboBox2.Items.Clear()
            .ComboBox3.Items.Clear()
            .ComboBox4.Items.Clear()

            ' Both language procedures fill each box with the same number of entries in the same
            ' order, with a blank entry at index 0. A given SelectedIndex therefore means the same
            ' choice in either language: 10 entries here, 14 for weather, 4 and 8 for the others.
            .ComboBox3.Items.AddRange(New Object() {"", "Freizeit und Hobby", "Raycing", "Kommerzial", "Vermietung", "Ausgeliehen", "Gebäudeinspektion", "Tierbeobachtung", "Veranstaltung filmen", "Rettungseinsatz"})
            .ComboBox2.Items.AddRange(New Object() {"", "Sonnig und Windstill", "Sonnig mit super klarer Sicht", "Sonnig mit leichter Prise", "Sonnig mit Windboehen", "Sonnig über 30 Grad", "teilweise bewölkt", "bewölkt", "bewölkt mit leichter Prise", "bewölkt mit Wind über 10km/h", "Nebelig", "Winter mit leichten Schneefall", "Winter super klare Sicht", "Kühl deutlich über Gefrierpunkt"})
            .ComboBox1.Items.AddRange(New Object() {"", "Ja", "Nein", "wird nicht benötigt"})
            .ComboBox4.Items.AddRange(New Object() {"", "Einzelbilder fotografiert", "Panorama fotografiert", "Video gefilmt", "FollowMe gefilmt", "WayPoints abgeflogen", "WayPoints abgeflogen und gefilmt", "Geschwindigkeitstest"})
        End With
        '=================================

        With BigMap
            .Text = "Flugkarte"
            .Label6.Text = "Satelitten"
            .Label10.Text = "Flugzeit"
            .Label71.Text = "Geschwindigkeit"
            .Label9.Text = "Flughöhe über Grund"
            .Label33.Text = " wenig Satelliten "
            .Label1.Text = "Zeitlupe"
            .ToolStripDropDownButton1.Text = "Karten"
            .KarteNeuAufbauenToolStripMenuItem.Text = "Karte neu aufbauen"
            .ToolStripDropDownButton2.Text = "Ansicht"
            .DatenToolStripMenuItem.Text = "Daten"
            .TransparentStandartToolStripMenuItem.Text = "Transparent (Standart)"
            .FarbeToolStripMenuItem.Text = "Hintergrundfarbe"
            .VordergrundfarbeToolStripMenuItem.Text = "Vordergrundfarbe"
            .SchwarzToolStripMenuItem.Text = "Schwarz"
            .WeissToolStripMenuItem.Text = "Weiss"
            .BeigeToolStripMenuItem.Text = "Beige"
            .GrauToolStripMenuItem1.Text = "Grau"
            .BlauToolStripMenuItem1.Text = "Blau"
            .GelbToolStripMenuItem1.Text = "Gelb"
            .GruenToolStripMenuItem.Text = "Grün"

            .ToolTip1.SetToolTip(.Button4, " Automatik Map-Zoom ein/aus ")
            .ToolTip1.SetToolTip(.Button6, " Fadenkreuz ein/ausblenden ")
        End With
        '=================================

        With Viewer
            .Text = "Evvedex Datenbank Viewer"
            ' The search box is overwritten only when it is empty or still holds the other
            ' language's prompt. Text the user typed survives a language switch.
            If .ToolStripTextBox1.Text = "" Or .ToolStripTextBox1.Text = "Please enter search text here!" Then .ToolStripTextBox1.Text = "Hier bitte Suchtext eingeben!"
            .ToolStripLabel1.Text = "Suche : "
            .Label6.Text = "*Flugkennung :"
            .Label7.Text = "*Anzahl DS :"
            .Label9.Text = "AE Status :"
            .Label10.Text = "AE Nr :"
            .Label11.Text = "Aufstiegsgrund :"
            .Label12.Text = "Wetter :"
            .Label13.Text = "Kopter SNr :"
            .Label14.Text = "Flug Ort :"
            .Label16.Text = "*Flugdatum :"
            .Label17.Text = "*Flugzeitpunkt :"
            .Label18.Text = "*Flugdauer :"
            .Label19.Text = "Besonderheit :"
            .Label20.Text = "Probleme/Handlung :"
            .Label22.Text = "MAPs Bildpfad :"
            .Label23.Text = "Logpfad :"
            .Label21.Text = "Bemerkung :"
            .Label24.Text = "*max. Höhe :"
            .Label2.Text = "*max. SATs :"
            .Label25.Text = "*max. Speed :"
            .Label5.Text = "Alle Rechte vorbehalten"
            .Label4.Text = "* Diese Felder sind nicht editierbar"
            .Button3.Text = "Zeige"
            .Label26.Text = "*Temperaturproblem :"
            .Button6.Text = "In Evvedex Viewer laden"
            .Button4.Text = "Speichern (csv)"
            .Button5.Text = "Schließen"
            .Label1.Text = "Datensätze : "
            .Label8.Text = "Quelle : Evvedex Viewer Datenbankeintrag"
        End With

    End Sub
    ''' <summary>
    ''' Counterpart of SetzeGerman: it sets German to False and writes the English captions to the
    ''' same forms. The units named in the captions differ between the two, with feet, mph and F
    ''' here against m, km/h and °C in the German set. Any change to a caption's meaning needs
    ''' matching text in both procedures.
    ''' </summary>
    Sub SetzeEnglisch()

        With Haubtansicht
            German = False
            .GermanToolStripMenuItem.Checked = False
            .EnglischToolStripMenuItem.Checked = True
            Settings.RadioButton1.Checked = False
            Settings.RadioButton2.Checked = True

            .ToolStripMenuItem1.Text = " & File"
            .ToolStripMenuItem2.Text = "Load"
            .ToolStripStatusLabel6.Text = "Fly : "
            .ToolStripStatusLabel12.Text = "DB-Identification"
            .FlugdatenAusDBLadenToolStripMenuItem.Text = "Load flight data from DB"
            .BeendenToolStripMenuItem.Text = "&Close"
            .WerkzeugToolStripMenuItem.Text = "&Tools"
            .FlugdatenInKMLKonvertierenToolStripMenuItem.Text = "Convert flight data to &KLM"
            .FlugdatenInGPXKonvertierenToolStripMenuItem.Text = "Convert flight data to &GPX"
            .FlugdatenAufnehmenToolStripMenuItem.Text = "Writing flight data to the database"
            .ManuelleDatenEinpflegenToolStripMenuItem.Text = "Enter user data manually"
            .DatenbankKomprimierenToolStripMenuItem1.Text = "Compress database"
            .DatenbankReparierenToolStripMenuItem.Text = "Repair database"
            .AnimationToolStripMenuItem.Text = "&Animation"
            .StarteFluganimationToolStripMenuItem.Text = "&Run"
            .PauseFluganimationToolStripMenuItem.Text = "&Wait"
            .BeendeFluiganimationToolStripMenuItem.Text = "St&op"
            .AnimationsgeschwindigkeitToolStripMenuItem.Text = "Animation speed"
            .Analyse1xToolStripMenuItem.Text = "Default        1x"
            .Schnell2xToolStripMenuItem.Text = "Fast            2x"
            .Schneller5xToolStripMenuItem.Text = "Faster          5x"
            .Turbo30xToolStripMenuItem.Text = "Turbo            30x"
            .KartenToolStripMenuItem.Text = "&Maps"
            .BingHybridMapToolStripMenuItem1.Text = "Show map"
            .FensterToolStripMenuItem.Text = "&Extras"
            .FensterToolStripMenuItem1.Text = "Language/Sprache"
            .GermanToolStripMenuItem.Text = "German"
            .EnglischToolStripMenuItem.Text = "Englisch"
            .EinstellungenToolStripMenuItem.Text = "Settings"
            .AnalysierenToolStripMenuItem.Text = "A&nalysis"
            .StatistikSpeedToolStripMenuItem.Text = "Diagram of speed (mph)"
            .StatistikStreckeToolStripMenuItem.Text = "Diagram of flight ascent (feet)"
            .DiagrammTemperaturToolStripMenuItem.Text = "Diagram of temperature (F)"
            .DiagrammSatellitenToolStripMenuItem.Text = "Diagram of satelliten"
            .DiagrammGesamtToolStripMenuItem.Text = "Diagram All"
            .DiagrammLuftdruckToolStripMenuItem.Text = "Diagram air pressure"
            .DiagrammKopterDrehungToolStripMenuItem.Text = "Diagram copter rotation"
            .ArchivToolStripMenuItem.Text = "Archi&v"
            .DatenbankAnzeigenToolStripMenuItem.Text = "Show data"
            .HilfeToolStripMenuItem.Text = "&Help"
            .AufUpdatePrüfenToolStripMenuItem.Text = "Check for update"
            .FeedbackSendenToolStripMenuItem.Text = "Send feedback"
            .LizenzvereinbarungToolStripMenuItem.Text = "License agreement"
            .InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Text = "About EVVEDEX Viewer"

            '' TOOLTIPS 
            .ToolTip1.SetToolTip(.Button2, " Click defines end position of the range ")
            .ToolTip1.SetToolTip(.Button1, " Click defines start position of the range ")

            '== Toolbar
            .ToolStripButton17.BackgroundImage = My.Resources.Flagge_Englisch1
            .ToolStripButton8.ToolTipText = " Write data in DB "
            .ToolStripButton27.ToolTipText = " Entering DB data manually "
            .ToolStripButton16.ToolTipText = " Program settings "
            .ToolStripButton18.ToolTipText = " Card selection "

            .ToolStripButton3.ToolTipText = " Run Animation "
            .SetRange.ToolTipText = " Play an animation within a range defined by the user "
            .ToolStripButton5.ToolTipText = " Animation wait "
            .ToolStripButton4.ToolTipText = " Animation close "

            .ToolStripButton11.ToolTipText = " speed diagram "
            .ToolStripButton12.ToolTipText = " ascent diagram "
            .ToolStripButton13.ToolTipText = " temperature diagram "
            .ToolStripButton14.ToolTipText = " satellite diagram "
            .ToolStripButton15.ToolTipText = " pressure diagram "
            .ToolStripButton24.ToolTipText = "diagram summary"
            .ToolStripButton25.ToolTipText = "rotation diagram"

            .ToolStripButton9.ToolTipText = " close program "
            .ToolTip1.SetToolTip(.Label114, " current record position ")

            .Label225.Text = "EVVEDEX FLIGHT RECORDER DATA"
            .Chk_vertraulich.Text = "hide" + vbCrLf + "coordinates"
            .Lab_Date.Text = "date"
            .Lab_dateTime.Text = "time (local)"
            .Lab_Longitude.Text = "Longitude"
            .Lab_Latitude.Text = "Latitude"
            .Lab_Altitude.Text = "BARO altitude (feet)"
            .Lab_numberofsat.Text = "number of SAT"
            .Lab_time.Text = "flight time (min)"
            .Lab_max_altitude.Text = "max. Baro altitude (feet)"
            .Lab_maxascent.Text = "max. ascent (feet)"
            .Lab_maxspeed.Text = "max. speed (mph)"
            .Lab_maxdistance.Text = "max. distance (feet)"
            .lab_speed.Text = "speed (mph)"
            .lab_ascent.Text = "ascent (feet)"
            .lab_distance.Text = "distance (feet)"
            .Lab_pressure.Text = "pressure (Pa)"
            .Lab_temperature.Text = "temperature (F)"
            .Label21.Text = "heading (degrees)"
            .Lab_xangle.Text = "x angle"
            .Lab_yangle.Text = "y angle"
            .Lab_zangle.Text = "z angle"
            .ToolStripStatusLabel3.Text = " Source :  "


            ' Only the English marker that LadeFlugdatenAusDB stores while English is active
            ' matches here. A German marker falls through to the database-existence captions.
            If Logfile = "Internal database file" Then
                .ViewDS.Text = "loaded from database"
            Else
                If db_IstVorhanden = True Then
                    .ViewDS.Text = "exist in database"
                    .ToolStripButton27.Enabled = False
                Else
                    .ViewDS.Text = "not in database"
                    .ToolStripButton27.Enabled = True
                End If
            End If
        End With

        With Info
            .Label4.Text = "by M.Muster"
            .Label5.Text = "    All Rights reserved"
            .Label7.Text = "exclusiv about"
        End With

        '=================================

        With BigMap
            .ToolStripDropDownButton1.Text = "Maps"
            .ToolStripDropDownButton2.Text = "View"
            .KarteNeuAufbauenToolStripMenuItem.Text = "rebuild map"
            .DatenToolStripMenuItem.Text = "Data"
            .TransparentStandartToolStripMenuItem.Text = "transparency (standard)"
            .SolidToolStripMenuItem1.Text = "Solid"
            .FarbeToolStripMenuItem.Text = "Background color"
            .VordergrundfarbeToolStripMenuItem.Text = "Foreground color"
            .SchwarzToolStripMenuItem.Text = "Black"
            .WeissToolStripMenuItem.Text = "White"
            .BeigeToolStripMenuItem.Text = "Beige"
            .GrauToolStripMenuItem1.Text = "Gray"
            .BlauToolStripMenuItem1.Text = "Blue"
            .GelbToolStripMenuItem1.Text = "Yellow"
            .GruenToolStripMenuItem.Text = "Greeen"
            .Label33.Text = " few satellites "
            .Label2.Text = " Ascent above limit "
            .Label12.Text = " Core Temp. above limit"
        End With

        '=================================

        With Lizenz
            .Label3.Visible = True
            .Label2.Visible = False
            .Label56.Visible = False
            .Label5.Visible = True
            .Label4.Text = "available via: "
            .Button1.Text = "reading "
        End With

        '=================================

        With Settings
            .Text = "Settings"
            .Label37.Text = "locations"
            .Label36.Text = "program behavior"
            .Label12.Text = "ascent greater"
            .Label3.Text = "Temperatur Evvedex"
            .Label11.Text = "language"
            .Label31.Text = "warning"
            .Label33.Text = "warning when smaller"
            .Label2.Text = "warning when bigger"
            .Label5.Text = "default Map"
            .Label20.Text = "path"
            .CheckBox3.Text = "check flight data for existence in database"
            .CheckBox17.Text = "check for new program version"
            .Button4.Text = "close and accept"
            .GroupBox1.Text = "possible markers"
            .GroupBox2.Text = "flight symbol"
        End With

        '=================================

        With BigMap
            .Text = "fly map"
            .Label6.Text = "satellites"
            .Label10.Text = "fly time"
            .Label71.Text = "Speed"
            .Label9.Text = "Altitude above ground"
            .Label33.Text = " low satellites "
            .Label1.Text = "slow motion"
            .ToolStripDropDownButton1.Text = "Maps"
            .KarteNeuAufbauenToolStripMenuItem.Text = "Rebuild card"
            .ToolStripDropDownButton2.Text = "View"
            .DatenToolStripMenuItem.Text = "Data"
            .TransparentStandartToolStripMenuItem.Text = "Transparent (default)"
            .FarbeToolStripMenuItem.Text = "Background color"
            .VordergrundfarbeToolStripMenuItem.Text = "Foreground color"
            .SchwarzToolStripMenuItem.Text = "black"
            .WeissToolStripMenuItem.Text = "white"
            .BeigeToolStripMenuItem.Text = "beige"
            .GrauToolStripMenuItem1.Text = "grey"
            .BlauToolStripMenuItem1.Text = "blue"
            .GelbToolStripMenuItem1.Text = "yellow"
            .GruenToolStripMenuItem.Text = "green"

            .ToolTip1.SetToolTip(.Button4, " Automatic Map-Zoom on/off ")
            .ToolTip1.SetToolTip(.Button6, " Show/hide crosshairs ")
        End With
        '=================================

        With DBFormular

            .Text = "Manual data entry"
            .Label20.Text = "Default"
            .Label2.Text = "flight location"
            .Label3.Text = "AE exists"
            .Label17.Text = "AE No."
            .Label4.Text = "ascension motive"
            .Label5.Text = "Weather"
            .Label6.Text = "Copter identification/SNo."
            .Label15.Text = "*FPVLogAnalyser :"
            .Label16.Text = "Evvedex Viewer :"
            .Label19.Text = "Fly date"
            .Label18.Text = "Fly time"
            .Label14.Text = "Special details:"
            .Label13.Text = "Actions/problems "
            .Label21.Text = "Flight ID:"
            .Label11.Text = "Map"
            .Button1.Text = "Get card"
            .Label12.Text = "Comment text :"
            .Button3.Text = "Write new data in DB"
            .Button2.Text = "close"
            .Label34.Text = "automatically determined data"
            .Label27.Text = "max. Sats"
            .Label22.Text = "total flight time"
            .Label25.Text = "max. ascent"
            .Label24.Text = "max. speed"
            .Label33.Text = "start coordinate Longitude"
            .Label32.Text = "start coordinate Latitude"
            .Label41.Text = "Evvedex Temperature Problem"
            .Label44.Text = "Map"
            .Label48.Text = "Logfile"
            .Button4.Text = "fade out" + vbCrLf

            ' As in the German version, the boxes are cleared before refilling. The new entries
            ' keep the same positions so that existing selections by index still line up.
            .ComboBox1.Items.Clear()
            .ComboBox2.Items.Clear()
            .ComboBox3.Items.Clear()
            .ComboBox4.Items.Clear()

            .ComboBox3.Items.AddRange(New Object() {"", "Leisure and Hobby", "Raycing", "Commercial", "leasing", "borrowed", "building inspection", "wildlife observation", "Event filming", "rescue mission"})
            .ComboBox2.Items.AddRange(New Object() {"", "sunny and calm", "sunny with super clear visibility", "sunny with a light pinch", "sunny with windbuds", "sunny above 30 degrees", "partly cloudy", "overcast", "cloudy with a light pinch", "cloudy with wind over 10km/h", "nebulous", "Winter with light snowfall", "Winter super clear visibility", "Cooling clearly above freezing point"})
            .ComboBox1.Items.AddRange(New Object() {"", "Yes", "No", "not required"})
            .ComboBox4.Items.AddRange(New Object() {"", "Photographed single images", "Panorama photographed", "Video filmed", "FollowMe filmed", "Waypoints departed", "WayPoints flown and filmed", "Test speed"})

        End With
        '=================================
        With Viewer
            .Text = "Evvedex Database Viewer"
            ' This mirrors the German check: the English prompt replaces the box text only if it
            ' is empty or still shows the German prompt.
            If .ToolStripTextBox1.Text = "" Or .ToolStripTextBox1.Text = "Hier bitte Suchtext eingeben!" Then .ToolStripTextBox1.Text = "Please enter search text here!"
            .ToolStripLabel1.Text = "Search : "
            .Label6.Text = "*flight identification :"
            .Label7.Text = "*number of items DS :"
            .Label9.Text = "*AE Status :"
            .Label10.Text = "*AE No :"
            .Label11.Text = "*reason for one's rise :"
            .Label12.Text = "*Weather :"
            .Label13.Text = "*Copter SNo :"
            .Label14.Text = "*fly location :"
            .Label16.Text = "*fly date :"
            .Label17.Text = "*fly time :"
            .Label18.Text = "*flight duration :"
            .Label19.Text = "*specific feature :"
            .Label20.Text = "*Problems/action :"
            .Label22.Text = "*MAPs picture path :"
            .Label23.Text = "*Log path :"
            .Label21.Text = "*comment :"
            .Label24.Text = "*max. ascent :"
            .Label2.Text = "*max. SATs :"
            .Label25.Text = "*max. Speed :"
            .Label5.Text = "All rights reserved"
            .Label4.Text = "* These fields are not editable"
            .Button3.Text = "View"
            .Label26.Text = "*temperature problem :"
            .Button6.Text = "Loaded into Evvedex Viewer"
            .Button4.Text = "Save (csv)"
            .Button5.Text = "Close"
            .Label1.Text = "Records  : "
            .Label8.Text = "Source : Evvedex Viewer database entry"
        End With

        '=================================


    End Sub

    ''' <summary>
    ''' Loads the log text that the Viewer form holds into the main form, then validates it by its
    ''' header. When the header is found, it splits the text into records and enables the analysis
    ''' controls. It also derives the flight id and summary values and optionally checks whether the
    ''' flight is already stored. Otherwise it reports a format problem and disables the same
    ''' controls. It reads Viewer.LogdateiTextBox, so that box must already hold the log text.
    ''' </summary>
    Sub LadeFlugdatenAusDB()
        With Haubtansicht

            .LogDateiBehälter.Text = ""
            ' An empty log path falls back to the startup folder, the same default that LoadIni
            ' applies.
            If Logpfad = "" Then Logpfad = Application.StartupPath

            If German = True Then
                .ToolStripStatusLabel1.Text = "Aus Datenbank geladen!"
                ' The marker text depends on the language active now. SetzeGerman, SetzeEnglisch
                ' and the checks further down compare Logfile against these exact strings, so
                ' changing either text means changing every comparison.
                Logfile = "Internes Datenbankfile"
            Else
                .ToolStripStatusLabel1.Text = "Loaded from database!"
                Logfile = "Internal database file"
            End If

            .Cursor = Cursors.WaitCursor
            .LogDateiBehälter.Text = Nothing
            ' The marker is kept both in the container's Tag and in the status label, so the
            ' source of the data stays visible after the container's text is replaced.
            .LogDateiBehälter.Tag = Logfile
            .ToolStripStatusLabel1.Text = Logfile

            .LogDateiBehälter.Text = Viewer.LogdateiTextBox.Text
            .LogDateiBehälter.Update()

            ' Uppercasing the full text makes the header check below case-insensitive. The
            ' container itself keeps the original casing, and that casing is what is split into
            ' records.
            GesamteFlugDaten = UCase(.LogDateiBehälter.Text)
            .ViewDS.Text = "--------"

            ' InStr returns the position of the header, and any non-zero position counts as True.
            ' The full 16-column header must therefore appear as this exact comma-separated
            ' sequence somewhere in the text. Field positions used below follow it: 0 latitude, 1
            ' longitude, 7 max_ascent, 8 max_speed, 10 time, 11 datetime(utc) and 13 satellites.
            If InStr(GesamteFlugDaten, UCase("latitude,longitude,altitude(feet),ascent(feet),speed(mph),distance(feet),max_altitude(feet),max_ascent(feet),max_speed(mph),max_distance(feet),time(millisecond),datetime(utc),datetime(local),satellites,pressure(Pa),temperature(F)")) Then

                var_CSC = False   ' sagt<>gibts nicht
                ' This enable list matches the disable list in the else branch control for
                ' control, so a new analysis control needs an entry in both.
                .SetRange.Enabled = True
                .ToolStripButton3.Enabled = True
                .ToolStripButton5.Enabled = True
                .ToolStripButton4.Enabled = True
                .ToolStripButton13.Enabled = True
                .ToolStripButton15.Enabled = True
                .ToolStripButton22.Enabled = True
                .ToolStripButton11.Enabled = True
                .ToolStripButton12.Enabled = True
                .ToolStripButton14.Enabled = True
                .ToolStripButton24.Enabled = True
                .ToolStripButton25.Enabled = True
                .ToolStripButton8.Enabled = True
                .ToolStripButton18.Enabled = True
                .StatistikSpeedToolStripMenuItem.Enabled = True
                .StatistikStreckeToolStripMenuItem.Enabled = True
                .DiagrammTemperaturToolStripMenuItem.Enabled = True
                .DiagrammSatellitenToolStripMenuItem.Enabled = True
                .DiagrammGesamtToolStripMenuItem.Enabled = True
                .DiagrammLuftdruckToolStripMenuItem.Enabled = True
                .DiagrammKopterDrehungToolStripMenuItem.Enabled = True
                .StarteFluganimationToolStripMenuItem.Enabled = True
                .PauseFluganimationToolStripMenuItem.Enabled = True
                .BeendeFluiganimationToolStripMenuItem.Enabled = True
                .BingHybridMapToolStripMenuItem1.Enabled = True

                Try
                    sLines = Nothing
                    ReDim sLines(AnzahlDatensaetze) '<> eigentlich anzahl datensätze + 1
                    ' If GetTxTLines throws, the empty Catch leaves sLines as the blank array
                    ' from the ReDim above, sized by the previous AnzahlDatensaetze.
                    sLines = GetTxTLines(.LogDateiBehälter) 'read all Lines from file into array                                            
                Catch
                End Try

                Try
                    LogZeilen = Nothing
                    ' Arrays are reference types, so assigning sLines replaces the ReDim'd array.
                    ' Afterwards LogZeilen and sLines refer to one shared array, and a change
                    ' through either name shows in both.
                    ReDim LogZeilen(UBound(sLines))
                    LogZeilen = sLines
                Catch
                End Try

                ' Example: if the array's highest index is 501, AnzahlDatensaetze becomes 500. The
                ' scroll bar below then ends at 499, and the loops further down visit records 1 to
                ' 499.
                AnzahlDatensaetze = UBound(sLines) - 1
                'Zeile 0 = Überschrift
                System.Diagnostics.Debug.WriteLine("Datensätze nach dem Laden = " & Format(AnzahlDatensaetze, "######0"))

                .HScrollBar1.Minimum = 1
                ' WinForms limits user scrolling to Maximum − LargeChange + 1, so with Maximum 499
                ' and LargeChange 10 dragging stops at 490. Code can still set Value up to
                ' Maximum.
                .HScrollBar1.Maximum = (AnzahlDatensaetze - 1)
                .HScrollBar1.SmallChange = 1
                .HScrollBar1.LargeChange = 10

                .Label111.Text = "0"
                .Label113.Text = Format(AnzahlDatensaetze - 1, "####0")
                .Button1.Text = "1"
                .Button2.Text = Format(AnzahlDatensaetze - 1, "#####0")

                ' Index 0 is the header, so sLines(1) is the first data record. Spalten is its
                ' highest field index, one less than its field count.
                akt_Satz = sLines(1)
                Spalten = UBound(Split(akt_Satz, ",")) ' soviele Einträge kommen vor

                SatzArray = Nothing
                ReDim SatzArray(Spalten + 1)
                SatzArray = Split(akt_Satz, ",")

                db_LogUhrzeit = ""
                ' Field 11 is datetime(utc). With its text laid out as yyyy-MM-dd HH:mm:ss,
                ' characters 12–13, 15–16 and 18–19 are hour, minute and second, which these three
                ' lines join as HH:mm:ss. Mid returns shorter or empty text instead of throwing
                ' when the field is shorter than that.
                db_LogUhrzeit = Mid(SatzArray(11), 12, 2) '<> 2018-02-03 - 08:11:18.00 Log Uhrzeit
                db_LogUhrzeit = db_LogUhrzeit & ":" & Mid(SatzArray(11), 15, 2)
                db_LogUhrzeit = db_LogUhrzeit & ":" & Mid(SatzArray(11), 18, 2) 'Log Uhrzeit

                Dim i As Long = 1
                ' Moves the scroll bar to the first record whose latitude field is not empty and
                ' stops there. Until such a record is found, each empty one keeps the value at 1.
                For i = 1 To AnzahlDatensaetze - 1 '<> Schleife mit Anzahl Datensätze
                    akt_Satz = sLines(i)
                    SatzArray = Split(akt_Satz, ",")
                    If Not SatzArray(0) = "" Then
                        .HScrollBar1.Value = i
                        .HScrollBar1.Update()
                        Exit For
                    Else
                        .HScrollBar1.Value = 1
                    End If
                Next

                db_maxSats = ""
                ' The maximum is compared numerically through Val but stored as the field's
                ' original text. Val("") is 0, so the first positive count replaces the empty
                ' start; for example, "7" followed by "12" leaves "12". Records with fewer than 14
                ' fields are skipped by the bound check.
                For i = 1 To AnzahlDatensaetze - 1
                    Dim satsArray() As String = Split(sLines(i), ",")
                    If UBound(satsArray) >= 13 Then
                        If Val(satsArray(13)) > Val(db_maxSats) Then
                            db_maxSats = satsArray(13) 'Maximal erreichte Sats
                        End If
                    End If
                Next

                'Flugnummer oder Seriallnumer aus Datei entnehmen

                AniStop = False
                AniPause = True
                Animation = False
                .Chk_vertraulich.Enabled = True
                .KMLtext.Text = ""
                .GPXtext.Text = ""

                ' Builds yyyyMMdd from the same field 11 text: characters 1–4, 6–7 and 9–10. It
                ' uses whatever record SatzArray holds at this point, which is the record where
                ' the scroll-bar search above stopped.
                LogDatum = "" '<> Datum wie 20160409
                LogDatum = Left(SatzArray(11), 4)
                LogDatum = LogDatum + Mid(SatzArray(11), 6, 2)
                LogDatum = LogDatum + Mid(SatzArray(11), 9, 2)

                ''ENTERING SHORTCUT - KOMBI-INDEX eigentlich schon oben
                ' The flight id is yyyyMMdd + HHmmss + the record count without padding; a
                ' 500-record flight gives 14 digits followed by "500". It is the key for the
                ' Viewer search and the Flugkennung query, so changing any part alters the id a
                ' given log produces.
                .DB_Kennzahl.Text = LogDatum + Left(db_LogUhrzeit, 2) + Mid(db_LogUhrzeit, 4, 2) + Right(db_LogUhrzeit, 2) + Format(AnzahlDatensaetze, "######0")

                ' db_Kennung is the value searched for in the Viewer grid and in the database
                ' query below.
                db_Kennung = .DB_Kennzahl.Text

                ' The Viewer is shown minimized only for the lookup. db_IstVorhanden is taken from
                ' its grid's row count right after the search text is assigned, and then the
                ' Viewer is closed again. db_VisibleFlag is True only for the span of this lookup.
                If var_PruefenDB Then
                    db_VisibleFlag = True
                    Viewer.WindowState = FormWindowState.Minimized
                    Viewer.Show()
                    Viewer.ToolStripTextBox1.Text = db_Kennung
                    db_IstVorhanden = Viewer.EvvedexDataGridView.RowCount > 0

                    If Viewer.EvvedexDataGridView.RowCount > 0 Then
                        If German = True Then
                            .ViewDS.Text = "vorhanden in DB"
                        Else
                            .ViewDS.Text = "available in DB"
                        End If
                    Else
                        If German = True Then
                            .ViewDS.Text = "nicht in DB vorhanden"
                        Else
                            .ViewDS.Text = "not available in DB"
                        End If
                    End If

                    ' Logfile was set above to one of these two markers, so one of these branches
                    ' replaces the existence caption written just before.
                    If Logfile = "Internes Datenbankfile" Then
                        .ViewDS.Text = "aus DatenBank geladen"
                    ElseIf Logfile = "Internal database file" Then
                        .ViewDS.Text = "Loaded from database"
                    End If

                    Viewer.Close()
                    Viewer.WindowState = FormWindowState.Normal
                    db_VisibleFlag = False

                End If


                'Datenbankabfrage auf eigene Existenz
                If var_PruefenDB Then
                    ' The flight is looked up again directly in the database file in the startup
                    ' folder, and db_IstVorhanden is overwritten with this result. Open and
                    ' ExecuteScalar sit outside any Try, so a missing database file or OLE DB
                    ' provider raises an exception to the caller.
                    Dim dbfilename As String = System.IO.Path.Combine(Application.StartupPath, "AlbeTor.accdb")
                    Dim DBConn As New System.Data.OleDb.OleDbConnection
                    Dim DBCmd As New System.Data.OleDb.OleDbCommand

                    DBConn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source=" & dbfilename + ";"
                    DBCmd.Connection = DBConn
                    DBConn.Open()
                    ' OLE DB binds ? placeholders by position, not by name. The name passed to
                    ' AddWithValue is ignored, and the order of the added parameters is what
                    ' counts.
                    DBCmd.CommandText = "SELECT * FROM Evvedex WHERE Flugkennung=?" 'Datensatz holen
                    DBCmd.Parameters.AddWithValue("Flugkennung", db_Kennung)
                    ' ExecuteScalar returns Nothing only when the query yields no row. A row whose
                    ' first column is null gives DBNull.Value, which is not Nothing, so it still
                    ' counts as present.
                    db_IstVorhanden = DBCmd.ExecuteScalar() IsNot Nothing
                    DBConn.Close()
                End If


                db_VisibleFlag = False

                .HScrollBar1.Value = 1
                .ToolStripButton18.Enabled = True

                .Cursor = Cursors.Default 'Mauszeiger wieder normal

                Try
                    ' The last record read is index AnzahlDatensaetze − 1, the same upper bound as
                    ' the loops above. An empty last line leaves the previous summary values
                    ' unchanged.
                    akt_Satz = sLines(AnzahlDatensaetze - 1)
                    If akt_Satz = "" Then
                    Else
                        SatzArray = Split(akt_Satz, ",") 'letzten Datensatz aufteilen
                        db_maxHoehe = SatzArray(7)
                        db_maxSpeed = SatzArray(8)
                        ' Milliseconds are converted to whole seconds, with CLng rounding halves
                        ' to even. For example, 754000 gives 754, 90500 gives 90 and 91500 gives
                        ' 92.
                        Dim kombiSek As Long = CLng(Val(SatzArray(10)) / 1000) 'MilliSek in sek umrechnen

                        Dim z_Std As Long = 0
                        Dim z_min As Long = 0
                        Dim z_sek As Long = 0

                        db_FlugDauer = SecToTime(kombiSek, z_Std, z_min, z_sek)
                        db_HomePointLatitude = SatzArray(0)
                        db_Homepointlongitude = SatzArray(1)
                    End If
                Catch
                    ' A last record with too few fields throws on one of the indexes above.
                    ' Summary values assigned before the failing index keep their new values, and
                    ' the later ones keep their old values.
                    System.Diagnostics.Debug.WriteLine("")
                End Try

                ' Setting Value outside Minimum..Maximum throws ArgumentOutOfRangeException, so
                ' a Maximum of 1 (AnzahlDatensaetze of 2) keeps the value at 1.
                .HScrollBar1.Value = Math.Min(2, .HScrollBar1.Maximum) ' erst bei 1? oder 2

            Else
                ' The header was not found, so a format message is shown in the active language.
                ' The controls the success branch would enable are then disabled and the range
                ' display is reset to 0.
                If German = True Then
                    MsgBox("Bei der ausgewählten Datei handelt es sich nicht um eine zulässige EVVEDEX Flugdatendatei " + vbCrLf + "oder" + vbCrLf + "Flugdatei wurde nicht mit FPVLogAnalyser.exe umgewandelt." + vbCrLf + "oder" + vbCrLf + "ausgewählte Datei wurde bereits anderweitig geöffnet!", MsgBoxStyle.OkCancel + vbInformation, "Formatfehler")
                Else
                    MsgBox("The selected file is not a valid EVVEDEX flight data file. " + vbCrLf + "or" + vbCrLf + "Flight file was not converted with FPVLogAnalyser. exe." + vbCrLf + "or" + vbCrLf + "selected file has already been opened elsewhere!", MsgBoxStyle.OkCancel + vbInformation, "Format-Error")
                End If
                .ToolStripButton18.Enabled = False
                ' Clearing these flags together with the range checkbox leaves no range or report
                ' state from an earlier log active while no valid log is loaded.
                ZeigeNoBericht = False
                .Chk_vertraulich.Enabled = False
                .Button1.Text = "0"
                .Button2.Text = "0"
                .SetRange.Checked = False
                var_CSC = False
                .SetRange.Enabled = False
                .ToolStripButton3.Enabled = False
                .ToolStripButton5.Enabled = False
                .ToolStripButton4.Enabled = False
                .ToolStripButton13.Enabled = False
                .ToolStripButton15.Enabled = False
                .ToolStripButton22.Enabled = False
                .ToolStripButton11.Enabled = False
                .ToolStripButton12.Enabled = False
                .ToolStripButton14.Enabled = False
                .ToolStripButton24.Enabled = False
                .ToolStripButton25.Enabled = False
                .ToolStripButton8.Enabled = False
                .ToolStripButton18.Enabled = False
                .StatistikSpeedToolStripMenuItem.Enabled = False
                .StatistikStreckeToolStripMenuItem.Enabled = False
                .DiagrammTemperaturToolStripMenuItem.Enabled = False
                .DiagrammSatellitenToolStripMenuItem.Enabled = False
                .DiagrammGesamtToolStripMenuItem.Enabled = False
                .DiagrammLuftdruckToolStripMenuItem.Enabled = False
                .DiagrammKopterDrehungToolStripMenuItem.Enabled = False
                .StarteFluganimationToolStripMenuItem.Enabled = False
                .PauseFluganimationToolStripMenuItem.Enabled = False
                .BeendeFluiganimationToolStripMenuItem.Enabled = False
                .BingHybridMapToolStripMenuItem1.Enabled = False
            End If

            ' The wait cursor is set before the header check, so this reset covers the failure
            ' branch. The success branch has already restored it itself.
            .Cursor = Cursors.Default
        End With
    End Sub

End Module
