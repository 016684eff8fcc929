''' <summary>
''' Charts four angle values from each log line against a time label, on a chart that fills the
''' form. On load, the form shows and repaints itself, docks the chart, then rebuilds it. The
''' rebuild clears all four series and walks LogZeilen from index 1 to AnzahlDatensaetze, which,
''' like akt_Satz and SatzArray, are not declared in this class. It splits each non-empty line on
''' commas, turns field 10 into the X label and plots fields 19, 16, 17 and 18 in series 0 to 3.
''' </summary>
Public Class Stat_Drehung

    ''' <summary>
    ''' Showing and updating first lets the form paint before the rebuild loop runs under the wait
    ''' cursor.
    ''' </summary>
    Private Sub Stat_Drehung_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Show()
        Me.Update()

        Achsdrehungareal.Dock = DockStyle.Fill

        StatistikDrehungAufbau()

    End Sub

    Private Sub StatistikDrehungAufbau()

        Dim XAkZeit_Chart() As String

        Dim DB_ak_heading() As Single
        Dim DB_ak_rotationx() As Single
        Dim DB_ak_rotationy() As Single
        Dim DB_ak_rotationz() As Single

        Me.Cursor = Cursors.WaitCursor

        Try

            ' ReDim takes an upper bound, so each array holds AnzahlDatensaetze+1 slots and slot 0
            ' stays unused.
            ReDim DB_ak_heading(AnzahlDatensaetze)
            ReDim DB_ak_rotationx(AnzahlDatensaetze)
            ReDim DB_ak_rotationy(AnzahlDatensaetze)
            ReDim DB_ak_rotationz(AnzahlDatensaetze)

            ReDim XAkZeit_Chart(AnzahlDatensaetze)

            Achsdrehungareal.Series(0).Points.Invalidate()
            Achsdrehungareal.Series(0).Points.Clear()

            Achsdrehungareal.Series(1).Points.Invalidate()
            Achsdrehungareal.Series(1).Points.Clear()

            Achsdrehungareal.Series(2).Points.Invalidate()
            Achsdrehungareal.Series(2).Points.Clear()

            Achsdrehungareal.Series(3).Points.Invalidate()
            Achsdrehungareal.Series(3).Points.Clear()

            For index As Integer = 1 To AnzahlDatensaetze

                akt_Satz = LogZeilen(index)

                ' Empty lines add no point to any series, and their array slots stay 0.
                If akt_Satz = "" Then
                Else


                    'alle werte in den Satz aufteilen und in das Array-Element übertragen
                    SatzArray = Split(akt_Satz, ",")

                    ' For example, 90500 ms becomes 90.5 seconds, which is passed to SecToTime.
                    XAkZeit_Chart(index) = SecToTime(Val(SatzArray(10)) / 1000) 'dezimal für die sec ignorieren, Systemzeit ist in millisec


                    DB_ak_heading(index) = CSng(Val(SatzArray(19))) ' 19
                    DB_ak_rotationx(index) = CSng(Val(SatzArray(16))) ' 16
                    DB_ak_rotationy(index) = CSng(Val(SatzArray(17))) ' 17
                    DB_ak_rotationz(index) = CSng(Val(SatzArray(18))) ' 18

                    Achsdrehungareal.Series(0).Points.AddXY(XAkZeit_Chart(index), DB_ak_heading(index))
                    Achsdrehungareal.Series(1).Points.AddXY(XAkZeit_Chart(index), DB_ak_rotationx(index))
                    Achsdrehungareal.Series(2).Points.AddXY(XAkZeit_Chart(index), DB_ak_rotationy(index))
                    Achsdrehungareal.Series(3).Points.AddXY(XAkZeit_Chart(index), DB_ak_rotationz(index))

                End If

            Next

            Achsdrehungareal.Update()

        Catch ex As Exception
            ' Points added before a failure stay on the chart.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try


        Me.Cursor = Cursors.Default

    End Sub

End Class
