Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' The seven diagrams of the Analyse menu and toolbar: each shows the loaded log's values, in metric
''' units in German and in the log's units in English, with its limit lines.
''' </summary>
<Collection("Oberflaeche")>
Public Class DiagrammTests

    ' Three records: ascent 10i ft, altitude 100 + 10i ft, speed i mph, 4 + i satellites, pressure
    ' 101000 + i Pa, temperature 60 + i F, angles i, -i, 2i and heading 10i.
    Public Sub New()
        LadeLog(SchreibeLog(3))
    End Sub

    ''' <summary>
    ''' Opens a diagram in German or English through its button or menu item, gives back each series'
    ''' Y values (two places, one string a series) of the given charts, then closes it.
    ''' </summary>
    Private Function Werte(Deutsch As Boolean, Knopf As Func(Of ToolStripItem), ParamArray Diagramme() As Func(Of Chart)) As String()
        Dim Reihen As New List(Of String)
        AufUI(Sub() If Deutsch Then SetzeGerman() Else SetzeEnglisch())
        Assert.Empty(MitDialogen(Sub() Knopf().PerformClick()))
        AufUI(Sub()
                  For Each d In Diagramme
                      Reihen.AddRange(d().Series.Select(Function(s) String.Join(" ", s.Points.Select(Function(p) Format(p.YValues(0), "0.##")))))
                  Next
                  Diagramme(0)().FindForm().Close()
                  SetzeGerman()
              End Sub)
        Return Reihen.ToArray()
    End Function

    <Fact>
    Public Sub GeschwindigkeitInKmhUndMph()
        Assert.Equal({"1.61 3.22 4.83"}, Werte(True, Function() Haupt.ToolStripButton11, Function() My.MyProject.Forms.GeschwSS.SpeedArea1))
        Assert.Equal({"1 2 3"}, Werte(False, Function() Haupt.StatistikSpeedToolStripMenuItem, Function() My.MyProject.Forms.GeschwSS.SpeedArea1))
    End Sub

    <Fact>
    Public Sub HoeheInMeterUndFussMitGrenzlinien()
        Assert.Equal({"3 6 9", "34 37 40", "120 120 120", "100 100 100", "370 370 370"},
                     Werte(True, Function() Haupt.ToolStripButton12, Function() My.MyProject.Forms.STAT_FlugH.FlugHArea))
        Assert.Equal({"10 20 30", "110 120 130", "393.7 393.7 393.7", "328.08 328.08 328.08", "1213.91 1213.91 1213.91"},
                     Werte(False, Function() Haupt.StatistikStreckeToolStripMenuItem, Function() My.MyProject.Forms.STAT_FlugH.FlugHArea))
    End Sub

    <Fact>
    Public Sub TemperaturInCelsiusUndFahrenheitMitGrenze()
        Assert.Equal({"16.11 16.67 17.22", "60 60 60"}, Werte(True, Function() Haupt.ToolStripButton13, Function() My.MyProject.Forms.STAT_Temperatur.Temperaturareal))
        Assert.Equal({"61 62 63", "140 140 140"}, Werte(False, Function() Haupt.DiagrammTemperaturToolStripMenuItem, Function() My.MyProject.Forms.STAT_Temperatur.Temperaturareal))
    End Sub

    <Fact>
    Public Sub SatellitenMitMindestzahl()
        Assert.Equal({"5 6 7", "6 6 6"}, Werte(True, Function() Haupt.DiagrammSatellitenToolStripMenuItem, Function() My.MyProject.Forms.Satelliten.Sats))
    End Sub

    <Fact>
    Public Sub LuftdruckInPascal()
        Assert.Equal({"101001 101002 101003"}, Werte(True, Function() Haupt.ToolStripButton15, Function() My.MyProject.Forms.LuftDruck.Luftdruckareal))
    End Sub

    <Fact>
    Public Sub DrehungMitKursUndDreiAchsen()
        Assert.Equal({"10 20 30", "1 2 3", "-1 -2 -3", "2 4 6"},
                     Werte(True, Function() Haupt.DiagrammKopterDrehungToolStripMenuItem, Function() My.MyProject.Forms.Stat_Drehung.Achsdrehungareal))
    End Sub

    <Fact>
    Public Sub GesamtMitHoeheTemperaturGeschwindigkeitUndSatelliten()
        Dim Fenster As Func(Of STAT_All) = Function() My.MyProject.Forms.STAT_All
        Assert.Equal({"3.05 6.1 9.14", "16.11 16.67 17.22", "1.61 3.22 4.83", "5 6 7"},
                     Werte(True, Function() Haupt.ToolStripButton24, Function() Fenster().Allareal, Function() Fenster().Temperaturareal, Function() Fenster().Speedareal, Function() Fenster().Satareal))
        Assert.Equal({"10 20 30", "61 62 63", "1 2 3", "5 6 7"},
                     Werte(False, Function() Haupt.DiagrammGesamtToolStripMenuItem, Function() Fenster().Allareal, Function() Fenster().Temperaturareal, Function() Fenster().Speedareal, Function() Fenster().Satareal))
    End Sub

End Class
