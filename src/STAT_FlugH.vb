''' <summary>
''' Builds a flight-height-over-time chart from the shared log lines when the form loads. Each
''' non-empty line is split on commas: field 10 becomes the time label, and fields 3 and 2 feed
''' series 0 and 1. Series 2 to 4 get a constant reference value (max height, 100, 370) at every
''' point. When German is true, the log values are multiplied by 0.3048 (feet to metres); otherwise
''' the reference values are divided by it instead. The form depends on the globals
''' AnzahlDatensaetze, LogZeilen, SatzArray, akt_Satz, German and var_GE_MaxHoehe.
''' </summary>
Public Class STAT_FlugH

    Dim Diagrammdaten0() As Integer
    Dim Diagrammdaten1() As Integer
    Dim DiagrammXBeschriftung() As String

    Private Sub stat_flugh_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Shows and paints the form before the chart is built, so the window appears while the
        ' loop runs.
        Me.Show()
        Me.Update()

        FlugHArea.Dock = DockStyle.Fill

        StatistikHoeheAufbau()

    End Sub

    Private Sub StatistikHoeheAufbau()

        Me.Cursor = Cursors.WaitCursor

        Try

            ' Arrays get AnzahlDatensaetze+1 slots because the loop indexes from 1; slot 0 stays
            ' unused.
            ReDim Diagrammdaten0(AnzahlDatensaetze)
            ReDim Diagrammdaten1(AnzahlDatensaetze)
            ReDim DiagrammXBeschriftung(AnzahlDatensaetze)

            ' Clears all five series so that rebuilding the chart does not append to old points.
            FlugHArea.Series(0).Points.Invalidate()
            FlugHArea.Series(0).Points.Clear()
            FlugHArea.Series(1).Points.Invalidate()
            FlugHArea.Series(1).Points.Clear()
            FlugHArea.Series(2).Points.Invalidate()
            FlugHArea.Series(2).Points.Clear()
            FlugHArea.Series(3).Points.Invalidate()
            FlugHArea.Series(3).Points.Clear()
            FlugHArea.Series(4).Points.Invalidate()
            FlugHArea.Series(4).Points.Clear()

            SatzArray = Split(LogZeilen(AnzahlDatensaetze), ",")

            Dim i As Integer = 1

            For i = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(i)

                If akt_Satz <> "" Then

                    SatzArray = Split(akt_Satz, ",")

                    ' Field 10 is in milliseconds, so 90500 passes 90.5 seconds to SecToTime.
                    DiagrammXBeschriftung(i) = SecToTime((Val(SatzArray(10)) / 1000), 0, 0, 0)

                    If German = True Then
                        ' Val returns a Double and the Integer array rounds it, so 1000 becomes
                        ' 304.8 and is stored as 305.
                        Diagrammdaten0(i) = Val(SatzArray(3)) * 0.3048
                        Diagrammdaten1(i) = Val(SatzArray(2)) * 0.3048
                    Else
                        Diagrammdaten0(i) = Val(SatzArray(3))
                        Diagrammdaten1(i) = Val(SatzArray(2))
                    End If

                    FlugHArea.Series(0).Points.AddXY(DiagrammXBeschriftung(i), Diagrammdaten0(i))
                    FlugHArea.Series(1).Points.AddXY(DiagrammXBeschriftung(i), Diagrammdaten1(i))
                    ' One point per log line keeps each reference line spanning the full time
                    ' axis; in feet mode 100 becomes about 328.08.
                    If German = True Then
                        FlugHArea.Series(3).Points.AddXY(DiagrammXBeschriftung(i), 100)
                        FlugHArea.Series(4).Points.AddXY(DiagrammXBeschriftung(i), 370)
                        FlugHArea.Series(2).Points.AddXY(DiagrammXBeschriftung(i), Val(var_GE_MaxHoehe))
                    Else
                        FlugHArea.Series(2).Points.AddXY(DiagrammXBeschriftung(i), Val(var_GE_MaxHoehe) / 0.3048)
                        FlugHArea.Series(3).Points.AddXY(DiagrammXBeschriftung(i), 100 / 0.3048)
                        FlugHArea.Series(4).Points.AddXY(DiagrammXBeschriftung(i), 370 / 0.3048)
                    End If
                End If
            Next i
            FlugHArea.Update()

        Catch ex As Exception

            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Flughoehe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub

    Private Sub stat_FlugH_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Diagrammdaten0 = Nothing
        DiagrammXBeschriftung = Nothing

    End Sub

    Private Sub FlugHArea_Click(sender As Object, e As EventArgs) Handles FlugHArea.Click
        Return
    End Sub
End Class
