<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Menü
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menü))
        Me.GroupBoxcount = New System.Windows.Forms.GroupBox()
        Me.doppelpunkt1_l = New System.Windows.Forms.Label()
        Me.doppelpunkt2_l = New System.Windows.Forms.Label()
        Me.Sekunden_l = New System.Windows.Forms.Label()
        Me.minuten_l = New System.Windows.Forms.Label()
        Me.stunden_l = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBoxsek = New System.Windows.Forms.GroupBox()
        Me.stunden_auswahl = New System.Windows.Forms.NumericUpDown()
        Me.anzeige_l = New System.Windows.Forms.Label()
        Me.Sekunden_auswahl = New System.Windows.Forms.NumericUpDown()
        Me.minuten_auswahl = New System.Windows.Forms.NumericUpDown()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.start_button = New System.Windows.Forms.Button()
        Me.stop_button = New System.Windows.Forms.Button()
        Me.sekunden_t = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxcount.SuspendLayout()
        Me.GroupBoxsek.SuspendLayout()
        CType(Me.stunden_auswahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sekunden_auswahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minuten_auswahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxcount
        '
        Me.GroupBoxcount.Controls.Add(Me.doppelpunkt1_l)
        Me.GroupBoxcount.Controls.Add(Me.doppelpunkt2_l)
        Me.GroupBoxcount.Controls.Add(Me.Sekunden_l)
        Me.GroupBoxcount.Controls.Add(Me.minuten_l)
        Me.GroupBoxcount.Controls.Add(Me.stunden_l)
        Me.GroupBoxcount.Controls.Add(Me.Label1)
        Me.GroupBoxcount.ForeColor = System.Drawing.Color.White
        Me.GroupBoxcount.Location = New System.Drawing.Point(12, 97)
        Me.GroupBoxcount.Name = "GroupBoxcount"
        Me.GroupBoxcount.Size = New System.Drawing.Size(260, 79)
        Me.GroupBoxcount.TabIndex = 11
        Me.GroupBoxcount.TabStop = False
        Me.GroupBoxcount.Text = "Countdown"
        '
        'doppelpunkt1_l
        '
        Me.doppelpunkt1_l.AutoSize = True
        Me.doppelpunkt1_l.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doppelpunkt1_l.Location = New System.Drawing.Point(72, 38)
        Me.doppelpunkt1_l.Name = "doppelpunkt1_l"
        Me.doppelpunkt1_l.Size = New System.Drawing.Size(23, 29)
        Me.doppelpunkt1_l.TabIndex = 8
        Me.doppelpunkt1_l.Text = ":"
        '
        'doppelpunkt2_l
        '
        Me.doppelpunkt2_l.AutoSize = True
        Me.doppelpunkt2_l.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doppelpunkt2_l.Location = New System.Drawing.Point(133, 38)
        Me.doppelpunkt2_l.Name = "doppelpunkt2_l"
        Me.doppelpunkt2_l.Size = New System.Drawing.Size(23, 29)
        Me.doppelpunkt2_l.TabIndex = 7
        Me.doppelpunkt2_l.Text = ":"
        '
        'Sekunden_l
        '
        Me.Sekunden_l.AutoSize = True
        Me.Sekunden_l.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sekunden_l.Location = New System.Drawing.Point(158, 38)
        Me.Sekunden_l.Name = "Sekunden_l"
        Me.Sekunden_l.Size = New System.Drawing.Size(47, 29)
        Me.Sekunden_l.TabIndex = 6
        Me.Sekunden_l.Text = "00"
        '
        'minuten_l
        '
        Me.minuten_l.AutoSize = True
        Me.minuten_l.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minuten_l.Location = New System.Drawing.Point(91, 38)
        Me.minuten_l.Name = "minuten_l"
        Me.minuten_l.Size = New System.Drawing.Size(47, 29)
        Me.minuten_l.TabIndex = 5
        Me.minuten_l.Text = "00"
        '
        'stunden_l
        '
        Me.stunden_l.AutoSize = True
        Me.stunden_l.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stunden_l.Location = New System.Drawing.Point(28, 38)
        Me.stunden_l.Name = "stunden_l"
        Me.stunden_l.Size = New System.Drawing.Size(47, 29)
        Me.stunden_l.TabIndex = 4
        Me.stunden_l.Text = "00"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(27, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Stunden : Minuten : Sekunden"
        '
        'GroupBoxsek
        '
        Me.GroupBoxsek.Controls.Add(Me.stunden_auswahl)
        Me.GroupBoxsek.Controls.Add(Me.anzeige_l)
        Me.GroupBoxsek.Controls.Add(Me.Sekunden_auswahl)
        Me.GroupBoxsek.Controls.Add(Me.minuten_auswahl)
        Me.GroupBoxsek.ForeColor = System.Drawing.Color.White
        Me.GroupBoxsek.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxsek.Name = "GroupBoxsek"
        Me.GroupBoxsek.Size = New System.Drawing.Size(260, 79)
        Me.GroupBoxsek.TabIndex = 10
        Me.GroupBoxsek.TabStop = False
        Me.GroupBoxsek.Text = "Sekundenauswahl"
        '
        'stunden_auswahl
        '
        Me.stunden_auswahl.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.stunden_auswahl.Location = New System.Drawing.Point(30, 43)
        Me.stunden_auswahl.Name = "stunden_auswahl"
        Me.stunden_auswahl.Size = New System.Drawing.Size(45, 20)
        Me.stunden_auswahl.TabIndex = 1
        '
        'anzeige_l
        '
        Me.anzeige_l.AutoSize = True
        Me.anzeige_l.ForeColor = System.Drawing.Color.White
        Me.anzeige_l.Location = New System.Drawing.Point(27, 16)
        Me.anzeige_l.Name = "anzeige_l"
        Me.anzeige_l.Size = New System.Drawing.Size(152, 13)
        Me.anzeige_l.TabIndex = 3
        Me.anzeige_l.Text = "Stunden : Minuten : Sekunden"
        '
        'Sekunden_auswahl
        '
        Me.Sekunden_auswahl.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Sekunden_auswahl.Location = New System.Drawing.Point(163, 43)
        Me.Sekunden_auswahl.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.Sekunden_auswahl.Name = "Sekunden_auswahl"
        Me.Sekunden_auswahl.Size = New System.Drawing.Size(45, 20)
        Me.Sekunden_auswahl.TabIndex = 5
        '
        'minuten_auswahl
        '
        Me.minuten_auswahl.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.minuten_auswahl.Location = New System.Drawing.Point(96, 43)
        Me.minuten_auswahl.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.minuten_auswahl.Name = "minuten_auswahl"
        Me.minuten_auswahl.Size = New System.Drawing.Size(45, 20)
        Me.minuten_auswahl.TabIndex = 4
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
        '
        'start_button
        '
        Me.start_button.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.start_button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.start_button.Location = New System.Drawing.Point(12, 182)
        Me.start_button.Name = "start_button"
        Me.start_button.Size = New System.Drawing.Size(95, 32)
        Me.start_button.TabIndex = 12
        Me.start_button.Text = "START"
        Me.start_button.UseVisualStyleBackColor = True
        '
        'stop_button
        '
        Me.stop_button.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stop_button.ForeColor = System.Drawing.Color.Red
        Me.stop_button.Location = New System.Drawing.Point(175, 182)
        Me.stop_button.Name = "stop_button"
        Me.stop_button.Size = New System.Drawing.Size(97, 32)
        Me.stop_button.TabIndex = 13
        Me.stop_button.Text = "STOP"
        Me.stop_button.UseVisualStyleBackColor = True
        '
        'sekunden_t
        '
        Me.sekunden_t.Interval = 1000
        '
        'Menü
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(287, 226)
        Me.Controls.Add(Me.stop_button)
        Me.Controls.Add(Me.start_button)
        Me.Controls.Add(Me.GroupBoxcount)
        Me.Controls.Add(Me.GroupBoxsek)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Menü"
        Me.Text = "Shutdown Timer"
        Me.GroupBoxcount.ResumeLayout(False)
        Me.GroupBoxcount.PerformLayout()
        Me.GroupBoxsek.ResumeLayout(False)
        Me.GroupBoxsek.PerformLayout()
        CType(Me.stunden_auswahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sekunden_auswahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minuten_auswahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBoxcount As GroupBox
    Friend WithEvents doppelpunkt1_l As Label
    Friend WithEvents doppelpunkt2_l As Label
    Friend WithEvents Sekunden_l As Label
    Friend WithEvents minuten_l As Label
    Friend WithEvents stunden_l As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBoxsek As GroupBox
    Friend WithEvents stunden_auswahl As NumericUpDown
    Friend WithEvents anzeige_l As Label
    Friend WithEvents Sekunden_auswahl As NumericUpDown
    Friend WithEvents minuten_auswahl As NumericUpDown
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents stop_button As Button
    Friend WithEvents start_button As Button
    Friend WithEvents sekunden_t As Timer
End Class
