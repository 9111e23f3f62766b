''' <summary>
''' Drives the program's own windows as a user does: the My.Forms default instances, their real
''' keys and menu items, and the message boxes that they show.
''' </summary>
Friend Module Bedienung

    Friend ReadOnly Property Fenster() As Global.Mein_Super_Taschenrechner.My.MyProject.MyForms
        Get
            Return Global.Mein_Super_Taschenrechner.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Einstellungen() As Global.Mein_Super_Taschenrechner.My.MySettings
        Get
            Return Global.Mein_Super_Taschenrechner.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Shows the main window with an empty display.</summary>
    Friend Function Hauptfenster() As Global.Mein_Super_Taschenrechner.Mein_Super_Taschenrechner
        Dim haupt = Fenster.Mein_Super_Taschenrechner
        haupt.Show()
        haupt.TextBox1.Clear()
        Return haupt
    End Function

    ''' <summary>Presses the main window's keys, one character a key: digits, ",", "+", "-", "*", "/", "^", "=".</summary>
    Friend Sub Tippe(ByVal tasten As String)
        Dim haupt = Fenster.Mein_Super_Taschenrechner
        For Each taste As Char In tasten
            Select Case taste
                Case ","c : haupt.ButtonKoma.PerformClick()
                Case "+"c : haupt.Plus.PerformClick()
                Case "-"c : haupt.Minus.PerformClick()
                Case "*"c : haupt.Mahl.PerformClick()
                Case "/"c : haupt.Geteilt.PerformClick()
                Case "="c : haupt.Ist.PerformClick()
                Case "^"c : haupt.Button12.PerformClick()
                Case Else : CType(haupt.Controls("Button" & taste), Button).PerformClick()
            End Select
        Next
    End Sub

    ''' <summary>Runs the action and returns the text of the message box that it shows, which is
    ''' then closed; Nothing when it shows none.</summary>
    Friend Function Meldung(ByVal aktion As Action) As String
        Dim text As String = Nothing
        Dim uhr As New Timer With {.Interval = 100}
        AddHandler uhr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     If f.GetType().Name = "MessageBoxForm" Then
                                         uhr.Stop()
                                         text = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                                         f.Close()
                                     End If
                                 Next
                             End Sub
        uhr.Start()
        Try
            aktion()
        Finally
            uhr.Dispose()
        End Try
        Return text
    End Function
End Module
