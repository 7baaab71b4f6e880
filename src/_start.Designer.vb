<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _start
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_start))
        Me.PB1 = New System.Windows.Forms.ProgressBar
        Me.T3 = New System.Windows.Forms.Label
        Me.T4 = New System.Windows.Forms.Label
        Me.WeiterDR = New System.Windows.Forms.Button
        Me.WeiterNormal = New System.Windows.Forms.Button
        Me.T1 = New System.Windows.Forms.Label
        Me.T2 = New System.Windows.Forms.Label
        Me.Abbruch = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'PB1
        '
        Me.PB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB1.BackColor = System.Drawing.Color.White
        Me.PB1.Location = New System.Drawing.Point(20, 279)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(311, 16)
        Me.PB1.Step = 1
        Me.PB1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB1.TabIndex = 0
        Me.PB1.Visible = False
        '
        'T3
        '
        Me.T3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T3.BackColor = System.Drawing.Color.White
        Me.T3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.ForeColor = System.Drawing.Color.Black
        Me.T3.Location = New System.Drawing.Point(20, 243)
        Me.T3.Name = "T3"
        Me.T3.Padding = New System.Windows.Forms.Padding(5)
        Me.T3.Size = New System.Drawing.Size(311, 23)
        Me.T3.TabIndex = 1
        Me.T3.Text = "T3"
        Me.T3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T3.Visible = False
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.Transparent
        Me.T4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4.Location = New System.Drawing.Point(0, 332)
        Me.T4.Margin = New System.Windows.Forms.Padding(2)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(350, 18)
        Me.T4.TabIndex = 5
        Me.T4.Text = "T4"
        Me.T4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeiterDR
        '
        Me.WeiterDR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeiterDR.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.WeiterDR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WeiterDR.FlatAppearance.BorderSize = 0
        Me.WeiterDR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WeiterDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeiterDR.Location = New System.Drawing.Point(15, 245)
        Me.WeiterDR.Name = "WeiterDR"
        Me.WeiterDR.Size = New System.Drawing.Size(320, 30)
        Me.WeiterDR.TabIndex = 63
        Me.WeiterDR.TabStop = False
        Me.WeiterDR.Text = "WeiterDR"
        Me.WeiterDR.UseVisualStyleBackColor = False
        '
        'WeiterNormal
        '
        Me.WeiterNormal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeiterNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.WeiterNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WeiterNormal.FlatAppearance.BorderSize = 0
        Me.WeiterNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WeiterNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeiterNormal.Location = New System.Drawing.Point(15, 281)
        Me.WeiterNormal.Margin = New System.Windows.Forms.Padding(5)
        Me.WeiterNormal.Name = "WeiterNormal"
        Me.WeiterNormal.Size = New System.Drawing.Size(320, 30)
        Me.WeiterNormal.TabIndex = 64
        Me.WeiterNormal.TabStop = False
        Me.WeiterNormal.Text = "WeiterNormal"
        Me.WeiterNormal.UseVisualStyleBackColor = False
        '
        'T1
        '
        Me.T1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T1.BackColor = System.Drawing.Color.Transparent
        Me.T1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.ForeColor = System.Drawing.Color.Black
        Me.T1.Location = New System.Drawing.Point(20, 22)
        Me.T1.Name = "T1"
        Me.T1.Padding = New System.Windows.Forms.Padding(5)
        Me.T1.Size = New System.Drawing.Size(311, 73)
        Me.T1.TabIndex = 65
        Me.T1.Text = "T1"
        Me.T1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1.Visible = False
        '
        'T2
        '
        Me.T2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T2.BackColor = System.Drawing.Color.Transparent
        Me.T2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2.ForeColor = System.Drawing.Color.Black
        Me.T2.Location = New System.Drawing.Point(24, 120)
        Me.T2.Name = "T2"
        Me.T2.Padding = New System.Windows.Forms.Padding(5)
        Me.T2.Size = New System.Drawing.Size(311, 50)
        Me.T2.TabIndex = 66
        Me.T2.Text = "T2"
        Me.T2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T2.Visible = False
        '
        'Abbruch
        '
        Me.Abbruch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Abbruch.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Abbruch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Abbruch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Abbruch.FlatAppearance.BorderSize = 0
        Me.Abbruch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Abbruch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbruch.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_löschen
        Me.Abbruch.Location = New System.Drawing.Point(317, 2)
        Me.Abbruch.Name = "Abbruch"
        Me.Abbruch.Size = New System.Drawing.Size(30, 30)
        Me.Abbruch.TabIndex = 67
        Me.Abbruch.TabStop = False
        Me.Abbruch.UseVisualStyleBackColor = False
        '
        'ToolTip
        '
        Me.ToolTip.IsBalloon = True
        Me.ToolTip.ShowAlways = True
        '
        '_start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.SelvoTra.My.Resources.Resources.BS
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(350, 350)
        Me.Controls.Add(Me.Abbruch)
        Me.Controls.Add(Me.WeiterDR)
        Me.Controls.Add(Me.T2)
        Me.Controls.Add(Me.T1)
        Me.Controls.Add(Me.T3)
        Me.Controls.Add(Me.T4)
        Me.Controls.Add(Me.WeiterNormal)
        Me.Controls.Add(Me.PB1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "_start"
        Me.Opacity = 0
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
    Friend WithEvents T3 As System.Windows.Forms.Label
    Friend WithEvents T4 As System.Windows.Forms.Label
    Friend WithEvents WeiterDR As System.Windows.Forms.Button
    Friend WithEvents WeiterNormal As System.Windows.Forms.Button
    Private WithEvents T1 As System.Windows.Forms.Label
    Private WithEvents T2 As System.Windows.Forms.Label
    Friend WithEvents Abbruch As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
