Partial Class FrmArchiviIrpef
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'EtiBuonTFSLordo
        '
        Me.EtiBuonTFSLordo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonTFSLordo.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonTFSLordo.Location = New System.Drawing.Point(517, 26)
        Me.EtiBuonTFSLordo.Name = "EtiBuonTFSLordo"
        Me.EtiBuonTFSLordo.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonTFSLordo.TabIndex = 17
        Me.EtiBuonTFSLordo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonAnniValidi
        '
        Me.EtiBuonAnniValidi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonAnniValidi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonAnniValidi.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonAnniValidi.Location = New System.Drawing.Point(441, 26)
        Me.EtiBuonAnniValidi.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiBuonAnniValidi.Name = "EtiBuonAnniValidi"
        Me.EtiBuonAnniValidi.Size = New System.Drawing.Size(30, 19)
        Me.EtiBuonAnniValidi.TabIndex = 13
        Me.EtiBuonAnniValidi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(264, 26)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(75, 19)
        Me.Label78.TabIndex = 14
        Me.Label78.Text = "0,8*13/12"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiBuonStipUtile_01
        '
        Me.EtiBuonStipUtile_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiBuonStipUtile_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonStipUtile_01.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonStipUtile_01.Location = New System.Drawing.Point(175, 45)
        Me.EtiBuonStipUtile_01.Name = "EtiBuonStipUtile_01"
        Me.EtiBuonStipUtile_01.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonStipUtile_01.TabIndex = 7
        Me.EtiBuonStipUtile_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStip92
        '
        Me.EtiStip92.BackColor = System.Drawing.Color.Transparent
        Me.EtiStip92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStip92.ForeColor = System.Drawing.Color.Black
        Me.EtiStip92.Location = New System.Drawing.Point(174, 3)
        Me.EtiStip92.Name = "EtiStip92"
        Me.EtiStip92.Size = New System.Drawing.Size(85, 19)
        Me.EtiStip92.TabIndex = 5
        Me.EtiStip92.Text = "Stipendio"
        Me.EtiStip92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiBuonStipendioBase
        '
        Me.EtiBuonStipendioBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiBuonStipendioBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiBuonStipendioBase.ForeColor = System.Drawing.Color.Black
        Me.EtiBuonStipendioBase.Location = New System.Drawing.Point(175, 26)
        Me.EtiBuonStipendioBase.Name = "EtiBuonStipendioBase"
        Me.EtiBuonStipendioBase.Size = New System.Drawing.Size(85, 19)
        Me.EtiBuonStipendioBase.TabIndex = 6
        Me.EtiBuonStipendioBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Fuchsia
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Yellow
        Me.Label80.Location = New System.Drawing.Point(7, 68)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(165, 19)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "Buonuscita Lorda"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(7, 45)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(165, 19)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "Imp. anni non riscattati"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(7, 26)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(165, 19)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "Importi Totali"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Fuchsia
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Yellow
        Me.Label83.Location = New System.Drawing.Point(7, 3)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(171, 19)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Buonuscita / TFS"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabDetrazioniFigli
        '
        Me.TabDetrazioniFigli.Controls.Add(Me.EtiDataPensioneVecchiaia)
        Me.TabDetrazioniFigli.Controls.Add(Me.EtiDataPensioneAnticipata)
        Me.TabDetrazioniFigli.Controls.Add(Me.Label84)
        Me.TabDetrazioniFigli.Controls.Add(Me.Label85)
        Me.TabDetrazioniFigli.Location = New System.Drawing.Point(4, 24)
        Me.TabDetrazioniFigli.Name = "TabDetrazioniFigli"
        Me.TabDetrazioniFigli.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDetrazioniFigli.Size = New System.Drawing.Size(949, 366)
        Me.TabDetrazioniFigli.TabIndex = 4
        Me.TabDetrazioniFigli.Text = "Detrazioni Figli"
        Me.TabDetrazioniFigli.UseVisualStyleBackColor = True
        '
        'EtiDataPensioneVecchiaia
        '
        Me.EtiDataPensioneVecchiaia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataPensioneVecchiaia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneVecchiaia.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneVecchiaia.Location = New System.Drawing.Point(225, 36)
        Me.EtiDataPensioneVecchiaia.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneVecchiaia.Name = "EtiDataPensioneVecchiaia"
        Me.EtiDataPensioneVecchiaia.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneVecchiaia.TabIndex = 15
        Me.EtiDataPensioneVecchiaia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensioneAnticipata
        '
        Me.EtiDataPensioneAnticipata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataPensioneAnticipata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensioneAnticipata.ForeColor = System.Drawing.Color.Black
        Me.EtiDataPensioneAnticipata.Location = New System.Drawing.Point(225, 70)
        Me.EtiDataPensioneAnticipata.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiDataPensioneAnticipata.Name = "EtiDataPensioneAnticipata"
        Me.EtiDataPensioneAnticipata.Size = New System.Drawing.Size(99, 20)
        Me.EtiDataPensioneAnticipata.TabIndex = 16
        Me.EtiDataPensioneAnticipata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(38, 36)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(162, 20)
        Me.Label84.TabIndex = 13
        Me.Label84.Text = "Pensione Vecchiaia"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(38, 70)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(162, 20)
        Me.Label85.TabIndex = 14
        Me.Label85.Text = "Pensione Anzianità"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabDetrazioniAltriFam
        '
        Me.TabDetrazioniAltriFam.Location = New System.Drawing.Point(4, 24)
        Me.TabDetrazioniAltriFam.Name = "TabDetrazioniAltriFam"
        Me.TabDetrazioniAltriFam.Size = New System.Drawing.Size(949, 366)
        Me.TabDetrazioniAltriFam.TabIndex = 5
        Me.TabDetrazioniAltriFam.Text = "Detrazioni Altri  Fam."
        Me.TabDetrazioniAltriFam.UseVisualStyleBackColor = True
        '
        'TabDetrazioniLavPensione
        '
        Me.TabDetrazioniLavPensione.Location = New System.Drawing.Point(4, 24)
        Me.TabDetrazioniLavPensione.Name = "TabDetrazioniLavPensione"
        Me.TabDetrazioniLavPensione.Size = New System.Drawing.Size(949, 366)
        Me.TabDetrazioniLavPensione.TabIndex = 6
        Me.TabDetrazioniLavPensione.Text = "Detrazioni Lav. Pens."
        Me.TabDetrazioniLavPensione.UseVisualStyleBackColor = True
        '
        'FrmArchiviIrpef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 445)
        Me.Controls.Add(Me.TabTabelle)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmArchiviIrpef"
        Me.Text = "Archivi"
        Me.Panel1.ResumeLayout(False)
        Me.TabTabelle.ResumeLayout(False)
        Me.TabScaglioniIrpef.ResumeLayout(False)
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRiduzioniPrevidenza.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabDetrazioniLavoroDipendente.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TabDetrazioniConiuge.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.TabDetrazioniFigli.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
