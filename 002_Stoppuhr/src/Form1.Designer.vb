<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing as Boolean)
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
        Me.components = New System.ComponentModel.Container()
        Me.Sek = New System.Windows.Forms.Timer(Me.components)
        Me.millisek = New System.Windows.Forms.Timer(Me.components)
        Me.min = New System.Windows.Forms.Timer(Me.components)
        Me.hundertstel = New System.Windows.Forms.Timer(Me.components)
        Me.Theme1 = New Stoppuhr.Theme()
        Me.Bouton1 = New Stoppuhr.Bouton()
        Me.Group1 = New Stoppuhr.Group()
        Me.Reset_button = New Stoppuhr.Bouton()
        Me.STOP_button = New Stoppuhr.Bouton()
        Me.START_button = New Stoppuhr.Bouton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.millisekunden_label = New System.Windows.Forms.Label()
        Me.Sekunden_label = New System.Windows.Forms.Label()
        Me.minuten_label = New System.Windows.Forms.Label()
        Me.stunden_label = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Theme1.SuspendLayout()
        Me.Group1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sek
        '
        Me.Sek.Interval = 1000
        '
        'millisek
        '
        '
        'min
        '
        Me.min.Interval = 60000
        '
        'hundertstel
        '
        Me.hundertstel.Interval = 10
        '
        'Theme1
        '
        Me.Theme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(53,Byte),Integer), CType(CType(157,Byte),Integer), CType(CType(181,Byte),Integer))
        Me.Theme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Theme1.Controls.Add(Me.Bouton1)
        Me.Theme1.Controls.Add(Me.Group1)
        Me.Theme1.Controls.Add(Me.Label11)
        Me.Theme1.Controls.Add(Me.Label10)
        Me.Theme1.Controls.Add(Me.Label9)
        Me.Theme1.Controls.Add(Me.millisekunden_label)
        Me.Theme1.Controls.Add(Me.Sekunden_label)
        Me.Theme1.Controls.Add(Me.minuten_label)
        Me.Theme1.Controls.Add(Me.stunden_label)
        Me.Theme1.Controls.Add(Me.ProgressBar1)
        Me.Theme1.Controls.Add(Me.Label4)
        Me.Theme1.Controls.Add(Me.Label3)
        Me.Theme1.Controls.Add(Me.Label2)
        Me.Theme1.Controls.Add(Me.Label1)
        Me.Theme1.Customization = "/////wAAAP///////////w=="
        Me.Theme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Theme1.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.Theme1.Image = Nothing
        Me.Theme1.Location = New System.Drawing.Point(0, 0)
        Me.Theme1.Movable = true
        Me.Theme1.Name = "Theme1"
        Me.Theme1.NoRounding = false
        Me.Theme1.Sizable = true
        Me.Theme1.Size = New System.Drawing.Size(384, 298)
        Me.Theme1.SmartBounds = true
        Me.Theme1.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Theme1.TabIndex = 0
        Me.Theme1.Text = "Stoppuhr"
        Me.Theme1.TransparencyKey = System.Drawing.Color.Empty
        Me.Theme1.Transparent = false
        '
        'Bouton1
        '
        Me.Bouton1.Customization = "tZ01//////8="
        Me.Bouton1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Bouton1.Image = Nothing
        Me.Bouton1.Location = New System.Drawing.Point(352, 3)
        Me.Bouton1.Name = "Bouton1"
        Me.Bouton1.NoRounding = false
        Me.Bouton1.Size = New System.Drawing.Size(29, 30)
        Me.Bouton1.TabIndex = 13
        Me.Bouton1.Text = "X"
        Me.Bouton1.Transparent = false
        '
        'Group1
        '
        Me.Group1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Group1.Controls.Add(Me.Reset_button)
        Me.Group1.Controls.Add(Me.STOP_button)
        Me.Group1.Controls.Add(Me.START_button)
        Me.Group1.Customization = "tZ01////////////"
        Me.Group1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.Group1.Image = Nothing
        Me.Group1.Location = New System.Drawing.Point(3, 145)
        Me.Group1.Movable = true
        Me.Group1.Name = "Group1"
        Me.Group1.NoRounding = false
        Me.Group1.Sizable = true
        Me.Group1.Size = New System.Drawing.Size(378, 86)
        Me.Group1.SmartBounds = true
        Me.Group1.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Group1.TabIndex = 12
        Me.Group1.Text = "Bedienfeld"
        Me.Group1.TransparencyKey = System.Drawing.Color.Empty
        Me.Group1.Transparent = false
        '
        'Reset_button
        '
        Me.Reset_button.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Reset_button.Customization = "tZ01//////8="
        Me.Reset_button.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Reset_button.Image = Nothing
        Me.Reset_button.Location = New System.Drawing.Point(275, 36)
        Me.Reset_button.Name = "Reset_button"
        Me.Reset_button.NoRounding = false
        Me.Reset_button.Size = New System.Drawing.Size(100, 34)
        Me.Reset_button.TabIndex = 2
        Me.Reset_button.Text = "RESET"
        Me.Reset_button.Transparent = false
        '
        'STOP_button
        '
        Me.STOP_button.Customization = "tZ01//////8="
        Me.STOP_button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.STOP_button.Image = Nothing
        Me.STOP_button.Location = New System.Drawing.Point(115, 36)
        Me.STOP_button.Name = "STOP_button"
        Me.STOP_button.NoRounding = false
        Me.STOP_button.Size = New System.Drawing.Size(100, 34)
        Me.STOP_button.TabIndex = 1
        Me.STOP_button.Text = "STOP"
        Me.STOP_button.Transparent = false
        '
        'START_button
        '
        Me.START_button.Customization = "tZ01//////8="
        Me.START_button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.START_button.Image = Nothing
        Me.START_button.Location = New System.Drawing.Point(9, 36)
        Me.START_button.Name = "START_button"
        Me.START_button.NoRounding = false
        Me.START_button.Size = New System.Drawing.Size(100, 34)
        Me.START_button.TabIndex = 0
        Me.START_button.Text = "START"
        Me.START_button.Transparent = false
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.Location = New System.Drawing.Point(220, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 30)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = ":"
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.Location = New System.Drawing.Point(150, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 30)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = ":"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.Location = New System.Drawing.Point(74, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 30)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = ":"
        '
        'millisekunden_label
        '
        Me.millisekunden_label.AutoSize = true
        Me.millisekunden_label.BackColor = System.Drawing.Color.White
        Me.millisekunden_label.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.millisekunden_label.Location = New System.Drawing.Point(243, 58)
        Me.millisekunden_label.Name = "millisekunden_label"
        Me.millisekunden_label.Size = New System.Drawing.Size(41, 32)
        Me.millisekunden_label.TabIndex = 8
        Me.millisekunden_label.Text = "00"
        '
        'Sekunden_label
        '
        Me.Sekunden_label.AutoSize = true
        Me.Sekunden_label.BackColor = System.Drawing.Color.White
        Me.Sekunden_label.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.Sekunden_label.Location = New System.Drawing.Point(174, 58)
        Me.Sekunden_label.Name = "Sekunden_label"
        Me.Sekunden_label.Size = New System.Drawing.Size(41, 32)
        Me.Sekunden_label.TabIndex = 7
        Me.Sekunden_label.Text = "00"
        '
        'minuten_label
        '
        Me.minuten_label.AutoSize = true
        Me.minuten_label.BackColor = System.Drawing.Color.White
        Me.minuten_label.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.minuten_label.Location = New System.Drawing.Point(98, 58)
        Me.minuten_label.Name = "minuten_label"
        Me.minuten_label.Size = New System.Drawing.Size(41, 32)
        Me.minuten_label.TabIndex = 6
        Me.minuten_label.Text = "00"
        '
        'stunden_label
        '
        Me.stunden_label.AutoSize = true
        Me.stunden_label.BackColor = System.Drawing.Color.White
        Me.stunden_label.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.stunden_label.Location = New System.Drawing.Point(25, 58)
        Me.stunden_label.Name = "stunden_label"
        Me.stunden_label.Size = New System.Drawing.Size(41, 32)
        Me.stunden_label.TabIndex = 5
        Me.stunden_label.Text = "00"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 250)
        Me.ProgressBar1.Maximum = 240
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(378, 23)
        Me.ProgressBar1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(244, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 21)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Millisekunden"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.Location = New System.Drawing.Point(159, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Sekunden"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(85, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Minuten"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stunden"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 298)
        Me.Controls.Add(Me.Theme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Theme1.ResumeLayout(false)
        Me.Theme1.PerformLayout
        Me.Group1.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents Theme1 As Theme
    Friend WithEvents Group1 As Group
    Friend WithEvents Reset_button As Bouton
    Friend WithEvents STOP_button As Bouton
    Friend WithEvents START_button As Bouton
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents millisekunden_label As Label
    Friend WithEvents Sekunden_label As Label
    Friend WithEvents minuten_label As Label
    Friend WithEvents stunden_label As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Bouton1 As Bouton
    Friend WithEvents Sek As Timer
    Friend WithEvents millisek As Timer
    Friend WithEvents min As Timer
    Friend WithEvents hundertstel As Timer
End Class
