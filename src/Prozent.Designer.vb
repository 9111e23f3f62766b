<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prozent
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Grundwert = New System.Windows.Forms.TextBox()
        Me.Prozentsatz = New System.Windows.Forms.TextBox()
        Me.Berechnen = New System.Windows.Forms.Button()
        Me.Ergebnis = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Grundwert:"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(110, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Prozentsatz:"
        '
        'Grundwert
        '
        Me.Grundwert.BackColor = System.Drawing.SystemColors.ControlText
        Me.Grundwert.ForeColor = System.Drawing.Color.Cyan
        Me.Grundwert.Location = New System.Drawing.Point(10, 33)
        Me.Grundwert.MaxLength = 15
        Me.Grundwert.Name = "Grundwert"
        Me.Grundwert.Size = New System.Drawing.Size(90, 20)
        Me.Grundwert.TabIndex = 2
        Me.Grundwert.Text = "0"
        Me.Grundwert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Prozentsatz
        '
        Me.Prozentsatz.BackColor = System.Drawing.SystemColors.ControlText
        Me.Prozentsatz.ForeColor = System.Drawing.Color.Red
        Me.Prozentsatz.Location = New System.Drawing.Point(110, 33)
        Me.Prozentsatz.MaxLength = 15
        Me.Prozentsatz.Name = "Prozentsatz"
        Me.Prozentsatz.Size = New System.Drawing.Size(90, 20)
        Me.Prozentsatz.TabIndex = 3
        Me.Prozentsatz.Text = "0"
        Me.Prozentsatz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Berechnen
        '
        Me.Berechnen.BackColor = System.Drawing.SystemColors.ControlText
        Me.Berechnen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Berechnen.ForeColor = System.Drawing.Color.Gold
        Me.Berechnen.Location = New System.Drawing.Point(210, 10)
        Me.Berechnen.Name = "Berechnen"
        Me.Berechnen.Size = New System.Drawing.Size(90, 20)
        Me.Berechnen.TabIndex = 4
        Me.Berechnen.Text = "% ="
        Me.Berechnen.UseVisualStyleBackColor = False
        '
        'Ergebnis
        '
        Me.Ergebnis.BackColor = System.Drawing.SystemColors.ControlText
        Me.Ergebnis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ergebnis.Location = New System.Drawing.Point(210, 33)
        Me.Ergebnis.MaxLength = 15
        Me.Ergebnis.Name = "Ergebnis"
        Me.Ergebnis.Size = New System.Drawing.Size(90, 20)
        Me.Ergebnis.TabIndex = 5
        Me.Ergebnis.Text = "0"
        Me.Ergebnis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Prozent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkBlue
        Me.ClientSize = New System.Drawing.Size(310, 63)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Grundwert)
        Me.Controls.Add(Me.Prozentsatz)
        Me.Controls.Add(Me.Berechnen)
        Me.Controls.Add(Me.Ergebnis)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Prozent"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Prozent"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Grundwert As System.Windows.Forms.TextBox
    Friend WithEvents Prozentsatz As System.Windows.Forms.TextBox
    Friend WithEvents Berechnen As System.Windows.Forms.Button
    Friend WithEvents Ergebnis As System.Windows.Forms.TextBox
End Class
