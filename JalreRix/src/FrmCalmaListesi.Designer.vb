<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalmaListesi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstListe = New System.Windows.Forms.ListBox
        Me.BtnYeniProgram = New System.Windows.Forms.Button
        Me.BtnProgramDuzenle = New System.Windows.Forms.Button
        Me.BtnProgramSil = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstListe
        '
        Me.lstListe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lstListe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstListe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lstListe.FormattingEnabled = True
        Me.lstListe.IntegralHeight = False
        Me.lstListe.Location = New System.Drawing.Point(196, 86)
        Me.lstListe.Name = "lstListe"
        Me.lstListe.Size = New System.Drawing.Size(310, 315)
        Me.lstListe.TabIndex = 21
        '
        'BtnYeniProgram
        '
        Me.BtnYeniProgram.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnYeniProgram.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnYeniProgram.ForeColor = System.Drawing.Color.Black
        Me.BtnYeniProgram.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnYeniProgram.Location = New System.Drawing.Point(196, 53)
        Me.BtnYeniProgram.Name = "BtnYeniProgram"
        Me.BtnYeniProgram.Size = New System.Drawing.Size(96, 27)
        Me.BtnYeniProgram.TabIndex = 321
        Me.BtnYeniProgram.TabStop = False
        Me.BtnYeniProgram.Text = "Yeni Program"
        Me.BtnYeniProgram.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BtnYeniProgram.UseVisualStyleBackColor = True
        '
        'BtnProgramDuzenle
        '
        Me.BtnProgramDuzenle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnProgramDuzenle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnProgramDuzenle.ForeColor = System.Drawing.Color.Black
        Me.BtnProgramDuzenle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnProgramDuzenle.Location = New System.Drawing.Point(303, 53)
        Me.BtnProgramDuzenle.Name = "BtnProgramDuzenle"
        Me.BtnProgramDuzenle.Size = New System.Drawing.Size(96, 27)
        Me.BtnProgramDuzenle.TabIndex = 322
        Me.BtnProgramDuzenle.TabStop = False
        Me.BtnProgramDuzenle.Text = "Program Düzenle"
        Me.BtnProgramDuzenle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BtnProgramDuzenle.UseVisualStyleBackColor = True
        '
        'BtnProgramSil
        '
        Me.BtnProgramSil.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnProgramSil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnProgramSil.ForeColor = System.Drawing.Color.Black
        Me.BtnProgramSil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnProgramSil.Location = New System.Drawing.Point(410, 53)
        Me.BtnProgramSil.Name = "BtnProgramSil"
        Me.BtnProgramSil.Size = New System.Drawing.Size(96, 27)
        Me.BtnProgramSil.TabIndex = 323
        Me.BtnProgramSil.TabStop = False
        Me.BtnProgramSil.Text = "Program Sil"
        Me.BtnProgramSil.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BtnProgramSil.UseVisualStyleBackColor = True
        '
        'FrmCalmaListesi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(681, 469)
        Me.Controls.Add(Me.BtnProgramSil)
        Me.Controls.Add(Me.BtnProgramDuzenle)
        Me.Controls.Add(Me.BtnYeniProgram)
        Me.Controls.Add(Me.lstListe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmCalmaListesi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Çalma Listesi"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstListe As System.Windows.Forms.ListBox
    Friend WithEvents BtnYeniProgram As System.Windows.Forms.Button
    Friend WithEvents BtnProgramDuzenle As System.Windows.Forms.Button
    Friend WithEvents BtnProgramSil As System.Windows.Forms.Button

End Class
