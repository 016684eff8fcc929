''' <summary>
''' Builds a speed-over-time chart from log lines once the form loads. Each non-empty line is split
''' on commas: field 10, divided by 1000 and passed to SecToTime, becomes the X label, and field 4
''' becomes the speed. The loop reads AnzahlDatensaetze and LogZeilen, which must be filled first,
''' and overwrites the shared akt_Satz and SatzArray.
''' </summary>
Public Class GeschwSS

    Private Sub GeschwSS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Showing and repainting the form first keeps it visible while the chart is built under
        ' the wait cursor.
        Me.Show()
        Me.Update()

        SpeedArea1.Dock = DockStyle.Fill

        StatistikSpeedSSAufbau()

    End Sub

    Private Sub StatistikSpeedSSAufbau()

        Me.Cursor = Cursors.WaitCursor

        Try

            ' Single keeps fractional speeds, unlike the Integer height chart.
            Dim SpeedDiagrammdaten0() As Single = Nothing
            Dim SpeedDiagrammdaten1() As Single = Nothing
            Dim SpeedDiagrammXBeschriftung() As String = Nothing

            ' Upper bound is inclusive; index 0 stays unused, records fill 1 to AnzahlDatensaetze.
            ReDim SpeedDiagrammdaten0(AnzahlDatensaetze)
            ReDim SpeedDiagrammdaten1(AnzahlDatensaetze)
            ReDim SpeedDiagrammXBeschriftung(AnzahlDatensaetze)

            ' Clearing the series means no stale points are left before the new ones are added.
            SpeedArea1.Series(0).Points.Invalidate()
            SpeedArea1.Series(0).Points.Clear()

            Dim i As Integer = 0

            For i = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(i)

                ' Empty lines add no point and leave their slots at 0 and Nothing.
                If akt_Satz <> "" Then

                    SatzArray = Split(akt_Satz, ",")

                    ' Field 10 is scaled before formatting, e.g. 65000 passes 65 to SecToTime.
                    SpeedDiagrammXBeschriftung(i) = SecToTime((Val(SatzArray(10)) / 1000), 0, 0, 0)

                    ' German selects km/h: field 4 is mph, e.g. 10 mph times 1.609344 gives 16.09
                    ' km/h.
                    If German = True Then
                        SpeedDiagrammdaten0(i) = (Val(SatzArray(4))) * 1.609344

                        SpeedArea1.Series(0).Points.AddXY(SpeedDiagrammXBeschriftung(i), SpeedDiagrammdaten0(i))
                    Else
                        SpeedDiagrammdaten0(i) = (Val(SatzArray(4)))
                        SpeedArea1.Series(0).Points.AddXY(SpeedDiagrammXBeschriftung(i), SpeedDiagrammdaten0(i))
                    End If

                End If

            Next i

            SpeedArea1.Update()

        Catch ex As Exception

            ' A line with fewer than 11 fields throws here, ending the loop and keeping only the
            ' points already added.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)

        Finally

        End Try

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub GeschwSS_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub

    Private Sub SpeedArea1_Click(sender As Object, e As EventArgs) Handles SpeedArea1.Click
        Return
    End Sub

End Class
