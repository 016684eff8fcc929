''' <summary>
''' The database viewer: lists and searches the stored flights, shows a flight's fields, log and map
''' picture, saves its log as CSV, loads it into the main window and answers the existence check.
''' </summary>
<Collection("Oberflaeche")>
Public Class ViewerTests

    ' Stores the flights 2018020308111112 (12 records) and 201802030811119 (9 records).
    Private Sub ZweiFluege()
        ' The database is cleared first, so the viewer holds exactly these two flights and the row
        ' counts below are exact.
        DatenbankTests.LoescheDatenbank()
        ' The test appends the file name straight to MAPpfad, which works because GetTempPath ends
        ' with a directory separator.
        MAPpfad = IO.Path.GetTempPath()
        DatenbankTests.Speichere(12)
        DatenbankTests.Speichere(9)
    End Sub

    <Fact>
    Public Sub ListeSuchtZeigtFlugUndBildUndSpeichertCsvDasWiederLaedt()
        ZweiFluege()
        ' A fresh GUID in "N" format gives a file name that cannot collide with an earlier run.
        Dim Ziel As String = IO.Path.Combine(IO.Path.GetTempPath(), "DB" & Guid.NewGuid().ToString("N") & ".csv")
        ' Handed to MitDialogen as the dialog handler: it types Ziel into the editable combo box
        ' of the save dialog and clicks Save, with the mnemonic "&" stripped before comparing.
        Dim Speichern As Action(Of Form) = Sub(Dialog)
                                               AlleControls(Dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Ziel
                                               AlleControls(Dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                                           End Sub
        Dim Meldungen = MitDialogen(Sub()
                                        Haupt.ToolStripButton8.PerformClick()
                                        Dim V = My.MyProject.Forms.Viewer
                                        ' Both stored flights are listed, and Label3 shows the
                                        ' same count as text.
                                        Assert.Equal(2, V.EvvedexDataGridView.RowCount)
                                        Assert.Equal("2", V.Label3.Text)
                                        ' The quote and percent sign must match literally, so this
                                        ' search yields zero rows instead of every row or an
                                        ' error.
                                        V.ToolStripTextBox1.Text = "1'%"
                                        Assert.Equal(0, V.EvvedexDataGridView.RowCount)
                                        ' Only 2018020308111112 contains "11112", so one row
                                        ' remains and its fields fill the text boxes.
                                        V.ToolStripTextBox1.Text = "11112"
                                        Assert.Equal(1, V.EvvedexDataGridView.RowCount)
                                        Assert.Equal("1", V.Label3.Text)
                                        Assert.Equal("2018020308111112", V.FlugkennungTextBox.Text)
                                        Assert.Equal("Kein Flugort angegeben", V.FlugOrtTextBox.Text)
                                        ' The stored log comes back as CSV text that starts with
                                        ' its header line.
                                        Assert.StartsWith("LATITUDE,LONGITUDE,", V.LogdateiTextBox.Text)
                                        V.Button3.PerformClick()
                                        Assert.NotNull(V.PictureBox1.Image)
                                        ' The CSV written here to Ziel is loaded back into the
                                        ' main window at the end of the test.
                                        V.Button4.PerformClick()
                                        V.ToolStripTextBox1.Text = ""
                                        Assert.Equal(2, V.EvvedexDataGridView.RowCount)
                                        ' Moving the current cell to the second row makes the
                                        ' detail fields follow that flight.
                                        V.EvvedexDataGridView.CurrentCell = V.EvvedexDataGridView.Rows(1).Cells(0)
                                        Assert.Equal("201802030811119", V.FlugkennungTextBox.Text)
                                        ' With the picture file gone, the next Button3 click has
                                        ' to report the error asserted after the dialogs.
                                        IO.File.Delete(MAPpfad & "201802030811119.PNG")
                                        V.Button3.PerformClick()
                                        ' A search with a later row selected, and one that finds nothing.
                                        V.ToolStripTextBox1.Text = "11112"
                                        ' The filter leaves one row while row 1 was selected, and
                                        ' the fields must switch to that remaining flight.
                                        Assert.Equal(1, V.EvvedexDataGridView.RowCount)
                                        Assert.Equal("2018020308111112", V.FlugkennungTextBox.Text)
                                        V.ToolStripTextBox1.Text = "kein Flug"
                                        ' A search with no match empties the detail fields.
                                        Assert.Equal("", V.FlugkennungTextBox.Text)
                                        V.Button5.PerformClick()
                                    End Sub, Speichern, "OK")
        ' The first message is skipped; the only other one is the map error, naming the full
        ' missing path.
        Assert.Equal({"Fehler: Das Kartenbild konnte nicht geladen werden:" & vbNewLine & MAPpfad & "201802030811119.PNG"}, Meldungen.Skip(1))
        ' Reloading the exported CSV restores the flight id and all 12 records.
        LadeLog(Ziel)
        AufUI(Sub()
                  Assert.Equal("2018020308111112", Haupt.DB_Kennzahl.Text)
                  Assert.Equal(12, AnzahlDatensaetze)
              End Sub)
    End Sub

    <Fact>
    Public Sub DatenAnzeigenListetAlleAufEnglisch()
        ZweiFluege()
        Dim Gesehen As New List(Of String)
        Try
            ' The language is switched on the UI thread before the viewer opens; Finally restores
            ' German so later tests in the collection see German texts.
            AufUI(Sub() SetzeEnglisch())
            MitDialogen(Sub() Haupt.DatenbankAnzeigenToolStripMenuItem.PerformClick(),
                        New Action(Of Form)(Sub(Dialog)
                                                Dim V = DirectCast(Dialog, Viewer)
                                                ' The viewer is shown as a dialog here, so its texts
                                                ' are read inside the handler before Button5 closes
                                                ' it.
                                                Gesehen.AddRange({V.Text, V.ToolStripTextBox1.Text, V.Label1.Text & V.Label3.Text, V.EvvedexDataGridView.RowCount.ToString()})
                                                V.Button5.PerformClick()
                                            End Sub))
        Finally
            AufUI(Sub() SetzeGerman())
        End Try
        ' The double space comes from joining Label1 and Label3.
        Assert.Equal({"Evvedex Database Viewer", "Please enter search text here!", "Records  : 2", "2"}, Gesehen)
    End Sub

    <Fact>
    Public Sub GespeicherterFlugWirdInsHauptfensterGeladen()
        ZweiFluege()
        ' A 5-record log is loaded first, so the main window holds other data before the stored
        ' flight replaces it.
        LadeLog(SchreibeLog(5))
        AufUI(Sub()
                  var_PruefenDB = True
                  Try
                      Haupt.FlugdatenAusDBLadenToolStripMenuItem.PerformClick()
                      Dim V = My.MyProject.Forms.Viewer
                      ' Button6 is shown when the viewer is opened to load a flight.
                      Assert.True(V.Button6.Visible)
                      V.ToolStripTextBox1.Text = "0811119"
                      ' As after a log with more satellites: the stored flight brings its own maximum.
                      db_maxSats = "99"
                      V.Button6.PerformClick()
                      Assert.Equal("11", db_maxSats)
                      ' Loading releases every database connection and disposes the viewer.
                      Assert.Equal(0, DatenbankTests.OffeneDatenbanken())
                      Assert.True(V.IsDisposed)
                      Assert.Equal("201802030811119", Haupt.DB_Kennzahl.Text)
                      Assert.Equal(9, AnzahlDatensaetze)
                      Assert.Equal("Internes Datenbankfile", Haupt.ToolStripStatusLabel1.Text)
                      Assert.Equal("aus DatenBank geladen", Haupt.ViewDS.Text)
                  Finally
                      var_PruefenDB = False
                  End Try
              End Sub)
        ' A stored flight of two records loads as well.
        DatenbankTests.Speichere(2)
        AufUI(Sub()
                  Haupt.FlugdatenAusDBLadenToolStripMenuItem.PerformClick()
                  My.MyProject.Forms.Viewer.ToolStripTextBox1.Text = "0811112"
                  My.MyProject.Forms.Viewer.Button6.PerformClick()
                  Assert.Equal(2, AnzahlDatensaetze)
                  Assert.Equal("48.001", Haupt.txt_Latitude.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub PruefungMeldetGespeichertenUndNeuenFlug()
        DatenbankTests.LoescheDatenbank()
        DatenbankTests.Speichere(12)
        var_PruefenDB = True
        Try
            ' A 12-record log matches the stored flight, so the check reports it as present and
            ' ToolStripButton27 is disabled.
            LadeLog(SchreibeLog(12))
            AufUI(Sub()
                      Assert.Equal("vorhanden in DB", Haupt.ViewDS.Text)
                      Assert.Equal(0, DatenbankTests.OffeneDatenbanken())
                      ' The language switch tells the status from the check's result.
                      SetzeEnglisch()
                      Assert.Equal("exist in database", Haupt.ViewDS.Text)
                      Assert.False(Haupt.ToolStripButton27.Enabled)
                  End Sub)
            ' No 7-record flight is stored, so the check reports it as missing and the button is
            ' enabled again.
            LadeLog(SchreibeLog(7))
            AufUI(Sub()
                      Assert.Equal("not available in DB", Haupt.ViewDS.Text)
                      SetzeGerman()
                      Assert.Equal("nicht in Datenbank", Haupt.ViewDS.Text)
                      Assert.True(Haupt.ToolStripButton27.Enabled)
                  End Sub)
        Finally
            ' Resetting the flag keeps the existence check out of other tests.
            var_PruefenDB = False
        End Try
    End Sub

End Class
