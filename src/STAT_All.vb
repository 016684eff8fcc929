Public Class STAT_All

    Private Sub STAT_All_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is shown and repainted before the charts are built, so it is already visible
        ' while the slow fill runs under the wait cursor.
        Me.Show()
        Me.Update()
        Call StatistikAllAufbau()
    End Sub

    Private Sub StatistikAllAufbau()

        Dim altitude() As Single
        Dim temperature() As Single
        Dim speed() As Single
        Dim numSat() As Single
        Dim oTime() As String

        Me.Cursor = Cursors.WaitCursor
        Try

            ' ReDim sets the upper bound, so each array holds indexes 0 to AnzahlDatensaetze; the
            ' loop only fills 1 to AnzahlDatensaetze.
            ReDim altitude(AnzahlDatensaetze)     'Feld für Variable
            ReDim temperature(AnzahlDatensaetze)     'Feld für Variable
            ReDim speed(AnzahlDatensaetze)     'Feld für Variable
            ReDim numSat(AnzahlDatensaetze)     'Feld für Variable
            ReDim oTime(AnzahlDatensaetze)     'Feld für Variable


            ' Clearing first keeps a rebuild from appending onto earlier points.
            Allareal.Series(0).Points.Invalidate()   'Diagramm löschen
            Allareal.Series(0).Points.Clear()
            Temperaturareal.Series(0).Points.Invalidate()   'Diagramm löschen
            Temperaturareal.Series(0).Points.Clear()

            Speedareal.Series(0).Points.Invalidate()   'Diagramm löschen
            Speedareal.Series(0).Points.Clear()
            Satareal.Series(0).Points.Invalidate()   'Diagramm löschen
            Satareal.Series(0).Points.Clear()

            For j As Integer = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(j)
                ' Empty log lines are skipped and add no point to any chart.
                If akt_Satz <> "" Then
                    SatzArray = Split(akt_Satz, ",")
                    ' Field 10 holds milliseconds; 90000 becomes 90 seconds before SecToTime. A
                    ' line with fewer than 16 fields throws here or below and ends the loop in
                    ' Catch.
                    oTime(j) = SecToTime(Val(SatzArray(10)) / 1000, 0, 0, 0) 'ms in sek
                    If German Then
                        ' In German mode 1000 feet gives 304.8 m, 212 °F gives 100 °C and 60 mph
                        ' gives about 96.56 km/h; the satellite count stays unchanged.
                        altitude(j) = Val(SatzArray(3)) * 0.3048    'feet to meter
                        temperature(j) = (Val(SatzArray(15)) - 32) / 1.8    'Fahrenheit to Celsius
                        speed(j) = Val(SatzArray(4)) * 1.609344 'Miles to km
                        numSat(j) = Val(SatzArray(13))
                    Else
                        altitude(j) = Val(SatzArray(3))
                        temperature(j) = Val(SatzArray(15))
                        speed(j) = Val(SatzArray(4))
                        numSat(j) = Val(SatzArray(13))
                    End If
                    ' Each record adds one point to all four charts, so they share the same time
                    ' axis.
                    Allareal.Series(0).Points.AddXY(oTime(j), altitude(j))    'Daten aufbereiten
                    Temperaturareal.Series(0).Points.AddXY(oTime(j), temperature(j))    'Daten aufbereiten
                    Speedareal.Series(0).Points.AddXY(oTime(j), speed(j))    'Daten aufbereiten
                    Satareal.Series(0).Points.AddXY(oTime(j), numSat(j))    'Daten aufbereiten

                End If

            Next j
            Allareal.Update()

        Catch ex1 As Exception
            ' Points added before the error stay in the charts.
            Me.Cursor = Cursors.Default
            MsgBox(ex1.ToString)
        Finally
        End Try
        Me.Cursor = Cursors.Default
    End Sub



End Class
