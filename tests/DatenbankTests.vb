''' <summary>
''' The flight database: DBFormular stores a loaded flight with its map picture in AlbeTor.accdb,
''' refuses it a second time, slides its panel of found data, and turns text into bits and back.
''' </summary>
<Collection("Oberflaeche")>
Public Class DatenbankTests

    ''' <summary>Starts with no database in the program's folder, so the next opening makes it new.</summary>
    Public Shared Sub LoescheDatenbank()
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "AlbeTor.accdb"))
    End Sub

    ''' <summary>The stored flights, read back through the program's table adapter.</summary>
    Public Shared Function Gespeichert() As AlbeTorDataSet.EvvedexDataTable
        Dim Tabelle As New AlbeTorDataSet.EvvedexDataTable
        Call New AlbeTorDataSetTableAdapters.EvvedexTableAdapter().Fill(Tabelle)
        Return Tabelle
    End Function

    ''' <summary>How many files this process holds open on the database, as /proc lists them.</summary>
    Public Shared Function OffeneDatenbanken() As Integer
        Dim Suche As New ProcessStartInfo("find", "/proc/" & Process.GetCurrentProcess().Id & "/fd -lname *AlbeTor.accdb") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Return Process.Start(Suche).StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    ''' <summary>Loads a log of Anzahl records and stores it through DBFormular, map picture included.</summary>
    Public Shared Function Speichere(Anzahl As Integer) As List(Of String)
        Dim Pfad As String = SchreibeLog(Anzahl)
        LadeLog(Pfad)
        Return MitDialogen(Sub()
                               Haupt.ManuelleDatenEinpflegenToolStripMenuItem.PerformClick()
                               My.MyProject.Forms.DBFormular.Button1.PerformClick()
                               My.MyProject.Forms.DBFormular.Button3.PerformClick()
                           End Sub, "OK")
    End Function

    <Fact>
    Public Sub NeuerFlugMitPlatzhalternUndKarteZweimalGespeichertBleibtEiner()
        LoescheDatenbank()
        MAPpfad = IO.Path.GetTempPath()
        Dim Meldungen = Speichere(12)
        Assert.Equal({"Neuer Datensatz: Neuer Datensatz und MAP-Bild erfolgreich gespeichert!"}, Meldungen)
        Assert.True(IO.File.Exists(MAPpfad & "2018020308111112.PNG"))
        Dim Flug = Gespeichert().FindByFlugkennung("2018020308111112")
        Assert.Equal("Kein Flugort angegeben", Flug.FlugOrt)
        Assert.Equal("wurde nicht benötigt", Flug.AEStatus)
        Assert.Equal("Keine Probleme", Flug.Probleme)
        Assert.Equal("03.02.2018", Flug.FlugDatum)
        Assert.Equal("08:11:11", Flug.FlugUhrzeit)
        Assert.Equal("12", Flug.AnzahlDS)
        Assert.Equal("33", Flug.maxHoehe)
        Assert.Equal("17", Flug.maxSpeed)
        Assert.Equal("11", Flug.maxSats)
        Assert.Equal("00:00:11", Flug.FlugDauer)
        Assert.Equal("48.011", Flug.HPLatitude)
        Assert.Equal(MAPpfad & "2018020308111112.PNG", Flug.BildPfadName)
        Assert.StartsWith("LATITUDE,LONGITUDE,", Flug.Logdatei)
        Assert.Equal(UCase(IO.File.ReadAllText(Logfile)), Flug.Logdatei)

        Meldungen = MitDialogen(Sub()
                                    Haupt.ToolStripButton27.PerformClick()
                                    My.MyProject.Forms.DBFormular.TextBox1.Text = "Testwiese"
                                    My.MyProject.Forms.DBFormular.Button3.PerformClick()
                                End Sub, "OK")
        Assert.Equal({"Fehler: Diese Flugdaten wurden bereits In der Datenbank aufgenommen!" & vbNewLine & "Doppelte Einträge sind nicht zulässig."}, Meldungen)
        Assert.Equal(1, Gespeichert().Count)
        Assert.Equal("Kein Flugort angegeben", Gespeichert()(0).FlugOrt)

        ' A later log with fewer satellites keeps its own maximum. A flight of 400 ft fits maxHoehe, and
        ' with MAPpfad empty in AlbeTor.Ini its picture goes into the program's folder.
        Speichere(5)
        Assert.Equal("8", Gespeichert().FindByFlugkennung("201802030811115").maxSats)
        IO.File.WriteAllText(sAppPath & "\AlbeTor.Ini", "Sprache=True" & vbCrLf & "MAPpfad=" & vbCrLf)
        AufUI(Sub() LoadIni())
        Assert.Equal({"Neuer Datensatz: Neuer Datensatz und MAP-Bild erfolgreich gespeichert!"}, Speichere(41))
        Flug = Gespeichert().FindByFlugkennung("2018020308111141")
        Assert.Equal("121", Flug.maxHoehe)
        Assert.Equal(IO.Path.Combine(Application.StartupPath, "2018020308111141.PNG"), Flug.BildPfadName)
        Assert.True(IO.File.Exists(Flug.BildPfadName))
    End Sub

    <Fact>
    Public Sub AufEnglischZuLangAbgewiesenDannGespeichertDannGewarnt()
        LoescheDatenbank()
        LadeLog(SchreibeLog(9))
        Dim Meldungen As New List(Of String)
        Try
            AufUI(Sub() SetzeEnglisch())
            For Each AENr As String In {New String("7"c, 31), "AE-7", "AE-7"}
                Meldungen.AddRange(MitDialogen(Sub()
                                                   Haupt.ToolStripButton27.PerformClick()
                                                   My.MyProject.Forms.DBFormular.TextBox2.Text = AENr
                                                   My.MyProject.Forms.DBFormular.Button3.PerformClick()
                                               End Sub, "OK"))
            Next
        Finally
            AufUI(Sub() SetzeGerman())
        End Try
        ' AE-Nr holds 30 characters. No map was fetched, so the stored row brings the picture's error.
        Assert.StartsWith(": Object reference not set", Meldungen(1))
        Meldungen.RemoveAt(1)
        Assert.Equal({": Das Feld ist zu klein für die Datenmenge, die Sie hinzufügen wollten.",
                      "Error: These flight data have already been added To the database!" & vbNewLine & "Duplicate entries are Not allowed."}, Meldungen)
        Dim Flug = Gespeichert().Single()
        Assert.Equal("no data available", Flug.FlugOrt)
        Assert.Equal("AE-7", Flug.AENr)
        Assert.Equal("not required", Flug.AEStatus)
        Assert.Equal("2018-02-03", Flug.FlugDatum)
        Assert.Equal("No", Flug.problTempEvvedex)
    End Sub

    <Fact>
    Public Sub PanelGleitetEinUndAus()
        LadeLog(SchreibeLog(5))
        AufUI(Sub()
                  Dim Formular = My.MyProject.Forms.DBFormular
                  Haupt.ManuelleDatenEinpflegenToolStripMenuItem.PerformClick()
                  Formular.Button5.PerformClick()
                  Assert.Equal(10, Formular.Panel1.Left)
                  Assert.Equal("ermittelte Daten", Formular.Text)
                  Formular.Button4.PerformClick()
                  Assert.Equal(450, Formular.Panel1.Left)
                  Assert.Equal("manuelle Dateneingabe", Formular.Text)
                  Formular.Button2.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Public Sub TextWirdZuBitsUndZurueck()
        AufUI(Sub()
                  Dim Bits As String = My.MyProject.Forms.DBFormular.TextZuBinary("AB")
                  Assert.Equal("01000001 01000010", Bits)
                  Assert.Equal("AB", My.MyProject.Forms.DBFormular.BinaryZuText(Bits))
              End Sub)
    End Sub

End Class
