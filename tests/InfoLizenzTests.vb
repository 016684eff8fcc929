''' <summary>
''' The about window and the licence: both open from the Hilfe menu, show their texts in the language
''' shown and close.
''' </summary>
<Collection("Oberflaeche")>
Public Class InfoLizenzTests

    <Fact>
    Public Sub InfoZeigtVersionUndTexteJeSpracheUndSchliesst()
        StarteHaupt()
        AufUI(Sub()
                  ' The same instance is used before and after closing, which Assert.Same checks
                  ' once the menu opens the window again.
                  Dim Fenster As Info = My.MyProject.Forms.Info
                  SetzeGerman()
                  Haupt.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.PerformClick()
                  Assert.True(Fenster.Visible)
                  ' Label2 carries the assembly version read at run time, so the expected text
                  ' follows whatever version the build has.
                  Assert.Equal("AlbeTor  Version " & GetType(Info).Assembly.GetName().Version.ToString(), Fenster.Label2.Text)
                  Assert.Equal("bei M.Muster", Fenster.Label4.Text)
                  Fenster.Button1.PerformClick()
                  Assert.False(Fenster.Visible)
                  ' Closing only hid it, so the menu shows it again with the English texts.
                  SetzeEnglisch()
                  Haupt.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.PerformClick()
                  Assert.Same(Fenster, My.MyProject.Forms.Info)
                  Assert.Equal({"by M.Muster", "    All Rights reserved", "exclusiv about"}, {Fenster.Label4.Text, Fenster.Label5.Text, Fenster.Label7.Text})
                  Fenster.Close()
                  Assert.False(Fenster.Visible)
                  SetzeGerman()
              End Sub)
    End Sub

    <Fact>
    Public Sub LizenzZeigtDenTextDerSpracheUndSchliesstMitGelesen()
        StarteHaupt()
        Dim Gesehen As New List(Of Object)
        ' Records which of the four labels are visible and what the button says, then clicks the
        ' button to close the licence dialog.
        Dim Lesen As New Action(Of Form)(Sub(f)
                                             Dim l As Lizenz = DirectCast(f, Lizenz)
                                             Gesehen.AddRange({l.Label2.Visible, l.Label56.Visible, l.Label3.Visible, l.Label5.Visible, l.Button1.Text})
                                             l.Button1.PerformClick()
                                         End Sub)
        MitDialogen(Sub() Haupt.LizenzvereinbarungToolStripMenuItem.PerformClick(), Lesen)
        ' The licence opens modally, so SetzeGerman runs only after Lesen has closed it, and the
        ' dialog is built with the English texts.
        MitDialogen(Sub()
                        SetzeEnglisch()
                        Haupt.LizenzvereinbarungToolStripMenuItem.PerformClick()
                        SetzeGerman()
                    End Sub, Lesen)
        ' German shows Label2, Label56 and "Gelesen". English shows Label3 and Label5 instead, and
        ' its button reads "reading ".
        Assert.Equal({True, True, False, False, "Gelesen", False, False, True, True, "reading "}, Gesehen)
    End Sub

End Class
