<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmContacten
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
        Me.components = New System.ComponentModel.Container()
        Dim BedrijfsnaamLabel As System.Windows.Forms.Label
        Dim ContactpersoonLabel As System.Windows.Forms.Label
        Dim BedrijfsnaamLabel1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim E_mailLabel As System.Windows.Forms.Label
        Dim Mobiele_telefoonLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtnVerwijderen = New System.Windows.Forms.Button
        Me.DocRegData2DataSet = New TESTaddChildrow.Docregdata2DataSet
        Me.ContactenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.ContactenTableAdapter
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
        Me.BedrijfsnaamComboBox = New System.Windows.Forms.ComboBox
        Me.ContactenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactpersoonComboBox = New System.Windows.Forms.ComboBox
        Me.FKContactenBedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TxtNieuwContact = New System.Windows.Forms.TextBox
        Me.CmbNieuwcontact = New System.Windows.Forms.ComboBox
        Me.BtnOpslaan = New System.Windows.Forms.Button
        Me.BtnHoofdmenu = New System.Windows.Forms.Button
        Me.BtnBedrijven = New System.Windows.Forms.Button
        Me.TxtMobielnummer = New System.Windows.Forms.TextBox
        Me.TxtEmail = New System.Windows.Forms.TextBox
        Me.E_mailTextBox = New System.Windows.Forms.TextBox
        Me.Mobiele_telefoonTextBox = New System.Windows.Forms.TextBox
        Me.BtnWijzigen = New System.Windows.Forms.Button
        Me.TxtNaamNieuw = New System.Windows.Forms.TextBox
        Me.TxtEmailnieuw = New System.Windows.Forms.TextBox
        Me.TxtMobielNieuw = New System.Windows.Forms.TextBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        BedrijfsnaamLabel = New System.Windows.Forms.Label
        ContactpersoonLabel = New System.Windows.Forms.Label
        BedrijfsnaamLabel1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        E_mailLabel = New System.Windows.Forms.Label
        Mobiele_telefoonLabel = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKContactenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BedrijfsnaamLabel
        '
        BedrijfsnaamLabel.AutoSize = True
        BedrijfsnaamLabel.Location = New System.Drawing.Point(381, 64)
        BedrijfsnaamLabel.Name = "BedrijfsnaamLabel"
        BedrijfsnaamLabel.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel.TabIndex = 18
        BedrijfsnaamLabel.Text = "Bedrijfsnaam:"
        '
        'ContactpersoonLabel
        '
        ContactpersoonLabel.AutoSize = True
        ContactpersoonLabel.Location = New System.Drawing.Point(366, 91)
        ContactpersoonLabel.Name = "ContactpersoonLabel"
        ContactpersoonLabel.Size = New System.Drawing.Size(85, 13)
        ContactpersoonLabel.TabIndex = 19
        ContactpersoonLabel.Text = "Contactpersoon:"
        '
        'BedrijfsnaamLabel1
        '
        BedrijfsnaamLabel1.AutoSize = True
        BedrijfsnaamLabel1.Location = New System.Drawing.Point(31, 64)
        BedrijfsnaamLabel1.Name = "BedrijfsnaamLabel1"
        BedrijfsnaamLabel1.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel1.TabIndex = 14
        BedrijfsnaamLabel1.Text = "Bedrijfsnaam:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(12, 91)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(85, 13)
        Label3.TabIndex = 15
        Label3.Text = "Contactpersoon:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(12, 144)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(88, 13)
        Label4.TabIndex = 17
        Label4.Text = "Mobiele telefoon:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(59, 118)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(38, 13)
        Label5.TabIndex = 16
        Label5.Text = "E-mail:"
        '
        'E_mailLabel
        '
        E_mailLabel.AutoSize = True
        E_mailLabel.Location = New System.Drawing.Point(413, 118)
        E_mailLabel.Name = "E_mailLabel"
        E_mailLabel.Size = New System.Drawing.Size(38, 13)
        E_mailLabel.TabIndex = 20
        E_mailLabel.Text = "E-mail:"
        '
        'Mobiele_telefoonLabel
        '
        Mobiele_telefoonLabel.AutoSize = True
        Mobiele_telefoonLabel.Location = New System.Drawing.Point(363, 143)
        Mobiele_telefoonLabel.Name = "Mobiele_telefoonLabel"
        Mobiele_telefoonLabel.Size = New System.Drawing.Size(88, 13)
        Mobiele_telefoonLabel.TabIndex = 21
        Mobiele_telefoonLabel.Text = "Mobiele telefoon:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(695, 69)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(90, 13)
        Label6.TabIndex = 35
        Label6.Text = "Vul wijzigingen in:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(366, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Contactpersoon wijzigen of verwijderen:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Contactpersoon toevoegen:"
        '
        'BtnVerwijderen
        '
        Me.BtnVerwijderen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnVerwijderen.Location = New System.Drawing.Point(457, 166)
        Me.BtnVerwijderen.Name = "BtnVerwijderen"
        Me.BtnVerwijderen.Size = New System.Drawing.Size(75, 23)
        Me.BtnVerwijderen.TabIndex = 9
        Me.BtnVerwijderen.Text = "Verwijderen"
        Me.BtnVerwijderen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVerwijderen.UseVisualStyleBackColor = False
        '
        'DocRegData2DataSet
        '
        Me.DocRegData2DataSet.DataSetName = "DocRegData2DataSet"
        Me.DocRegData2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ContactenTableAdapter
        '
        Me.ContactenTableAdapter.ClearBeforeFill = True
        '
        'BedrijvenBindingSource
        '
        Me.BedrijvenBindingSource.DataMember = "Bedrijven"
        Me.BedrijvenBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'BedrijvenTableAdapter
        '
        Me.BedrijvenTableAdapter.ClearBeforeFill = True
        '
        'BedrijfsnaamComboBox
        '
        Me.BedrijfsnaamComboBox.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BedrijfsnaamComboBox.FormattingEnabled = True
        Me.BedrijfsnaamComboBox.Location = New System.Drawing.Point(457, 61)
        Me.BedrijfsnaamComboBox.Name = "BedrijfsnaamComboBox"
        Me.BedrijfsnaamComboBox.Size = New System.Drawing.Size(225, 21)
        Me.BedrijfsnaamComboBox.TabIndex = 5
        '
        'ContactenBindingSource
        '
        Me.ContactenBindingSource.DataMember = "FK_Contacten_Bedrijven"
        Me.ContactenBindingSource.DataSource = Me.BedrijvenBindingSource
        '
        'ContactpersoonComboBox
        '
        Me.ContactpersoonComboBox.DataSource = Me.FKContactenBedrijvenBindingSource
        Me.ContactpersoonComboBox.DisplayMember = "Contactpersoon"
        Me.ContactpersoonComboBox.FormattingEnabled = True
        Me.ContactpersoonComboBox.Location = New System.Drawing.Point(457, 88)
        Me.ContactpersoonComboBox.Name = "ContactpersoonComboBox"
        Me.ContactpersoonComboBox.Size = New System.Drawing.Size(225, 21)
        Me.ContactpersoonComboBox.TabIndex = 6
        Me.ContactpersoonComboBox.ValueMember = "ContactenID"
        '
        'FKContactenBedrijvenBindingSource
        '
        Me.FKContactenBedrijvenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.FKContactenBedrijvenBindingSource.DataMember = "FK_Contacten_Bedrijven"
        '
        'TxtNieuwContact
        '
        Me.TxtNieuwContact.Location = New System.Drawing.Point(107, 88)
        Me.TxtNieuwContact.Name = "TxtNieuwContact"
        Me.TxtNieuwContact.Size = New System.Drawing.Size(208, 20)
        Me.TxtNieuwContact.TabIndex = 1
        '
        'CmbNieuwcontact
        '
        Me.CmbNieuwcontact.DataSource = Me.BedrijvenBindingSource
        Me.CmbNieuwcontact.DisplayMember = "Bedrijfsnaam"
        Me.CmbNieuwcontact.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNieuwcontact.FormattingEnabled = True
        Me.CmbNieuwcontact.Location = New System.Drawing.Point(107, 61)
        Me.CmbNieuwcontact.Name = "CmbNieuwcontact"
        Me.CmbNieuwcontact.Size = New System.Drawing.Size(208, 21)
        Me.CmbNieuwcontact.TabIndex = 0
        Me.CmbNieuwcontact.ValueMember = "BedrijvenID"
        '
        'BtnOpslaan
        '
        Me.BtnOpslaan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnOpslaan.Location = New System.Drawing.Point(107, 166)
        Me.BtnOpslaan.Name = "BtnOpslaan"
        Me.BtnOpslaan.Size = New System.Drawing.Size(75, 23)
        Me.BtnOpslaan.TabIndex = 4
        Me.BtnOpslaan.Text = "Opslaan"
        Me.BtnOpslaan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOpslaan.UseVisualStyleBackColor = False
        '
        'BtnHoofdmenu
        '
        Me.BtnHoofdmenu.AutoSize = True
        Me.BtnHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnHoofdmenu.Location = New System.Drawing.Point(765, 247)
        Me.BtnHoofdmenu.Name = "BtnHoofdmenu"
        Me.BtnHoofdmenu.Size = New System.Drawing.Size(104, 23)
        Me.BtnHoofdmenu.TabIndex = 11
        Me.BtnHoofdmenu.Text = "Hoofdmenu"
        Me.BtnHoofdmenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnHoofdmenu.UseVisualStyleBackColor = False
        '
        'BtnBedrijven
        '
        Me.BtnBedrijven.AutoSize = True
        Me.BtnBedrijven.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnBedrijven.Location = New System.Drawing.Point(765, 218)
        Me.BtnBedrijven.Name = "BtnBedrijven"
        Me.BtnBedrijven.Size = New System.Drawing.Size(104, 23)
        Me.BtnBedrijven.TabIndex = 10
        Me.BtnBedrijven.Text = "Menu Bedrijven"
        Me.BtnBedrijven.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnBedrijven.UseVisualStyleBackColor = False
        '
        'TxtMobielnummer
        '
        Me.TxtMobielnummer.Location = New System.Drawing.Point(107, 141)
        Me.TxtMobielnummer.Name = "TxtMobielnummer"
        Me.TxtMobielnummer.Size = New System.Drawing.Size(208, 20)
        Me.TxtMobielnummer.TabIndex = 3
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(107, 115)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(208, 20)
        Me.TxtEmail.TabIndex = 2
        '
        'E_mailTextBox
        '
        Me.E_mailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKContactenBedrijvenBindingSource, "E-mail", True))
        Me.E_mailTextBox.Location = New System.Drawing.Point(457, 115)
        Me.E_mailTextBox.Name = "E_mailTextBox"
        Me.E_mailTextBox.Size = New System.Drawing.Size(225, 20)
        Me.E_mailTextBox.TabIndex = 7
        '
        'Mobiele_telefoonTextBox
        '
        Me.Mobiele_telefoonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKContactenBedrijvenBindingSource, "Mobiele telefoon", True))
        Me.Mobiele_telefoonTextBox.Location = New System.Drawing.Point(457, 140)
        Me.Mobiele_telefoonTextBox.Name = "Mobiele_telefoonTextBox"
        Me.Mobiele_telefoonTextBox.Size = New System.Drawing.Size(225, 20)
        Me.Mobiele_telefoonTextBox.TabIndex = 8
        '
        'BtnWijzigen
        '
        Me.BtnWijzigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnWijzigen.Location = New System.Drawing.Point(698, 166)
        Me.BtnWijzigen.Name = "BtnWijzigen"
        Me.BtnWijzigen.Size = New System.Drawing.Size(75, 23)
        Me.BtnWijzigen.TabIndex = 31
        Me.BtnWijzigen.Text = "Wijzigen"
        Me.BtnWijzigen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnWijzigen.UseVisualStyleBackColor = False
        '
        'TxtNaamNieuw
        '
        Me.TxtNaamNieuw.Location = New System.Drawing.Point(698, 89)
        Me.TxtNaamNieuw.Name = "TxtNaamNieuw"
        Me.TxtNaamNieuw.Size = New System.Drawing.Size(171, 20)
        Me.TxtNaamNieuw.TabIndex = 32
        '
        'TxtEmailnieuw
        '
        Me.TxtEmailnieuw.Location = New System.Drawing.Point(698, 115)
        Me.TxtEmailnieuw.Name = "TxtEmailnieuw"
        Me.TxtEmailnieuw.Size = New System.Drawing.Size(171, 20)
        Me.TxtEmailnieuw.TabIndex = 33
        '
        'TxtMobielNieuw
        '
        Me.TxtMobielNieuw.Location = New System.Drawing.Point(698, 140)
        Me.TxtMobielNieuw.Name = "TxtMobielNieuw"
        Me.TxtMobielNieuw.Size = New System.Drawing.Size(171, 20)
        Me.TxtMobielNieuw.TabIndex = 34
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(881, 282)
        Me.ShapeContainer1.TabIndex = 36
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 343
        Me.LineShape1.X2 = 343
        Me.LineShape1.Y1 = -4
        Me.LineShape1.Y2 = 281
        '
        'FrmContacten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(881, 282)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.TxtMobielNieuw)
        Me.Controls.Add(Me.TxtEmailnieuw)
        Me.Controls.Add(Me.TxtNaamNieuw)
        Me.Controls.Add(Me.BtnWijzigen)
        Me.Controls.Add(Mobiele_telefoonLabel)
        Me.Controls.Add(Me.Mobiele_telefoonTextBox)
        Me.Controls.Add(E_mailLabel)
        Me.Controls.Add(Me.E_mailTextBox)
        Me.Controls.Add(Me.TxtEmail)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.TxtMobielnummer)
        Me.Controls.Add(Me.BtnBedrijven)
        Me.Controls.Add(Me.BtnHoofdmenu)
        Me.Controls.Add(Me.BtnOpslaan)
        Me.Controls.Add(Label3)
        Me.Controls.Add(BedrijfsnaamLabel1)
        Me.Controls.Add(Me.CmbNieuwcontact)
        Me.Controls.Add(Me.TxtNieuwContact)
        Me.Controls.Add(ContactpersoonLabel)
        Me.Controls.Add(Me.ContactpersoonComboBox)
        Me.Controls.Add(BedrijfsnaamLabel)
        Me.Controls.Add(Me.BedrijfsnaamComboBox)
        Me.Controls.Add(Me.BtnVerwijderen)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "FrmContacten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Contacten"
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKContactenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DocRegData2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents ContactenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.ContactenTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnVerwijderen As System.Windows.Forms.Button
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents BedrijfsnaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ContactenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactpersoonComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TxtNieuwContact As System.Windows.Forms.TextBox
    Friend WithEvents CmbNieuwcontact As System.Windows.Forms.ComboBox
    Friend WithEvents BtnOpslaan As System.Windows.Forms.Button
    Friend WithEvents BtnHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents BtnBedrijven As System.Windows.Forms.Button
    Friend WithEvents FKContactenBedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TxtMobielnummer As System.Windows.Forms.TextBox
    Friend WithEvents TxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents E_mailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mobiele_telefoonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnWijzigen As System.Windows.Forms.Button
    Friend WithEvents TxtNaamNieuw As System.Windows.Forms.TextBox
    Friend WithEvents TxtEmailnieuw As System.Windows.Forms.TextBox
    Friend WithEvents TxtMobielNieuw As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
