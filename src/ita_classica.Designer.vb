<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ita_classica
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ita_classica))
        Me.indietro = New System.Windows.Forms.Button()
        Me.nomebox = New System.Windows.Forms.TextBox()
        Me.nome = New System.Windows.Forms.Label()
        Me.aggiungi = New System.Windows.Forms.Label()
        Me.elemento = New System.Windows.Forms.ComboBox()
        Me.genera = New System.Windows.Forms.Button()
        Me.nickfinalelabel = New System.Windows.Forms.Label()
        Me.nickfinale = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'indietro
        '
        Me.indietro.Location = New System.Drawing.Point(477, 188)
        Me.indietro.Name = "indietro"
        Me.indietro.Size = New System.Drawing.Size(75, 23)
        Me.indietro.TabIndex = 1
        Me.indietro.Text = "Indietro"
        Me.indietro.UseVisualStyleBackColor = True
        '
        'nomebox
        '
        Me.nomebox.Location = New System.Drawing.Point(51, 35)
        Me.nomebox.Name = "nomebox"
        Me.nomebox.Size = New System.Drawing.Size(193, 20)
        Me.nomebox.TabIndex = 2
        Me.nomebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nome
        '
        Me.nome.AutoSize = True
        Me.nome.BackColor = System.Drawing.Color.Transparent
        Me.nome.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.nome.ForeColor = System.Drawing.Color.Black
        Me.nome.Location = New System.Drawing.Point(121, 10)
        Me.nome.Name = "nome"
        Me.nome.Size = New System.Drawing.Size(51, 19)
        Me.nome.TabIndex = 3
        Me.nome.Text = "Nome:"
        '
        'aggiungi
        '
        Me.aggiungi.AutoSize = True
        Me.aggiungi.BackColor = System.Drawing.Color.Transparent
        Me.aggiungi.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.aggiungi.ForeColor = System.Drawing.Color.Black
        Me.aggiungi.Location = New System.Drawing.Point(13, 79)
        Me.aggiungi.Name = "aggiungi"
        Me.aggiungi.Size = New System.Drawing.Size(278, 19)
        Me.aggiungi.TabIndex = 27
        Me.aggiungi.Text = "Aggiungi degli elementi accanto al nome:"
        '
        'elemento
        '
        Me.elemento.BackColor = System.Drawing.Color.White
        Me.elemento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.elemento.FormattingEnabled = True
        Me.elemento.Items.AddRange(New Object() {"Nessuno", "Stella", "Sole", "Mezzaluna", "Cuore", "Rosa", "Arcobaleno", "Nota", "Lettera", "Gatto", "Cane", "Torta", "Vampiro", "Pallone", "Fulmine"})
        Me.elemento.Location = New System.Drawing.Point(76, 113)
        Me.elemento.Name = "elemento"
        Me.elemento.Size = New System.Drawing.Size(148, 21)
        Me.elemento.TabIndex = 28
        '
        'genera
        '
        Me.genera.Location = New System.Drawing.Point(112, 165)
        Me.genera.Name = "genera"
        Me.genera.Size = New System.Drawing.Size(75, 23)
        Me.genera.TabIndex = 32
        Me.genera.Text = "Genera"
        Me.genera.UseVisualStyleBackColor = True
        '
        'nickfinalelabel
        '
        Me.nickfinalelabel.AutoSize = True
        Me.nickfinalelabel.BackColor = System.Drawing.Color.Transparent
        Me.nickfinalelabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nickfinalelabel.ForeColor = System.Drawing.Color.Black
        Me.nickfinalelabel.Location = New System.Drawing.Point(245, 195)
        Me.nickfinalelabel.Name = "nickfinalelabel"
        Me.nickfinalelabel.Size = New System.Drawing.Size(84, 19)
        Me.nickfinalelabel.TabIndex = 31
        Me.nickfinalelabel.Text = "Nick Finale:"
        '
        'nickfinale
        '
        Me.nickfinale.BackColor = System.Drawing.Color.White
        Me.nickfinale.ForeColor = System.Drawing.Color.Black
        Me.nickfinale.Location = New System.Drawing.Point(16, 217)
        Me.nickfinale.Name = "nickfinale"
        Me.nickfinale.Size = New System.Drawing.Size(536, 20)
        Me.nickfinale.TabIndex = 30
        Me.nickfinale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ita_classica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(564, 249)
        Me.Controls.Add(Me.genera)
        Me.Controls.Add(Me.nickfinalelabel)
        Me.Controls.Add(Me.nickfinale)
        Me.Controls.Add(Me.elemento)
        Me.Controls.Add(Me.aggiungi)
        Me.Controls.Add(Me.nome)
        Me.Controls.Add(Me.nomebox)
        Me.Controls.Add(Me.indietro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ita_classica"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Msn nick generator 6 - Messenger Live Classico"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents indietro As System.Windows.Forms.Button
    Friend WithEvents nomebox As System.Windows.Forms.TextBox
    Friend WithEvents nome As System.Windows.Forms.Label
    Friend WithEvents aggiungi As System.Windows.Forms.Label
    Friend WithEvents elemento As System.Windows.Forms.ComboBox
    Friend WithEvents genera As System.Windows.Forms.Button
    Friend WithEvents nickfinalelabel As System.Windows.Forms.Label
    Friend WithEvents nickfinale As System.Windows.Forms.TextBox
End Class
