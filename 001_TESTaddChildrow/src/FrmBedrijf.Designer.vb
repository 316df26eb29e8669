<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBedrijf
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
        Me.LblBedrijvenId = New System.Windows.Forms.Label
        Me.LbBedrijfsNaam = New System.Windows.Forms.Label
        Me.LblAdres = New System.Windows.Forms.Label
        Me.LblPostcode = New System.Windows.Forms.Label
        Me.LblPlaats = New System.Windows.Forms.Label
        Me.LblTelefoon = New System.Windows.Forms.Label
        Me.LblFax = New System.Windows.Forms.Label
        Me.TxtBedrijvenID = New System.Windows.Forms.TextBox
        Me.TxtBedrijfsNaam = New System.Windows.Forms.TextBox
        Me.TxtAdres = New System.Windows.Forms.TextBox
        Me.TxtPostcode1 = New System.Windows.Forms.TextBox
        Me.TxtTelefoon = New System.Windows.Forms.TextBox
        Me.TxtFax = New System.Windows.Forms.TextBox
        Me.TxtPlaats = New System.Windows.Forms.TextBox
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnAnnuleren = New System.Windows.Forms.Button
        Me.TxtPostcode2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtPostbus = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'LblBedrijvenId
        '
        Me.LblBedrijvenId.AutoSize = True
        Me.LblBedrijvenId.Location = New System.Drawing.Point(30, 26)
        Me.LblBedrijvenId.Name = "LblBedrijvenId"
        Me.LblBedrijvenId.Size = New System.Drawing.Size(50, 13)
        Me.LblBedrijvenId.TabIndex = 0
        Me.LblBedrijvenId.Text = "BedrijfID:"
        '
        'LbBedrijfsNaam
        '
        Me.LbBedrijfsNaam.AutoSize = True
        Me.LbBedrijfsNaam.Location = New System.Drawing.Point(30, 57)
        Me.LbBedrijfsNaam.Name = "LbBedrijfsNaam"
        Me.LbBedrijfsNaam.Size = New System.Drawing.Size(70, 13)
        Me.LbBedrijfsNaam.TabIndex = 1
        Me.LbBedrijfsNaam.Text = "Bedrijfsnaam:"
        '
        'LblAdres
        '
        Me.LblAdres.AutoSize = True
        Me.LblAdres.Location = New System.Drawing.Point(30, 83)
        Me.LblAdres.Name = "LblAdres"
        Me.LblAdres.Size = New System.Drawing.Size(37, 13)
        Me.LblAdres.TabIndex = 2
        Me.LblAdres.Text = "Adres:"
        '
        'LblPostcode
        '
        Me.LblPostcode.AutoSize = True
        Me.LblPostcode.Location = New System.Drawing.Point(30, 109)
        Me.LblPostcode.Name = "LblPostcode"
        Me.LblPostcode.Size = New System.Drawing.Size(64, 13)
        Me.LblPostcode.TabIndex = 3
        Me.LblPostcode.Text = "Postcode 1:"
        '
        'LblPlaats
        '
        Me.LblPlaats.AutoSize = True
        Me.LblPlaats.Location = New System.Drawing.Point(230, 109)
        Me.LblPlaats.Name = "LblPlaats"
        Me.LblPlaats.Size = New System.Drawing.Size(39, 13)
        Me.LblPlaats.TabIndex = 4
        Me.LblPlaats.Text = "Plaats:"
        '
        'LblTelefoon
        '
        Me.LblTelefoon.AutoSize = True
        Me.LblTelefoon.Location = New System.Drawing.Point(230, 135)
        Me.LblTelefoon.Name = "LblTelefoon"
        Me.LblTelefoon.Size = New System.Drawing.Size(52, 13)
        Me.LblTelefoon.TabIndex = 5
        Me.LblTelefoon.Text = "Telefoon:"
        '
        'LblFax
        '
        Me.LblFax.AutoSize = True
        Me.LblFax.Location = New System.Drawing.Point(230, 160)
        Me.LblFax.Name = "LblFax"
        Me.LblFax.Size = New System.Drawing.Size(27, 13)
        Me.LblFax.TabIndex = 6
        Me.LblFax.Text = "Fax:"
        '
        'TxtBedrijvenID
        '
        Me.TxtBedrijvenID.Location = New System.Drawing.Point(107, 23)
        Me.TxtBedrijvenID.Name = "TxtBedrijvenID"
        Me.TxtBedrijvenID.ReadOnly = True
        Me.TxtBedrijvenID.Size = New System.Drawing.Size(100, 20)
        Me.TxtBedrijvenID.TabIndex = 7
        '
        'TxtBedrijfsNaam
        '
        Me.TxtBedrijfsNaam.Location = New System.Drawing.Point(107, 54)
        Me.TxtBedrijfsNaam.MaxLength = 50
        Me.TxtBedrijfsNaam.Name = "TxtBedrijfsNaam"
        Me.TxtBedrijfsNaam.Size = New System.Drawing.Size(323, 20)
        Me.TxtBedrijfsNaam.TabIndex = 8
        '
        'TxtAdres
        '
        Me.TxtAdres.Location = New System.Drawing.Point(107, 80)
        Me.TxtAdres.MaxLength = 50
        Me.TxtAdres.Name = "TxtAdres"
        Me.TxtAdres.Size = New System.Drawing.Size(323, 20)
        Me.TxtAdres.TabIndex = 9
        '
        'TxtPostcode1
        '
        Me.TxtPostcode1.Location = New System.Drawing.Point(107, 106)
        Me.TxtPostcode1.MaxLength = 7
        Me.TxtPostcode1.Name = "TxtPostcode1"
        Me.TxtPostcode1.Size = New System.Drawing.Size(121, 20)
        Me.TxtPostcode1.TabIndex = 10
        '
        'TxtTelefoon
        '
        Me.TxtTelefoon.Location = New System.Drawing.Point(309, 132)
        Me.TxtTelefoon.MaxLength = 15
        Me.TxtTelefoon.Name = "TxtTelefoon"
        Me.TxtTelefoon.Size = New System.Drawing.Size(121, 20)
        Me.TxtTelefoon.TabIndex = 11
        '
        'TxtFax
        '
        Me.TxtFax.Location = New System.Drawing.Point(309, 158)
        Me.TxtFax.MaxLength = 15
        Me.TxtFax.Name = "TxtFax"
        Me.TxtFax.Size = New System.Drawing.Size(121, 20)
        Me.TxtFax.TabIndex = 12
        '
        'TxtPlaats
        '
        Me.TxtPlaats.Location = New System.Drawing.Point(272, 106)
        Me.TxtPlaats.MaxLength = 50
        Me.TxtPlaats.Name = "TxtPlaats"
        Me.TxtPlaats.Size = New System.Drawing.Size(158, 20)
        Me.TxtPlaats.TabIndex = 13
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.Color.Silver
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Location = New System.Drawing.Point(272, 263)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.TabIndex = 14
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnAnnuleren
        '
        Me.BtnAnnuleren.BackColor = System.Drawing.Color.Silver
        Me.BtnAnnuleren.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnAnnuleren.Location = New System.Drawing.Point(355, 263)
        Me.BtnAnnuleren.Name = "BtnAnnuleren"
        Me.BtnAnnuleren.Size = New System.Drawing.Size(75, 23)
        Me.BtnAnnuleren.TabIndex = 15
        Me.BtnAnnuleren.Text = "Annuleren"
        Me.BtnAnnuleren.UseVisualStyleBackColor = False
        '
        'TxtPostcode2
        '
        Me.TxtPostcode2.Location = New System.Drawing.Point(107, 160)
        Me.TxtPostcode2.MaxLength = 15
        Me.TxtPostcode2.Name = "TxtPostcode2"
        Me.TxtPostcode2.Size = New System.Drawing.Size(121, 20)
        Me.TxtPostcode2.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Postcode 2:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Postbus:"
        '
        'TxtPostbus
        '
        Me.TxtPostbus.Location = New System.Drawing.Point(107, 132)
        Me.TxtPostbus.MaxLength = 50
        Me.TxtPostbus.Name = "TxtPostbus"
        Me.TxtPostbus.Size = New System.Drawing.Size(121, 20)
        Me.TxtPostbus.TabIndex = 19
        '
        'FrmBedrijf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(468, 298)
        Me.Controls.Add(Me.TxtPostbus)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtPostcode2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnAnnuleren)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.TxtPlaats)
        Me.Controls.Add(Me.TxtFax)
        Me.Controls.Add(Me.TxtTelefoon)
        Me.Controls.Add(Me.TxtPostcode1)
        Me.Controls.Add(Me.TxtAdres)
        Me.Controls.Add(Me.TxtBedrijfsNaam)
        Me.Controls.Add(Me.TxtBedrijvenID)
        Me.Controls.Add(Me.LblFax)
        Me.Controls.Add(Me.LblTelefoon)
        Me.Controls.Add(Me.LblPlaats)
        Me.Controls.Add(Me.LblPostcode)
        Me.Controls.Add(Me.LblAdres)
        Me.Controls.Add(Me.LbBedrijfsNaam)
        Me.Controls.Add(Me.LblBedrijvenId)
        Me.Name = "FrmBedrijf"
        Me.Text = "Nieuw Bedrijf"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblBedrijvenId As System.Windows.Forms.Label
    Friend WithEvents LbBedrijfsNaam As System.Windows.Forms.Label
    Friend WithEvents LblAdres As System.Windows.Forms.Label
    Friend WithEvents LblPostcode As System.Windows.Forms.Label
    Friend WithEvents LblPlaats As System.Windows.Forms.Label
    Friend WithEvents LblTelefoon As System.Windows.Forms.Label
    Friend WithEvents LblFax As System.Windows.Forms.Label
    Friend WithEvents TxtBedrijvenID As System.Windows.Forms.TextBox
    Friend WithEvents TxtBedrijfsNaam As System.Windows.Forms.TextBox
    Friend WithEvents TxtAdres As System.Windows.Forms.TextBox
    Friend WithEvents TxtPostcode1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtTelefoon As System.Windows.Forms.TextBox
    Friend WithEvents TxtFax As System.Windows.Forms.TextBox
    Friend WithEvents TxtPlaats As System.Windows.Forms.TextBox
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnAnnuleren As System.Windows.Forms.Button
    Friend WithEvents TxtPostcode2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtPostbus As System.Windows.Forms.TextBox
End Class
