<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmButtonInfo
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
        Me.tbInfo = New System.Windows.Forms.TextBox()
        Me.btClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tbInfo
        '
        Me.tbInfo.BackColor = System.Drawing.Color.White
        Me.tbInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbInfo.Location = New System.Drawing.Point(0, 0)
        Me.tbInfo.Multiline = True
        Me.tbInfo.Name = "tbInfo"
        Me.tbInfo.ReadOnly = True
        Me.tbInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbInfo.Size = New System.Drawing.Size(520, 300)
        Me.tbInfo.TabIndex = 1
        Me.tbInfo.Text = "Tastenzuordnung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Taste 1, 4, 5, 6 und 7 (Menütasten): öffnen das gewählte Menü - Sollwert 1 bis 6 (Temperatur, Feuchte oder Wert), Lüfterstufe, Licht Ein/Aus, Licht Dimmen +/-, Rolladen/Jalousie Auf/Ab, Universal Ein/Aus, Universal Auf/Ab, Präsenz, Szene, Betriebsart oder das Untermenü rechts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Taste 2 und 3: nicht konfigurierbar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Taste 8 bis 31 (Direkttasten): schalten sofort - Licht an, aus, toggeln, dimmen +/-, Rolladen hoch/runter, Universal ein, aus, toggeln, AUF/AB, Präsenz toggeln oder eine Szene." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kapazitive Spange: dieselben Funktionen wie eine Direkttaste ohne Universal AUF/AB und Szene, oder keine Sonderfunktion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-/-: die Taste hat keine Funktion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kanal: die Zahl neben der Funktion wählt den Kanal (0 bis 9)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Funktionen invertieren: kehrt Licht, Licht dimmen, Rolladen/Jalousie, Universal, Wert und Szene um." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sperre Tasten: sperrt die Tasten am Gerät."
        '
        'btClose
        '
        Me.btClose.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btClose.Location = New System.Drawing.Point(0, 300)
        Me.btClose.Name = "btClose"
        Me.btClose.Size = New System.Drawing.Size(520, 27)
        Me.btClose.TabIndex = 0
        Me.btClose.Text = "Schließen"
        Me.btClose.UseVisualStyleBackColor = True
        '
        'frmButtonInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btClose
        Me.ClientSize = New System.Drawing.Size(520, 327)
        Me.Controls.Add(Me.tbInfo)
        Me.Controls.Add(Me.btClose)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmButtonInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tastenzuordnung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbInfo As System.Windows.Forms.TextBox
    Friend WithEvents btClose As System.Windows.Forms.Button
End Class
