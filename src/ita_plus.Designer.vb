<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ita_plus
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
    'Si può modificare utilizzando Progettazione Windows Form.  
    'Non utilizzare l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ita_plus))
        Me.indietro = New System.Windows.Forms.Button
        Me.genera = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.sfondoa = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.sfondoda = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.coloredeltestoa = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sfumada = New System.Windows.Forms.Label
        Me.elemento = New System.Windows.Forms.ComboBox
        Me.aggiungi = New System.Windows.Forms.Label
        Me.nickfinale = New System.Windows.Forms.TextBox
        Me.nickfinalelabel = New System.Windows.Forms.Label
        Me.stiledeltesto = New System.Windows.Forms.ComboBox
        Me.style = New System.Windows.Forms.Label
        Me.coloredeltestoda = New System.Windows.Forms.ComboBox
        Me.coloretesto = New System.Windows.Forms.Label
        Me.casuale = New System.Windows.Forms.TextBox
        Me.nomebox = New System.Windows.Forms.TextBox
        Me.nome = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'indietro
        '
        Me.indietro.Location = New System.Drawing.Point(554, 546)
        Me.indietro.Name = "indietro"
        Me.indietro.Size = New System.Drawing.Size(75, 23)
        Me.indietro.TabIndex = 0
        Me.indietro.Text = "Indietro"
        Me.indietro.UseVisualStyleBackColor = True
        '
        'genera
        '
        Me.genera.Location = New System.Drawing.Point(286, 163)
        Me.genera.Name = "genera"
        Me.genera.Size = New System.Drawing.Size(75, 23)
        Me.genera.TabIndex = 59
        Me.genera.Text = "Genera"
        Me.genera.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(103, 207)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 14)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Nick casuale:"
        '
        'sfondoa
        '
        Me.sfondoa.BackColor = System.Drawing.Color.White
        Me.sfondoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sfondoa.Enabled = False
        Me.sfondoa.ForeColor = System.Drawing.Color.Black
        Me.sfondoa.FormattingEnabled = True
        Me.sfondoa.Items.AddRange(New Object() {"Blu", "Verde", "Rosso", "Viola", "Arancione", "Giallo", "Verde acqua", "Celeste", "Grigio", "Nero", "Bianco"})
        Me.sfondoa.Location = New System.Drawing.Point(384, 404)
        Me.sfondoa.Name = "sfondoa"
        Me.sfondoa.Size = New System.Drawing.Size(149, 21)
        Me.sfondoa.TabIndex = 57
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(381, 387)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 14)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "a:"
        '
        'sfondoda
        '
        Me.sfondoda.BackColor = System.Drawing.Color.White
        Me.sfondoda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sfondoda.ForeColor = System.Drawing.Color.Black
        Me.sfondoda.FormattingEnabled = True
        Me.sfondoda.Items.AddRange(New Object() {"Blu", "Verde", "Rosso", "Viola", "Arancione", "Giallo", "Verde acqua", "Celeste", "Grigio", "Nero", "Bianco"})
        Me.sfondoda.Location = New System.Drawing.Point(106, 404)
        Me.sfondoda.Name = "sfondoda"
        Me.sfondoda.Size = New System.Drawing.Size(149, 21)
        Me.sfondoda.TabIndex = 55
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(103, 387)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 14)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "Sfuma da:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(273, 362)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 14)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Colori dello sfondo"
        '
        'coloredeltestoa
        '
        Me.coloredeltestoa.BackColor = System.Drawing.Color.White
        Me.coloredeltestoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.coloredeltestoa.Enabled = False
        Me.coloredeltestoa.ForeColor = System.Drawing.Color.Black
        Me.coloredeltestoa.FormattingEnabled = True
        Me.coloredeltestoa.Items.AddRange(New Object() {"Blu", "Verde", "Rosso", "Viola", "Arancione", "Giallo", "Verde acqua", "Celeste", "Grigio", "Nero", "Bianco"})
        Me.coloredeltestoa.Location = New System.Drawing.Point(384, 322)
        Me.coloredeltestoa.Name = "coloredeltestoa"
        Me.coloredeltestoa.Size = New System.Drawing.Size(149, 21)
        Me.coloredeltestoa.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(381, 305)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 14)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "a:"
        '
        'sfumada
        '
        Me.sfumada.AutoSize = True
        Me.sfumada.BackColor = System.Drawing.Color.Transparent
        Me.sfumada.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sfumada.ForeColor = System.Drawing.Color.Black
        Me.sfumada.Location = New System.Drawing.Point(103, 305)
        Me.sfumada.Name = "sfumada"
        Me.sfumada.Size = New System.Drawing.Size(56, 14)
        Me.sfumada.TabIndex = 50
        Me.sfumada.Text = "Sfuma da:"
        '
        'elemento
        '
        Me.elemento.BackColor = System.Drawing.Color.White
        Me.elemento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.elemento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elemento.FormattingEnabled = True
        Me.elemento.Items.AddRange(New Object() {"Nessuno", "Stella", "Sole", "Mezzaluna", "Cuore", "Rosa", "Arcobaleno", "Nota", "Lettera", "Gatto", "Cane", "Torta", "Vampiro", "Pallone", "Fulmine"})
        Me.elemento.Location = New System.Drawing.Point(339, 80)
        Me.elemento.Name = "elemento"
        Me.elemento.Size = New System.Drawing.Size(210, 22)
        Me.elemento.TabIndex = 49
        '
        'aggiungi
        '
        Me.aggiungi.AutoSize = True
        Me.aggiungi.BackColor = System.Drawing.Color.Transparent
        Me.aggiungi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aggiungi.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.aggiungi.Location = New System.Drawing.Point(336, 63)
        Me.aggiungi.Name = "aggiungi"
        Me.aggiungi.Size = New System.Drawing.Size(201, 14)
        Me.aggiungi.TabIndex = 48
        Me.aggiungi.Text = "Aggiungi degli elementi accanto al nome:"
        '
        'nickfinale
        '
        Me.nickfinale.BackColor = System.Drawing.Color.White
        Me.nickfinale.ForeColor = System.Drawing.Color.Black
        Me.nickfinale.Location = New System.Drawing.Point(1, 570)
        Me.nickfinale.Name = "nickfinale"
        Me.nickfinale.Size = New System.Drawing.Size(628, 20)
        Me.nickfinale.TabIndex = 47
        Me.nickfinale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nickfinalelabel
        '
        Me.nickfinalelabel.AutoSize = True
        Me.nickfinalelabel.BackColor = System.Drawing.Color.Transparent
        Me.nickfinalelabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nickfinalelabel.ForeColor = System.Drawing.Color.Black
        Me.nickfinalelabel.Location = New System.Drawing.Point(0, 555)
        Me.nickfinalelabel.Name = "nickfinalelabel"
        Me.nickfinalelabel.Size = New System.Drawing.Size(61, 14)
        Me.nickfinalelabel.TabIndex = 46
        Me.nickfinalelabel.Text = "Nick Finale:"
        '
        'stiledeltesto
        '
        Me.stiledeltesto.BackColor = System.Drawing.Color.White
        Me.stiledeltesto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stiledeltesto.ForeColor = System.Drawing.Color.Black
        Me.stiledeltesto.FormattingEnabled = True
        Me.stiledeltesto.Items.AddRange(New Object() {"Nessuno", "Corsivo", "Sbarrato", "Sottolineato", "Grassetto", "Corsivo+Sbarrato", "Corsivo+Sottolineato", "Corsivo+Grassetto", "Sbarrato+Sottolineato", "Sbarrato+Grassetto", "Sottolineato+Grassetto", "Corsivo+Sbarrato+Sottolineato", "Sbarrato+Sottolineato+Grassetto", "Sottolineato+Grassetto+Corsivo", "Corsivo+Sbarrato+Sottolineato+Grassetto"})
        Me.stiledeltesto.Location = New System.Drawing.Point(227, 470)
        Me.stiledeltesto.Name = "stiledeltesto"
        Me.stiledeltesto.Size = New System.Drawing.Size(197, 21)
        Me.stiledeltesto.TabIndex = 45
        '
        'style
        '
        Me.style.AutoSize = True
        Me.style.BackColor = System.Drawing.Color.Transparent
        Me.style.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.style.ForeColor = System.Drawing.Color.Black
        Me.style.Location = New System.Drawing.Point(287, 453)
        Me.style.Name = "style"
        Me.style.Size = New System.Drawing.Size(74, 14)
        Me.style.TabIndex = 44
        Me.style.Text = "Stile del testo:"
        '
        'coloredeltestoda
        '
        Me.coloredeltestoda.BackColor = System.Drawing.Color.White
        Me.coloredeltestoda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.coloredeltestoda.ForeColor = System.Drawing.Color.Black
        Me.coloredeltestoda.FormattingEnabled = True
        Me.coloredeltestoda.Items.AddRange(New Object() {"Blu", "Verde", "Rosso", "Viola", "Arancione", "Giallo", "Verde acqua", "Celeste", "Grigio", "Nero", "Bianco"})
        Me.coloredeltestoda.Location = New System.Drawing.Point(106, 322)
        Me.coloredeltestoda.Name = "coloredeltestoda"
        Me.coloredeltestoda.Size = New System.Drawing.Size(149, 21)
        Me.coloredeltestoda.TabIndex = 43
        '
        'coloretesto
        '
        Me.coloretesto.AutoSize = True
        Me.coloretesto.BackColor = System.Drawing.Color.Transparent
        Me.coloretesto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coloretesto.ForeColor = System.Drawing.Color.Black
        Me.coloretesto.Location = New System.Drawing.Point(283, 278)
        Me.coloretesto.Name = "coloretesto"
        Me.coloretesto.Size = New System.Drawing.Size(78, 14)
        Me.coloretesto.TabIndex = 42
        Me.coloretesto.Text = "Colori del testo"
        '
        'casuale
        '
        Me.casuale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.casuale.ForeColor = System.Drawing.Color.Black
        Me.casuale.Location = New System.Drawing.Point(106, 224)
        Me.casuale.Name = "casuale"
        Me.casuale.Size = New System.Drawing.Size(427, 20)
        Me.casuale.TabIndex = 41
        Me.casuale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nomebox
        '
        Me.nomebox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.nomebox.ForeColor = System.Drawing.Color.Black
        Me.nomebox.Location = New System.Drawing.Point(84, 80)
        Me.nomebox.Name = "nomebox"
        Me.nomebox.Size = New System.Drawing.Size(210, 20)
        Me.nomebox.TabIndex = 40
        Me.nomebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nome
        '
        Me.nome.AutoSize = True
        Me.nome.BackColor = System.Drawing.Color.Transparent
        Me.nome.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nome.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.nome.Location = New System.Drawing.Point(81, 63)
        Me.nome.Name = "nome"
        Me.nome.Size = New System.Drawing.Size(37, 14)
        Me.nome.TabIndex = 39
        Me.nome.Text = "Nome:"
        '
        'ita_plus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(630, 591)
        Me.Controls.Add(Me.genera)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sfondoa)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sfondoda)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.coloredeltestoa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sfumada)
        Me.Controls.Add(Me.elemento)
        Me.Controls.Add(Me.aggiungi)
        Me.Controls.Add(Me.nickfinale)
        Me.Controls.Add(Me.nickfinalelabel)
        Me.Controls.Add(Me.stiledeltesto)
        Me.Controls.Add(Me.style)
        Me.Controls.Add(Me.coloredeltestoda)
        Me.Controls.Add(Me.coloretesto)
        Me.Controls.Add(Me.casuale)
        Me.Controls.Add(Me.nomebox)
        Me.Controls.Add(Me.nome)
        Me.Controls.Add(Me.indietro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ita_plus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Msn nick generator 6 - Messenger Live Plus!"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents indietro As System.Windows.Forms.Button
    Friend WithEvents genera As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sfondoa As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sfondoda As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents coloredeltestoa As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sfumada As System.Windows.Forms.Label
    Friend WithEvents elemento As System.Windows.Forms.ComboBox
    Friend WithEvents aggiungi As System.Windows.Forms.Label
    Friend WithEvents nickfinale As System.Windows.Forms.TextBox
    Friend WithEvents nickfinalelabel As System.Windows.Forms.Label
    Friend WithEvents stiledeltesto As System.Windows.Forms.ComboBox
    Friend WithEvents style As System.Windows.Forms.Label
    Friend WithEvents coloredeltestoda As System.Windows.Forms.ComboBox
    Friend WithEvents coloretesto As System.Windows.Forms.Label
    Friend WithEvents casuale As System.Windows.Forms.TextBox
    Friend WithEvents nomebox As System.Windows.Forms.TextBox
    Friend WithEvents nome As System.Windows.Forms.Label
End Class
