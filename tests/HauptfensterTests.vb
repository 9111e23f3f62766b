''' <summary>The main window's jobs, each through its real keys and menu items.</summary>
Public Class HauptfensterTests

    ''' <summary>
    ''' Runs the real startup through Application.Run, which blocks in its message loop; the timer
    ''' below is the only way to look at the windows and then end the run.
    ''' </summary>
    <Fact>
    Public Sub Start_zeigt_das_Hauptfenster_mit_Tasten_und_Menue()
        Dim gesehen As New List(Of String)
        ' The tick comes on the UI thread once Run's loop is going, 300 ms after the start, and
        ' the handler stops the timer first so that it reads the windows only once.
        Dim uhr As New Timer With {.Interval = 300}
        AddHandler uhr.Tick, Sub()
                                 uhr.Stop()
                                 Try
                                     Dim haupt = Fenster.Mein_Super_Taschenrechner
                                     gesehen.Add(haupt.Visible & "|" & haupt.Text & "|" & haupt.Öffnen_und_Schliessen_Verlauf.Text & "|" & haupt.Öffnen_und_Schliessen_Prozent.Text)
                                     gesehen.Add(haupt.Button7.Text & haupt.Plus.Text & haupt.Ist.Text & haupt.Button13.Text & "|" & haupt.DateoToolStripMenuItem.Text & haupt.ToolStripMenuItem1.Text)
                                 Finally
                                     ' Every open form is closed even when a read fails, so Run
                                     ' returns and the assertion can report what was seen.
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         f.Close()
                                     Next
                                 End Try
                             End Sub
        uhr.Start()
        Global.Mein_Super_Taschenrechner.My.MyProject.Application.Run(New String() {})
        ' Each status label holds two lines joined by vbCrLf; the second string joins the texts of
        ' the keys 7, +, = and the root key with the two top menu items.
        Assert.Equal({"True|Mein Super Taschenrechner|Verlauf:" & vbCrLf & "geschlossen|Prozent:" & vbCrLf & "geschlossen", "7+=√|Datei?"}, gesehen)
    End Sub

    <Fact>
    Public Sub Ziffern_bauen_die_Zahl_und_das_Komma_folgt_nur_einer_Ziffer()
        Dim haupt = Hauptfenster()
        ' A comma with no digit before it is ignored, so the display stays empty.
        Tippe(",")
        Assert.Equal("", haupt.TextBox1.Text)
        ' The display is plain text, so the trailing zero stays and the comma serves as the
        ' decimal separator.
        Tippe("1,50")
        Assert.Equal("1,50", haupt.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Zwei_Zahlen_rechnen_und_jede_Rechnung_steht_im_Verlauf()
        Dim haupt = Hauptfenster()
        ' Verlauf is a shared default instance, so lines left by earlier tests are removed first.
        Fenster.Verlauf.ListBox1.Items.Clear()
        For Each rechnung In {"12+3=", "7,5-2=", "4*2,5=", "9/2="}
            ' A result stays in the display and digits would be added to it, so each calculation
            ' starts from an empty display.
            haupt.TextBox1.Clear()
            Tippe(rechnung)
        Next
        ' Only the last result, 9 / 2 = 4,5, is left in the display.
        Assert.Equal("4,5", haupt.TextBox1.Text)
        ' Each = adds one line with both operands, the sign and the result, with decimals written
        ' with a comma: 7,5 - 2 gives 5,5.
        Assert.Equal({"12 + 3 = 15", "7,5 - 2 = 5,5", "4 * 2,5 = 10", "9 / 2 = 4,5"}, Fenster.Verlauf.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Rechenzeichen_und_Ist_melden_leere_Anzeige_und_Buchstaben()
        Dim haupt = Hauptfenster()
        ' A sign key on an empty display only shows the message.
        Assert.Equal("Bitte irgend eine Zahl in der TextBox eingeben!", Meldung(Sub() Tippe("+")))
        haupt.TextBox1.Text = "abc"
        ' Letters give a message starting "Bitte nur Zahlen", and the display is reset to 0.
        Assert.StartsWith("Bitte nur Zahlen", Meldung(Sub() Tippe("*")))
        Assert.Equal("0", haupt.TextBox1.Text)
        Tippe("5+")
        ' After 5 and +, pressing = with no second number shows a message, while the first operand
        ' stays in the Wert1 setting, which all tests share.
        Assert.StartsWith("Bitte zuerst Berechnungen", Meldung(Sub() Tippe("=")))
        Assert.Equal(5.0, Einstellungen.Wert1)
    End Sub

    <Fact>
    Public Sub Funktionstasten_rechnen_mit_der_angezeigten_Zahl()
        Dim haupt = Hauptfenster()
        ' An earlier calculation leaves its numbers stored; the history lines must not show them.
        Tippe("5+4=")
        Fenster.Verlauf.ListBox1.Items.Clear()
        Dim ergebnisse As New List(Of String)
        ' Each case puts a number in the display and presses one key, and the result replaces the
        ' display: Button13 takes the root, Button11 squares and Button10 cubes, so 3 gives 9 and
        ' 2 gives 8.
        For Each fall In {Tuple.Create("9", haupt.Button13), Tuple.Create("2,25", haupt.Button13), Tuple.Create("3", haupt.Button11), Tuple.Create("2", haupt.Button10)}
            haupt.TextBox1.Text = fall.Item1
            fall.Item2.PerformClick()
            ergebnisse.Add(haupt.TextBox1.Text)
        Next
        ' x^y takes its exponent after the key, like the other signs.
        haupt.TextBox1.Clear()
        Tippe("3^2=")
        ergebnisse.Add(haupt.TextBox1.Text)
        Assert.Equal({"3", "1,5", "9", "8", "9"}, ergebnisse)
        ' The function keys write their own line shapes: the root sign goes before the number, and
        ' the superscript two or three goes after it.
        Assert.Equal({ChrW(&H221A) & "9 = 3", ChrW(&H221A) & "2,25 = 1,5", "3" & ChrW(&HB2) & " = 9", "2" & ChrW(&HB3) & " = 8", "3 ^ 2 = 9"}, Fenster.Verlauf.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Funktionstasten_melden_leere_Anzeige_und_Buchstaben()
        Dim haupt = Hauptfenster()
        ' All four function keys, x^y included, show the empty-display message.
        For Each taste In {haupt.Button13, haupt.Button11, haupt.Button10, haupt.Button12}
            haupt.TextBox1.Clear()
            Assert.Equal("Bitte irgend eine Zahl in der TextBox eingeben!", Meldung(AddressOf taste.PerformClick))
        Next
        ' The letter case is checked for the squaring, cubing and x^y keys; each one resets the
        ' display to 0.
        For Each taste In {haupt.Button11, haupt.Button10, haupt.Button12}
            haupt.TextBox1.Text = "abc"
            Assert.StartsWith("Bitte nur Zahlen", Meldung(AddressOf taste.PerformClick))
            Assert.Equal("0", haupt.TextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub CE_leert_die_Anzeige_und_C_auch_die_gemerkte_Zahl()
        Dim haupt = Hauptfenster()
        Tippe("8+2")
        ' CE clears only the display: Wert1 keeps 8 and the sign is kept, so pressing 3 and =
        ' gives 8 + 3 = 11.
        haupt.CE10.PerformClick()
        Assert.Equal("0", haupt.TextBox1.Text)
        Assert.Equal(8.0, Einstellungen.Wert1)
        Tippe("3=")
        Assert.Equal("11", haupt.TextBox1.Text)
        ' C also resets the stored operand to 0.
        haupt.C10.PerformClick()
        Assert.Equal("0", haupt.TextBox1.Text)
        Assert.Equal(0.0, Einstellungen.Wert1)
        ' C leaves no sign behind, so "=" computes nothing until a sign is pressed again.
        Tippe("7=")
        ' The 7 is appended to the 0 that C left, which gives 07.
        Assert.Equal("07", haupt.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Bearbeiten_kopiert_schneidet_aus_und_fuegt_ein()
        Dim haupt = Hauptfenster()
        Tippe("42")
        ' Copy puts the display text on the clipboard; typing 7 afterwards extends the display to
        ' 427.
        haupt.KopierenToolStripMenuItem.PerformClick()
        Assert.Equal("42", Clipboard.GetText())
        Tippe("7")
        ' Cut empties the display and puts its text on the clipboard, and paste writes that text
        ' back.
        haupt.AusschneidenToolStripMenuItem.PerformClick()
        Assert.Equal("", haupt.TextBox1.Text)
        Assert.Equal("427", Clipboard.GetText())
        haupt.EinfügenToolStripMenuItem.PerformClick()
        Assert.Equal("427", haupt.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Seitenfenster_folgen_dem_Hauptfenster()
        Dim haupt = Hauptfenster()
        ' Moving the main window moves both side windows: Verlauf goes to 100 + 315 = 415 at the
        ' same top, and Prozent goes to 50 + 445 = 495 at the same left edge.
        haupt.Location = New Point(100, 50)
        Assert.Equal(New Point(415, 50), Fenster.Verlauf.Location)
        Assert.Equal(New Point(100, 495), Fenster.Prozent.Location)
    End Sub

    <Fact>
    Public Sub Tastenklick_spielt_und_das_Programm_geht_weiter()
        Dim klick = Global.Mein_Super_Taschenrechner.My.Resources.TASTE_klicken
        Dim kopf(11) As Byte
        ' The first twelve bytes of the resource stream hold the RIFF tag and, at offset 8, the
        ' WAVE tag; the position is reset so that Play reads the sound from its start.
        klick.Read(kopf, 0, 12)
        klick.Position = 0
        Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(kopf, 0, 4))
        Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(kopf, 8, 4))
        ' WaitToComplete blocks the calling thread until the sound ends, and the keys must still
        ' work after that.
        Global.Mein_Super_Taschenrechner.My.MyProject.Computer.Audio.Play(klick, AudioPlayMode.WaitToComplete)
        Dim haupt = Hauptfenster()
        Tippe("5")
        Assert.Equal("5", haupt.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Beenden_und_Schliessen_beenden_das_Programm()
        ' Both the quit key and the close menu item are checked; each lambda reaches the main
        ' window through Hauptfenster, which returns the same default instance as the line below.
        For Each beenden As Action In {Sub() Hauptfenster().ProgrammBeenden.PerformClick(), Sub() Hauptfenster().SchliessenToolStripMenuItem.PerformClick()}
            Dim haupt = Hauptfenster()
            beenden()
            ' Quitting disposes the main window and leaves no form open.
            Assert.True(haupt.IsDisposed)
            Assert.Empty(Application.OpenForms)
            ' Takes the quit message that Application.Exit posts, so that the message loops of the
            ' tests that follow still run.
            Application.DoEvents()
        Next
    End Sub
End Class
