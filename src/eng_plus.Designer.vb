<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eng_plus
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
    'Non modificarla mediante Editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eng_plus))
        Me.back = New System.Windows.Forms.Button()
        Me.genera = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sfondoa = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sfondoda = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.coloredeltestoa = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sfumada = New System.Windows.Forms.Label()
        Me.elemento = New System.Windows.Forms.ComboBox()
        Me.aggiungi = New System.Windows.Forms.Label()
        Me.nickfinale = New System.Windows.Forms.TextBox()
        Me.nickfinalelabel = New System.Windows.Forms.Label()
        Me.stiledeltesto = New System.Windows.Forms.ComboBox()
        Me.style = New System.Windows.Forms.Label()
        Me.coloredeltestoda = New System.Windows.Forms.ComboBox()
        Me.coloretesto = New System.Windows.Forms.Label()
        Me.casuale = New System.Windows.Forms.TextBox()
        Me.nomebox = New System.Windows.Forms.TextBox()
        Me.nome = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'back
        '
        Me.back.Location = New System.Drawing.Point(554, 550)
        Me.back.Name = "back"
        Me.back.Size = New System.Drawing.Size(75, 23)
        Me.back.TabIndex = 0
        Me.back.Text = "Back"
        Me.back.UseVisualStyleBackColor = True
        '
        'genera
        '
        Me.genera.Location = New System.Drawing.Point(286, 172)
        Me.genera.Name = "genera"
        Me.genera.Size = New System.Drawing.Size(75, 23)
        Me.genera.TabIndex = 80
        Me.genera.Text = "Generate"
        Me.genera.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(103, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 14)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "Random nick:"
        '
        'sfondoa
        '
        Me.sfondoa.BackColor = System.Drawing.Color.White
        Me.sfondoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sfondoa.Enabled = False
        Me.sfondoa.ForeColor = System.Drawing.Color.Black
        Me.sfondoa.FormattingEnabled = True
        Me.sfondoa.Items.AddRange(New Object() {"Blue", "Green", "Red", "Purple", "Orange", "Yellow", "Aqua green", "Baby blue", "Gray", "Black", "White"})
        Me.sfondoa.Location = New System.Drawing.Point(384, 413)
        Me.sfondoa.Name = "sfondoa"
        Me.sfondoa.Size = New System.Drawing.Size(149, 21)
        Me.sfondoa.TabIndex = 78
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(381, 396)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 14)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "to:"
        '
        'sfondoda
        '
        Me.sfondoda.BackColor = System.Drawing.Color.White
        Me.sfondoda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sfondoda.ForeColor = System.Drawing.Color.Black
        Me.sfondoda.FormattingEnabled = True
        Me.sfondoda.Items.AddRange(New Object() {"Blue", "Green", "Red", "Purple", "Orange", "Yellow", "Aqua green", "Baby blue", "Gray", "Black", "White"})
        Me.sfondoda.Location = New System.Drawing.Point(106, 413)
        Me.sfondoda.Name = "sfondoda"
        Me.sfondoda.Size = New System.Drawing.Size(149, 21)
        Me.sfondoda.TabIndex = 76
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(103, 396)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 14)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Gradient from:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(273, 371)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 14)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Background colors:"
        '
        'coloredeltestoa
        '
        Me.coloredeltestoa.BackColor = System.Drawing.Color.White
        Me.coloredeltestoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.coloredeltestoa.Enabled = False
        Me.coloredeltestoa.ForeColor = System.Drawing.Color.Black
        Me.coloredeltestoa.FormattingEnabled = True
        Me.coloredeltestoa.Items.AddRange(New Object() {"Blue", "Green", "Red", "Purple", "Orange", "Yellow", "Aqua green", "Baby blue", "Gray", "Black", "White"})
        Me.coloredeltestoa.Location = New System.Drawing.Point(384, 331)
        Me.coloredeltestoa.Name = "coloredeltestoa"
        Me.coloredeltestoa.Size = New System.Drawing.Size(149, 21)
        Me.coloredeltestoa.TabIndex = 73
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(381, 314)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 14)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "to:"
        '
        'sfumada
        '
        Me.sfumada.AutoSize = True
        Me.sfumada.BackColor = System.Drawing.Color.Transparent
        Me.sfumada.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sfumada.ForeColor = System.Drawing.Color.Black
        Me.sfumada.Location = New System.Drawing.Point(103, 314)
        Me.sfumada.Name = "sfumada"
        Me.sfumada.Size = New System.Drawing.Size(76, 14)
        Me.sfumada.TabIndex = 71
        Me.sfumada.Text = "Gradient from:"
        '
        'elemento
        '
        Me.elemento.BackColor = System.Drawing.Color.White
        Me.elemento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.elemento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elemento.FormattingEnabled = True
        Me.elemento.Items.AddRange(New Object() {"No element", "Star", "Sun", "Half-moon", "Heart", "Rose", "Rainbow", "Note", "Letter", "Cat", "Dog", "Cake", "Vampire", "Ball", "Thunderbolt"})
        Me.elemento.Location = New System.Drawing.Point(339, 89)
        Me.elemento.Name = "elemento"
        Me.elemento.Size = New System.Drawing.Size(210, 22)
        Me.elemento.TabIndex = 70
        '
        'aggiungi
        '
        Me.aggiungi.AutoSize = True
        Me.aggiungi.BackColor = System.Drawing.Color.Transparent
        Me.aggiungi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aggiungi.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.aggiungi.Location = New System.Drawing.Point(336, 72)
        Me.aggiungi.Name = "aggiungi"
        Me.aggiungi.Size = New System.Drawing.Size(157, 14)
        Me.aggiungi.TabIndex = 69
        Me.aggiungi.Text = "Add an element near the name:"
        '
        'nickfinale
        '
        Me.nickfinale.BackColor = System.Drawing.Color.White
        Me.nickfinale.ForeColor = System.Drawing.Color.Black
        Me.nickfinale.Location = New System.Drawing.Point(1, 579)
        Me.nickfinale.Name = "nickfinale"
        Me.nickfinale.Size = New System.Drawing.Size(628, 20)
        Me.nickfinale.TabIndex = 68
        Me.nickfinale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nickfinalelabel
        '
        Me.nickfinalelabel.AutoSize = True
        Me.nickfinalelabel.BackColor = System.Drawing.Color.Transparent
        Me.nickfinalelabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nickfinalelabel.ForeColor = System.Drawing.Color.Black
        Me.nickfinalelabel.Location = New System.Drawing.Point(0, 564)
        Me.nickfinalelabel.Name = "nickfinalelabel"
        Me.nickfinalelabel.Size = New System.Drawing.Size(54, 14)
        Me.nickfinalelabel.TabIndex = 67
        Me.nickfinalelabel.Text = "Final nick:"
        '
        'stiledeltesto
        '
        Me.stiledeltesto.BackColor = System.Drawing.Color.White
        Me.stiledeltesto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stiledeltesto.ForeColor = System.Drawing.Color.Black
        Me.stiledeltesto.FormattingEnabled = True
        Me.stiledeltesto.Items.AddRange(New Object() {"None", "Barred", "Italics", "Underline", "Bold", "Italics+Sbarrato", "Italics+Barred", "Italics+Bold", "Barred+Underline", "Barred+Bold", "Underline+Bold", "Italics+Barred+Underline", "Barred+Italics+Bold", "Underline+Bold+Italics", "Italics+Barred+Underline+Bold"})
        Me.stiledeltesto.Location = New System.Drawing.Point(227, 479)
        Me.stiledeltesto.Name = "stiledeltesto"
        Me.stiledeltesto.Size = New System.Drawing.Size(197, 21)
        Me.stiledeltesto.TabIndex = 66
        '
        'style
        '
        Me.style.AutoSize = True
        Me.style.BackColor = System.Drawing.Color.Transparent
        Me.style.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.style.ForeColor = System.Drawing.Color.Black
        Me.style.Location = New System.Drawing.Point(287, 462)
        Me.style.Name = "style"
        Me.style.Size = New System.Drawing.Size(57, 14)
        Me.style.TabIndex = 65
        Me.style.Text = "Text style:"
        '
        'coloredeltestoda
        '
        Me.coloredeltestoda.BackColor = System.Drawing.Color.White
        Me.coloredeltestoda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.coloredeltestoda.ForeColor = System.Drawing.Color.Black
        Me.coloredeltestoda.FormattingEnabled = True
        Me.coloredeltestoda.Items.AddRange(New Object() {"Blue", "Green", "Red", "Purple", "Orange", "Yellow", "Aqua green", "Baby blue", "Gray", "Black", "White"})
        Me.coloredeltestoda.Location = New System.Drawing.Point(106, 331)
        Me.coloredeltestoda.Name = "coloredeltestoda"
        Me.coloredeltestoda.Size = New System.Drawing.Size(149, 21)
        Me.coloredeltestoda.TabIndex = 64
        '
        'coloretesto
        '
        Me.coloretesto.AutoSize = True
        Me.coloretesto.BackColor = System.Drawing.Color.Transparent
        Me.coloretesto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coloretesto.ForeColor = System.Drawing.Color.Black
        Me.coloretesto.Location = New System.Drawing.Point(283, 287)
        Me.coloretesto.Name = "coloretesto"
        Me.coloretesto.Size = New System.Drawing.Size(61, 14)
        Me.coloretesto.TabIndex = 63
        Me.coloretesto.Text = "Text colors"
        '
        'casuale
        '
        Me.casuale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.casuale.ForeColor = System.Drawing.Color.Black
        Me.casuale.Location = New System.Drawing.Point(106, 233)
        Me.casuale.Name = "casuale"
        Me.casuale.Size = New System.Drawing.Size(427, 20)
        Me.casuale.TabIndex = 62
        Me.casuale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nomebox
        '
        Me.nomebox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.nomebox.ForeColor = System.Drawing.Color.Black
        Me.nomebox.Location = New System.Drawing.Point(84, 89)
        Me.nomebox.Name = "nomebox"
        Me.nomebox.Size = New System.Drawing.Size(210, 20)
        Me.nomebox.TabIndex = 61
        Me.nomebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nome
        '
        Me.nome.AutoSize = True
        Me.nome.BackColor = System.Drawing.Color.Transparent
        Me.nome.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nome.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.nome.Location = New System.Drawing.Point(81, 72)
        Me.nome.Name = "nome"
        Me.nome.Size = New System.Drawing.Size(37, 14)
        Me.nome.TabIndex = 60
        Me.nome.Text = "Name:"
        '
        'eng_plus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(630, 601)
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
        Me.Controls.Add(Me.back)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "eng_plus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Msn nick generator 6 - Messenger Live Plus!"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents back As System.Windows.Forms.Button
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
