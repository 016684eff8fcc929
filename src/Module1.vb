''' <summary>
''' The program's shared state: the loaded log, the current record, the flight's summary values for
''' the database, the replay flags and the settings that LoadIni reads from AlbeTor.Ini, with the
''' helpers every form calls.
''' </summary>
Module Module1

    ' The program's folder, where AlbeTor.Ini and AlbeTor.accdb stand.
    Public sAppPath As String = Application.StartupPath

    ' The loaded log: sLines and LogZeilen hold its lines (row 0 the header), akt_Satz the current
    ' line and SatzArray its 20 fields.
    Public sLines() As String
    Public LogZeilen() As String
    Public akt_Satz As String = ""
    Public SatzArray(19) As String
    Public AnzahlDatensaetze As Long = 0
    Public Spalten As Long = 0
    Public GesamteFlugDaten As String = ""
    Public Logfile As String = ""
    Public LogDatum As String = ""

    Public German As Boolean = True

    ' Folders for logs, KML/GPX exports and map pictures.
    Public Logpfad As String = ""
    Public KMLGPXpfad As String = ""
    Public MAPpfad As String = ""

    ' The flight's values for the database.
    Public db_Kennung As String = ""
    Public db_LogUhrzeit As String = ""
    Public db_maxSats As String = ""
    Public db_maxSpeed As String = ""
    Public db_maxHoehe As String = ""
    Public db_FlugDauer As String = ""
    Public db_HomePointLatitude As String = ""
    Public db_Homepointlongitude As String = ""
    Public db_VisibleFlag As Boolean = False
    Public db_IstVorhanden As Boolean = False
    ' True while Viewer is shown to load a stored flight into the main window.
    Public LADB As Boolean = False

    ' Replay: Animation while it runs, AniPause and AniStop to hold and end it, var_Step records a step.
    Public Animation As Boolean = False
    Public AniStop As Boolean = False
    Public AniPause As Boolean = True
    Public var_Step As Integer = 1

    Public var_CSC As Boolean = False
    Public ZeigeNoBericht As Boolean = False
    Public var_merkeHoehe As Double = 0
    Public var_merkeSatelliten As Double = 0

    ' Settings read by LoadIni, with the values a first start offers.
    Public var_GE_MaxHoehe As String = "120"
    Public var_EN_MaxHoehe As String = "400"
    Public var_GE_maxTemp As String = "60"
    Public var_EN_maxTemp As String = "140"
    Public var_minSatelliten As String = "6"
    Public var_mph As String = "1.609344"
    Public var_feet As String = "0.3048"
    Public var_fahr As String = "-17.7778"
    Public var_StandartMap As String = "0"
    Public var_HomePoint As Boolean = True
    Public var_LandePunkt As Boolean = True
    Public var_Speed As Boolean = True
    Public var_FlugHoehe As Boolean = True
    Public var_Flugsymbole As String = "0"
    Public var_UpdateCheck As Boolean = False
    Public var_PruefenDB As Boolean = False
    Public var_VGFarbIndex As Integer = 0
    Public var_transparent As Boolean = True
    Public var_Farbe As Integer = 1
    Public var_VorzugsKarteIndex As Integer = 0

    ' The temperature limit in the unit of the language shown, as in txt_temperature_TextChanged.
    Public ReadOnly Property var_maxtemp As Double
        Get
            Return Val(If(German, var_GE_maxTemp, var_EN_maxTemp))
        End Get
    End Property

    ''' <summary>
    ''' Seconds as hh:mm:ss; a fraction of a second is ignored. The parts are handed back too.
    ''' </summary>
    Function SecToTime(ByVal Sekunden As Double, Optional ByRef Stunden As Long = 0, Optional ByRef Minuten As Long = 0, Optional ByRef Sek As Long = 0) As String
        Dim ganz As Long = CLng(Int(Sekunden))
        Stunden = ganz \ 3600
        Minuten = (ganz Mod 3600) \ 60
        Sek = ganz Mod 60
        Return Format(Stunden, "00") & ":" & Format(Minuten, "00") & ":" & Format(Sek, "00")
    End Function

    ''' <summary>
    ''' The lines of the text box that holds the log, row 0 the header.
    ''' </summary>
    Function GetTxTLines(ByVal Behaelter As TextBox) As String()
        Return Split(Replace(Behaelter.Text, vbCrLf, vbLf), vbLf)
    End Function

    Function GetFileContents(ByVal FullPath As String) As String
        Return IO.File.ReadAllText(FullPath)
    End Function

    Function FileExists(ByVal FullPath As String) As Boolean
        Return IO.File.Exists(FullPath)
    End Function

    ''' <summary>
    ''' The file name of a path, with its extension when MitExtension is True.
    ''' </summary>
    Function FileOnly(ByVal FullPath As String, ByVal MitExtension As Boolean) As String
        Dim Name As String = Mid(FullPath, InStrRev(Replace(FullPath, "/", "\"), "\") + 1)
        If Not MitExtension AndAlso InStrRev(Name, ".") > 0 Then Name = Microsoft.VisualBasic.Left(Name, InStrRev(Name, ".") - 1)
        Return Name
    End Function

    ''' <summary>
    ''' Shrinks a window that is larger than the screen's working area to fit it, and centres it.
    ''' </summary>
    Sub SetDeviceIndependentWindow(ByVal Fenster As Form)
        Dim Bereich As Rectangle = Screen.FromControl(Fenster).WorkingArea
        Dim Faktor As Single = Math.Min(1.0F, Math.Min(CSng(Bereich.Width / Fenster.Width), CSng(Bereich.Height / Fenster.Height)))
        If Faktor < 1.0F Then Fenster.Scale(New SizeF(Faktor, Faktor))
        Fenster.Location = New Point(Bereich.Left + (Bereich.Width - Fenster.Width) \ 2, Bereich.Top + (Bereich.Height - Fenster.Height) \ 2)
    End Sub

    ''' <summary>
    ''' Replays the flight: steps the scroll bar by var_Step records from the current record to the
    ''' end (in range mode between Button1's and Button2's record) until pause or stop is pressed.
    ''' After a stop it starts again from the first record.
    ''' </summary>
    Sub PlayFlugAnimation()
        With Haubtansicht
            Dim Anfang As Long = .HScrollBar1.Minimum
            Dim Ende As Long = .HScrollBar1.Maximum
            If .SetRange.Checked Then
                Anfang = Val(.Button1.Text)
                Ende = Val(.Button2.Text)
            End If
            If AniStop Or .HScrollBar1.Value < Anfang Or .HScrollBar1.Value >= Ende Then .HScrollBar1.Value = Anfang
            AniStop = False
            AniPause = False
            Animation = True
            Do While Animation AndAlso .HScrollBar1.Value + var_Step <= Ende
                .HScrollBar1.Value += var_Step
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            Animation = False
            .SetRange.Enabled = True
            .Button1.Enabled = True
            .Button2.Enabled = True
        End With
    End Sub

End Module
