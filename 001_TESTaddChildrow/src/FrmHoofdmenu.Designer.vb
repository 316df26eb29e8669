<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHoofdmenu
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHoofdmenu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.AboutDocRegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnBedrijven = New System.Windows.Forms.Button
        Me.BtnTekeningen = New System.Windows.Forms.Button
        Me.BtnVerzendbrief = New System.Windows.Forms.Button
        Me.BtnAfsluiten = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LblDatum = New System.Windows.Forms.Label
        Me.LblTijd = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnNieuweTekening = New System.Windows.Forms.Button
        Me.BtnFrmVerzondenTekeningen = New System.Windows.Forms.Button
        Me.BtnTekeningenlijst = New System.Windows.Forms.Button
        Me.BtnFrmInstellingen = New System.Windows.Forms.Button
        Me.BtnContacten = New System.Windows.Forms.Button
        Me.BtnPlanning = New System.Windows.Forms.Button
        Me.BtnFrmVerzondenTekeningen2 = New System.Windows.Forms.Button
        Me.BtnFrmWijzigenTekeningen = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutDocRegToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(438, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AboutDocRegToolStripMenuItem
        '
        Me.AboutDocRegToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.AboutDocRegToolStripMenuItem.Name = "AboutDocRegToolStripMenuItem"
        Me.AboutDocRegToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.AboutDocRegToolStripMenuItem.Text = "About DocReg"
        Me.AboutDocRegToolStripMenuItem.ToolTipText = "About DocReg"
        '
        'BtnBedrijven
        '
        Me.BtnBedrijven.AutoSize = True
        Me.BtnBedrijven.BackColor = System.Drawing.Color.Silver
        Me.BtnBedrijven.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBedrijven.ForeColor = System.Drawing.Color.Black
        Me.BtnBedrijven.Location = New System.Drawing.Point(245, 140)
        Me.BtnBedrijven.Name = "BtnBedrijven"
        Me.BtnBedrijven.Size = New System.Drawing.Size(181, 24)
        Me.BtnBedrijven.TabIndex = 5
        Me.BtnBedrijven.Text = "Menu Overzicht Bedrijven"
        Me.BtnBedrijven.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnBedrijven.UseVisualStyleBackColor = False
        '
        'BtnTekeningen
        '
        Me.BtnTekeningen.AutoSize = True
        Me.BtnTekeningen.BackColor = System.Drawing.Color.Silver
        Me.BtnTekeningen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTekeningen.ForeColor = System.Drawing.Color.Black
        Me.BtnTekeningen.Location = New System.Drawing.Point(12, 95)
        Me.BtnTekeningen.Name = "BtnTekeningen"
        Me.BtnTekeningen.Size = New System.Drawing.Size(185, 24)
        Me.BtnTekeningen.TabIndex = 0
        Me.BtnTekeningen.Text = "Menu Overzicht Tekeningen"
        Me.BtnTekeningen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTekeningen.UseVisualStyleBackColor = False
        '
        'BtnVerzendbrief
        '
        Me.BtnVerzendbrief.AutoSize = True
        Me.BtnVerzendbrief.BackColor = System.Drawing.Color.Silver
        Me.BtnVerzendbrief.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerzendbrief.ForeColor = System.Drawing.Color.Black
        Me.BtnVerzendbrief.Location = New System.Drawing.Point(12, 184)
        Me.BtnVerzendbrief.Name = "BtnVerzendbrief"
        Me.BtnVerzendbrief.Size = New System.Drawing.Size(185, 24)
        Me.BtnVerzendbrief.TabIndex = 2
        Me.BtnVerzendbrief.Text = "Menu Verzendbrieven"
        Me.BtnVerzendbrief.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVerzendbrief.UseVisualStyleBackColor = False
        '
        'BtnAfsluiten
        '
        Me.BtnAfsluiten.AutoSize = True
        Me.BtnAfsluiten.BackColor = System.Drawing.Color.Silver
        Me.BtnAfsluiten.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAfsluiten.ForeColor = System.Drawing.Color.Black
        Me.BtnAfsluiten.Location = New System.Drawing.Point(306, 341)
        Me.BtnAfsluiten.Name = "BtnAfsluiten"
        Me.BtnAfsluiten.Size = New System.Drawing.Size(120, 24)
        Me.BtnAfsluiten.TabIndex = 10
        Me.BtnAfsluiten.Text = "DocReg Afsluiten"
        Me.BtnAfsluiten.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAfsluiten.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'LblDatum
        '
        Me.LblDatum.AutoSize = True
        Me.LblDatum.BackColor = System.Drawing.Color.White
        Me.LblDatum.ForeColor = System.Drawing.Color.Black
        Me.LblDatum.Location = New System.Drawing.Point(12, 37)
        Me.LblDatum.Name = "LblDatum"
        Me.LblDatum.Size = New System.Drawing.Size(39, 13)
        Me.LblDatum.TabIndex = 11
        Me.LblDatum.Text = "Label1"
        '
        'LblTijd
        '
        Me.LblTijd.AutoSize = True
        Me.LblTijd.BackColor = System.Drawing.Color.White
        Me.LblTijd.ForeColor = System.Drawing.Color.Black
        Me.LblTijd.Location = New System.Drawing.Point(12, 64)
        Me.LblTijd.Name = "LblTijd"
        Me.LblTijd.Size = New System.Drawing.Size(39, 13)
        Me.LblTijd.TabIndex = 12
        Me.LblTijd.Text = "Label1"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'BtnNieuweTekening
        '
        Me.BtnNieuweTekening.AutoSize = True
        Me.BtnNieuweTekening.BackColor = System.Drawing.Color.Silver
        Me.BtnNieuweTekening.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNieuweTekening.ForeColor = System.Drawing.Color.Black
        Me.BtnNieuweTekening.Location = New System.Drawing.Point(12, 140)
        Me.BtnNieuweTekening.Name = "BtnNieuweTekening"
        Me.BtnNieuweTekening.Size = New System.Drawing.Size(185, 24)
        Me.BtnNieuweTekening.TabIndex = 1
        Me.BtnNieuweTekening.Text = "Menu Invoer Tekeningen"
        Me.BtnNieuweTekening.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnNieuweTekening.UseVisualStyleBackColor = False
        '
        'BtnFrmVerzondenTekeningen
        '
        Me.BtnFrmVerzondenTekeningen.AutoSize = True
        Me.BtnFrmVerzondenTekeningen.BackColor = System.Drawing.Color.Silver
        Me.BtnFrmVerzondenTekeningen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFrmVerzondenTekeningen.ForeColor = System.Drawing.Color.Black
        Me.BtnFrmVerzondenTekeningen.Location = New System.Drawing.Point(12, 341)
        Me.BtnFrmVerzondenTekeningen.Name = "BtnFrmVerzondenTekeningen"
        Me.BtnFrmVerzondenTekeningen.Size = New System.Drawing.Size(185, 24)
        Me.BtnFrmVerzondenTekeningen.TabIndex = 3
        Me.BtnFrmVerzondenTekeningen.Text = "Menu verzonden Tekeningen"
        Me.BtnFrmVerzondenTekeningen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFrmVerzondenTekeningen.UseVisualStyleBackColor = False
        Me.BtnFrmVerzondenTekeningen.Visible = False
        '
        'BtnTekeningenlijst
        '
        Me.BtnTekeningenlijst.AutoSize = True
        Me.BtnTekeningenlijst.BackColor = System.Drawing.Color.Silver
        Me.BtnTekeningenlijst.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTekeningenlijst.ForeColor = System.Drawing.Color.Black
        Me.BtnTekeningenlijst.Location = New System.Drawing.Point(245, 95)
        Me.BtnTekeningenlijst.Name = "BtnTekeningenlijst"
        Me.BtnTekeningenlijst.Size = New System.Drawing.Size(181, 24)
        Me.BtnTekeningenlijst.TabIndex = 4
        Me.BtnTekeningenlijst.Text = "Menu Tekeningenlijst"
        Me.BtnTekeningenlijst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTekeningenlijst.UseVisualStyleBackColor = False
        '
        'BtnFrmInstellingen
        '
        Me.BtnFrmInstellingen.AutoSize = True
        Me.BtnFrmInstellingen.BackColor = System.Drawing.Color.Silver
        Me.BtnFrmInstellingen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFrmInstellingen.ForeColor = System.Drawing.Color.Black
        Me.BtnFrmInstellingen.Location = New System.Drawing.Point(306, 309)
        Me.BtnFrmInstellingen.Name = "BtnFrmInstellingen"
        Me.BtnFrmInstellingen.Size = New System.Drawing.Size(120, 24)
        Me.BtnFrmInstellingen.TabIndex = 9
        Me.BtnFrmInstellingen.Text = "Menu instellingen"
        Me.BtnFrmInstellingen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFrmInstellingen.UseVisualStyleBackColor = False
        '
        'BtnContacten
        '
        Me.BtnContacten.AutoSize = True
        Me.BtnContacten.BackColor = System.Drawing.Color.Silver
        Me.BtnContacten.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnContacten.ForeColor = System.Drawing.Color.Black
        Me.BtnContacten.Location = New System.Drawing.Point(245, 184)
        Me.BtnContacten.Name = "BtnContacten"
        Me.BtnContacten.Size = New System.Drawing.Size(181, 24)
        Me.BtnContacten.TabIndex = 6
        Me.BtnContacten.Text = "Menu Overzicht Contacten"
        Me.BtnContacten.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnContacten.UseVisualStyleBackColor = False
        '
        'BtnPlanning
        '
        Me.BtnPlanning.AutoSize = True
        Me.BtnPlanning.BackColor = System.Drawing.Color.Silver
        Me.BtnPlanning.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlanning.ForeColor = System.Drawing.Color.Black
        Me.BtnPlanning.Location = New System.Drawing.Point(245, 229)
        Me.BtnPlanning.Name = "BtnPlanning"
        Me.BtnPlanning.Size = New System.Drawing.Size(181, 24)
        Me.BtnPlanning.TabIndex = 7
        Me.BtnPlanning.Text = "Menu Planning / Binnenkomst"
        Me.BtnPlanning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPlanning.UseVisualStyleBackColor = False
        '
        'BtnFrmVerzondenTekeningen2
        '
        Me.BtnFrmVerzondenTekeningen2.AutoSize = True
        Me.BtnFrmVerzondenTekeningen2.BackColor = System.Drawing.Color.Silver
        Me.BtnFrmVerzondenTekeningen2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFrmVerzondenTekeningen2.ForeColor = System.Drawing.Color.Black
        Me.BtnFrmVerzondenTekeningen2.Location = New System.Drawing.Point(12, 229)
        Me.BtnFrmVerzondenTekeningen2.Name = "BtnFrmVerzondenTekeningen2"
        Me.BtnFrmVerzondenTekeningen2.Size = New System.Drawing.Size(185, 24)
        Me.BtnFrmVerzondenTekeningen2.TabIndex = 3
        Me.BtnFrmVerzondenTekeningen2.Text = "Menu Verzonden Tekeningen"
        Me.BtnFrmVerzondenTekeningen2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFrmVerzondenTekeningen2.UseVisualStyleBackColor = False
        '
        'BtnFrmWijzigenTekeningen
        '
        Me.BtnFrmWijzigenTekeningen.AutoSize = True
        Me.BtnFrmWijzigenTekeningen.BackColor = System.Drawing.Color.Silver
        Me.BtnFrmWijzigenTekeningen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFrmWijzigenTekeningen.ForeColor = System.Drawing.Color.Black
        Me.BtnFrmWijzigenTekeningen.Location = New System.Drawing.Point(12, 309)
        Me.BtnFrmWijzigenTekeningen.Name = "BtnFrmWijzigenTekeningen"
        Me.BtnFrmWijzigenTekeningen.Size = New System.Drawing.Size(185, 24)
        Me.BtnFrmWijzigenTekeningen.TabIndex = 8
        Me.BtnFrmWijzigenTekeningen.Text = "Menu Wijzigen Tekeningen"
        Me.BtnFrmWijzigenTekeningen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFrmWijzigenTekeningen.UseVisualStyleBackColor = False
        '
        'FrmHoofdmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(438, 377)
        Me.Controls.Add(Me.BtnFrmWijzigenTekeningen)
        Me.Controls.Add(Me.BtnFrmVerzondenTekeningen2)
        Me.Controls.Add(Me.BtnPlanning)
        Me.Controls.Add(Me.BtnContacten)
        Me.Controls.Add(Me.BtnFrmInstellingen)
        Me.Controls.Add(Me.BtnTekeningenlijst)
        Me.Controls.Add(Me.BtnFrmVerzondenTekeningen)
        Me.Controls.Add(Me.BtnNieuweTekening)
        Me.Controls.Add(Me.LblTijd)
        Me.Controls.Add(Me.LblDatum)
        Me.Controls.Add(Me.BtnAfsluiten)
        Me.Controls.Add(Me.BtnVerzendbrief)
        Me.Controls.Add(Me.BtnTekeningen)
        Me.Controls.Add(Me.BtnBedrijven)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmHoofdmenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hoofdmenu DOCREG V.1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AboutDocRegToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnBedrijven As System.Windows.Forms.Button
    Friend WithEvents BtnTekeningen As System.Windows.Forms.Button
    Friend WithEvents BtnVerzendbrief As System.Windows.Forms.Button
    Friend WithEvents BtnAfsluiten As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LblDatum As System.Windows.Forms.Label
    Friend WithEvents LblTijd As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents BtnNieuweTekening As System.Windows.Forms.Button
    Friend WithEvents BtnFrmVerzondenTekeningen As System.Windows.Forms.Button
    Friend WithEvents BtnTekeningenlijst As System.Windows.Forms.Button
    Friend WithEvents BtnFrmInstellingen As System.Windows.Forms.Button
    Friend WithEvents BtnContacten As System.Windows.Forms.Button
    Friend WithEvents BtnPlanning As System.Windows.Forms.Button
    Friend WithEvents BtnFrmVerzondenTekeningen2 As System.Windows.Forms.Button
    Friend WithEvents BtnFrmWijzigenTekeningen As System.Windows.Forms.Button
End Class
