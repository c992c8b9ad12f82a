<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ordini_data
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.data_gg = New System.Windows.Forms.ComboBox
        Me.data_mm = New System.Windows.Forms.ComboBox
        Me.data_aaaa = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(289, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Indicare la data entro la quale dovranno essere riconsegnati" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i capi che presentano pro" & _
            "blemi di taglia"
        '
        'data_gg
        '
        Me.data_gg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.data_gg.FormattingEnabled = True
        Me.data_gg.Location = New System.Drawing.Point(32, 58)
        Me.data_gg.Name = "data_gg"
        Me.data_gg.Size = New System.Drawing.Size(49, 21)
        Me.data_gg.TabIndex = 1
        '
        'data_mm
        '
        Me.data_mm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.data_mm.FormattingEnabled = True
        Me.data_mm.Location = New System.Drawing.Point(100, 58)
        Me.data_mm.Name = "data_mm"
        Me.data_mm.Size = New System.Drawing.Size(96, 21)
        Me.data_mm.TabIndex = 2
        '
        'data_aaaa
        '
        Me.data_aaaa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.data_aaaa.FormattingEnabled = True
        Me.data_aaaa.Location = New System.Drawing.Point(215, 58)
        Me.data_aaaa.Name = "data_aaaa"
        Me.data_aaaa.Size = New System.Drawing.Size(62, 21)
        Me.data_aaaa.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(50, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(171, 99)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 26)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Annulla"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ordini_data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(316, 137)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.data_aaaa)
        Me.Controls.Add(Me.data_mm)
        Me.Controls.Add(Me.data_gg)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ordini_data"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Data riconsegna"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents data_gg As System.Windows.Forms.ComboBox
    Friend WithEvents data_mm As System.Windows.Forms.ComboBox
    Friend WithEvents data_aaaa As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
