<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class iniziale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iniziale))
        Me.lingua = New System.Windows.Forms.Label()
        Me.linguatendina = New System.Windows.Forms.ComboBox()
        Me.testo_benvenuto = New System.Windows.Forms.Label()
        Me.bottone = New System.Windows.Forms.Button()
        Me.LinkSito = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'lingua
        '
        Me.lingua.AutoSize = True
        Me.lingua.BackColor = System.Drawing.Color.Transparent
        Me.lingua.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lingua.ForeColor = System.Drawing.SystemColors.Info
        Me.lingua.Location = New System.Drawing.Point(33, 90)
        Me.lingua.Name = "lingua"
        Me.lingua.Size = New System.Drawing.Size(148, 23)
        Me.lingua.TabIndex = 0
        Me.lingua.Text = "Lingua / Language"
        '
        'linguatendina
        '
        Me.linguatendina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.linguatendina.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.linguatendina.FormattingEnabled = True
        Me.linguatendina.Items.AddRange(New Object() {"Italiano", "English"})
        Me.linguatendina.Location = New System.Drawing.Point(37, 116)
        Me.linguatendina.Name = "linguatendina"
        Me.linguatendina.Size = New System.Drawing.Size(139, 21)
        Me.linguatendina.TabIndex = 1
        '
        'testo_benvenuto
        '
        Me.testo_benvenuto.AutoSize = True
        Me.testo_benvenuto.BackColor = System.Drawing.Color.Transparent
        Me.testo_benvenuto.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testo_benvenuto.ForeColor = System.Drawing.Color.BurlyWood
        Me.testo_benvenuto.Location = New System.Drawing.Point(11, 185)
        Me.testo_benvenuto.Name = "testo_benvenuto"
        Me.testo_benvenuto.Size = New System.Drawing.Size(0, 26)
        Me.testo_benvenuto.TabIndex = 2
        '
        'bottone
        '
        Me.bottone.Enabled = False
        Me.bottone.Location = New System.Drawing.Point(454, 187)
        Me.bottone.Name = "bottone"
        Me.bottone.Size = New System.Drawing.Size(75, 23)
        Me.bottone.TabIndex = 3
        Me.bottone.UseVisualStyleBackColor = True
        '
        'LinkSito
        '
        Me.LinkSito.AutoSize = True
        Me.LinkSito.BackColor = System.Drawing.Color.Transparent
        Me.LinkSito.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LinkSito.Location = New System.Drawing.Point(236, 233)
        Me.LinkSito.Name = "LinkSito"
        Me.LinkSito.Size = New System.Drawing.Size(107, 13)
        Me.LinkSito.TabIndex = 4
        Me.LinkSito.TabStop = True
        Me.LinkSito.Text = "Msn nick generator 6"
        '
        'iniziale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(564, 249)
        Me.Controls.Add(Me.LinkSito)
        Me.Controls.Add(Me.bottone)
        Me.Controls.Add(Me.testo_benvenuto)
        Me.Controls.Add(Me.linguatendina)
        Me.Controls.Add(Me.lingua)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(570, 275)
        Me.MinimumSize = New System.Drawing.Size(570, 275)
        Me.Name = "iniziale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Msn nick generator 6"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lingua As System.Windows.Forms.Label
    Friend WithEvents linguatendina As System.Windows.Forms.ComboBox
    Friend WithEvents testo_benvenuto As System.Windows.Forms.Label
    Friend WithEvents bottone As System.Windows.Forms.Button
    Friend WithEvents LinkSito As System.Windows.Forms.LinkLabel

End Class
