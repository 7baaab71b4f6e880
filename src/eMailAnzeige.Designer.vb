<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eMailAnzeige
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
        Me.Hinweis = New System.Windows.Forms.Label
        Me.AnT = New System.Windows.Forms.Label
        Me.An = New System.Windows.Forms.TextBox
        Me.BetreffT = New System.Windows.Forms.Label
        Me.Betreff = New System.Windows.Forms.TextBox
        Me.Nachricht = New System.Windows.Forms.TextBox
        Me.Schließen = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Hinweis
        '
        Me.Hinweis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Hinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweis.Location = New System.Drawing.Point(12, 9)
        Me.Hinweis.Name = "Hinweis"
        Me.Hinweis.Size = New System.Drawing.Size(436, 20)
        Me.Hinweis.TabIndex = 0
        Me.Hinweis.Text = "Hinweis"
        '
        'AnT
        '
        Me.AnT.Location = New System.Drawing.Point(12, 38)
        Me.AnT.Name = "AnT"
        Me.AnT.Size = New System.Drawing.Size(62, 20)
        Me.AnT.TabIndex = 1
        Me.AnT.Text = "An:"
        '
        'An
        '
        Me.An.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.An.BackColor = System.Drawing.Color.White
        Me.An.Location = New System.Drawing.Point(80, 35)
        Me.An.Name = "An"
        Me.An.ReadOnly = True
        Me.An.Size = New System.Drawing.Size(368, 20)
        Me.An.TabIndex = 2
        '
        'BetreffT
        '
        Me.BetreffT.Location = New System.Drawing.Point(12, 64)
        Me.BetreffT.Name = "BetreffT"
        Me.BetreffT.Size = New System.Drawing.Size(62, 20)
        Me.BetreffT.TabIndex = 3
        Me.BetreffT.Text = "Betreff:"
        '
        'Betreff
        '
        Me.Betreff.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Betreff.BackColor = System.Drawing.Color.White
        Me.Betreff.Location = New System.Drawing.Point(80, 61)
        Me.Betreff.Name = "Betreff"
        Me.Betreff.ReadOnly = True
        Me.Betreff.Size = New System.Drawing.Size(368, 20)
        Me.Betreff.TabIndex = 4
        '
        'Nachricht
        '
        Me.Nachricht.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nachricht.BackColor = System.Drawing.Color.White
        Me.Nachricht.Location = New System.Drawing.Point(12, 90)
        Me.Nachricht.Multiline = True
        Me.Nachricht.Name = "Nachricht"
        Me.Nachricht.ReadOnly = True
        Me.Nachricht.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Nachricht.Size = New System.Drawing.Size(436, 282)
        Me.Nachricht.TabIndex = 5
        '
        'Schließen
        '
        Me.Schließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Schließen.Location = New System.Drawing.Point(348, 382)
        Me.Schließen.Name = "Schließen"
        Me.Schließen.Size = New System.Drawing.Size(100, 26)
        Me.Schließen.TabIndex = 6
        Me.Schließen.Text = "Schließen"
        Me.Schließen.UseVisualStyleBackColor = True
        '
        'eMailAnzeige
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Schließen
        Me.ClientSize = New System.Drawing.Size(460, 420)
        Me.Controls.Add(Me.Schließen)
        Me.Controls.Add(Me.Nachricht)
        Me.Controls.Add(Me.Betreff)
        Me.Controls.Add(Me.BetreffT)
        Me.Controls.Add(Me.An)
        Me.Controls.Add(Me.AnT)
        Me.Controls.Add(Me.Hinweis)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eMailAnzeige"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "eMail"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Hinweis As System.Windows.Forms.Label
    Friend WithEvents AnT As System.Windows.Forms.Label
    Friend WithEvents An As System.Windows.Forms.TextBox
    Friend WithEvents BetreffT As System.Windows.Forms.Label
    Friend WithEvents Betreff As System.Windows.Forms.TextBox
    Friend WithEvents Nachricht As System.Windows.Forms.TextBox
    Friend WithEvents Schließen As System.Windows.Forms.Button
End Class
