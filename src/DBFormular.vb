' Collects the data for one flight and stores it as a single row in the Evvedex table of an Access
' database. Load prefills the measured values from shared module fields (db_Kennung, db_maxSats
' and others), and the user adds the rest. Button1 captures the BigMap form into PictureBox1.
' Button3 fills empty fields with defaults in the current language, inserts the row, saves the
' captured map as a PNG named after the flight identifier, and then closes the form. Button4 and
' Button5 slide Panel1 to switch between the manual-entry view and the acquired-data view.
Imports System.Data.OleDb
Imports System.IO
Public Class DBFormular
    ''' <summary>
    ''' Runs the whole save. It fills in defaults, inserts the row, saves the image only if the
    ''' insert succeeded, and closes the form on every path.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If German Then
            ' Defaults are written back into the controls, so the stored text and the form match.
            ' TextBox4, the flight identifier, gets no default.
            If TextBox1.Text = "" Then TextBox1.Text = "Kein Flugort angegeben" ' Leer abfangen
            If ComboBox1.Text = "" Then ComboBox1.Text = "wurde nicht benötigt"
            If TextBox2.Text = "" Then TextBox2.Text = "unbekannt"
            If ComboBox3.Text = "" Then ComboBox3.Text = "Keine Daten"
            If ComboBox2.Text = "" Then ComboBox2.Text = "Keine Wetterdaten"
            If TextBox13.Text = "" Then TextBox13.Text = "Keine Besonderheiten"
            If ComboBox4.Text = "" Then ComboBox4.Text = "Keine Probleme"
            If TextBox11.Text = "" Then TextBox11.Text = "Keine Bemerkungen"
            If TextBox5.Text = "" Then TextBox5.Text = "Keine Daten"
            If TextBox30.Text = "" Then TextBox30.Text = "Nein"
            If TextBox10.Text = "" Then TextBox10.Text = "Keine Angaben"
            If TextBox36.Text = "" Then TextBox36.Text = "Keine Angaben"
        Else

            ' Same fields as the German branch. Only the German flag picks which texts are
            ' written.
            If TextBox1.Text = "" Then TextBox1.Text = "no data available" ' Leer abfangen
            If ComboBox1.Text = "" Then ComboBox1.Text = "not required"
            If TextBox2.Text = "" Then TextBox2.Text = "no data available"
            If ComboBox3.Text = "" Then ComboBox3.Text = "no data available"
            If ComboBox2.Text = "" Then ComboBox2.Text = "no data available"
            If TextBox13.Text = "" Then TextBox13.Text = "no special features"
            If ComboBox4.Text = "" Then ComboBox4.Text = "no problems"
            If TextBox11.Text = "" Then TextBox11.Text = "no remarks"
            If TextBox5.Text = "" Then TextBox5.Text = "unknown"
            If TextBox30.Text = "" Then TextBox30.Text = "No"
            If TextBox10.Text = "" Then TextBox10.Text = "unknown"
            If TextBox36.Text = "" Then TextBox36.Text = "unknown"
        End If


        Dim Flugort As String = TextBox1.Text
        Dim AEStatus As String = ComboBox1.Text
        Dim AENr As String = TextBox2.Text
        Dim Aufstiegsgrund As String = ComboBox3.Text
        Dim Wetter As String = ComboBox2.Text

        Dim KopterSNr As String = TextBox5.Text
        Dim Besonderheit As String = TextBox13.Text
        Dim Probleme As String = ComboBox4.Text
        Dim Flugkennung As String = TextBox4.Text
        Dim Bemerkung As String = TextBox11.Text

        ' Val reads the leading number and Int floors it. For example, "123.7 m" gives 123.7, then
        ' 123, formatted "123". Val stops at a comma, so "12,5" gives "12", and empty text gives
        ' "0".
        Dim maxHoehe As String = Format(Int(Val(TextBox19.Text)), "#0")
        Dim maxSpeed As String = Format(Int(Val(TextBox18.Text)), "#0")
        Dim FlugDauer As String = TextBox12.Text
        Dim MaxSats As String = TextBox21.Text

        Dim HPLatitude As String = TextBox26.Text ' gps-Daten bei Start
        Dim HPLongitude As String = TextBox27.Text

        Dim ViewerVers As String = TextBox15.Text
        Dim FPVVers As String = TextBox14.Text
        Dim FlugDatum As String = TextBox16.Text
        Dim FlugUhrzeit As String = TextBox3.Text


        Dim LogPfad As String = Logfile
        Dim LogName As String = FileOnly(Logfile, True)
        ' Must stay built the same way as the save path in the image step, or the stored path will
        ' not point at the PNG. MAPpfad is concatenated directly, so it needs its own trailing
        ' separator.
        Dim MAPpfadName As String = MAPpfad & TextBox4.Text & ".PNG"
        Dim ProblTempEvvedex As String = TextBox30.Text
        Dim LogDatei As String = GesamteFlugDaten
        ' With "#####0", 1234 gives "1234" and 0 still gives "0".
        Dim AnzahlDS As String = Format(AnzahlDatensaetze, "#####0")


        ' Stays 0 if the insert throws, and that skips the image save below.
        Dim Anz As Int32
        Dim RowSource As Integer
        ' The database file is expected in the application's startup directory. Opening it needs
        ' the ACE 12.0 OLE DB provider.
        Dim dbfilename As String = Path.Combine(Application.StartupPath, "AlbeTor.accdb")
        Dim Fl_DB_Connection As New OleDbConnection
        Dim Fl_DB_Command As New OleDbCommand


        Try
            ' Öffnen der Datenbank und Einfügen des Datensatzes in die Datenbank
            Fl_DB_Connection.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source=" & dbfilename & ";"

            Fl_DB_Command.Connection = Fl_DB_Connection
            ' This SELECT text is replaced before any execute call, so it never runs.
            Fl_DB_Command.CommandText = "SELECT * FROM Evvedex;"
            Fl_DB_Connection.Open()

            ' OleDb binds the ? placeholders by position and ignores the parameter names. The
            ' order of the Parameters calls below must match this column list, which has 26
            ' columns and 26 placeholders.
            Fl_DB_Command.CommandText = "INSERT INTO Evvedex (FlugOrt, AEStatus, AENr, Aufstiegsgrund, Wetter , KopterSNr, Besonderheit, Probleme, Flugkennung, Bemerkung, AnzahlDS, maxHoehe, maxSpeed, maxSats, Flugdauer, HPLatitude, HPLongitude, ViewerVers, FPVVers, FlugDatum, FlugUhrzeit, LogPfad, LogName, BildPfadName, problTempEvvedex, LogDatei) " &
            "Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Fl_DB_Command.Parameters.AddWithValue("@FlugOrt", Flugort)
            Fl_DB_Command.Parameters.AddWithValue("@AEStatus", AEStatus)
            Fl_DB_Command.Parameters.AddWithValue("@AENr", AENr)
            Fl_DB_Command.Parameters.AddWithValue("@Aufstiegsgrund", Aufstiegsgrund)
            Fl_DB_Command.Parameters.AddWithValue("@Wetter", Wetter)
            Fl_DB_Command.Parameters.AddWithValue("@KopterSNr", KopterSNr)
            Fl_DB_Command.Parameters.AddWithValue("@Besonderheit", Besonderheit)
            Fl_DB_Command.Parameters.AddWithValue("@Probleme", Probleme)
            Fl_DB_Command.Parameters.AddWithValue("@Flugkennung", Flugkennung)
            Fl_DB_Command.Parameters.AddWithValue("@Bemerkung", Bemerkung)
            Fl_DB_Command.Parameters.AddWithValue("@AnzahlDS", AnzahlDS)
            Fl_DB_Command.Parameters.AddWithValue("@maxHoehe", maxHoehe)
            Fl_DB_Command.Parameters.AddWithValue("@maxSpeed", maxSpeed)
            Fl_DB_Command.Parameters.AddWithValue("@maxSats", MaxSats)
            Fl_DB_Command.Parameters.AddWithValue("@Flugdauer", FlugDauer)
            Fl_DB_Command.Parameters.AddWithValue("@HPLatitude", HPLatitude)
            Fl_DB_Command.Parameters.AddWithValue("@HPLongitude", HPLongitude)
            Fl_DB_Command.Parameters.AddWithValue("@ViewerVers", ViewerVers)
            Fl_DB_Command.Parameters.AddWithValue("@FPVVers", FPVVers)
            Fl_DB_Command.Parameters.AddWithValue("@FlugDatum", FlugDatum)
            Fl_DB_Command.Parameters.AddWithValue("@FlugUhrzeit", FlugUhrzeit)
            Fl_DB_Command.Parameters.AddWithValue("@LogPfad", LogPfad)
            Fl_DB_Command.Parameters.AddWithValue("@LogName", LogName)
            Fl_DB_Command.Parameters.AddWithValue("@BildPfadName", MAPpfadName)
            Fl_DB_Command.Parameters.AddWithValue("@problTempEvvedex", ProblTempEvvedex)
            ' Typed explicitly as LongVarWChar so the possibly long log text goes in as long text.
            ' A Nothing value is stored as an empty string.
            Fl_DB_Command.Parameters.Add("@LogDatei", OleDbType.LongVarWChar).Value = If(LogDatei, "")
            ' Returns the number of inserted rows, which is 1 on success.
            Anz = Fl_DB_Command.ExecuteNonQuery
            RowSource = Fl_DB_Command.UpdatedRowSource
        Catch ex As Exception
            Debug.WriteLine(ex.Message)
            ' A duplicate is recognised only by "Prim" appearing in the provider's message text.
            ' InStr returns a position, and any nonzero position counts as True. Every other error
            ' shows its raw message.
            If InStr(ex.Message, "Prim") Then
                If German Then
                    MessageBox.Show("Diese Flugdaten wurden bereits In der Datenbank aufgenommen!" & vbNewLine & "Doppelte Einträge sind nicht zulässig.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("These flight data have already been added To the database!" & vbNewLine & "Duplicate entries are Not allowed.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show(ex.Message)
            End If

        End Try
        ' Outside the Try, so it runs after both success and failure.
        Fl_DB_Connection.Close()

        ' True only when the insert completed. A failed or duplicate insert stores no image.
        If Anz > 0 Then ' neuen datensatz gefunden Bild speichern

            If German Then
                '   neuen datensatz gefunden Bild speichern
                Try
                    ' If no map was fetched, Image is Nothing and the Catch shows the error instead of
                    ' the status text and the message. The row stays stored.
                    PictureBox1.Image.Save(MAPpfad & TextBox4.Text & ".PNG", System.Drawing.Imaging.ImageFormat.Png)
                    ' The main form's status only changes after the image was written.
                    Haubtansicht.ViewDS.Text = "vorhanden in DB"
                    MessageBox.Show("Neuer Datensatz und MAP-Bild erfolgreich gespeichert!", "Neuer Datensatz", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

            Else

                Try
                    PictureBox1.Image.Save(MAPpfad & TextBox4.Text & ".PNG", System.Drawing.Imaging.ImageFormat.Png)
                    Haubtansicht.ViewDS.Text = "available in DB"
                    MessageBox.Show("New data Set And MAP image successfully saved!", "New record", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

            End If

        Else ' kein Datensatz gefunden

        End If
        ' Closes even after a failed insert, so the typed entries are discarded.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Encodes the text as ASCII, writes each byte as 8 binary digits and separates them with
    ''' spaces. For example, "AB" gives "01000001 01000010". Characters outside ASCII become the
    ''' byte of '?'. The input must not be empty, because trimming the trailing space uses Substring
    ''' with length - 1.
    ''' </summary>
    Public Function TextZuBinary(txt As String)
        'Text in das Binärformat umwandeln.
        Dim Ergebnis As String = Nothing

        Dim b As New System.Text.StringBuilder

        For Each ein_byte As Byte In System.Text.Encoding.ASCII.GetBytes(txt)
            b.Append(Convert.ToString(ein_byte, 2).PadLeft(8, "0"c))
            b.Append(" ")
        Next

        ' Drops the last appended space.
        Ergebnis = b.ToString.Substring(0, b.ToString.Length - 1)

        Return Ergebnis
    End Function

    ''' <summary>
    ''' Reverses TextZuBinary.
    ''' </summary>
    Public Function BinaryZuText(txt As String)
        'Binärdaten in den Text umwandeln.
        Dim Ergebnis As String = Nothing

        ' Every character except 0 and 1 is removed, so the separating spaces do not matter.
        Dim cs = System.Text.RegularExpressions.Regex.Replace(txt, "[^01]", "")
        ' The upper bound is length/8 - 1. For example, 16 digits give bound 1, which means two
        ' bytes, decoding to "AB". The digit count should be a multiple of 8, because CInt rounds
        ' the fraction and each byte reads a full 8-digit slice.
        Dim bytes(CInt(cs.Length / 8 - 1)) As Byte

        For i As Integer = 0 To bytes.Length - 1
            bytes(i) = Convert.ToByte(cs.Substring(i * 8, 8), 2)
        Next

        ' Byte values above 127 decode as '?' under ASCII.
        Ergebnis = System.Text.Encoding.ASCII.GetString(bytes)

        Return Ergebnis
    End Function
    ''' <summary>
    ''' Shows the running assembly's version and fills the read-only fields from the shared db_
    ''' values set before the form opens.
    ''' </summary>
    Private Sub DBFormular_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim _assembly As System.Reflection.AssemblyName = System.Reflection.Assembly.GetExecutingAssembly.GetName
        Dim _Versionstring As String = _assembly.Version.ToString
        TextBox15.Text = _Versionstring
        ' Text erzeugen


        TextBox4.Text = db_Kennung ' Text erzeugen
        If German Then

            ' Reads db_Kennung as four year digits, then two month digits, then two day digits.
            ' German shows day.month.year. The other branch shows year-month-day.
            TextBox16.Text = Mid(db_Kennung, 7, 2) & "." & Mid(db_Kennung, 5, 2) & "." & Microsoft.VisualBasic.Left(db_Kennung, 4)

        Else

            TextBox16.Text = Microsoft.VisualBasic.Left(db_Kennung, 4) & "-" & Mid(db_Kennung, 5, 2) & "-" & Mid(db_Kennung, 7, 2)

        End If

        ' Button3 later reads these controls back, so the stored row carries whatever is displayed
        ' here.
        TextBox3.Text = db_LogUhrzeit

        TextBox21.Text = db_maxSats
        TextBox18.Text = db_maxSpeed
        TextBox19.Text = db_maxHoehe
        TextBox12.Text = db_FlugDauer
        TextBox26.Text = db_HomePointLatitude
        TextBox27.Text = db_Homepointlongitude
        TextBox10.Text = MAPpfad
        TextBox36.Text = Logpfad
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Also fires when Load assigns db_Kennung, so a '#' in the prefilled identifier warns as soon
    ''' as the form opens. It only warns and never blocks the save.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        If German Then
            ' InStr returns 0 when '#' is absent, and 0 converts to False.
            If InStr(TextBox4.Text, "#") Then
                MessageBox.Show("Unerlaubte Zeichen In der Flugkennung" & vbNewLine & "Vermutlich wurde die Option 'Daten ausblenden' aktiviert.", "Eingabefehler", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            If InStr(TextBox4.Text, "#") Then
                MessageBox.Show("Illegal characters in flight detection" & vbNewLine & "Probably the option' Hide data' has been activated.", "input errors", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves Panel1 left one pixel per step from 450 down to 10 to produce a sliding effect. The
    ''' loop ends with Left = 10.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If German Then
            Me.Text = "ermittelte Daten"
        Else
            Me.Text = "acquired data"
        End If

        Dim i As Integer = 0
        For i = 450 To 10 Step -1
            Panel1.Left = i
            If i < 10 Then
                i = 10
                Panel1.Left = i
                Exit For
            End If
        Next i


    End Sub

    ''' <summary>
    ''' The mirror of Button5. It slides Panel1 from 10 out to 450.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If German Then
            Me.Text = "manuelle Dateneingabe"
        Else
            Me.Text = "manual data entry"
        End If
        Dim i As Integer = 0

        For i = 10 To 450 Step 1

            Panel1.Left = i
            If i > 450 Then
                i = 450
                Panel1.Left = i
                Exit For
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Builds the map image that Button3 later saves as the PNG.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        BigMap.Show()
        ' Puts the main view's scroll position at the middle record. For example, 301 records give
        ' 150.5, which CInt rounds to 150.
        Haubtansicht.HScrollBar1.Value = CInt(AnzahlDatensaetze / 2) ' In der Mitte der Flugstrecke positionieren

        ' These lines toggle rather than set, so whether the crosshair appears in the capture
        ' depends on its state before the click.
        BigMap.Fadenkreuz_h.Visible = Not BigMap.Fadenkreuz_h.Visible ' Fadenkreuz horizontal ein/aus
        BigMap.Fadenkreuz_v.Visible = Not BigMap.Fadenkreuz_v.Visible ' Fadenkreuz vertikal ein/aus

        Dim bm As New Bitmap(BigMap.Bounds.Width, BigMap.Bounds.Height)
        ' Renders the whole BigMap form, including its crosshair, into the bitmap.
        BigMap.DrawToBitmap(bm, New Rectangle(0, 0, BigMap.Width, BigMap.Height))


        ' The previous bitmap is disposed before it is replaced, so repeated clicks do not keep
        ' old images alive.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = bm
    End Sub

    Private Sub Button3_DragLeave(sender As Object, e As EventArgs) Handles Button3.DragLeave

    End Sub
End Class
