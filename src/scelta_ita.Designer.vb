<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class scelta_ita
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.classico = New System.Windows.Forms.Button()
        Me.plus = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'classico
        '
        Me.classico.Location = New System.Drawing.Point(57, 100)
        Me.classico.Name = "classico"
        Me.classico.Size = New System.Drawing.Size(200, 50)
        Me.classico.TabIndex = 0
        Me.classico.Text = "Messenger Live Classico"
        Me.classico.UseVisualStyleBackColor = True
        '
        'plus
        '
        Me.plus.Location = New System.Drawing.Point(307, 100)
        Me.plus.Name = "plus"
        Me.plus.Size = New System.Drawing.Size(200, 50)
        Me.plus.TabIndex = 1
        Me.plus.Text = "Messenger Live Plus!"
        Me.plus.UseVisualStyleBackColor = True
        '
        'scelta_ita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 249)
        Me.Controls.Add(Me.plus)
        Me.Controls.Add(Me.classico)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "scelta_ita"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Msn nick generator 6"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents classico As System.Windows.Forms.Button
    Friend WithEvents plus As System.Windows.Forms.Button

End Class
