Public Class LuftDruck

    Private Sub Druck_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Paint the form first so it shows the wait cursor while the loop runs on the UI thread.
        Me.Show()
        Me.Update()

        Luftdruckareal.Dock = DockStyle.Fill

        StatistikLuftdruckAufbau()

    End Sub


    Private Sub StatistikLuftdruckAufbau()

        Dim DB_ak_Luftdruck() As Integer
        Dim DB_ak_bodentempc() As Integer

        Dim XAkZeit_Chart() As String

        Me.Cursor = Cursors.WaitCursor

        Try

            ReDim DB_ak_Luftdruck(AnzahlDatensaetze)
            ReDim DB_ak_bodentempc(AnzahlDatensaetze)

            ReDim XAkZeit_Chart(AnzahlDatensaetze)

            Luftdruckareal.Series(0).Points.Invalidate()
            Luftdruckareal.Series(0).Points.Clear()

            ' Slot 0 is unused and empty lines add no point. Any exception stops the loop but
            ' keeps the points added so far.
            For index As Integer = 1 To AnzahlDatensaetze

                akt_Satz = LogZeilen(index)

                If akt_Satz = "" Then
                Else


                    'alle werte in den Satz aufteilen und in das Array-Element übertragen
                    SatzArray = Split(akt_Satz, ",")

                    XAkZeit_Chart(index) = SecToTime(Val(SatzArray(10)) / 1000) 'dezimal für die sec ignorieren, Systemzeit ist in millisec

                    '4. Luftdruck
                    ' CInt rounds the value, so 101325.6 Pa becomes 101326.
                    DB_ak_Luftdruck(index) = CInt(Val(SatzArray(14))) ' bei pressure in Pascal

                    Luftdruckareal.Series(0).Points.AddXY(XAkZeit_Chart(index), DB_ak_Luftdruck(index))

                End If

            Next

            Luftdruckareal.Update()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try

        Me.Cursor = Cursors.Default

    End Sub

End Class
