<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinale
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
    'Non modificarla in Modifica codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinale))
        Me.lblTempo = New System.Windows.Forms.Label()
        Me.btnInfo = New System.Windows.Forms.Button()
        Me.lblGol1 = New System.Windows.Forms.Label()
        Me.lblGol2 = New System.Windows.Forms.Label()
        Me.TimerPrincipale = New System.Windows.Forms.Timer(Me.components)
        Me.TimerFischioIniziale = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPallaAlCentro = New System.Windows.Forms.Timer(Me.components)
        Me.PicCentroCampo = New System.Windows.Forms.PictureBox()
        Me.TimerMelina = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnEsci = New System.Windows.Forms.Button()
        Me.PicSquadra1 = New System.Windows.Forms.PictureBox()
        Me.PicSquadra2 = New System.Windows.Forms.PictureBox()
        Me.btnRisposta4 = New System.Windows.Forms.Button()
        Me.btnRisposta3 = New System.Windows.Forms.Button()
        Me.btnTabellone = New System.Windows.Forms.Button()
        Me.btnRisposta1 = New System.Windows.Forms.Button()
        Me.btnRisposta2 = New System.Windows.Forms.Button()
        Me.lblDomanda = New System.Windows.Forms.Label()
        Me.PicVincente = New System.Windows.Forms.PictureBox()
        Me.TimerCoriandoli = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PicCentroCampo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSquadra1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSquadra2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicVincente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTempo
        '
        Me.lblTempo.BackColor = System.Drawing.Color.LightGray
        Me.lblTempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempo.ForeColor = System.Drawing.Color.Black
        Me.lblTempo.Location = New System.Drawing.Point(0, 26)
        Me.lblTempo.Name = "lblTempo"
        Me.lblTempo.Size = New System.Drawing.Size(784, 30)
        Me.lblTempo.TabIndex = 126
        Me.lblTempo.Text = "03:00"
        Me.lblTempo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnInfo
        '
        Me.btnInfo.BackgroundImage = My.Resources.Resources.vUEFA_Info
        Me.btnInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfo.Location = New System.Drawing.Point(3, 3)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(72, 72)
        Me.btnInfo.TabIndex = 125
        Me.btnInfo.Tag = "1"
        Me.btnInfo.UseVisualStyleBackColor = True
        Me.btnInfo.Visible = False
        '
        'lblGol1
        '
        Me.lblGol1.AutoSize = True
        Me.lblGol1.BackColor = System.Drawing.Color.Transparent
        Me.lblGol1.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGol1.ForeColor = System.Drawing.Color.Yellow
        Me.lblGol1.Location = New System.Drawing.Point(100, 92)
        Me.lblGol1.Name = "lblGol1"
        Me.lblGol1.Size = New System.Drawing.Size(41, 45)
        Me.lblGol1.TabIndex = 138
        Me.lblGol1.Text = "0"
        Me.lblGol1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGol2
        '
        Me.lblGol2.AutoSize = True
        Me.lblGol2.BackColor = System.Drawing.Color.Transparent
        Me.lblGol2.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGol2.ForeColor = System.Drawing.Color.Yellow
        Me.lblGol2.Location = New System.Drawing.Point(644, 96)
        Me.lblGol2.Name = "lblGol2"
        Me.lblGol2.Size = New System.Drawing.Size(41, 45)
        Me.lblGol2.TabIndex = 139
        Me.lblGol2.Text = "0"
        Me.lblGol2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TimerPrincipale
        '
        Me.TimerPrincipale.Interval = 1000
        '
        'TimerFischioIniziale
        '
        Me.TimerFischioIniziale.Enabled = True
        Me.TimerFischioIniziale.Interval = 4000
        '
        'TimerPallaAlCentro
        '
        Me.TimerPallaAlCentro.Interval = 500
        '
        'PicCentroCampo
        '
        Me.PicCentroCampo.BackColor = System.Drawing.Color.Transparent
        Me.PicCentroCampo.Image = My.Resources.Resources.Sfondo3
        Me.PicCentroCampo.Location = New System.Drawing.Point(180, 140)
        Me.PicCentroCampo.Name = "PicCentroCampo"
        Me.PicCentroCampo.Size = New System.Drawing.Size(500, 250)
        Me.PicCentroCampo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicCentroCampo.TabIndex = 140
        Me.PicCentroCampo.TabStop = False
        Me.PicCentroCampo.Visible = False
        '
        'TimerMelina
        '
        Me.TimerMelina.Interval = 1000
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(463, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 29)
        Me.Label2.TabIndex = 144
        Me.Label2.Tag = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(154, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(166, 29)
        Me.Label1.TabIndex = 143
        Me.Label1.Tag = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEsci
        '
        Me.btnEsci.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEsci.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsci.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEsci.Location = New System.Drawing.Point(708, 3)
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.Size = New System.Drawing.Size(72, 72)
        Me.btnEsci.TabIndex = 145
        Me.btnEsci.Tag = "1"
        Me.btnEsci.Text = "Esci"
        Me.btnEsci.UseVisualStyleBackColor = True
        Me.btnEsci.Visible = False
        '
        'PicSquadra1
        '
        Me.PicSquadra1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicSquadra1.Location = New System.Drawing.Point(82, 3)
        Me.PicSquadra1.Name = "PicSquadra1"
        Me.PicSquadra1.Size = New System.Drawing.Size(72, 72)
        Me.PicSquadra1.TabIndex = 147
        Me.PicSquadra1.TabStop = False
        '
        'PicSquadra2
        '
        Me.PicSquadra2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicSquadra2.Location = New System.Drawing.Point(629, 3)
        Me.PicSquadra2.Name = "PicSquadra2"
        Me.PicSquadra2.Size = New System.Drawing.Size(72, 72)
        Me.PicSquadra2.TabIndex = 148
        Me.PicSquadra2.TabStop = False
        '
        'btnRisposta4
        '
        Me.btnRisposta4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRisposta4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRisposta4.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnRisposta4.Location = New System.Drawing.Point(490, 409)
        Me.btnRisposta4.Name = "btnRisposta4"
        Me.btnRisposta4.Size = New System.Drawing.Size(290, 80)
        Me.btnRisposta4.TabIndex = 157
        Me.btnRisposta4.Tag = "1"
        Me.btnRisposta4.UseVisualStyleBackColor = True
        Me.btnRisposta4.Visible = False
        '
        'btnRisposta3
        '
        Me.btnRisposta3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRisposta3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRisposta3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRisposta3.Location = New System.Drawing.Point(3, 409)
        Me.btnRisposta3.Name = "btnRisposta3"
        Me.btnRisposta3.Size = New System.Drawing.Size(290, 80)
        Me.btnRisposta3.TabIndex = 156
        Me.btnRisposta3.Tag = "1"
        Me.btnRisposta3.UseVisualStyleBackColor = True
        Me.btnRisposta3.Visible = False
        '
        'btnTabellone
        '
        Me.btnTabellone.BackgroundImage = CType(resources.GetObject("btnTabellone.BackgroundImage"), System.Drawing.Image)
        Me.btnTabellone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTabellone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTabellone.ForeColor = System.Drawing.Color.Yellow
        Me.btnTabellone.Location = New System.Drawing.Point(638, 454)
        Me.btnTabellone.Name = "btnTabellone"
        Me.btnTabellone.Size = New System.Drawing.Size(142, 99)
        Me.btnTabellone.TabIndex = 152
        Me.btnTabellone.Tag = "1"
        Me.btnTabellone.UseVisualStyleBackColor = True
        Me.btnTabellone.Visible = False
        '
        'btnRisposta1
        '
        Me.btnRisposta1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRisposta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRisposta1.ForeColor = System.Drawing.Color.Green
        Me.btnRisposta1.Location = New System.Drawing.Point(3, 495)
        Me.btnRisposta1.Name = "btnRisposta1"
        Me.btnRisposta1.Size = New System.Drawing.Size(290, 80)
        Me.btnRisposta1.TabIndex = 155
        Me.btnRisposta1.Tag = "1"
        Me.btnRisposta1.UseVisualStyleBackColor = True
        Me.btnRisposta1.Visible = False
        '
        'btnRisposta2
        '
        Me.btnRisposta2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRisposta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRisposta2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRisposta2.Location = New System.Drawing.Point(490, 495)
        Me.btnRisposta2.Name = "btnRisposta2"
        Me.btnRisposta2.Size = New System.Drawing.Size(290, 80)
        Me.btnRisposta2.TabIndex = 154
        Me.btnRisposta2.Tag = "1"
        Me.btnRisposta2.UseVisualStyleBackColor = True
        Me.btnRisposta2.Visible = False
        '
        'lblDomanda
        '
        Me.lblDomanda.BackColor = System.Drawing.Color.LightGray
        Me.lblDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDomanda.ForeColor = System.Drawing.Color.Black
        Me.lblDomanda.Location = New System.Drawing.Point(0, 475)
        Me.lblDomanda.Name = "lblDomanda"
        Me.lblDomanda.Size = New System.Drawing.Size(784, 30)
        Me.lblDomanda.TabIndex = 153
        Me.lblDomanda.Text = "Finale"
        Me.lblDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicVincente
        '
        Me.PicVincente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicVincente.Location = New System.Drawing.Point(3, 470)
        Me.PicVincente.Name = "PicVincente"
        Me.PicVincente.Size = New System.Drawing.Size(72, 72)
        Me.PicVincente.TabIndex = 158
        Me.PicVincente.TabStop = False
        Me.PicVincente.Visible = False
        '
        'TimerCoriandoli
        '
        Me.TimerCoriandoli.Interval = 25
        '
        'frmFinale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.SfondoPartita2
        Me.ClientSize = New System.Drawing.Size(784, 584)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnTabellone)
        Me.Controls.Add(Me.PicVincente)
        Me.Controls.Add(Me.btnRisposta4)
        Me.Controls.Add(Me.btnRisposta3)
        Me.Controls.Add(Me.btnRisposta1)
        Me.Controls.Add(Me.btnRisposta2)
        Me.Controls.Add(Me.lblDomanda)
        Me.Controls.Add(Me.PicSquadra2)
        Me.Controls.Add(Me.PicSquadra1)
        Me.Controls.Add(Me.btnEsci)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PicCentroCampo)
        Me.Controls.Add(Me.lblGol2)
        Me.Controls.Add(Me.lblGol1)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.lblTempo)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Green
        Me.Name = "frmFinale"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PicCentroCampo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSquadra1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSquadra2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicVincente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    Friend WithEvents lblTempo As System.Windows.Forms.Label
    Friend WithEvents lblGol1 As System.Windows.Forms.Label
    Friend WithEvents lblGol2 As System.Windows.Forms.Label
    Friend WithEvents TimerPrincipale As System.Windows.Forms.Timer
    Friend WithEvents TimerFischioIniziale As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TimerPallaAlCentro As System.Windows.Forms.Timer
    Friend WithEvents PicCentroCampo As System.Windows.Forms.PictureBox
    Friend WithEvents TimerMelina As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnEsci As System.Windows.Forms.Button
    Friend WithEvents PicSquadra1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSquadra2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRisposta4 As System.Windows.Forms.Button
    Friend WithEvents btnRisposta3 As System.Windows.Forms.Button
    Friend WithEvents btnTabellone As System.Windows.Forms.Button
    Friend WithEvents btnRisposta1 As System.Windows.Forms.Button
    Friend WithEvents btnRisposta2 As System.Windows.Forms.Button
    Friend WithEvents lblDomanda As System.Windows.Forms.Label
    Friend WithEvents PicVincente As System.Windows.Forms.PictureBox
    Friend WithEvents TimerCoriandoli As System.Windows.Forms.Timer
End Class
