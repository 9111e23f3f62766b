<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mein_kleiner_Taschenrechner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mein_kleiner_Taschenrechner))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProgrammBeenden = New System.Windows.Forms.Button()
        Me.C10 = New System.Windows.Forms.Button()
        Me.GeteilZeichen = New System.Windows.Forms.Button()
        Me.MahlZeichen = New System.Windows.Forms.Button()
        Me.MinusZeichen = New System.Windows.Forms.Button()
        Me.PlusZeichen = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gold
        Me.Button1.Location = New System.Drawing.Point(400, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 24)
        Me.Button1.TabIndex = 73
        Me.Button1.Text = "Hilfe"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.DarkBlue
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(398, 32)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Der Taschenrechner rechnet maximal bis 999.999.999.999.999." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alles was drüber hinaus geht" & _
            " kommt error."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.DarkBlue
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(335, 73)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 26)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "v3.00 beta" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by PriroTro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ProgrammBeenden
        '
        Me.ProgrammBeenden.BackColor = System.Drawing.SystemColors.ControlText
        Me.ProgrammBeenden.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProgrammBeenden.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgrammBeenden.ForeColor = System.Drawing.Color.Gold
        Me.ProgrammBeenden.Location = New System.Drawing.Point(195, 59)
        Me.ProgrammBeenden.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgrammBeenden.Name = "ProgrammBeenden"
        Me.ProgrammBeenden.Size = New System.Drawing.Size(139, 40)
        Me.ProgrammBeenden.TabIndex = 69
        Me.ProgrammBeenden.Text = "Zurück zum Super Taschenrechner"
        Me.ProgrammBeenden.UseVisualStyleBackColor = False
        '
        'C10
        '
        Me.C10.BackColor = System.Drawing.Color.Transparent
        Me.C10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.C10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C10.ForeColor = System.Drawing.Color.Gold
        Me.C10.Location = New System.Drawing.Point(156, 59)
        Me.C10.Margin = New System.Windows.Forms.Padding(4)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(40, 40)
        Me.C10.TabIndex = 68
        Me.C10.Tag = ""
        Me.C10.Text = "C"
        Me.C10.UseVisualStyleBackColor = False
        '
        'GeteilZeichen
        '
        Me.GeteilZeichen.BackColor = System.Drawing.Color.Transparent
        Me.GeteilZeichen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GeteilZeichen.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeteilZeichen.ForeColor = System.Drawing.Color.Gold
        Me.GeteilZeichen.Location = New System.Drawing.Point(117, 59)
        Me.GeteilZeichen.Margin = New System.Windows.Forms.Padding(4)
        Me.GeteilZeichen.Name = "GeteilZeichen"
        Me.GeteilZeichen.Size = New System.Drawing.Size(40, 40)
        Me.GeteilZeichen.TabIndex = 67
        Me.GeteilZeichen.Tag = ""
        Me.GeteilZeichen.Text = ":"
        Me.GeteilZeichen.UseVisualStyleBackColor = False
        '
        'MahlZeichen
        '
        Me.MahlZeichen.BackColor = System.Drawing.Color.Transparent
        Me.MahlZeichen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MahlZeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MahlZeichen.ForeColor = System.Drawing.Color.Gold
        Me.MahlZeichen.Location = New System.Drawing.Point(78, 59)
        Me.MahlZeichen.Margin = New System.Windows.Forms.Padding(4)
        Me.MahlZeichen.Name = "MahlZeichen"
        Me.MahlZeichen.Size = New System.Drawing.Size(40, 40)
        Me.MahlZeichen.TabIndex = 66
        Me.MahlZeichen.Tag = ""
        Me.MahlZeichen.Text = "*"
        Me.MahlZeichen.UseVisualStyleBackColor = False
        '
        'MinusZeichen
        '
        Me.MinusZeichen.BackColor = System.Drawing.Color.Transparent
        Me.MinusZeichen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinusZeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinusZeichen.ForeColor = System.Drawing.Color.Gold
        Me.MinusZeichen.Location = New System.Drawing.Point(39, 59)
        Me.MinusZeichen.Margin = New System.Windows.Forms.Padding(4)
        Me.MinusZeichen.Name = "MinusZeichen"
        Me.MinusZeichen.Size = New System.Drawing.Size(40, 40)
        Me.MinusZeichen.TabIndex = 65
        Me.MinusZeichen.Tag = ""
        Me.MinusZeichen.Text = "-"
        Me.MinusZeichen.UseVisualStyleBackColor = False
        '
        'PlusZeichen
        '
        Me.PlusZeichen.BackColor = System.Drawing.Color.Transparent
        Me.PlusZeichen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlusZeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlusZeichen.ForeColor = System.Drawing.Color.Gold
        Me.PlusZeichen.Location = New System.Drawing.Point(0, 59)
        Me.PlusZeichen.Margin = New System.Windows.Forms.Padding(4)
        Me.PlusZeichen.Name = "PlusZeichen"
        Me.PlusZeichen.Size = New System.Drawing.Size(40, 40)
        Me.PlusZeichen.TabIndex = 64
        Me.PlusZeichen.Tag = ""
        Me.PlusZeichen.Text = "+"
        Me.PlusZeichen.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ControlText
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(156, 33)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.MaxLength = 15
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(129, 22)
        Me.TextBox2.TabIndex = 63
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ControlText
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Cyan
        Me.TextBox1.Location = New System.Drawing.Point(0, 33)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.MaxLength = 15
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(129, 22)
        Me.TextBox1.TabIndex = 62
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DarkBlue
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(287, 32)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 24)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "="
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.DarkBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(137, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 20)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "."
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ControlText
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(308, 33)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.MaxLength = 15
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(129, 22)
        Me.TextBox3.TabIndex = 74
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Mein_kleiner_Taschenrechner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkBlue
        Me.ClientSize = New System.Drawing.Size(450, 101)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ProgrammBeenden)
        Me.Controls.Add(Me.C10)
        Me.Controls.Add(Me.GeteilZeichen)
        Me.Controls.Add(Me.MahlZeichen)
        Me.Controls.Add(Me.MinusZeichen)
        Me.Controls.Add(Me.PlusZeichen)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Mein_kleiner_Taschenrechner"
        Me.Text = "Mein kleiner Taschenrechner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgrammBeenden As System.Windows.Forms.Button
    Friend WithEvents C10 As System.Windows.Forms.Button
    Friend WithEvents GeteilZeichen As System.Windows.Forms.Button
    Friend WithEvents MahlZeichen As System.Windows.Forms.Button
    Friend WithEvents MinusZeichen As System.Windows.Forms.Button
    Friend WithEvents PlusZeichen As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
End Class
