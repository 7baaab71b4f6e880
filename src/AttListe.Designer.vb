<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AttListe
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
        Me.Liste = New System.Windows.Forms.DataGridView
        Me.SpBlock = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpAttribut = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpWert = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Schließen = New System.Windows.Forms.Button
        CType(Me.Liste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Liste
        '
        Me.Liste.AllowUserToAddRows = False
        Me.Liste.AllowUserToDeleteRows = False
        Me.Liste.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Liste.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Liste.BackgroundColor = System.Drawing.Color.White
        Me.Liste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Liste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SpBlock, Me.SpAttribut, Me.SpWert})
        Me.Liste.Location = New System.Drawing.Point(12, 12)
        Me.Liste.Name = "Liste"
        Me.Liste.ReadOnly = True
        Me.Liste.RowHeadersVisible = False
        Me.Liste.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Liste.Size = New System.Drawing.Size(536, 362)
        Me.Liste.TabIndex = 0
        '
        'SpBlock
        '
        Me.SpBlock.HeaderText = "Block"
        Me.SpBlock.Name = "SpBlock"
        Me.SpBlock.ReadOnly = True
        '
        'SpAttribut
        '
        Me.SpAttribut.HeaderText = "Attribut"
        Me.SpAttribut.Name = "SpAttribut"
        Me.SpAttribut.ReadOnly = True
        '
        'SpWert
        '
        Me.SpWert.HeaderText = "Wert"
        Me.SpWert.Name = "SpWert"
        Me.SpWert.ReadOnly = True
        '
        'Schließen
        '
        Me.Schließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Schließen.Location = New System.Drawing.Point(448, 382)
        Me.Schließen.Name = "Schließen"
        Me.Schließen.Size = New System.Drawing.Size(100, 26)
        Me.Schließen.TabIndex = 1
        Me.Schließen.Text = "Schließen"
        Me.Schließen.UseVisualStyleBackColor = True
        '
        'AttListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Schließen
        Me.ClientSize = New System.Drawing.Size(560, 420)
        Me.Controls.Add(Me.Schließen)
        Me.Controls.Add(Me.Liste)
        Me.MinimizeBox = False
        Me.Name = "AttListe"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Attribute"
        CType(Me.Liste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Liste As System.Windows.Forms.DataGridView
    Friend WithEvents SpBlock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpAttribut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpWert As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Schließen As System.Windows.Forms.Button
End Class
