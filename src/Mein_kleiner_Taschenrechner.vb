''' <summary>
''' A two-number calculator window: each operator button reads the first two text boxes with Val,
''' shows the operator in Label1 and writes the result to TextBox3. Every handler plays the same
''' click sound, and so does any change to either input box. The window's close button is disabled
''' through its class style, so the ProgrammBeenden button is the way out: it hides this form and
''' shows Mein_Super_Taschenrechner.
''' </summary>
Public Class Mein_kleiner_Taschenrechner
   
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Const CS_NOCLOSE As Int32 = &H200
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORing CS_NOCLOSE keeps the base class-style bits and disables the close command in
            ' the title bar and window menu.
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Fires on every keystroke, and also when C01 resets the box.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
    End Sub


    Private Sub PlusZeichen00(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusZeichen.Click
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
        Me.Label1.Text = "+"
        ' Val reads only the leading numeric part and gives 0 for text that isn't numeric, so
        ' "12abc" and "" give 12 + 0 = 12. The Double result is converted to text.
        Me.TextBox3.Text = Val(TextBox1.Text) + Val(TextBox2.Text)
    End Sub

    Private Sub MinusZeichen00(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusZeichen.Click
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
        Me.Label1.Text = "-"
        Me.TextBox3.Text = Val(TextBox1.Text) - Val(TextBox2.Text)
    End Sub

    Private Sub MahlZeichen00(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MahlZeichen.Click
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
        Me.Label1.Text = "*"
        Me.TextBox3.Text = Val(TextBox1.Text) * Val(TextBox2.Text)
    End Sub

    Private Sub GeteiltZeichen00(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeteilZeichen.Click
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
        Me.Label1.Text = ":"
        ' Val returns Double, so a zero divisor throws nothing: 5 / 0 shows infinity and 0 / 0
        ' shows NaN.
        Me.TextBox3.Text = Val(TextBox1.Text) / Val(TextBox2.Text)
    End Sub

    Private Sub C01(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C10.Click
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' Each of these assignments raises that box's TextChanged handler, which restarts the
        ' sound. Label1 keeps the last operator.
        Me.TextBox1.Text = "0"
        Me.TextBox2.Text = "0"
        Me.TextBox3.Text = "0"


    End Sub

    Private Sub ProgrammBeenden00(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeenden.Click
        ' WaitToComplete blocks until the sound ends, so it finishes before the forms switch.
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.WaitToComplete)
        Mein_Super_Taschenrechner.Show()
        ' Hiding keeps this form's instance and its contents alive rather than disposing it.
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Computer.Audio.Play(My.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' ApplicationModal blocks the application until OK is pressed.
        MsgBox("1. Gib in der ersten Texbox eine Zahl ein." & vbCrLf & _
               "2. Gib in der zweiten Textbox eine zahl ein." & vbCrLf & _
               "3. Klicke nun auf Plus, Minus, Mahl oder Geteilt." & vbCrLf & _
               "Nun siehst du rechts in Grüne Zahlen dein Ergebnis." & vbCrLf & vbCrLf & vbCrLf & vbCrLf & _
               "Mein Kleiner Taschenrechner v1.20 by PriroTro", _
               MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "Kleines Hilfemenü:")
    End Sub


    Private Sub Mein_kleiner_Taschenrechner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the result box enabled whenever the form loads, whatever its designer setting.
        Me.TextBox3.Enabled = True
    End Sub
End Class
