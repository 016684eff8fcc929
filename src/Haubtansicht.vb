' Serves as the main window of a flight-log viewer. It loads a CSV flight log, checks its header,
' splits it into the shared line array sLines, and uses HScrollBar1 as a cursor over the records.
' Each change of the scroll value splits the chosen record into fields and shows them, converted
' to metric units when German is set. It also moves the BigMap map and mirrors coordinates and
' flight time onto that form. Loading also builds a flight ID from the log's date, time and record
' count, and checks whether that ID is already in the Access database. State is shared through
' variables declared outside this class (sLines, SatzArray, akt_Satz, AnzahlDatensaetze, German,
' the animation flags), so LadeFlugdaten must fill sLines and AnzahlDatensaetze before the scroll
' handler can show anything.
Imports GMap.NET
Imports AlbeTor.Module1
Imports System.IO
Imports System.Data.OleDb

Partial Public Class Haubtansicht
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Layout helper shared by the Load and Resize handlers; it is only given the form's controls
    ''' after scaling has been applied in Haubtansicht_Load.
    ''' </summary>
    Private rs As New Resizer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Haupt Programm CSV Dateien Importierung und Ausgabe erfolgt hier
#Region " Load Evvedex App "
#End Region
    Private Sub Haubtansicht_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'alle Spracheinstellungen auf Deutsch Vorbelegt.
        SetzeGerman()
        ' German texts are applied before LoadIni so every label has a value, then the language
        ' stored by the ini settings is applied on top.
        LoadIni()
        If German Then SetzeGerman() Else SetzeEnglisch()
        If var_UpdateCheck Then UpdateCheck()
        'Refresh und Neuladen nach änderungen der Sprach Konfiguration
        ViewDS.Text = "-----"
        ' Before any log is loaded the scroll range is 0 to 1; LadeFlugdaten widens it to the
        ' record count.
        HScrollBar1.Maximum = 1
        HScrollBar1.Minimum = 0
        If German Then
            ToolStripStatusLabel1.Text = " Kein Dateipfad! "
            Geschw.Text = "Standart  1x"
        Else
            ToolStripStatusLabel1.Text = " No file path! "
            Geschw.Text = "Default 1x"
        End If
        KMLtext.Top = 32
        KMLtext.Left = 16
        GPXtext.Top = 32
        GPXtext.Left = 16
        KMLGPXContainer.Left = 180
        'Skaliert das Bild in abhängigkeit die Auflösung des Monitors
        SetDeviceIndependentWindow(Me)
        ' Called after SetDeviceIndependentWindow so the controls are registered with their scaled
        ' positions and sizes.
        rs.FindAllControls(Me)
        Me.Update()
        Info.Show()
    End Sub
    Private Sub Haubtansicht_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        rs.ResizeAllControls(Me)

    End Sub
    Private Sub Haubtansicht_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        ' Keeps the window at least 1024 by 486 once the user finishes dragging.
        If Me.Width < 1024 Then Me.Width = 1024
        If Me.Height < 486 Then Me.Height = 486
        ' Keeps the confidentiality checkbox 50 pixels in from the right edge at any width.
        Chk_vertraulich.Left = Me.Width - Chk_vertraulich.Width - 50

        Me.Update()
        Me.Refresh()
    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        'Beenden der Anwendung
        Dim ret As String
        If German Then
            ret = MsgBox("Soll die Anwendung wirklich geschlossen werden?", vbQuestion + vbYesNo, "Anwendung beenden")
            If ret = vbYes Then Close()
        Else
            ret = MsgBox("Do you really want to close the application?", vbQuestion + vbYesNo, "Exit application")
            If ret = vbYes Then Close()
        End If
    End Sub
    ''' <summary>
    ''' Shows the record whose index in sLines equals the scroll value, so value 5 shows sLines(5).
    ''' Fields are read by fixed position from 0 to 19, and field 12 is only written to the debug
    ''' output. Any exception, such as a record with fewer than 20 fields, is swallowed, which can
    ''' leave some text boxes updated and others not.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Try
            HScrollBar1.Update()
            ' Index 0 of sLines is never displayed; values below 1 are raised to 1, which
            ' re-enters this handler once with the new value.
            If HScrollBar1.Value < 1 Then HScrollBar1.Value = 1
            akt_Satz = sLines(HScrollBar1.Value)
            Label111.Text = Format(HScrollBar1.Value, "######0")
            Label111.Update()
            Label114.Text = Format(HScrollBar1.Value, "#######0")
            Label114.Update()
            If Not akt_Satz = "" Then
                SatzArray = Split(akt_Satz, ",")
                If Not German Then
                    txt_Latitude.Text = SatzArray(0)
                    txt_Longitude.Text = SatzArray(1)
                    txt_Altitude.Text = SatzArray(2)
                    txt_ascent.Text = SatzArray(3)
                    txt_Speed.Text = SatzArray(4)
                    txt_distance.Text = SatzArray(5)
                    txt_maxaltitude.Text = SatzArray(6)
                    txt_maxascent.Text = SatzArray(7)
                    txt_maxspeed.Text = SatzArray(8)
                    txt_maxdistance.Text = SatzArray(9)
                    txt_time.Text = SatzArray(10)
                    ' Chars 1 to 10 of the UTC datetime field are taken as the date and chars 12
                    ' to 19 as the time, so a value shaped YYYY-MM-DD hh:mm:ss splits into
                    ' YYYY-MM-DD and hh:mm:ss.
                    Dim Datum As String = SatzArray(11)
                    txt_Date.Text = Microsoft.VisualBasic.Left(Datum, 10)
                    txt_dateTime.Text = Mid(Datum, 12, 8)
                    txt_NumberOfSat.Text = SatzArray(13)
                    txt_pressure.Text = SatzArray(14)
                    txt_temperature.Text = SatzArray(15)
                    txt_xangle.Text = SatzArray(16)
                    txt_yangle.Text = SatzArray(17)
                    txt_zangle.Text = SatzArray(18)
                    heading.Text = SatzArray(19)
                Else
                    ' Despite the header units, this German branch converts to metric: feet times
                    ' 0.3048 gives metres (100 ft gives 30.48) and mph times 1.609344 gives km/h
                    ' (60 mph gives 96.56).
                    txt_Latitude.Text = SatzArray(0)
                    txt_Longitude.Text = SatzArray(1)
                    txt_Altitude.Text = Format(Val(SatzArray(2)) * 0.3048, "###0.##")
                    txt_ascent.Text = Format(Val(SatzArray(3)) * 0.3048, "###0.##")
                    txt_Speed.Text = Format(Val(SatzArray(4)) * 1.609344, "#0.##")
                    txt_distance.Text = Format(Val(SatzArray(5)) * 0.3048, "###0.##")
                    txt_maxaltitude.Text = Format(Val(SatzArray(6)) * 0.3048, "###0.##")
                    txt_maxascent.Text = Format(Val(SatzArray(7)) * 0.3048, "###0.##")
                    txt_maxspeed.Text = Format(Val(SatzArray(8)) * 1.609344, "#0.##")
                    txt_maxdistance.Text = Format(Val(SatzArray(9)) * 0.3048, "###0.##")
                    txt_time.Text = SatzArray(10)
                    Dim Datum As String = SatzArray(11)
                    txt_Date.Text = Microsoft.VisualBasic.Left(Datum, 10)
                    txt_dateTime.Text = Mid(Datum, 12, 8)
                    txt_NumberOfSat.Text = SatzArray(13)
                    txt_pressure.Text = SatzArray(14)
                    ' Fahrenheit to Celsius: 68 F gives 5/9 * 36 = 20.
                    txt_temperature.Text = Format(5 / 9 * (Val(SatzArray(15)) - 32), "###.#")
                    txt_xangle.Text = SatzArray(16)
                    txt_yangle.Text = SatzArray(17)
                    txt_zangle.Text = SatzArray(18)
                    heading.Text = SatzArray(19)
                End If
                Me.Update()
                With BigMap.GMap1
                    ' The map moves only when both coordinates are non-zero. A zero value leaves the
                    ' map at its previous position.
                    If Val(txt_Longitude.Text) <> 0 And Val(txt_Latitude.Text) <> 0 Then
                        .Position = New PointLatLng(Val(txt_Latitude.Text), Val(txt_Longitude.Text))
                        .ShowCenter = False

                    End If
                    .Update()
                    Debug.WriteLine("Longitude : " & txt_Longitude.Text, "Latitude : " & txt_Latitude.Text)
                    Debug.WriteLine(SatzArray(5) & "   " & SatzArray(9) & "   " & SatzArray(12) & "   " & SatzArray(16))
                End With
            End If
        Catch
            Debug.WriteLine("")

        End Try
    End Sub
    ''' <summary>
    ''' Asks for a CSV file, reads it into LogDateiBehälter and the shared arrays, and enables or
    ''' disables every analysis button and menu item depending on whether the file carries the
    ''' expected header.
    ''' </summary>
    Private Sub LadeFlugdaten()
        LogDateiBehälter.Text = ""
        ' With no stored log path the dialog opens in the application's startup folder.
        If Logpfad = "" Then Logpfad = Application.StartupPath
        OpenFileDialog1.InitialDirectory = Logpfad
        ' Konfiguration des Dialogfensters
        If German Then
            OpenFileDialog1.Filter = "Flugdaten (*.csv)|*.csv"
        Else
            OpenFileDialog1.Filter = "fly data (*.csv)|*.csv"
        End If
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True

        ' Fenster anzeigen und die Auswahlmöglichkeit prüfen
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            ToolStripStatusLabel1.Text = ""
            Exit Sub
        End If
        'Prüfen ob eine CSV-Datei
        If OpenFileDialog1.FileName = "" Or UCase(Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, 4)) <> ".CSV" Then
            If German Then
                MsgBox("Ungültiges Dateiformat!" & vbCrLf & "Das Laden dieser Datei ist nicht möglich.")

            Else
                MsgBox("Invalid file format!" & vbCrLf & "It is not possible to load this file.")
            End If
            ToolStripStatusLabel1.Text = ""
            Chk_vertraulich.Enabled = False
            Exit Sub
        End If
        ToolStripStatusLabel1.Text = OpenFileDialog1.FileName
        Logfile = OpenFileDialog1.FileName
        Cursor = Cursors.WaitCursor
        LogDateiBehälter.Text = Nothing
        LogDateiBehälter.Tag = Logfile
        ToolStripStatusLabel1.Text = Logfile
        LogDateiBehälter.Text = GetFileContents(Logfile)
        LogDateiBehälter.Update()
        ' An upper-cased copy of the whole file, so the header search below ignores case on both
        ' sides.
        GesamteFlugDaten = UCase(LogDateiBehälter.Text)
        ViewDS.Text = "--------"

        'Prüfung ob die Datendatei Evvedex Log-Datei ist.!
        If InStr(GesamteFlugDaten, UCase("latitude,longitude,altitude(feet),ascent(feet),speed(mph),distance(feet),max_altitude(feet),max_ascent(feet),max_speed(mph),max_distance(feet),time(millisecond),datetime(utc),datetime(local),satellites,pressure(Pa),temperature(F)")) Then
            var_CSC = False
            SetRange.Enabled = True
            ToolStripButton3.Enabled = True
            ToolStripButton5.Enabled = True
            ToolStripButton4.Enabled = True
            ToolStripButton13.Enabled = True
            ToolStripButton15.Enabled = True
            ToolStripButton22.Enabled = True
            ToolStripButton11.Enabled = True
            ToolStripButton12.Enabled = True
            ToolStripButton14.Enabled = True
            ToolStripButton24.Enabled = True
            ToolStripButton25.Enabled = True
            ToolStripButton8.Enabled = True
            ToolStripButton18.Enabled = True
            StatistikSpeedToolStripMenuItem.Enabled = True
            StatistikStreckeToolStripMenuItem.Enabled = True
            DiagrammTemperaturToolStripMenuItem.Enabled = True
            DiagrammSatellitenToolStripMenuItem.Enabled = True
            DiagrammGesamtToolStripMenuItem.Enabled = True
            DiagrammLuftdruckToolStripMenuItem.Enabled = True
            DiagrammKopterDrehungToolStripMenuItem.Enabled = True
            StarteFluganimationToolStripMenuItem.Enabled = True
            PauseFluganimationToolStripMenuItem.Enabled = True
            BeendeFluiganimationToolStripMenuItem.Enabled = True
            BingHybridMapToolStripMenuItem1.Enabled = True
            '**********************************************************************************
            ' Logfile wird eingelesen und in das String sLines Array übertragen
            Try
                sLines = Nothing
                ReDim sLines(AnzahlDatensaetze)
                ' The lines are taken from the text box contents rather than re-read from disk; an
                ' exception here is ignored.
                sLines = GetTxTLines(LogDateiBehälter)
            Catch
            End Try
            '
            '***********************************************************************************
            '
            ' String LogZeilen wird von Daten gelöscht und dann Feldgröße neu dimensioniert.
            ' und die Daten aus sLines in LogZeilen kopiert
            Try
                LogZeilen = Nothing
                ReDim LogZeilen(UBound(sLines))
                LogZeilen = sLines
            Catch

            End Try
            ' Example: if sLines has an upper bound of 1001, AnzahlDatensaetze is 1000, and the
            ' scroll bar runs from 1 to 999 with 999 shown as the last record number.
            AnzahlDatensaetze = UBound(sLines) - 1
            Debug.WriteLine("Datensätze nach dem Laden = " & Format(AnzahlDatensaetze, "######0"))
            HScrollBar1.Minimum = 1
            HScrollBar1.Maximum = AnzahlDatensaetze - 1
            HScrollBar1.SmallChange = 1
            HScrollBar1.LargeChange = 10
            Label111.Text = "0"
            Label113.Text = Format(AnzahlDatensaetze - 1, "####0")
            Button1.Text = "1"
            Button2.Text = Format(AnzahlDatensaetze - 1, "#####0")
            ' The first record after index 0 is used to count columns and to take the log start
            ' time.
            akt_Satz = sLines(1)
            'Prüfen und Ermittlung wie viele Spalten vorgehanden sind.
            Spalten = UBound(Split(akt_Satz, ","))
            SatzArray = Nothing
            ReDim SatzArray(Spalten + 1)
            SatzArray = Split(akt_Satz, ",")
            'LogUhrzeit ermitteln:
            db_LogUhrzeit = ""
            ' Characters 12-13, 15-16 and 18-19 of the UTC datetime field become hh:mm:ss.
            db_LogUhrzeit = Mid(SatzArray(11), 12, 2)
            db_LogUhrzeit += ":" & Mid(SatzArray(11), 15, 2)
            db_LogUhrzeit += ":" & Mid(SatzArray(11), 18, 2)
            'Hier wird der erste gültige Satz für die Anzeige ausgegeben.
            For cnt As Long = 1 To AnzahlDatensaetze - 1
                akt_Satz = sLines(cnt)
                SatzArray = Split(akt_Satz, ",")
                If Not SatzArray(0) = "" Then
                    HScrollBar1.Value = cnt
                    HScrollBar1.Update()
                    Exit For
                Else
                    HScrollBar1.Value = 1
                End If

            Next cnt
            'max. Anzahl der Satelliten ermitteln.
            db_maxSats = ""
            ' Keeps the satellite count text with the largest numeric value; records with fewer
            ' than 14 fields are skipped. Numbers are compared with Val, so "9" against "12" keeps
            ' "12".
            For cnt As Long = 1 To AnzahlDatensaetze - 1
                Dim Felder() As String = Split(sLines(cnt), ",")
                If UBound(Felder) >= 13 AndAlso Val(Felder(13)) > Val(db_maxSats) Then db_maxSats = Felder(13)
            Next cnt
            ' Animation flags start in the same state the Pause button sets: not running, not
            ' stopped, paused.
            AniStop = False
            AniPause = True
            Animation = False

            Chk_vertraulich.Enabled = True
            KMLtext.Text = ""
            GPXtext.Text = ""
            LogDatum = ""
            ' Takes chars 1-4, 6-7 and 9-10 of the datetime, turning YYYY-MM-DD into YYYYMMDD.
            LogDatum = Microsoft.VisualBasic.Left(SatzArray(11), 4)
            LogDatum += Mid(SatzArray(11), 6, 2)
            LogDatum += Mid(SatzArray(11), 9, 2)
            '*******LogKennung erstellen und speichern
            DB_Kennzahl.Text = LogDatum & Microsoft.VisualBasic.Left(db_LogUhrzeit, 2) & Mid(db_LogUhrzeit, 4, 2) & Microsoft.VisualBasic.Right(db_LogUhrzeit, 2) & Format(AnzahlDatensaetze, "######0")
            db_Kennung = DB_Kennzahl.Text
            'Prüfung ob Daten Vorhanden sind
            If var_PruefenDB Then
                db_VisibleFlag = True
                Viewer.WindowState = FormWindowState.Minimized
                Viewer.Show()
                Viewer.ToolStripTextBox1.Text = db_Kennung
                ' db_VisibleFlag is held true only while Viewer is used for this lookup and is
                ' cleared again afterwards.
                db_IstVorhanden = Viewer.EvvedexDataGridView.RowCount > 0
                If Viewer.EvvedexDataGridView.RowCount > 0 Then
                    If German Then
                        ViewDS.Text = "vorhanden in DB"
                    Else
                        ViewDS.Text = "available in DB"
                    End If
                Else
                    If German Then
                        ViewDS.Text = "nicht in DB vorhanden"
                    Else
                        ViewDS.Text = "not available in DB"
                    End If
                End If
                Viewer.Close()
                Viewer.WindowState = FormWindowState.Normal
                db_VisibleFlag = False
            End If
            ' Direct lookup in the Access file beside the executable. OleDb binds the ?
            ' placeholder by position, so the parameter name does not matter. ExecuteScalar
            ' returns Nothing when no row has this Flugkennung, so db_IstVorhanden ends up true
            ' only if at least one row matches.
            If var_PruefenDB Then
                Dim dbfilename As String = IO.Path.Combine(Application.StartupPath, "AlbeTor.accdb")
                Dim dbhDatabase As New OleDbConnection
                Dim dbhSQL As New OleDbCommand
                dbhDatabase.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbfilename & ";"
                dbhSQL.Connection = dbhDatabase
                dbhDatabase.Open()
                dbhSQL.CommandText = "SELECT * FROM Evvedex WHERE Flugkennung=?"
                dbhSQL.Parameters.AddWithValue("@Flugkennung", db_Kennung)
                db_IstVorhanden = dbhSQL.ExecuteScalar() IsNot Nothing
                dbhDatabase.Close()
            End If

            db_VisibleFlag = False
            ' Setting 1 and then 2 always changes the value, so ValueChanged fires and refreshes
            ' the fields after HoleWerteDesLetztenDatensatz has replaced SatzArray with the last
            ' record. With a Maximum of 1 the value stays at 1, the record that
            ' HoleWerteDesLetztenDatensatz has just read.
            HScrollBar1.Value = 1
            ToolStripButton18.Enabled = True
            Cursor = Cursors.Default
            HoleWerteDesLetztenDatensatz()
            HScrollBar1.Value = Math.Min(2, HScrollBar1.Maximum)

        Else
            ' The header was not found: after the message, every analysis control enabled in the
            ' branch above is disabled again, so both lists must be kept in step when controls are
            ' added.
            If German Then
                MsgBox("Bei der ausgewählten Datei handelt es sich nicht um eine zulässige EVVEDEX Flugdatendatei " _
                & vbCrLf & "oder" & vbCrLf & "Flugdatei wurde nicht mit FPVLogAnalyser.exe umgewandelt." _
                & vbCrLf & "oder" & vbCrLf & "ausgewählte Datei wurde bereits anderweitig geöffnet!",
                        (MsgBoxStyle.Information + MsgBoxStyle.OkCancel),
                          "Formatfehler")
            Else
                MsgBox("The selected file is not a valid EVVEDEX flight data file. " _
                & vbCrLf & "or" & vbCrLf & "Flight file was not converted with FPVLogAnalyser. exe." _
                & vbCrLf & "or" & vbCrLf & "selected file has already been opened elsewhere!",
                       (MsgBoxStyle.Information + MsgBoxStyle.OkCancel),
                         "Format-Error")
            End If
            ToolStripButton18.Enabled = False
            ZeigeNoBericht = False
            Chk_vertraulich.Enabled = False
            ' Range buttons show 0 to mark that no record range is available.
            Button1.Text = "0"
            Button2.Text = "0"
            SetRange.Checked = False
            var_CSC = False
            SetRange.Enabled = False
            ToolStripButton3.Enabled = False
            ToolStripButton5.Enabled = False
            ToolStripButton4.Enabled = False
            ToolStripButton13.Enabled = False
            ToolStripButton15.Enabled = False
            ToolStripButton22.Enabled = False
            ToolStripButton11.Enabled = False
            ToolStripButton12.Enabled = False
            ToolStripButton14.Enabled = False
            ToolStripButton24.Enabled = False
            ToolStripButton25.Enabled = False
            ToolStripButton8.Enabled = False
            ToolStripButton18.Enabled = False
            StatistikSpeedToolStripMenuItem.Enabled = False
            StatistikStreckeToolStripMenuItem.Enabled = False
            DiagrammTemperaturToolStripMenuItem.Enabled = False
            DiagrammSatellitenToolStripMenuItem.Enabled = False
            DiagrammGesamtToolStripMenuItem.Enabled = False
            DiagrammLuftdruckToolStripMenuItem.Enabled = False
            DiagrammKopterDrehungToolStripMenuItem.Enabled = False
            StarteFluganimationToolStripMenuItem.Enabled = False
            PauseFluganimationToolStripMenuItem.Enabled = False
            BeendeFluiganimationToolStripMenuItem.Enabled = False
            BingHybridMapToolStripMenuItem1.Enabled = False
        End If
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Fills the shared summary values from the last record reachable by the scroll bar, index
    ''' AnzahlDatensaetze - 1. These are maximum height from field 7, maximum speed from field 8,
    ''' flight time from field 10, and the home point from fields 0 and 1. An empty line leaves the
    ''' previous values in place, and exceptions are swallowed.
    ''' </summary>
    Private Sub HoleWerteDesLetztenDatensatz()
        Try
            akt_Satz = sLines(AnzahlDatensaetze - 1)
            If Not akt_Satz = "" Then
                SatzArray = Split(akt_Satz, ",")
                If German Then
                    ' Feet to metres and mph to km/h, the same factors the scroll handler uses for
                    ' the German display.
                    db_maxHoehe = Format((Val(SatzArray(7)) * 0.3048), "###0.##")
                    db_maxSpeed = Format((Val(SatzArray(8)) * 1.609344), "#0.##")
                    ' Field 10 is milliseconds; dividing by 1000 and rounding with CLng gives
                    ' whole seconds, so 125400 gives 125.
                    Dim el As Long = CLng(Val(SatzArray(10)) / 1000)
                    Dim st As Long = 0 : Dim min As Long = 0 : Dim sec As Long = 0
                    db_FlugDauer = SecToTime(el, st, min, sec)
                    db_HomePointLatitude = SatzArray(0)
                    db_Homepointlongitude = SatzArray(1)
                Else
                    db_maxHoehe = SatzArray(7)
                    db_maxSpeed = SatzArray(8)
                    Dim el As Long = CLng(Val(SatzArray(10)) / 1000)
                    Dim st As Long = 0 : Dim min As Long = 0 : Dim sec As Long = 0
                    db_FlugDauer = SecToTime(el, st, min, sec)
                    db_HomePointLatitude = SatzArray(0)
                    db_Homepointlongitude = SatzArray(1)
                End If
            End If
        Catch
            Debug.WriteLine("")
        End Try
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        LadeFlugdaten()
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        LadeFlugdaten()
    End Sub
    Private Sub BingSatelitenMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BigMap.Show()
    End Sub
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Dim ret As String
        If German Then
            ret = MsgBox("Soll die Anwendung wirklich geschlossen werden?", vbQuestion + vbYesNo, "Anwendung beenden")
            If ret = vbYes Then Close()
        Else
            ret = MsgBox("Do you really want to close the application?", vbQuestion + vbYesNo, "Exit application")
            If ret = vbYes Then Close()
        End If
    End Sub
    ''' <summary>
    ''' Range buttons stay disabled while the animation runs and are enabled again by the Stop and
    ''' Pause handlers.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click, StarteFluganimationToolStripMenuItem.Click
        SetRange.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = False
        PlayFlugAnimation()
    End Sub
    ''' <summary>
    ''' Stop and Pause differ only in which of AniStop and AniPause is set. Both also clear
    ''' Animation.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click, BeendeFluiganimationToolStripMenuItem.Click
        'Animationen Anhalten
        SetRange.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        AniStop = True
        AniPause = False
        Animation = False
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click, PauseFluganimationToolStripMenuItem.Click
        'Animationen Pausieren
        SetRange.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        AniStop = False
        AniPause = True
        Animation = False
    End Sub
    ''' <summary>
    ''' Checking the box hides the coordinates and file path and masks the ID. Unchecking it shows
    ''' them again, with the flight ID db_Kennung back in DB_Kennzahl.
    ''' </summary>
    Private Sub Chk_vertraulich_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_vertraulich.CheckedChanged
        If Chk_vertraulich.Checked = False Then
            txt_Longitude.Visible = True
            txt_Latitude.Visible = True
            ToolStripStatusLabel1.Text = Logfile
            DB_Kennzahl.Text = db_Kennung

        Else
            txt_Longitude.Visible = False
            txt_Latitude.Visible = False
            ToolStripStatusLabel1.Text = ""
            DB_Kennzahl.Text = "##########"
        End If
    End Sub
    Private Sub BingHybridMapToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BingHybridMapToolStripMenuItem1.Click
        BigMap.Show()
    End Sub
    ''' <summary>
    ''' Copies the shown longitude to the map form each time the scroll handler sets it.
    ''' </summary>
    Private Sub txt_Longitude_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Longitude.TextChanged
        BigMap.Label222.Text = txt_Longitude.Text
        'Die Änderung der "Longitude" Texboxt der Haubtansicht wird hier weitergeleitet.
    End Sub
    Private Sub txt_Latitude_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Latitude.TextChanged
        BigMap.Label221.Text = txt_Latitude.Text
        'Die Änderung der "Latitude" Texboxt der Haubtansicht wird hier weitergeleitet.
    End Sub
    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        BigMap.Show()
        BigMap.BringToFront()
    End Sub
    Private Sub Lab_vel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BigMap.Visible Then BigMap.Label155.Text = Format(Val(txt_maxspeed.Text), "00.0")
    End Sub
    ''' <summary>
    ''' Updates the position label while the thumb is dragged; ValueChanged also sets this label and
    ''' Label111 when the value settles.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
        Label114.Text = Format(HScrollBar1.Value, "#######0")
        Label114.Update()
    End Sub
    Private Sub SchnellanalyseToolStripMenuItem1_Click(sender As Object, e As EventArgs)

        If AnzahlDatensaetze < 1 Then
            Exit Sub
        End If
    End Sub
    Private Sub ToolStripButton24_Click(sender As Object, e As EventArgs)

        If AnzahlDatensaetze > 1 Then
        Else
            If German Then
                MsgBox("Es wurde noch keine Logdatei geladen!", MsgBoxStyle.Information, "Funktionsaufruf fehlgeschlagen")

            Else
                MsgBox("No log file has been loaded yet!", MsgBoxStyle.Information, "Function call failed")

            End If
        End If

    End Sub
    ''' <summary>
    ''' Reads the time from SatzArray rather than from the text box. This works because the scroll
    ''' handler has already split the current record before it sets txt_time. The milliseconds are
    ''' converted to whole seconds for the map form's flight-time label.
    ''' </summary>
    Private Sub txt_time_TextChanged(sender As Object, e As EventArgs) Handles txt_time.TextChanged
        BigMap.Label8.Text = SecToTime(CLng(Val(SatzArray(10)) / 1000), 0, 0, 0)
        'Die Änderung der"Time" Zeit Label (Flugzeit) der Haubtansicht 
        'wird hier geprüft, umgerechnet und  weitergeleitet.
    End Sub
End Class
