<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creaordine
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(creaordine))
        Me.importTimer = New System.Windows.Forms.Timer(Me.components)
        Me.importLabel = New System.Windows.Forms.Label()
        Me.importProgress = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'importTimer
        '
        Me.importTimer.Interval = 1000
        '
        'importLabel
        '
        Me.importLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.importLabel.AutoSize = True
        Me.importLabel.BackColor = System.Drawing.Color.Transparent
        Me.importLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.importLabel.Location = New System.Drawing.Point(12, 11)
        Me.importLabel.Name = "importLabel"
        Me.importLabel.Size = New System.Drawing.Size(74, 13)
        Me.importLabel.TabIndex = 3
        Me.importLabel.Text = "Attendere..."
        Me.importLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.importLabel.UseWaitCursor = True
        '
        'importProgress
        '
        Me.importProgress.BackColor = System.Drawing.Color.DarkGray
        Me.importProgress.Location = New System.Drawing.Point(15, 33)
        Me.importProgress.Name = "importProgress"
        Me.importProgress.Size = New System.Drawing.Size(350, 23)
        Me.importProgress.TabIndex = 2
        Me.importProgress.UseWaitCursor = True
        '
        'creaordine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(380, 70)
        Me.Controls.Add(Me.importLabel)
        Me.Controls.Add(Me.importProgress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "creaordine"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents importTimer As System.Windows.Forms.Timer
    Friend WithEvents importLabel As System.Windows.Forms.Label
    Friend WithEvents importProgress As System.Windows.Forms.ProgressBar
End Class
