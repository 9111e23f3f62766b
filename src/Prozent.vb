''' <summary>
''' Percent window: the result box shows Grundwert * Prozentsatz / 100. Mein_Super_Taschenrechner
''' keeps it 445 px below its own top edge.
''' </summary>
Public Class Prozent

    Private Sub Berechnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Berechnen.Click
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' Val reads the boxes as the small calculator does: "." is the decimal point and text it
        ' cannot read gives 0. Example: 200 and 15 give 30.
        Me.Ergebnis.Text = Val(Grundwert.Text) * Val(Prozentsatz.Text) / 100
    End Sub
End Class
