<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eng_classic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eng_classic))
        Me.back = New System.Windows.Forms.Button()
        Me.genera = New System.Windows.Forms.Button()
        Me.nickfinalelabel = New System.Windows.Forms.Label()
        Me.nickfinale = New System.Windows.Forms.TextBox()
        Me.elemento = New System.Windows.Forms.ComboBox()
        Me.aggiungi = New System.Windows.Forms.Label()
        Me.nome = New System.Windows.Forms.Label()
        Me.nomebox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'back
        '
        Me.back.Location = New System.Drawing.Point(477, 189)
        Me.back.Name = "back"
        Me.back.Size = New System.Drawing.Size(75, 23)
        Me.back.TabIndex = 0
        Me.back.Text = "Back"
        Me.back.UseVisualStyleBackColor = True
        '
        'genera
        '
        Me.genera.Location = New System.Drawing.Point(112, 166)
        Me.genera.Name = "genera"
        Me.genera.Size = New System.Drawing.Size(75, 23)
        Me.genera.TabIndex = 39
        Me.genera.Text = "Generate"
        Me.genera.UseVisualStyleBackColor = True
        '
        'nickfinalelabel
        '
        Me.nickfinalelabel.AutoSize = True
        Me.nickfinalelabel.BackColor = System.Drawing.Color.Transparent
        Me.nickfinalelabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nickfinalelabel.ForeColor = System.Drawing.Color.Black
        Me.nickfinalelabel.Location = New System.Drawing.Point(245, 196)
        Me.nickfinalelabel.Name = "nickfinalelabel"
        Me.nickfinalelabel.Size = New System.Drawing.Size(76, 19)
        Me.nickfinalelabel.TabIndex = 38
        Me.nickfinalelabel.Text = "Final Nick:"
        '
        'nickfinale
        '
        Me.nickfinale.BackColor = System.Drawing.Color.White
        Me.nickfinale.ForeColor = System.Drawing.Color.Black
        Me.nickfinale.Location = New System.Drawing.Point(16, 218)
        Me.nickfinale.Name = "nickfinale"
        Me.nickfinale.Size = New System.Drawing.Size(536, 20)
        Me.nickfinale.TabIndex = 37
        Me.nickfinale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'elemento
        '
        Me.elemento.BackColor = System.Drawing.Color.White
        Me.elemento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.elemento.FormattingEnabled = True
        Me.elemento.Items.AddRange(New Object() {"No element", "Star", "Sun", "Half-moon", "Heart", "Rose", "Rainbow", "Note", "Letter", "Cat", "Dog", "Cake", "Vampire", "Ball", "Thunderbolt"})
        Me.elemento.Location = New System.Drawing.Point(76, 114)
        Me.elemento.Name = "elemento"
        Me.elemento.Size = New System.Drawing.Size(148, 21)
        Me.elemento.TabIndex = 36
        '
        'aggiungi
        '
        Me.aggiungi.AutoSize = True
        Me.aggiungi.BackColor = System.Drawing.Color.Transparent
        Me.aggiungi.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.aggiungi.ForeColor = System.Drawing.Color.Black
        Me.aggiungi.Location = New System.Drawing.Point(44, 80)
        Me.aggiungi.Name = "aggiungi"
        Me.aggiungi.Size = New System.Drawing.Size(213, 19)
        Me.aggiungi.TabIndex = 35
        Me.aggiungi.Text = "Add an element near the name:"
        '
        'nome
        '
        Me.nome.AutoSize = True
        Me.nome.BackColor = System.Drawing.Color.Transparent
        Me.nome.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.nome.ForeColor = System.Drawing.Color.Black
        Me.nome.Location = New System.Drawing.Point(121, 11)
        Me.nome.Name = "nome"
        Me.nome.Size = New System.Drawing.Size(51, 19)
        Me.nome.TabIndex = 34
        Me.nome.Text = "Name:"
        '
        'nomebox
        '
        Me.nomebox.Location = New System.Drawing.Point(51, 36)
        Me.nomebox.Name = "nomebox"
        Me.nomebox.Size = New System.Drawing.Size(193, 20)
        Me.nomebox.TabIndex = 33
        Me.nomebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'eng_classic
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
        Me.Controls.Add(Me.back)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "eng_classic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Msn nick generator 6 - Messenger Live Classic"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents back As System.Windows.Forms.Button
    Friend WithEvents genera As System.Windows.Forms.Button
    Friend WithEvents nickfinalelabel As System.Windows.Forms.Label
    Friend WithEvents nickfinale As System.Windows.Forms.TextBox
    Friend WithEvents elemento As System.Windows.Forms.ComboBox
    Friend WithEvents aggiungi As System.Windows.Forms.Label
    Friend WithEvents nome As System.Windows.Forms.Label
    Friend WithEvents nomebox As System.Windows.Forms.TextBox
End Class
