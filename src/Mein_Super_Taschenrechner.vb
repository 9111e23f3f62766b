' Runs the main calculator window. Digit and comma buttons build a number as text in TextBox1. The
' sign buttons (+, -, *, /, x^y) store that text in My.Settings.Wert1 and the sign in
' My.Settings.Operatoren, then clear the display. The = handler stores the second number in Wert2,
' computes from those three settings and writes the result back to the display, where it can start
' the next calculation. The square, cube and square root buttons work on the display alone, and
' each calculation that gets computed adds a line to ListBox1 of the Verlauf form, which, like the
' Prozent form, is kept beside this window and toggled through paired labels and buttons.
Imports System.Drawing
Imports System
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Public Class Mein_Super_Taschenrechner
    <System.Runtime.InteropServices.DllImport("user32", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Private Shared Function GetAsyncKeyState(ByVal VKEY As Long) As Integer
    End Function

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' CS_NOCLOSE disables the title bar close button, as in the small calculator. The bit
            ' is OR-ed in so the styles from the base class are kept. CreateParams is only read
            ' when the window handle is created, so changing it later has no effect on a window
            ' that already exists.
            Const CS_NOCLOSE As Int32 = &H200
            Dim ParamsSPT As CreateParams = MyBase.CreateParams
            ParamsSPT.ClassStyle = ParamsSPT.ClassStyle Or CS_NOCLOSE
            Return ParamsSPT
        End Get
    End Property

    ''' <summary>
    ''' Handles =. It needs a sign button to have stored Wert1 and Operatoren first; the text now in
    ''' the display becomes the second operand.
    ''' </summary>
    Private Sub Ist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ist.Click
        ' Background mode plays the click without making the handler wait for it to finish; every
        ' button handler below starts the same way.
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        Try
            ' Storing the display converts it to the setting's type; if that throws, the message
            ' is shown and nothing is computed, so Wert2 keeps its earlier value.
            My.Settings.Wert2 = TextBox1.Text
        Catch wert2exc As Exception
            MsgBox("Bitte zuerst Berechnungen eingeben bevor du auf = klickst!", MsgBoxStyle.Exclamation, "Fehlermeldung")
            Exit Sub
        End Try
        ' If Operatoren holds none of the five signs, nothing is computed and no history line is
        ' added. This block is outside the Try, so any exception from the arithmetic is not caught
        ' here.
        If My.Settings.Operatoren = "+" Then
            ' The result replaces the display, so a following sign button stores it as Wert1 and
            ' the calculation can go on. Pressing = again keeps Wert1 and the sign but reads the
            ' result as Wert2: 2, *, 3, = shows 6, and a second = computes 2 * 6 and shows 12.
            TextBox1.Text = My.Settings.Wert1 + My.Settings.Wert2
            With My.Forms.Verlauf
                ' Each branch writes its history line after the display is set, so the line ends
                ' with the result just shown, as in 2 * 3 = 6.
                .ListBox1.Items.Add(My.Settings.Wert1 & " + " & My.Settings.Wert2 & " = " & TextBox1.Text)
            End With
        ElseIf My.Settings.Operatoren = "-" Then
            TextBox1.Text = My.Settings.Wert1 - My.Settings.Wert2
            With My.Forms.Verlauf
                .ListBox1.Items.Add(My.Settings.Wert1 & " - " & My.Settings.Wert2 & " = " & TextBox1.Text)
            End With
        ElseIf My.Settings.Operatoren = "*" Then
            TextBox1.Text = My.Settings.Wert1 * My.Settings.Wert2
            With My.Forms.Verlauf
                .ListBox1.Items.Add(My.Settings.Wert1 & " * " & My.Settings.Wert2 & " = " & TextBox1.Text)
            End With
        ElseIf My.Settings.Operatoren = "/" Then
            TextBox1.Text = My.Settings.Wert1 / My.Settings.Wert2
            With My.Forms.Verlauf
                .ListBox1.Items.Add(My.Settings.Wert1 & " / " & My.Settings.Wert2 & " = " & TextBox1.Text)
            End With
        ElseIf My.Settings.Operatoren = "^" Then
            ' Math.Pow takes Double arguments, so both settings are converted to Double for the
            ' call.
            TextBox1.Text = Math.Pow(My.Settings.Wert1, My.Settings.Wert2)
            With My.Forms.Verlauf
                .ListBox1.Items.Add(My.Settings.Wert1 & " ^ " & My.Settings.Wert2 & " = " & TextBox1.Text)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Plus, Minus, Mahl, Geteilt and x^y share one pattern: an empty display is refused with a
    ''' message; otherwise the display becomes Wert1, the sign is recorded and the display is
    ''' cleared so the next digit starts the second number.
    ''' </summary>
    Private Sub Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plus.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        Try
            If TextBox1.Text = "" Then
                MsgBox("Bitte irgend eine Zahl in der TextBox eingeben!", MsgBoxStyle.Exclamation, "Fehlermeldung")
            Else
                'wert1 und 2 fangen mit exaktbetrag 0 an ! dann erst dies speichern
                My.Settings.Wert1 = TextBox1.Text
                My.Settings.Operatoren = "+"
                ' An empty display is what the digit handlers treat as the start of a new number,
                ' so the next digit replaces rather than appends.
                TextBox1.Clear()
            End If
        Catch nummer As Exception ' Das ist für allen die nicht zahlen eingeben wie buchstaben usw.
            MsgBox("Bitte nur Zahlen und Koma's eingeben ZB. 1,5 oder 9,75 usw...!", MsgBoxStyle.Critical, "Fehlermeldung")
            ' When storing Wert1 throws, the sign line after it never runs, so Operatoren keeps
            ' its earlier value; the display is reset to 0.
            TextBox1.Text = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Plus_Click, recording the sign -.
    ''' </summary>
    Private Sub Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minus.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        Try
            If TextBox1.Text = "" Then
                MsgBox("Bitte irgend eine Zahl in der TextBox eingeben!", MsgBoxStyle.Exclamation, "Fehlermeldung")
            Else
                'wert1 und 2 fangen mit exaktbetrag 0 an ! dann erst dies speichern
                My.Settings.Wert1 = TextBox1.Text
                My.Settings.Operatoren = "-"
                TextBox1.Clear()
            End If
        Catch nummer As Exception ' Das ist für allen die nicht zahlen eingeben wie buchstaben usw.
            MsgBox("Bitte nur Zahlen und Koma's eingeben ZB. 1,5 oder 9,75 usw...!", MsgBoxStyle.Critical, "Fehlermeldung")
            TextBox1.Text = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Plus_Click, recording the sign *.
    ''' </summary>
    Private Sub Mahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mahl.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        Try
            If TextBox1.Text = "" Then
                MsgBox("Bitte irgend eine Zahl in der TextBox eingeben!", MsgBoxStyle.Exclamation, "Fehlermeldung")
            Else
                'wert1 und 2 fangen mit exaktbetrag 0 an ! dann erst dies speichern
                My.Settings.Wert1 = TextBox1.Text
                My.Settings.Operatoren = "*"
                TextBox1.Clear()
            End If
        Catch nummer As Exception ' Das ist für allen die nicht zahlen eingeben wie buchstaben usw.
            MsgBox("Bitte nur Zahlen und Koma's eingeben ZB. 1,5 oder 9,75 usw...!", MsgBoxStyle.Critical, "Fehlermeldung")
            TextBox1.Text = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Plus_Click, recording the sign /.
    ''' </summary>
    Private Sub Geteilt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Geteilt.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        Try
            If TextBox1.Text = "" Then
                MsgBox("Bitte irgend eine Zahl in der TextBox eingeben!", MsgBoxStyle.Exclamation, "Fehlermeldung")
            Else
                'wert1 und 2 fangen mit exaktbetrag 0 an ! dann erst dies speichern
                My.Settings.Wert1 = TextBox1.Text
                My.Settings.Operatoren = "/"
                TextBox1.Clear()
            End If
        Catch nummer As Exception ' Das ist für allen die nicht zahlen eingeben wie buchstaben usw.
            MsgBox("Bitte nur Zahlen und Koma's eingeben ZB. 1,5 oder 9,75 usw...!", MsgBoxStyle.Critical, "Fehlermeldung")
            TextBox1.Text = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Digit buttons: an empty display is replaced by the digit, anything else gets it appended as
    ''' text. Only the empty string counts as empty, so after CE or C shows 0, a press of 7 gives
    ''' 07; the later numeric conversion reads that as 7.
    ''' </summary>
    Private Sub Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            ' Assigning the Integer literal to Text converts it to the string 0.
            TextBox1.Text = 0
        Else
            ' + between two Strings concatenates in Visual Basic, so the digit is appended, not
            ' added.
            TextBox1.Text = TextBox1.Text + "0"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 1
        Else
            TextBox1.Text = TextBox1.Text + "1"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 2
        Else
            TextBox1.Text = TextBox1.Text + "2"
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 3
        Else
            TextBox1.Text = TextBox1.Text + "3"
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 4
        Else
            TextBox1.Text = TextBox1.Text + "4"
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 5
        Else
            TextBox1.Text = TextBox1.Text + "5"
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 6
        Else
            TextBox1.Text = TextBox1.Text + "6"
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 7
        Else
            TextBox1.Text = TextBox1.Text + "7"
        End If
    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 8
        Else
            TextBox1.Text = TextBox1.Text + "8"
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            TextBox1.Text = 9
        Else
            TextBox1.Text = TextBox1.Text + "9"
        End If
    End Sub

    ''' <summary>
    ''' The comma is the decimal separator the messages ask for. On an empty display the press does
    ''' nothing, so a number cannot begin with a comma; otherwise each press appends one comma.
    ''' </summary>
    Private Sub ButtonKoma00(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKoma.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            Exit Sub
        Else
            TextBox1.Text = TextBox1.Text + ","
        End If
    End Sub

    ''' <summary>
    ''' CE only resets the display; Wert1 and the sign stay, so a corrected second number can still
    ''' be finished with =.
    ''' </summary>
    Private Sub CE10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE10.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        TextBox1.Text = "0"
    End Sub

    ''' <summary>
    ''' C resets the display and both stored operands.
    ''' </summary>
    Private Sub C10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C10.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        TextBox1.Text = "0"
        My.Settings.Wert1 = "0"
        My.Settings.Wert2 = "0"
        My.Settings.Operatoren = TextBox1.Text = "0"
    End Sub

    ''' <summary>
    ''' Square root of the display, computed at once without =.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If TextBox1.Text = "" Then
            MsgBox("Bitte irgend eine Zahl in der TextBox eingeben!", MsgBoxStyle.Exclamation, "Fehlermeldung")
        Else
            ' Val never throws: text it cannot read gives 0. Example: "9" gives 3. Val only reads
            ' "." as the decimal point, so the comma is turned into one first. A negative value
            ' that is pasted in gives NaN, which is shown as text.
            Dim Eingabe As String = TextBox1.Text
            TextBox1.Text = Math.Pow(Val(TextBox1.Text.Replace(",", ".")), 0.5)
            With My.Forms.Verlauf
                ' The history uses Eingabe, the text before the result replaced it, after the root
                ' sign U+221A; for 9 the line is √9 = 3.
                .ListBox1.Items.Add(ChrW(&H221A) & Eingabe & " = " & TextBox1.Text)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Squares the display at once. Multiplying two strings makes Visual Basic convert both to
    ''' Double, so letters throw and land in the Catch.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        Try
            If TextBox1.Text = "" Then
                MsgBox("Bitte irgend eine Zahl in der TextBox eingeben!", MsgBoxStyle.Exclamation, "Fehlermeldung")
            Else
                ' Eingabe keeps the input because the next line overwrites the display and the
                ' history needs both: 4 gives 4² = 16, with the superscript two from U+00B2.
                Dim Eingabe As String = TextBox1.Text
                TextBox1.Text = TextBox1.Text * TextBox1.Text
                With My.Forms.Verlauf
                    .ListBox1.Items.Add(Eingabe & ChrW(&HB2) & " = " & TextBox1.Text)
                End With
            End If
        Catch xquadrat As Exception ' Das ist für allen die nicht zahlen eingeben wie buchstaben usw.
            MsgBox("Bitte nur Zahlen und Koma's eingeben ZB. 1,5 oder 9,75 usw...!", MsgBoxStyle.Critical, "Fehlermeldung")
            TextBox1.Text = "0"
        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        Try
            If TextBox1.Text = "" Then
                MsgBox("Bitte irgend eine Zahl in der TextBox eingeben!", MsgBoxStyle.Exclamation, "Fehlermeldung")
            Else
                Dim Eingabe As String = TextBox1.Text
                ' Cube by multiplying the text three times; 2 gives 8, and the history reads 2³ =
                ' 8 with the superscript three from U+00B3.
                TextBox1.Text = TextBox1.Text * TextBox1.Text * TextBox1.Text
                With My.Forms.Verlauf
                    .ListBox1.Items.Add(Eingabe & ChrW(&HB3) & " = " & TextBox1.Text)
                End With
            End If
        Catch xhoch3XpotenzX As Exception ' Das ist für allen die nicht zahlen eingeben wie buchstaben usw.
            MsgBox("Bitte nur Zahlen und Koma's eingeben ZB. 1,5 oder 9,75 usw...!", MsgBoxStyle.Critical, "Fehlermeldung")
            TextBox1.Text = "0"
        End Try
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try
            My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
            If TextBox1.Text = "" Then
                MsgBox("Bitte irgend eine Zahl in der TextBox eingeben!", MsgBoxStyle.Exclamation, "Fehlermeldung")
            Else
                ' The display is the base, stored like the first number of the other signs. The
                ' exponent is typed next, and Ist_Click computes. Example: 3, x^y, 3, = gives 27.
                My.Settings.Wert1 = TextBox1.Text
                My.Settings.Operatoren = "^"
                TextBox1.Clear()
            End If
        Catch xhoch3XpotenzX As Exception ' Das ist für allen die nicht zahlen eingeben wie buchstaben usw.
            MsgBox("Bitte nur Zahlen und Koma's eingeben ZB. 1,5 oder 9,75 usw...!", MsgBoxStyle.Critical, "Fehlermeldung")
            TextBox1.Text = "0"
        End Try
    End Sub

    Private Sub KopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopierenToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' SelectAll first makes Copy take the whole display, not just what was selected.
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub

    Private Sub AusschneidenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusschneidenToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        TextBox1.SelectAll()
        TextBox1.Copy()
        ' Clearing after the copy makes this a cut; the empty display means the next digit starts
        ' a new number.
        TextBox1.Clear()
    End Sub

    Private Sub EinfügenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinfügenToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' Pasted text is not checked here; it is converted only when a sign, x², x³ or = reads the
        ' display, and those handlers catch what cannot be converted, while square root reads it
        ' with Val.
        TextBox1.Paste()
    End Sub

    Private Sub SchliessenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchliessenToolStripMenuItem.Click
        ' WaitToComplete blocks until the click has played, so the sound is heard before the
        ' program ends.
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.WaitToComplete)
        Application.Exit()
        My.Forms.Prozent.Close()
        My.Forms.Verlauf.Close()
        Me.Close()
    End Sub

    Private Sub MeinSuperTaschenrechner_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LocationChanged
        ' Offsets are pixels from this form's top-left corner: Verlauf sits 315 to the right,
        ' Prozent 445 below. My.Forms reaches the default instances, so they are placed even while
        ' hidden and appear in position when shown.
        My.Forms.Verlauf.Location = New Point(Location.X + 315, Location.Y)
        My.Forms.Prozent.Location = New Point(Location.X, Location.Y + 445)
    End Sub

    Private Sub Prozent00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prozent00.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' The label text picks the branch, and only the last label texts and the last Show or
        ' Close in a branch stand. A label reading geöffnet therefore ends with Prozent closed and
        ' the texts at geschlossen and Aus; any other text ends with it shown and geöffnet and An,
        ' so each click flips the state.
        If Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geöffnet" Then 'Syntax von Prozent
            ProzentSchließen.Text = "Prozent = An"
            My.Forms.Prozent.Show()
            Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geschlossen"
            ProzentSchließen.Text = "Prozent = Aus"
            ' Close, unlike the Hide used for Verlauf, ends this instance; My.Forms gives a new
            ' Prozent form the next time it is shown.
            My.Forms.Prozent.Close()
        Else
            Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geschlossen"
            ProzentSchließen.Text = "Prozent = Aus"
            My.Forms.Prozent.Close()
            Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geöffnet"
            ProzentSchließen.Text = "Prozent = An"
            My.Forms.Prozent.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same exit steps as the Schliessen menu item.
    ''' </summary>
    Private Sub ProgrammBeenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeenden.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.WaitToComplete)
        Application.Exit()
        My.Forms.Prozent.Close()
        My.Forms.Verlauf.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles Verlauf the way Prozent is toggled: the label decides the branch, and the last Show
    ''' or Hide in it stands, so a label reading geöffnet ends with Verlauf hidden.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Verlauf__An_Aus.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If Öffnen_und_Schliessen_Verlauf.Text = "Verlauf:" & vbNewLine & "geöffnet" Then
            Verlauf__An_Aus.Text = "Verlauf = An"
            My.Forms.Verlauf.Show()
            Öffnen_und_Schliessen_Verlauf.Text = "Verlauf:" & vbNewLine & "geschlossen"
            Verlauf__An_Aus.Text = "Verlauf = Aus"
            ' Hide keeps the instance, so its history lines are shown again when it opens.
            My.Forms.Verlauf.Hide()
        Else
            Öffnen_und_Schliessen_Verlauf.Text = "Verlauf:" & vbNewLine & "geschlossen"
            Verlauf__An_Aus.Text = "Verlauf = Aus"
            My.Forms.Verlauf.Hide()
            Öffnen_und_Schliessen_Verlauf.Text = "Verlauf:" & vbNewLine & "geöffnet"
            Verlauf__An_Aus.Text = "Verlauf = An"
            My.Forms.Verlauf.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as Prozent00_Click, so the labels stay in step whichever of the two is clicked.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProzentSchließen.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        If Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geöffnet" Then 'Syntax von Prozent
            ProzentSchließen.Text = "Prozent = An"
            My.Forms.Prozent.Show()
            Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geschlossen"
            ProzentSchließen.Text = "Prozent = Aus"
            My.Forms.Prozent.Close()
        Else
            Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geschlossen"
            ProzentSchließen.Text = "Prozent = Aus"
            My.Forms.Prozent.Close()
            Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geöffnet"
            ProzentSchließen.Text = "Prozent = An"
            My.Forms.Prozent.Show()
        End If
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' Show is modeless, so the calculator stays usable while the help form is open.
        My.Forms.Hilfemenü.Show()
    End Sub

    ''' <summary>
    ''' Runs on every change of the display, including those made by code, so a digit or sign press
    ''' also plays the click from here.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' Focus moves keyboard input back to the display after a button took it.
        TextBox1.Focus()

    End Sub

    Private Sub ÖffneMeinKleinerTaschenrechnerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖffneMeinKleinerTaschenrechnerToolStripMenuItem.Click
        My.Computer.Audio.Play(My.Resources.Resources.TASTE_klicken, AudioPlayMode.Background)
        ' The Try ignores any error while hiding Verlauf and closing Prozent, so the switch to the
        ' small calculator still takes place.
        Try
            Öffnen_und_Schliessen_Verlauf.Text = "Verlauf:" & vbNewLine & "geschlossen"
            Verlauf__An_Aus.Text = "Verlauf = Aus"
            My.Forms.Verlauf.Hide()
            Öffnen_und_Schliessen_Prozent.Text = "Prozent:" & vbNewLine & "geschlossen"
            ProzentSchließen.Text = "Prozent = Aus"
            My.Forms.Prozent.Close()
        Catch close_verlauf_prozent As Exception
        End Try
        ' Hide, not Close, keeps this form's instance, so its display is as it was if the form is
        ' shown again.
        My.Forms.Mein_kleiner_Taschenrechner.Show()
        Me.Hide()
    End Sub
End Class
