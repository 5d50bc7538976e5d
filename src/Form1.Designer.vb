<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TNumero = New System.Windows.Forms.TextBox()
        Me.ListFibo = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BCalcola = New System.Windows.Forms.Button()
        Me.BAzzera = New System.Windows.Forms.Button()
        Me.BFineElaborazione = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TNumeroFinale = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TSezioneAurea = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(470, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Classe IVBI   Istituto Esempio 2009-10  Prof. A. Bianchi"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(402, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Primi N numeri della Successione di Fibonacci"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(124, 93)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(401, 155)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(13, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Un pò di teoria"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Fibonacci.My.Resources.Resources.fibo
        Me.PictureBox1.Location = New System.Drawing.Point(16, 93)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(102, 155)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 270)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(194, 18)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "N  (compreso tra 1 e 50)"
        '
        'TNumero
        '
        Me.TNumero.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNumero.Location = New System.Drawing.Point(16, 291)
        Me.TNumero.MaxLength = 2
        Me.TNumero.Name = "TNumero"
        Me.TNumero.Size = New System.Drawing.Size(208, 29)
        Me.TNumero.TabIndex = 0
        Me.TNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListFibo
        '
        Me.ListFibo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListFibo.FormattingEnabled = True
        Me.ListFibo.ItemHeight = 18
        Me.ListFibo.Location = New System.Drawing.Point(279, 291)
        Me.ListFibo.Name = "ListFibo"
        Me.ListFibo.Size = New System.Drawing.Size(236, 292)
        Me.ListFibo.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(276, 270)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(201, 18)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Successione di Fibonacci"
        '
        'BCalcola
        '
        Me.BCalcola.AutoSize = True
        Me.BCalcola.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BCalcola.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.BCalcola.FlatAppearance.BorderSize = 2
        Me.BCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BCalcola.ForeColor = System.Drawing.Color.Black
        Me.BCalcola.Location = New System.Drawing.Point(16, 325)
        Me.BCalcola.Name = "BCalcola"
        Me.BCalcola.Size = New System.Drawing.Size(208, 31)
        Me.BCalcola.TabIndex = 4
        Me.BCalcola.Text = "Calcola"
        Me.BCalcola.UseVisualStyleBackColor = False
        '
        'BAzzera
        '
        Me.BAzzera.AutoSize = True
        Me.BAzzera.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BAzzera.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.BAzzera.FlatAppearance.BorderSize = 2
        Me.BAzzera.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BAzzera.ForeColor = System.Drawing.Color.Black
        Me.BAzzera.Location = New System.Drawing.Point(17, 361)
        Me.BAzzera.Name = "BAzzera"
        Me.BAzzera.Size = New System.Drawing.Size(209, 31)
        Me.BAzzera.TabIndex = 4
        Me.BAzzera.Text = "Azzera"
        Me.BAzzera.UseVisualStyleBackColor = False
        '
        'BFineElaborazione
        '
        Me.BFineElaborazione.AutoSize = True
        Me.BFineElaborazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BFineElaborazione.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.BFineElaborazione.FlatAppearance.BorderSize = 2
        Me.BFineElaborazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BFineElaborazione.ForeColor = System.Drawing.Color.Black
        Me.BFineElaborazione.Location = New System.Drawing.Point(17, 398)
        Me.BFineElaborazione.Name = "BFineElaborazione"
        Me.BFineElaborazione.Size = New System.Drawing.Size(207, 28)
        Me.BFineElaborazione.TabIndex = 4
        Me.BFineElaborazione.Text = "Fine Elaborazione"
        Me.BFineElaborazione.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(14, 477)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(224, 18)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Numero finale della Successione"
        '
        'TNumeroFinale
        '
        Me.TNumeroFinale.AcceptsTab = True
        Me.TNumeroFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNumeroFinale.Location = New System.Drawing.Point(17, 498)
        Me.TNumeroFinale.Name = "TNumeroFinale"
        Me.TNumeroFinale.ReadOnly = True
        Me.TNumeroFinale.Size = New System.Drawing.Size(208, 29)
        Me.TNumeroFinale.TabIndex = 2
        Me.TNumeroFinale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(13, 530)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 18)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Sezione aurea"
        '
        'TSezioneAurea
        '
        Me.TSezioneAurea.AcceptsTab = True
        Me.TSezioneAurea.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSezioneAurea.Location = New System.Drawing.Point(16, 551)
        Me.TSezioneAurea.Name = "TSezioneAurea"
        Me.TSezioneAurea.ReadOnly = True
        Me.TSezioneAurea.Size = New System.Drawing.Size(208, 29)
        Me.TSezioneAurea.TabIndex = 2
        Me.TSezioneAurea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(529, 592)
        Me.ControlBox = False
        Me.Controls.Add(Me.BFineElaborazione)
        Me.Controls.Add(Me.BAzzera)
        Me.Controls.Add(Me.BCalcola)
        Me.Controls.Add(Me.ListFibo)
        Me.Controls.Add(Me.TSezioneAurea)
        Me.Controls.Add(Me.TNumeroFinale)
        Me.Controls.Add(Me.TNumero)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Successione di Fibonacci"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TNumero As System.Windows.Forms.TextBox
    Friend WithEvents ListFibo As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BCalcola As System.Windows.Forms.Button
    Friend WithEvents BAzzera As System.Windows.Forms.Button
    Friend WithEvents BFineElaborazione As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TNumeroFinale As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TSezioneAurea As System.Windows.Forms.TextBox

End Class
