Imports System.IO

Public Class Settings

    Private Sub Settings_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Exit Sub

        ' Bei jedem Öffnen zeigen die Steuerelemente die aktuellen Einstellungen aus Module1.
        RadioButton1.Checked = German
        RadioButton2.Checked = Not German

        TextBox1.Text = Logpfad
        TextBox2.Text = KMLGPXpfad
        TextBox3.Text = MAPpfad

        TextBox4.Text = var_GE_MaxHoehe
        TextBox5.Text = var_EN_MaxHoehe
        TextBox6.Text = var_GE_maxTemp
        TextBox7.Text = var_EN_maxTemp
        TextBox8.Text = var_minSatelliten

        ' As in BigMap: StandartMap "0" stands for the first map, any other value for the map
        ' VorzugsKarte; an index the list does not hold selects the first.
        Dim Karte As Integer = If(var_StandartMap = "0", 0, var_VorzugsKarteIndex)
        If Karte < 0 Or Karte >= ComboBox1.Items.Count Then Karte = 0
        ComboBox1.SelectedIndex = Karte

        CheckBox1.Checked = var_HomePoint
        CheckBox2.Checked = var_LandePunkt
        CheckBox4.Checked = var_Speed
        CheckBox5.Checked = var_FlugHoehe

        Select Case Val(var_Flugsymbole)
            Case 1 : RadioButton4.Checked = True
            Case 2 : RadioButton5.Checked = True
            Case Else : RadioButton3.Checked = True
        End Select

        CheckBox3.Checked = var_PruefenDB
        CheckBox17.Checked = var_UpdateCheck

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Ordner für die Logdateien
        FolderBrowserDialog1.SelectedPath = TextBox1.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Ordner für KML- und GPX-Dateien
        FolderBrowserDialog1.SelectedPath = TextBox2.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBox2.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Ordner für die Kartenbilder; DBFormular hängt den Dateinamen ohne Trenner an, daher
        'endet der Pfad mit "\".
        FolderBrowserDialog1.SelectedPath = TextBox3.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBox3.Text = FolderBrowserDialog1.SelectedPath & "\"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        German = RadioButton1.Checked

        Logpfad = TextBox1.Text
        KMLGPXpfad = TextBox2.Text
        MAPpfad = TextBox3.Text

        var_GE_MaxHoehe = TextBox4.Text
        var_EN_MaxHoehe = TextBox5.Text
        var_GE_maxTemp = TextBox6.Text
        var_EN_maxTemp = TextBox7.Text
        var_minSatelliten = TextBox8.Text

        var_VorzugsKarteIndex = ComboBox1.SelectedIndex
        var_StandartMap = CStr(ComboBox1.SelectedIndex)

        var_HomePoint = CheckBox1.Checked
        var_LandePunkt = CheckBox2.Checked
        var_Speed = CheckBox4.Checked
        var_FlugHoehe = CheckBox5.Checked

        If RadioButton4.Checked Then
            var_Flugsymbole = "1"
        ElseIf RadioButton5.Checked Then
            var_Flugsymbole = "2"
        Else
            var_Flugsymbole = "0"
        End If

        var_PruefenDB = CheckBox3.Checked
        var_UpdateCheck = CheckBox17.Checked

        SchreibeIni()

        If German Then SetzeGerman() Else SetzeEnglisch()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Shown with Show, closing only hides the window: it keeps the texts of the language shown for
    ''' the next Show. The modal first-start dialog closes as usual (Close only hides it as well; under
    ''' Mono, Hide would leave the main window disabled).
    ''' </summary>
    Private Sub Settings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing And Not Modal Then
            e.Cancel = True
            Hide()
        End If
    End Sub

    ''' <summary>
    ''' The program's folder is written empty, which LoadIni takes for it: written out, LoadIni would
    ''' read it back upper-cased, which names no folder where names are case-sensitive.
    ''' </summary>
    Private Function Ordner(Pfad As String) As String
        Return If(Pfad.TrimEnd("\"c, "/"c) = Application.StartupPath, "", Pfad)
    End Function

    ''' <summary>
    ''' Writes every key LoadIni reads to AlbeTor.Ini in sAppPath, one KEY=value line each.
    ''' Transparent is read through Val, so it is written as a number (1 or 0).
    ''' </summary>
    Private Sub SchreibeIni()
        Dim aStreamWriter As New StreamWriter(sAppPath + "\AlbeTor.Ini", False)
        With aStreamWriter
            .WriteLine("LogPfad=" & Ordner(Logpfad))
            .WriteLine("KMLGPXPfad=" & Ordner(KMLGPXpfad))
            .WriteLine("MAPpfad=" & Ordner(MAPpfad))
            .WriteLine("GE_maxHoehe=" & var_GE_MaxHoehe)
            .WriteLine("EN_maxHoehe=" & var_EN_MaxHoehe)
            .WriteLine("GE_maxTemp=" & var_GE_maxTemp)
            .WriteLine("EN_maxTemp=" & var_EN_maxTemp)
            .WriteLine("minSatelliten=" & var_minSatelliten)
            .WriteLine("1mph=" & var_mph)
            .WriteLine("1feet=" & var_feet)
            .WriteLine("1Celsius=" & var_fahr)
            .WriteLine("StandartMap=" & var_StandartMap)
            .WriteLine("HomePointMarker=" & var_HomePoint)
            .WriteLine("LandePunktMarker=" & var_LandePunkt)
            .WriteLine("SpeedMarker=" & var_Speed)
            .WriteLine("FlugHoeheMarker=" & var_FlugHoehe)
            .WriteLine("Flugsymbol=" & var_Flugsymbole)
            .WriteLine("UpdateCheck=" & var_UpdateCheck)
            .WriteLine("PruefenDB=" & var_PruefenDB)
            .WriteLine("VFarbeKarte=" & var_VGFarbIndex)
            .WriteLine("Transparent=" & If(var_transparent, "1", "0"))
            .WriteLine("HFarbeKarte=" & var_Farbe)
            .WriteLine("VorzugsKarte=" & var_VorzugsKarteIndex)
            .WriteLine("Sprache=" & German)
            .Close()
        End With
    End Sub

End Class
