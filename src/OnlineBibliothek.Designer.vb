<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OnlineBibliothek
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
        Me.VerzeichnisseT = New System.Windows.Forms.Label
        Me.Verzeichnisse = New System.Windows.Forms.ListBox
        Me.DateienT = New System.Windows.Forms.Label
        Me.Dateien = New System.Windows.Forms.ListBox
        Me.Status = New System.Windows.Forms.Label
        Me.Herunterladen = New System.Windows.Forms.Button
        Me.Schließen = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'VerzeichnisseT
        '
        Me.VerzeichnisseT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerzeichnisseT.Location = New System.Drawing.Point(12, 9)
        Me.VerzeichnisseT.Name = "VerzeichnisseT"
        Me.VerzeichnisseT.Size = New System.Drawing.Size(240, 16)
        Me.VerzeichnisseT.TabIndex = 0
        Me.VerzeichnisseT.Text = "Verzeichnisse"
        '
        'Verzeichnisse
        '
        Me.Verzeichnisse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Verzeichnisse.FormattingEnabled = True
        Me.Verzeichnisse.IntegralHeight = False
        Me.Verzeichnisse.Location = New System.Drawing.Point(12, 28)
        Me.Verzeichnisse.Name = "Verzeichnisse"
        Me.Verzeichnisse.Size = New System.Drawing.Size(240, 300)
        Me.Verzeichnisse.TabIndex = 1
        '
        'DateienT
        '
        Me.DateienT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateienT.Location = New System.Drawing.Point(268, 9)
        Me.DateienT.Name = "DateienT"
        Me.DateienT.Size = New System.Drawing.Size(240, 16)
        Me.DateienT.TabIndex = 2
        Me.DateienT.Text = "Dateien"
        '
        'Dateien
        '
        Me.Dateien.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dateien.FormattingEnabled = True
        Me.Dateien.IntegralHeight = False
        Me.Dateien.Location = New System.Drawing.Point(268, 28)
        Me.Dateien.Name = "Dateien"
        Me.Dateien.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.Dateien.Size = New System.Drawing.Size(240, 300)
        Me.Dateien.TabIndex = 3
        '
        'Status
        '
        Me.Status.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Status.Location = New System.Drawing.Point(12, 338)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(496, 20)
        Me.Status.TabIndex = 4
        '
        'Herunterladen
        '
        Me.Herunterladen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Herunterladen.Location = New System.Drawing.Point(292, 364)
        Me.Herunterladen.Name = "Herunterladen"
        Me.Herunterladen.Size = New System.Drawing.Size(105, 26)
        Me.Herunterladen.TabIndex = 5
        Me.Herunterladen.Text = "Herunterladen"
        Me.Herunterladen.UseVisualStyleBackColor = True
        '
        'Schließen
        '
        Me.Schließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Schließen.Location = New System.Drawing.Point(403, 364)
        Me.Schließen.Name = "Schließen"
        Me.Schließen.Size = New System.Drawing.Size(105, 26)
        Me.Schließen.TabIndex = 6
        Me.Schließen.Text = "Schließen"
        Me.Schließen.UseVisualStyleBackColor = True
        '
        'OnlineBibliothek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Schließen
        Me.ClientSize = New System.Drawing.Size(520, 402)
        Me.Controls.Add(Me.Schließen)
        Me.Controls.Add(Me.Herunterladen)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.Dateien)
        Me.Controls.Add(Me.DateienT)
        Me.Controls.Add(Me.Verzeichnisse)
        Me.Controls.Add(Me.VerzeichnisseT)
        Me.MinimizeBox = False
        Me.Name = "OnlineBibliothek"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Online-Bibliothek"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VerzeichnisseT As System.Windows.Forms.Label
    Friend WithEvents Verzeichnisse As System.Windows.Forms.ListBox
    Friend WithEvents DateienT As System.Windows.Forms.Label
    Friend WithEvents Dateien As System.Windows.Forms.ListBox
    Friend WithEvents Status As System.Windows.Forms.Label
    Friend WithEvents Herunterladen As System.Windows.Forms.Button
    Friend WithEvents Schließen As System.Windows.Forms.Button
End Class
