''' <summary>
''' Builds a temperature chart when the form loads, reading the shared LogZeilen records from 1 to
''' AnzahlDatensaetze. Each non-empty record is split on commas. Field 10 becomes the X label, and
''' field 15 becomes series 0. Series 1 gets var_maxtemp at every point. Any error is shown in a
''' message box, and the cursor is reset.
''' </summary>
Public Class STAT_Temperatur

    Private Sub STAT_Temperatur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows and paints the form before the slower chart build runs.
        Show()
        Update()
        Temperaturareal.Dock = DockStyle.Fill
        Call StatistikTemperaturAufbau()

    End Sub

    Private Sub StatistikTemperaturAufbau()
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim Temperatur As Single() = Nothing
            Dim maxtemp As Single() = Nothing
            Dim mintemp As Single() = Nothing

            Dim TempText As String() = Nothing

            ' ReDim sets the upper bound, so index 0 is never filled.
            ReDim Temperatur(AnzahlDatensaetze)
            ReDim maxtemp(AnzahlDatensaetze)
            ReDim mintemp(AnzahlDatensaetze)
            ReDim TempText(AnzahlDatensaetze)

            ' Clearing first keeps a reload from adding to old points.
            Temperaturareal.Series(0).Points.Invalidate()
            Temperaturareal.Series(0).Points.Clear()
            Temperaturareal.Series(1).Points.Invalidate()
            Temperaturareal.Series(1).Points.Clear()

            For i As Integer = 1 To AnzahlDatensaetze
                akt_Satz = LogZeilen(i)

                If akt_Satz = "" Then
                Else
                    SatzArray = Split(akt_Satz, ",")

                    TempText(i) = SecToTime(Val(SatzArray(10)) / 1000)

                    If German = True Then
                        ' Converts Fahrenheit to Celsius, so 212 becomes (212-32)/1.8 = 100.
                        Temperatur(i) = ((Val(SatzArray(15))) - 32) / 1.8
                    Else
                        Temperatur(i) = (Val(SatzArray(15)))
                    End If


                    Temperaturareal.Series(0).Points.AddXY((TempText(i)), (Temperatur(i)))
                    Temperaturareal.Series(1).Points.AddXY((TempText(i)), (var_maxtemp))

                End If
            Next

            Temperaturareal.Update()
        Catch ex As Exception
            ' Resets the cursor before the dialog blocks.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub STAT_Temperatur_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub
End Class
