<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lavoratori_search
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btn_searchimp = New System.Windows.Forms.Button()
        Me.impsearch_piva = New System.Windows.Forms.TextBox()
        Me.impsearch_anag = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(107, 124)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Elimina filtro"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(200, 124)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Chiudi"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btn_searchimp
        '
        Me.btn_searchimp.Location = New System.Drawing.Point(13, 124)
        Me.btn_searchimp.Name = "btn_searchimp"
        Me.btn_searchimp.Size = New System.Drawing.Size(75, 23)
        Me.btn_searchimp.TabIndex = 11
        Me.btn_searchimp.Text = "Cerca"
        Me.btn_searchimp.UseVisualStyleBackColor = True
        '
        'impsearch_piva
        '
        Me.impsearch_piva.Location = New System.Drawing.Point(13, 78)
        Me.impsearch_piva.MaxLength = 16
        Me.impsearch_piva.Name = "impsearch_piva"
        Me.impsearch_piva.Size = New System.Drawing.Size(161, 20)
        Me.impsearch_piva.TabIndex = 10
        '
        'impsearch_anag
        '
        Me.impsearch_anag.Location = New System.Drawing.Point(13, 29)
        Me.impsearch_anag.MaxLength = 40
        Me.impsearch_anag.Name = "impsearch_anag"
        Me.impsearch_anag.Size = New System.Drawing.Size(262, 20)
        Me.impsearch_anag.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Codice fiscale"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Anagrafica"
        '
        'lavoratori_search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(285, 161)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btn_searchimp)
        Me.Controls.Add(Me.impsearch_piva)
        Me.Controls.Add(Me.impsearch_anag)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "lavoratori_search"
        Me.Opacity = 0.0R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = " Ricerca lavoratori"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btn_searchimp As System.Windows.Forms.Button
    Friend WithEvents impsearch_piva As System.Windows.Forms.TextBox
    Friend WithEvents impsearch_anag As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
