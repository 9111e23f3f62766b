''' <summary>The Verlauf, Prozent and Hilfemenü windows, opened from the main window's keys and menu.</summary>
Public Class SeitenfensterTests

    <Fact>
    Public Sub Verlauf_oeffnet_zeigt_neue_Ergebnisse_und_schliesst()
        Dim haupt = Hauptfenster()
        ' The history window is a shared default instance, so its list is emptied here first.
        Fenster.Verlauf.ListBox1.Items.Clear()
        ' Computed while the window is closed, and kept for when it opens.
        Tippe("6*7=")
        ' Opening the window changes both the status label and the menu item text.
        haupt.Verlauf__An_Aus.PerformClick()
        Assert.Equal("Verlauf:" & vbCrLf & "geöffnet|Verlauf = An", haupt.Öffnen_und_Schliessen_Verlauf.Text & "|" & haupt.Verlauf__An_Aus.Text)
        Dim verlauf = Fenster.Verlauf
        Assert.True(verlauf.Visible)
        haupt.TextBox1.Clear()
        Tippe("1+1=")
        ' The line computed while the window was closed is there, and new results are appended
        ' below it.
        Assert.Equal({"6 * 7 = 42", "1 + 1 = 2"}, verlauf.ListBox1.Items.Cast(Of String)())
        ' Pressing the item again hides the window and restores the closed texts.
        haupt.Verlauf__An_Aus.PerformClick()
        Assert.Equal("Verlauf:" & vbCrLf & "geschlossen|Verlauf = Aus", haupt.Öffnen_und_Schliessen_Verlauf.Text & "|" & haupt.Verlauf__An_Aus.Text)
        Assert.False(verlauf.Visible)
        ' Opened again, it still holds the history.
        haupt.Verlauf__An_Aus.PerformClick()
        Assert.Contains("6 * 7 = 42", Fenster.Verlauf.ListBox1.Items.Cast(Of String)())
        ' This leaves the window closed, as it was at the start of the test.
        haupt.Verlauf__An_Aus.PerformClick()
    End Sub

    <Fact>
    Public Sub Prozent_oeffnet_rechnet_und_schliesst()
        Dim haupt = Hauptfenster()
        ' The Prozent00 key opens the percent window and relabels both the status label and the
        ' menu item.
        haupt.Prozent00.PerformClick()
        Assert.Equal("Prozent:" & vbCrLf & "geöffnet|Prozent = An", haupt.Öffnen_und_Schliessen_Prozent.Text & "|" & haupt.ProzentSchließen.Text)
        Dim prozent = Fenster.Prozent
        Assert.True(prozent.Visible)
        prozent.Grundwert.Text = "200"
        prozent.Prozentsatz.Text = "15"
        prozent.Berechnen.PerformClick()
        Assert.Equal("30", prozent.Ergebnis.Text)
        ' The ProzentSchließen item hides the window and restores the closed texts.
        haupt.ProzentSchließen.PerformClick()
        Assert.Equal("Prozent:" & vbCrLf & "geschlossen|Prozent = Aus", haupt.Öffnen_und_Schliessen_Prozent.Text & "|" & haupt.ProzentSchließen.Text)
        Assert.False(prozent.Visible)
    End Sub

    <Fact>
    Public Sub Hilfe_zeigt_den_Hilfetext()
        ' The help item shows the Hilfemenü default instance, whose label holds the help text.
        Hauptfenster().HilfeToolStripMenuItem.PerformClick()
        Dim hilfe = Fenster.Hilfemenü
        Assert.True(hilfe.Visible)
        Assert.Contains("CE löscht die Anzeige", hilfe.Label1.Text)
        ' The help window is closed here so that it does not stay open for later tests.
        hilfe.Close()
    End Sub
End Class
