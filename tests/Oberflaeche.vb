Imports System.Threading

''' <summary>
''' Runs the program's forms on one thread with a message loop, as the program does, and answers the
''' modal dialogs (message boxes, file dialogs, the program's own dialogs) that a test's action opens.
''' </summary>
Public Module Oberflaeche

    Private Schleife As Control

    Public ReadOnly Property Haupt As Haubtansicht
        Get
            Return My.MyProject.Forms.Haubtansicht
        End Get
    End Property

    ''' <summary>Runs the action on the forms' thread; exceptions reach the test.</summary>
    Public Sub AufUI(Aktion As Action)
        If Schleife Is Nothing Then
            Dim Bereit As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    Schleife = New Control()
                                    Schleife.CreateControl()
                                    Bereit.Set()
                                    Application.Run()
                                End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            Bereit.WaitOne()
        End If
        Dim Fehler As Exception = Nothing
        Schleife.Invoke(Sub()
                            Try
                                Aktion()
                            Catch ex As Exception
                                Fehler = ex
                            End Try
                        End Sub)
        If Fehler IsNot Nothing Then Throw New Exception(Fehler.Message, Fehler)
    End Sub

    ''' <summary>
    ''' Runs the action on the forms' thread and answers each modal dialog it opens, in turn, with the
    ''' next answer: a String clicks the button of that text ("Datei:" and a path fills a file dialog and
    ''' opens it), an Action(Of Form) works the dialog itself. Gives back each dialog's texts.
    ''' </summary>
    Public Function MitDialogen(Aktion As Action, ParamArray Antworten() As Object) As List(Of String)
        Dim Texte As New List(Of String)
        Dim Offen As New Queue(Of Object)(Antworten)
        Dim Gesehen As New HashSet(Of Form)
        AufUI(Sub()
                  Dim Uhr As New Windows.Forms.Timer With {.Interval = 100}
                  AddHandler Uhr.Tick, Sub()
                                           For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                               If f.Modal AndAlso f.Visible AndAlso Gesehen.Add(f) Then
                                                   Dim Meldung = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                   Texte.Add(f.Text & ": " & If(Meldung IsNot Nothing, Meldung.GetValue(f), String.Join(" ", AlleControls(f).OfType(Of Label).Select(Function(l) l.Text))))
                                                   Beantworte(f, If(Offen.Count > 0, Offen.Dequeue(), "OK"))
                                               End If
                                           Next
                                       End Sub
                  Uhr.Start()
                  Try
                      Aktion()
                  Finally
                      Uhr.Dispose()
                  End Try
              End Sub)
        Return Texte
    End Function

    Private Sub Beantworte(Dialog As Form, Antwort As Object)
        If TypeOf Antwort Is Action(Of Form) Then
            DirectCast(Antwort, Action(Of Form))(Dialog)
            Exit Sub
        End If
        Dim Text As String = CStr(Antwort)
        If Text.StartsWith("Datei:") Then
            Dim Name As ComboBox = AlleControls(Dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            Name.Text = Text.Substring(6)
            Text = "Open"
        End If
        Dim Knopf As Button = AlleControls(Dialog).OfType(Of Button).FirstOrDefault(Function(b) String.Equals(b.Text.Replace("&", ""), Text, StringComparison.OrdinalIgnoreCase))
        If Knopf Is Nothing Then Dialog.Close() Else Knopf.PerformClick()
    End Sub

    ''' <summary>
    ''' Starts the main window once, with a settings file of its own in a new folder (sAppPath).
    ''' </summary>
    Public Sub StarteHaupt()
        AufUI(Sub()
                  If Haupt.Visible Then Exit Sub
                  sAppPath = IO.Path.Combine(IO.Path.GetTempPath(), "AlbeTorTest" & Guid.NewGuid().ToString("N"))
                  IO.Directory.CreateDirectory(sAppPath)
                  IO.File.WriteAllText(sAppPath & "\AlbeTor.Ini", "Sprache=True" & vbCrLf)
                  Haupt.Show()
              End Sub)
    End Sub

    ''' <summary>
    ''' Writes a flight log of Anzahl records to a new file: record i has latitude 48 + i/1000,
    ''' longitude 11 + i/1000, altitude 100 + 10i ft, ascent 10i ft, speed i mph, distance 5i ft,
    ''' time 1000i ms, UTC time 08:11:(10 + i) on 2018-02-03, 4 + (i Mod 8) satellites, pressure
    ''' 101000 + i Pa, temperature 60 + i F, angles i, -i, 2i and heading 10i.
    ''' </summary>
    Public Function SchreibeLog(Anzahl As Integer) As String
        Dim Text As New Text.StringBuilder("latitude,longitude,altitude(feet),ascent(feet),speed(mph),distance(feet),max_altitude(feet),max_ascent(feet),max_speed(mph),max_distance(feet),time(millisecond),datetime(utc),datetime(local),satellites,pressure(Pa),temperature(F),x_angle,y_angle,z_angle,heading" & vbCrLf)
        For i As Integer = 1 To Anzahl
            Text.AppendLine(String.Join(",", Str(48 + i / 1000).Trim(), Str(11 + i / 1000).Trim(), 100 + 10 * i, 10 * i, i, 5 * i, 100 + 10 * i, 10 * i, i, 5 * i, 1000 * i,
                                        "2018-02-03 08:11:" & Format(10 + i, "00"), "2018-02-03 09:11:" & Format(10 + i, "00"), 4 + (i Mod 8), 101000 + i, 60 + i, i, -i, 2 * i, 10 * i))
        Next
        Dim Pfad As String = IO.Path.Combine(IO.Path.GetTempPath(), "Flug" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".csv")
        IO.File.WriteAllText(Pfad, Text.ToString())
        Return Pfad
    End Function

    ''' <summary>Starts the main window if need be and loads the log through Datei > Laden.</summary>
    Public Function LadeLog(Pfad As String) As List(Of String)
        StarteHaupt()
        Return MitDialogen(Sub() Haupt.ToolStripMenuItem2.PerformClick(), "Datei:" & Pfad)
    End Function

    Public Function AlleControls(Wurzel As Control) As IEnumerable(Of Control)
        Return Wurzel.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AlleControls(c)))
    End Function

End Module
