''' <summary>
''' The settings window: the first start, writing AlbeTor.Ini so that LoadIni reads the same values
''' back, applying them at once, and the language.
''' </summary>
<Collection("Oberflaeche")>
Public Class SettingsTests

    ''' <summary>
    ''' My.Forms hands out a new Settings form whenever the previous one has been disposed; the
    ''' first-start test relies on this.
    ''' </summary>
    Private ReadOnly Property Einstellungen As Settings
        Get
            Return My.MyProject.Forms.Settings
        End Get
    End Property

    ''' <summary>
    ''' Reads the settings file in the folder StarteHaupt made, as the settings window last wrote
    ''' it.
    ''' </summary>
    Private Function Ini() As String
        Return IO.File.ReadAllText(sAppPath & "\AlbeTor.Ini")
    End Function

    ' Puts the settings these tests change back and writes them, so no other test loads a log with
    ' the existence check on or starts with the update check.
    Private Sub Zuruecksetzen()
        AufUI(Sub()
                  ' ToolStripButton16 opens the settings window. Button4 writes AlbeTor.Ini,
                  ' applies the values and hides the window.
                  Haupt.ToolStripButton16.PerformClick()
                  With Einstellungen
                      .RadioButton1.Checked = True
                      .TextBox1.Text = ""
                      .TextBox4.Text = "120"
                      .TextBox5.Text = "400"
                      .TextBox8.Text = "6"
                      .ComboBox1.SelectedIndex = 0
                      .CheckBox1.Checked = True
                      .RadioButton3.Checked = True
                      .CheckBox3.Checked = False
                      .CheckBox17.Checked = False
                      .Button4.PerformClick()
                  End With
              End Sub)
    End Sub

    <Fact>
    Public Sub ErsterStartWillkommenLizenzEinstellungenDannSprache()
        StarteHaupt()
        ' On a first start the settings window has not been shown yet; under Mono a window once
        ' shown with Show opens disabled with ShowDialog, so a new one stands in.
        AufUI(Sub() Einstellungen.Dispose())
        ' sAppPath is swapped for an empty folder so that LoadIni finds no AlbeTor.Ini and runs
        ' the first start. The Finally puts the old folder back before Zuruecksetzen writes there.
        Dim Ordner As String = sAppPath
        Dim Meldungen As List(Of String)
        Try
            sAppPath = IO.Path.Combine(IO.Path.GetTempPath(), "AlbeTorErst" & Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(sAppPath)
            ' The first start opens three modal dialogs in turn: the welcome box gets OK, the
            ' licence gets Gelesen, and the settings window is switched to English and saved with
            ' Button4.
            Meldungen = MitDialogen(Sub() LoadIni(), "OK", "Gelesen",
                                    New Action(Of Form)(Sub(f)
                                                            DirectCast(f, Settings).RadioButton2.Checked = True
                                                            DirectCast(f, Settings).Button4.PerformClick()
                                                        End Sub))
            ' Saving on the first start writes a settings file of 24 lines.
            Assert.Equal(24, IO.File.ReadAllLines(sAppPath & "\AlbeTor.Ini").Length)
            AufUI(Sub()
                      Assert.False(German)
                      Assert.Equal("Load", Haupt.ToolStripMenuItem2.Text)
                      ' English took effect at once, and saving hid the settings window.
                      Assert.False(Einstellungen.Visible)
                  End Sub)
        Finally
            sAppPath = Ordner
            Zuruecksetzen()
        End Try
        ' The messages are checked only after the Finally, so the settings are reset even when an
        ' earlier assert fails.
        Assert.Equal(3, Meldungen.Count)
        Assert.StartsWith("Erster Start: Herzlich Willkommen!", Meldungen(0))
        Assert.Contains("Dieses Programm darf kostenlos", Meldungen(1))
        Assert.StartsWith("Einstellungen: ", Meldungen(2))
    End Sub

    <Fact>
    Public Sub SchliessenSchreibtJedenSchluesselUndLoadIniLiestIhnZurueck()
        LadeLog(SchreibeLog(12))
        Try
            AufUI(Sub()
                      SetzeGerman()
                      Haupt.EinstellungenToolStripMenuItem.PerformClick()
                      With Einstellungen
                          ' The window opens with the current globals in its text boxes.
                          Assert.Equal({var_GE_MaxHoehe, var_EN_MaxHoehe, var_minSatelliten}, { .TextBox4.Text, .TextBox5.Text, .TextBox8.Text})
                          .TextBox1.Text = "C:\LOGS"
                          ' The program folder with a trailing backslash is written as an empty
                          ' KMLGPXPfad line and read back as the folder without the backslash.
                          .TextBox2.Text = Application.StartupPath & "\"
                          .TextBox4.Text = "5"
                          .TextBox5.Text = "33"
                          .TextBox8.Text = "9"
                          .ComboBox1.SelectedIndex = 2
                          .CheckBox1.Checked = False
                          .RadioButton5.Checked = True
                          .CheckBox3.Checked = True
                          .CheckBox17.Checked = True
                          .Button4.PerformClick()
                      End With
                      ' The new limits warn at once: 12.19 m is over 5 m, 8 satellites are below 9.
                      Haupt.HScrollBar1.Value = 4
                      Assert.Equal(Color.Orange, Haupt.txt_ascent.BackColor)
                      Assert.Equal(Color.Red, Haupt.txt_NumberOfSat.BackColor)
                      Assert.True(var_PruefenDB)
                      ' Each global is set to a value the file does not hold, so every assert
                      ' after LoadIni shows the value came back from AlbeTor.Ini.
                      var_GE_MaxHoehe = "" : var_EN_MaxHoehe = "" : var_minSatelliten = "" : Logpfad = "" : KMLGPXpfad = "X"
                      var_VorzugsKarteIndex = 0 : var_StandartMap = "0" : var_HomePoint = True : var_Flugsymbole = "0"
                      var_PruefenDB = False : var_UpdateCheck = False : var_transparent = False
                      LoadIni()
                      ' ComboBox index 2 comes back both in this list and as
                      ' var_VorzugsKarteIndex.
                      Assert.Equal({"5", "33", "9", "C:\LOGS", "2", "2"}, {var_GE_MaxHoehe, var_EN_MaxHoehe, var_minSatelliten, Logpfad, var_StandartMap, var_Flugsymbole})
                      Assert.Equal(2, var_VorzugsKarteIndex)
                      Assert.Equal(Application.StartupPath, KMLGPXpfad)
                      Assert.False(var_HomePoint)
                      Assert.True(var_PruefenDB)
                      Assert.True(var_UpdateCheck)
                      Assert.True(var_transparent)
                      Assert.True(German)
                  End Sub)
            ' The file holds Transparent as 1, a bare KMLGPXPfad line, and the language still
            ' German.
            Assert.Contains("Transparent=1", Ini())
            Assert.Contains("KMLGPXPfad=", IO.File.ReadAllLines(sAppPath & "\AlbeTor.Ini"))
            Assert.Contains("Sprache=True", Ini())
        Finally
            Zuruecksetzen()
        End Try
    End Sub

    <Fact>
    Public Sub EnglischGiltSofortUndBleibtBeimNaechstenOeffnen()
        StarteHaupt()
        Try
            AufUI(Sub()
                      SetzeGerman()
                      Haupt.ToolStripButton16.PerformClick()
                      Einstellungen.RadioButton2.Checked = True
                      ' Button4 applies English to the main window at once, with no reload of the
                      ' file.
                      Einstellungen.Button4.PerformClick()
                      Assert.False(German)
                      Assert.Equal("Load", Haupt.ToolStripMenuItem2.Text)
                      ' Closing only hid the window, so it opens again with the English texts.
                      Assert.False(Einstellungen.IsDisposed)
                      Haupt.EinstellungenToolStripMenuItem.PerformClick()
                      Assert.Equal("language", Einstellungen.Label11.Text)
                      Assert.True(Einstellungen.RadioButton2.Checked)
                      Einstellungen.Close()
                      ' German is forced back to True, so LoadIni can only make it False by
                      ' reading Sprache=False from the file Button4 wrote.
                      German = True
                      LoadIni()
                      Assert.False(German)
                  End Sub)
            Assert.Contains("Sprache=False", Ini())
        Finally
            Zuruecksetzen()
        End Try
    End Sub

End Class
