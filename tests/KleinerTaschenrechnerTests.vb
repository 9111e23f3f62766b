''' <summary>The small calculator, opened from the main window's Datei menu.</summary>
Public Class KleinerTaschenrechnerTests

    <Fact>
    Public Sub Kleiner_Taschenrechner_rechnet_und_fuehrt_zurueck()
        Dim haupt = Hauptfenster()
        ' The menu item hides the main window and shows the small calculator's default instance.
        haupt.ÖffneMeinKleinerTaschenrechnerToolStripMenuItem.PerformClick()
        Dim klein = Fenster.Mein_kleiner_Taschenrechner
        Assert.False(haupt.Visible)
        Assert.True(klein.Visible)
        klein.TextBox1.Text = "6"
        klein.TextBox2.Text = "3"
        Dim ergebnisse As New List(Of String)
        ' The two numbers stay in place while each sign key shows its sign in Label1 and the
        ' result in TextBox3, so 6 and 3 give 9, 3, 18 and 2.
        For Each taste In {klein.PlusZeichen, klein.MinusZeichen, klein.MahlZeichen, klein.GeteilZeichen}
            taste.PerformClick()
            ergebnisse.Add(klein.Label1.Text & klein.TextBox3.Text)
        Next
        Assert.Equal({"+9", "-3", "*18", ":2"}, ergebnisse)
        ' C sets all three boxes to 0.
        klein.C10.PerformClick()
        Assert.Equal("000", klein.TextBox1.Text & klein.TextBox2.Text & klein.TextBox3.Text)
        ' Button1 shows the instructions in a message box.
        Assert.StartsWith("1. Gib in der ersten Texbox", Meldung(AddressOf klein.Button1.PerformClick))
        ' Quitting the small calculator only hides it and shows the same main window again rather
        ' than a new one.
        klein.ProgrammBeenden.PerformClick()
        Assert.False(klein.Visible)
        Assert.True(haupt.Visible)
        Assert.Same(haupt, Fenster.Mein_Super_Taschenrechner)
    End Sub
End Class
