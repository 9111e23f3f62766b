<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mein_Super_Taschenrechner
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mein_Super_Taschenrechner))
        Me.ProzentSchließen = New System.Windows.Forms.Button
        Me.Verlauf__An_Aus = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Prozent00 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.ButtonKoma = New System.Windows.Forms.Button
        Me.ProgrammBeenden = New System.Windows.Forms.Button
        Me.CE10 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button0 = New System.Windows.Forms.Button
        Me.Geteilt = New System.Windows.Forms.Button
        Me.Mahl = New System.Windows.Forms.Button
        Me.Minus = New System.Windows.Forms.Button
        Me.Plus = New System.Windows.Forms.Button
        Me.Ist = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DateoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖffneMeinKleinerTaschenrechnerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SchliessenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AusschneidenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.EinfügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Öffnen_und_Schliessen_Prozent = New System.Windows.Forms.Label
        Me.Öffnen_und_Schliessen_Verlauf = New System.Windows.Forms.Label
        Me.C10 = New System.Windows.Forms.Button
        Me.HotKey_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProzentSchließen
        '
        Me.ProzentSchließen.BackColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.ProzentSchließen, "ProzentSchließen")
        Me.ProzentSchließen.ForeColor = System.Drawing.Color.Gold
        Me.ProzentSchließen.Name = "ProzentSchließen"
        Me.ProzentSchließen.UseVisualStyleBackColor = False
        '
        'Verlauf__An_Aus
        '
        Me.Verlauf__An_Aus.BackColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Verlauf__An_Aus, "Verlauf__An_Aus")
        Me.Verlauf__An_Aus.ForeColor = System.Drawing.Color.Gold
        Me.Verlauf__An_Aus.Name = "Verlauf__An_Aus"
        Me.Verlauf__An_Aus.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.ForeColor = System.Drawing.Color.Gold
        Me.TextBox1.Name = "TextBox1"
        '
        'Prozent00
        '
        Me.Prozent00.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Prozent00, "Prozent00")
        Me.Prozent00.ForeColor = System.Drawing.Color.Gold
        Me.Prozent00.Name = "Prozent00"
        Me.Prozent00.Tag = ""
        Me.Prozent00.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button13.Name = "Button13"
        Me.Button13.Tag = ""
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button12.Name = "Button12"
        Me.Button12.Tag = ""
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.Name = "Button11"
        Me.Button11.Tag = ""
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button10.Name = "Button10"
        Me.Button10.Tag = ""
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ButtonKoma
        '
        Me.ButtonKoma.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.ButtonKoma, "ButtonKoma")
        Me.ButtonKoma.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonKoma.Name = "ButtonKoma"
        Me.ButtonKoma.Tag = ""
        Me.ButtonKoma.UseVisualStyleBackColor = False
        '
        'ProgrammBeenden
        '
        Me.ProgrammBeenden.BackColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.ProgrammBeenden, "ProgrammBeenden")
        Me.ProgrammBeenden.ForeColor = System.Drawing.Color.Gold
        Me.ProgrammBeenden.Name = "ProgrammBeenden"
        Me.ProgrammBeenden.UseVisualStyleBackColor = False
        '
        'CE10
        '
        Me.CE10.BackColor = System.Drawing.Color.DarkViolet
        resources.ApplyResources(Me.CE10, "CE10")
        Me.CE10.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.CE10.Name = "CE10"
        Me.CE10.Tag = ""
        Me.CE10.UseVisualStyleBackColor = False
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button7.Name = "Button7"
        Me.Button7.Tag = ""
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button9.Name = "Button9"
        Me.Button9.Tag = ""
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button8.Name = "Button8"
        Me.Button8.Tag = ""
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.Name = "Button6"
        Me.Button6.Tag = ""
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button5.Name = "Button5"
        Me.Button5.Tag = ""
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button4.Name = "Button4"
        Me.Button4.Tag = ""
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button3.Name = "Button3"
        Me.Button3.Tag = ""
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.Name = "Button2"
        Me.Button2.Tag = ""
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.Name = "Button1"
        Me.Button1.Tag = ""
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button0
        '
        Me.Button0.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Button0, "Button0")
        Me.Button0.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button0.Name = "Button0"
        Me.Button0.Tag = ""
        Me.Button0.UseVisualStyleBackColor = False
        '
        'Geteilt
        '
        Me.Geteilt.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Geteilt, "Geteilt")
        Me.Geteilt.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Geteilt.Name = "Geteilt"
        Me.Geteilt.Tag = ""
        Me.Geteilt.UseVisualStyleBackColor = False
        '
        'Mahl
        '
        Me.Mahl.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Mahl, "Mahl")
        Me.Mahl.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Mahl.Name = "Mahl"
        Me.Mahl.Tag = ""
        Me.Mahl.UseVisualStyleBackColor = False
        '
        'Minus
        '
        Me.Minus.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Minus, "Minus")
        Me.Minus.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Minus.Name = "Minus"
        Me.Minus.Tag = ""
        Me.Minus.UseVisualStyleBackColor = False
        '
        'Plus
        '
        Me.Plus.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Plus, "Plus")
        Me.Plus.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Plus.Name = "Plus"
        Me.Plus.Tag = ""
        Me.Plus.UseVisualStyleBackColor = False
        '
        'Ist
        '
        Me.Ist.BackColor = System.Drawing.SystemColors.InfoText
        resources.ApplyResources(Me.Ist, "Ist")
        Me.Ist.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Ist.Name = "Ist"
        Me.Ist.Tag = ""
        Me.Ist.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateoToolStripMenuItem, Me.BearbeitenToolStripMenuItem, Me.ToolStripMenuItem1})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'DateoToolStripMenuItem
        '
        Me.DateoToolStripMenuItem.BackColor = System.Drawing.SystemColors.HotTrack
        Me.DateoToolStripMenuItem.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.DateoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖffneMeinKleinerTaschenrechnerToolStripMenuItem, Me.ToolStripSeparator1, Me.SchliessenToolStripMenuItem})
        resources.ApplyResources(Me.DateoToolStripMenuItem, "DateoToolStripMenuItem")
        Me.DateoToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.DateoToolStripMenuItem.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.DateoToolStripMenuItem.Name = "DateoToolStripMenuItem"
        '
        'ÖffneMeinKleinerTaschenrechnerToolStripMenuItem
        '
        Me.ÖffneMeinKleinerTaschenrechnerToolStripMenuItem.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.ÖffneMeinKleinerTaschenrechnerToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.ÖffneMeinKleinerTaschenrechnerToolStripMenuItem.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.ÖffneMeinKleinerTaschenrechnerToolStripMenuItem.Name = "ÖffneMeinKleinerTaschenrechnerToolStripMenuItem"
        resources.ApplyResources(Me.ÖffneMeinKleinerTaschenrechnerToolStripMenuItem, "ÖffneMeinKleinerTaschenrechnerToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'SchliessenToolStripMenuItem
        '
        Me.SchliessenToolStripMenuItem.BackColor = System.Drawing.SystemColors.HotTrack
        Me.SchliessenToolStripMenuItem.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.SchliessenToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.SchliessenToolStripMenuItem.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.SchliessenToolStripMenuItem.Name = "SchliessenToolStripMenuItem"
        resources.ApplyResources(Me.SchliessenToolStripMenuItem, "SchliessenToolStripMenuItem")
        '
        'BearbeitenToolStripMenuItem
        '
        Me.BearbeitenToolStripMenuItem.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.BearbeitenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KopierenToolStripMenuItem, Me.ToolStripSeparator2, Me.AusschneidenToolStripMenuItem, Me.ToolStripSeparator3, Me.EinfügenToolStripMenuItem})
        resources.ApplyResources(Me.BearbeitenToolStripMenuItem, "BearbeitenToolStripMenuItem")
        Me.BearbeitenToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.BearbeitenToolStripMenuItem.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        '
        'KopierenToolStripMenuItem
        '
        Me.KopierenToolStripMenuItem.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KopierenToolStripMenuItem.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.KopierenToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.KopierenToolStripMenuItem.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.KopierenToolStripMenuItem.Name = "KopierenToolStripMenuItem"
        resources.ApplyResources(Me.KopierenToolStripMenuItem, "KopierenToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'AusschneidenToolStripMenuItem
        '
        Me.AusschneidenToolStripMenuItem.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AusschneidenToolStripMenuItem.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.AusschneidenToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.AusschneidenToolStripMenuItem.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.AusschneidenToolStripMenuItem.Name = "AusschneidenToolStripMenuItem"
        resources.ApplyResources(Me.AusschneidenToolStripMenuItem, "AusschneidenToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'EinfügenToolStripMenuItem
        '
        Me.EinfügenToolStripMenuItem.BackColor = System.Drawing.SystemColors.HotTrack
        Me.EinfügenToolStripMenuItem.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.EinfügenToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.EinfügenToolStripMenuItem.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.EinfügenToolStripMenuItem.Name = "EinfügenToolStripMenuItem"
        resources.ApplyResources(Me.EinfügenToolStripMenuItem, "EinfügenToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Gold
        Me.ToolStripMenuItem1.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.BackColor = System.Drawing.SystemColors.HotTrack
        Me.HilfeToolStripMenuItem.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_01
        Me.HilfeToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.HilfeToolStripMenuItem.Image = Global.Mein_Super_Taschenrechner.My.Resources.Resources.space_41
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        resources.ApplyResources(Me.HilfeToolStripMenuItem, "HilfeToolStripMenuItem")
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.Name = "Label1"
        '
        'Öffnen_und_Schliessen_Prozent
        '
        resources.ApplyResources(Me.Öffnen_und_Schliessen_Prozent, "Öffnen_und_Schliessen_Prozent")
        Me.Öffnen_und_Schliessen_Prozent.ForeColor = System.Drawing.Color.Gold
        Me.Öffnen_und_Schliessen_Prozent.Name = "Öffnen_und_Schliessen_Prozent"
        '
        'Öffnen_und_Schliessen_Verlauf
        '
        resources.ApplyResources(Me.Öffnen_und_Schliessen_Verlauf, "Öffnen_und_Schliessen_Verlauf")
        Me.Öffnen_und_Schliessen_Verlauf.ForeColor = System.Drawing.Color.Gold
        Me.Öffnen_und_Schliessen_Verlauf.Name = "Öffnen_und_Schliessen_Verlauf"
        '
        'C10
        '
        Me.C10.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.C10, "C10")
        Me.C10.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.C10.Name = "C10"
        Me.C10.Tag = ""
        Me.C10.UseVisualStyleBackColor = False
        '
        'HotKey_Timer
        '
        Me.HotKey_Timer.Enabled = True
        '
        'Mein_Super_Taschenrechner
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = Global.Mein_Super_Taschenrechner.My.Resources.Resources.Blaupower001
        Me.Controls.Add(Me.C10)
        Me.Controls.Add(Me.Öffnen_und_Schliessen_Verlauf)
        Me.Controls.Add(Me.Öffnen_und_Schliessen_Prozent)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ProzentSchließen)
        Me.Controls.Add(Me.Verlauf__An_Aus)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Prozent00)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.ButtonKoma)
        Me.Controls.Add(Me.ProgrammBeenden)
        Me.Controls.Add(Me.CE10)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button0)
        Me.Controls.Add(Me.Geteilt)
        Me.Controls.Add(Me.Mahl)
        Me.Controls.Add(Me.Minus)
        Me.Controls.Add(Me.Plus)
        Me.Controls.Add(Me.Ist)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Mein_Super_Taschenrechner"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProzentSchließen As System.Windows.Forms.Button
    Friend WithEvents Verlauf__An_Aus As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Prozent00 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ButtonKoma As System.Windows.Forms.Button
    Friend WithEvents ProgrammBeenden As System.Windows.Forms.Button
    Friend WithEvents CE10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents Geteilt As System.Windows.Forms.Button
    Friend WithEvents Mahl As System.Windows.Forms.Button
    Friend WithEvents Minus As System.Windows.Forms.Button
    Friend WithEvents Plus As System.Windows.Forms.Button
    Friend WithEvents Ist As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchliessenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AusschneidenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinfügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Öffnen_und_Schliessen_Prozent As System.Windows.Forms.Label
    Friend WithEvents Öffnen_und_Schliessen_Verlauf As System.Windows.Forms.Label
    Friend WithEvents C10 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖffneMeinKleinerTaschenrechnerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HotKey_Timer As System.Windows.Forms.Timer

End Class
