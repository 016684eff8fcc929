''' <summary>
''' Plots two chart series from the loaded log records when the form loads. For each non-empty
''' comma-separated record, field 10 gives the X label through SecToTime, field 13 gives the series
''' 0 value, and var_minSatelliten gives a constant series 1 value.
''' </summary>
Public Class Satelliten

    Private Sub Satelitten_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Showing the form first keeps it visible while the chart fills.
        Show()
        Update()

        Me.Sats.Dock = DockStyle.Fill
        StatistikSatellitenAufbau()

    End Sub

    Private Sub StatistikSatellitenAufbau()
        Dim i As Integer

        Cursor = Cursors.WaitCursor
        Try
            Dim iSatelliten() As Integer = Nothing
            Dim iSatellitenMind() As Integer = Nothing
            Dim tStunden() As String = Nothing

            ' ReDim sets the upper bound, so index 0 stays unused because records start at 1.
            ReDim iSatelliten(AnzahlDatensaetze)
            ReDim iSatellitenMind(AnzahlDatensaetze)
            ReDim tStunden(AnzahlDatensaetze)

            'Alle Punkte aus Series löschen
            Me.Sats.Series(0).Points.Invalidate()
            Me.Sats.Series(0).Points.Clear()

            Me.Sats.Series(1).Points.Invalidate()
            Me.Sats.Series(1).Points.Clear()

            For i = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(i)
                If Not akt_Satz = "" Then
                    SatzArray = Split(akt_Satz, ",")

                    ' For example, a field 10 value of "90000" becomes 90 before SecToTime, and
                    ' non-numeric text gives 0.
                    tStunden(i) = SecToTime(CLng(Val(SatzArray(10)) / 1000), 0, 0, 0)

                    iSatelliten(i) = CInt(Val(SatzArray(13)))
                    Me.Sats.Series(0).Points.AddXY(tStunden(i), iSatelliten(i))

                    iSatellitenMind(i) = CInt(Val(var_minSatelliten))
                    Me.Sats.Series(1).Points.AddXY(tStunden(i), iSatellitenMind(i))
                End If
            Next i

            Me.Sats.Update()

        Catch ex As Exception
            ' On error the loop stops, points already added remain, and the exception text is
            ' shown.
            Cursor = Cursors.Default
            MsgBox(ex.ToString())
        Finally
        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub Satelliten_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub
End Class
