<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVerzendbrief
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
        Dim BedrijfsnaamLabel As System.Windows.Forms.Label
        Dim PlaatsLabel As System.Windows.Forms.Label
        Dim BedrijfsnaamLabel1 As System.Windows.Forms.Label
        Dim PlaatsLabel1 As System.Windows.Forms.Label
        Dim PostbusLabel As System.Windows.Forms.Label
        Dim Postcode_2Label As System.Windows.Forms.Label
        Dim ContactpersoonLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TekVanBedrijvenDataGridView = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocRegData2DataSet = New TESTaddChildrow.Docregdata2DataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnTekeningenBedrijf = New System.Windows.Forms.Button
        Me.BedrijfsnaamComboBox = New System.Windows.Forms.ComboBox
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlaatsTextBox = New System.Windows.Forms.TextBox
        Me.BtnAlleTekeningen = New System.Windows.Forms.Button
        Me.BtnVerzendBrief = New System.Windows.Forms.Button
        Me.BedrijfsnaamComboBox1 = New System.Windows.Forms.ComboBox
        Me.BedrijvenBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlaatsTextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtBoxBegeleidendschrijven = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CheckBoxTerInformatie = New System.Windows.Forms.CheckBox
        Me.CheckBox1TerControle = New System.Windows.Forms.CheckBox
        Me.CheckBoxVoorUitvoering = New System.Windows.Forms.CheckBox
        Me.CheckBoxGecontroleerd = New System.Windows.Forms.CheckBox
        Me.BtnHoofdmenu = New System.Windows.Forms.Button
        Me.BtnTekeningenOpslaan = New System.Windows.Forms.Button
        Me.BtnFrmNieuweTekening = New System.Windows.Forms.Button
        Me.AdresTextBox = New System.Windows.Forms.TextBox
        Me.PostcodeTextBox = New System.Windows.Forms.TextBox
        Me.ContactenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactpersoonComboBox = New System.Windows.Forms.ComboBox
        Me.FKContactenBedrijvenBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKContactenBedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblRetourdatum = New System.Windows.Forms.Label
        Me.DTPRetourdatum = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.BtnRetourdatumwissen = New System.Windows.Forms.Button
        Me.TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
        Me.ContactenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.ContactenTableAdapter
        Me.FKTekeningenBedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnSelectieWissen = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        BedrijfsnaamLabel = New System.Windows.Forms.Label
        PlaatsLabel = New System.Windows.Forms.Label
        BedrijfsnaamLabel1 = New System.Windows.Forms.Label
        PlaatsLabel1 = New System.Windows.Forms.Label
        PostbusLabel = New System.Windows.Forms.Label
        Postcode_2Label = New System.Windows.Forms.Label
        ContactpersoonLabel = New System.Windows.Forms.Label
        CType(Me.TekVanBedrijvenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKContactenBedrijvenBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKContactenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BedrijfsnaamLabel
        '
        BedrijfsnaamLabel.AutoSize = True
        BedrijfsnaamLabel.Location = New System.Drawing.Point(652, 11)
        BedrijfsnaamLabel.Name = "BedrijfsnaamLabel"
        BedrijfsnaamLabel.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel.TabIndex = 5
        BedrijfsnaamLabel.Text = "Bedrijfsnaam:"
        '
        'PlaatsLabel
        '
        PlaatsLabel.AutoSize = True
        PlaatsLabel.Location = New System.Drawing.Point(652, 38)
        PlaatsLabel.Name = "PlaatsLabel"
        PlaatsLabel.Size = New System.Drawing.Size(39, 13)
        PlaatsLabel.TabIndex = 7
        PlaatsLabel.Text = "Plaats:"
        '
        'BedrijfsnaamLabel1
        '
        BedrijfsnaamLabel1.AutoSize = True
        BedrijfsnaamLabel1.Location = New System.Drawing.Point(602, 316)
        BedrijfsnaamLabel1.Name = "BedrijfsnaamLabel1"
        BedrijfsnaamLabel1.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel1.TabIndex = 12
        BedrijfsnaamLabel1.Text = "Bedrijfsnaam:"
        '
        'PlaatsLabel1
        '
        PlaatsLabel1.AutoSize = True
        PlaatsLabel1.Location = New System.Drawing.Point(631, 423)
        PlaatsLabel1.Name = "PlaatsLabel1"
        PlaatsLabel1.Size = New System.Drawing.Size(39, 13)
        PlaatsLabel1.TabIndex = 14
        PlaatsLabel1.Text = "Plaats:"
        '
        'PostbusLabel
        '
        PostbusLabel.AutoSize = True
        PostbusLabel.Location = New System.Drawing.Point(580, 370)
        PostbusLabel.Name = "PostbusLabel"
        PostbusLabel.Size = New System.Drawing.Size(90, 13)
        PostbusLabel.TabIndex = 18
        PostbusLabel.Text = "Adres of Postbus:"
        '
        'Postcode_2Label
        '
        Postcode_2Label.AutoSize = True
        Postcode_2Label.Location = New System.Drawing.Point(607, 397)
        Postcode_2Label.Name = "Postcode_2Label"
        Postcode_2Label.Size = New System.Drawing.Size(64, 13)
        Postcode_2Label.TabIndex = 35
        Postcode_2Label.Text = "Postcode 2:"
        '
        'ContactpersoonLabel
        '
        ContactpersoonLabel.AutoSize = True
        ContactpersoonLabel.Location = New System.Drawing.Point(587, 343)
        ContactpersoonLabel.Name = "ContactpersoonLabel"
        ContactpersoonLabel.Size = New System.Drawing.Size(85, 13)
        ContactpersoonLabel.TabIndex = 36
        ContactpersoonLabel.Text = "Contactpersoon:"
        '
        'TekVanBedrijvenDataGridView
        '
        Me.TekVanBedrijvenDataGridView.AllowUserToAddRows = False
        Me.TekVanBedrijvenDataGridView.AllowUserToDeleteRows = False
        Me.TekVanBedrijvenDataGridView.AllowUserToOrderColumns = True
        Me.TekVanBedrijvenDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.TekVanBedrijvenDataGridView.BackgroundColor = System.Drawing.Color.Yellow
        Me.TekVanBedrijvenDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TekVanBedrijvenDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TekVanBedrijvenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TekVanBedrijvenDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.TekVanBedrijvenDataGridView.Location = New System.Drawing.Point(12, 41)
        Me.TekVanBedrijvenDataGridView.Name = "TekVanBedrijvenDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TekVanBedrijvenDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.TekVanBedrijvenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.TekVanBedrijvenDataGridView.Size = New System.Drawing.Size(492, 642)
        Me.TekVanBedrijvenDataGridView.TabIndex = 4
        '
        'Column1
        '
        Me.Column1.HeaderText = "Selectie"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 51
        '
        'TekeningenBindingSource
        '
        Me.TekeningenBindingSource.DataMember = "Tekeningen"
        Me.TekeningenBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'DocRegData2DataSet
        '
        Me.DocRegData2DataSet.DataSetName = "DocRegData2DataSet"
        Me.DocRegData2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Kies te verzenden tekeningen:"
        '
        'BtnTekeningenBedrijf
        '
        Me.BtnTekeningenBedrijf.AutoSize = True
        Me.BtnTekeningenBedrijf.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnTekeningenBedrijf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTekeningenBedrijf.Location = New System.Drawing.Point(715, 71)
        Me.BtnTekeningenBedrijf.Name = "BtnTekeningenBedrijf"
        Me.BtnTekeningenBedrijf.Size = New System.Drawing.Size(165, 23)
        Me.BtnTekeningenBedrijf.TabIndex = 1
        Me.BtnTekeningenBedrijf.Text = "Laatste Tekeningen van Bedrijf"
        Me.BtnTekeningenBedrijf.UseVisualStyleBackColor = False
        '
        'BedrijfsnaamComboBox
        '
        Me.BedrijfsnaamComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BedrijfsnaamComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BedrijfsnaamComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BedrijvenBindingSource, "BedrijvenID", True))
        Me.BedrijfsnaamComboBox.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox.FormattingEnabled = True
        Me.BedrijfsnaamComboBox.Location = New System.Drawing.Point(728, 8)
        Me.BedrijfsnaamComboBox.Name = "BedrijfsnaamComboBox"
        Me.BedrijfsnaamComboBox.Size = New System.Drawing.Size(174, 21)
        Me.BedrijfsnaamComboBox.TabIndex = 0
        Me.BedrijfsnaamComboBox.ValueMember = "BedrijvenID"
        '
        'BedrijvenBindingSource
        '
        Me.BedrijvenBindingSource.DataMember = "Bedrijven"
        Me.BedrijvenBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'PlaatsTextBox
        '
        Me.PlaatsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BedrijvenBindingSource, "Plaats", True))
        Me.PlaatsTextBox.Location = New System.Drawing.Point(728, 35)
        Me.PlaatsTextBox.Name = "PlaatsTextBox"
        Me.PlaatsTextBox.Size = New System.Drawing.Size(174, 20)
        Me.PlaatsTextBox.TabIndex = 2
        '
        'BtnAlleTekeningen
        '
        Me.BtnAlleTekeningen.AutoSize = True
        Me.BtnAlleTekeningen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnAlleTekeningen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAlleTekeningen.Location = New System.Drawing.Point(714, 100)
        Me.BtnAlleTekeningen.Name = "BtnAlleTekeningen"
        Me.BtnAlleTekeningen.Size = New System.Drawing.Size(166, 23)
        Me.BtnAlleTekeningen.TabIndex = 3
        Me.BtnAlleTekeningen.Text = "Laatste Tekeningen"
        Me.BtnAlleTekeningen.UseVisualStyleBackColor = False
        '
        'BtnVerzendBrief
        '
        Me.BtnVerzendBrief.AutoSize = True
        Me.BtnVerzendBrief.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnVerzendBrief.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerzendBrief.Location = New System.Drawing.Point(796, 570)
        Me.BtnVerzendBrief.Name = "BtnVerzendBrief"
        Me.BtnVerzendBrief.Size = New System.Drawing.Size(166, 23)
        Me.BtnVerzendBrief.TabIndex = 9
        Me.BtnVerzendBrief.Text = "Maak Verzendbrief"
        Me.BtnVerzendBrief.UseVisualStyleBackColor = False
        '
        'BedrijfsnaamComboBox1
        '
        Me.BedrijfsnaamComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BedrijfsnaamComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BedrijfsnaamComboBox1.DataSource = Me.BedrijvenBindingSource1
        Me.BedrijfsnaamComboBox1.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox1.FormattingEnabled = True
        Me.BedrijfsnaamComboBox1.Location = New System.Drawing.Point(678, 313)
        Me.BedrijfsnaamComboBox1.Name = "BedrijfsnaamComboBox1"
        Me.BedrijfsnaamComboBox1.Size = New System.Drawing.Size(215, 21)
        Me.BedrijfsnaamComboBox1.TabIndex = 6
        Me.BedrijfsnaamComboBox1.ValueMember = "BedrijvenID"
        '
        'BedrijvenBindingSource1
        '
        Me.BedrijvenBindingSource1.DataMember = "Bedrijven"
        Me.BedrijvenBindingSource1.DataSource = Me.DocRegData2DataSet
        '
        'PlaatsTextBox1
        '
        Me.PlaatsTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BedrijvenBindingSource1, "Plaats", True))
        Me.PlaatsTextBox1.Location = New System.Drawing.Point(678, 420)
        Me.PlaatsTextBox1.Name = "PlaatsTextBox1"
        Me.PlaatsTextBox1.Size = New System.Drawing.Size(215, 20)
        Me.PlaatsTextBox1.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(512, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Sorteren op bedrijf:"
        '
        'TxtBoxBegeleidendschrijven
        '
        Me.TxtBoxBegeleidendschrijven.Location = New System.Drawing.Point(646, 180)
        Me.TxtBoxBegeleidendschrijven.MaxLength = 500
        Me.TxtBoxBegeleidendschrijven.Multiline = True
        Me.TxtBoxBegeleidendschrijven.Name = "TxtBoxBegeleidendschrijven"
        Me.TxtBoxBegeleidendschrijven.Size = New System.Drawing.Size(255, 90)
        Me.TxtBoxBegeleidendschrijven.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(513, 286)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 17)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Te verzenden naar:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(513, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 17)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Begeleidend schrijven:"
        '
        'CheckBoxTerInformatie
        '
        Me.CheckBoxTerInformatie.AutoSize = True
        Me.CheckBoxTerInformatie.Location = New System.Drawing.Point(678, 462)
        Me.CheckBoxTerInformatie.Name = "CheckBoxTerInformatie"
        Me.CheckBoxTerInformatie.Size = New System.Drawing.Size(91, 17)
        Me.CheckBoxTerInformatie.TabIndex = 12
        Me.CheckBoxTerInformatie.Text = "Ter Informatie"
        Me.CheckBoxTerInformatie.UseVisualStyleBackColor = True
        '
        'CheckBox1TerControle
        '
        Me.CheckBox1TerControle.AutoSize = True
        Me.CheckBox1TerControle.Location = New System.Drawing.Point(678, 485)
        Me.CheckBox1TerControle.Name = "CheckBox1TerControle"
        Me.CheckBox1TerControle.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox1TerControle.TabIndex = 13
        Me.CheckBox1TerControle.Text = "Ter Controle"
        Me.CheckBox1TerControle.UseVisualStyleBackColor = True
        '
        'CheckBoxVoorUitvoering
        '
        Me.CheckBoxVoorUitvoering.AutoSize = True
        Me.CheckBoxVoorUitvoering.Location = New System.Drawing.Point(781, 462)
        Me.CheckBoxVoorUitvoering.Name = "CheckBoxVoorUitvoering"
        Me.CheckBoxVoorUitvoering.Size = New System.Drawing.Size(99, 17)
        Me.CheckBoxVoorUitvoering.TabIndex = 14
        Me.CheckBoxVoorUitvoering.Text = "Voor Uitvoering"
        Me.CheckBoxVoorUitvoering.UseVisualStyleBackColor = True
        '
        'CheckBoxGecontroleerd
        '
        Me.CheckBoxGecontroleerd.AutoSize = True
        Me.CheckBoxGecontroleerd.Location = New System.Drawing.Point(781, 485)
        Me.CheckBoxGecontroleerd.Name = "CheckBoxGecontroleerd"
        Me.CheckBoxGecontroleerd.Size = New System.Drawing.Size(137, 17)
        Me.CheckBoxGecontroleerd.TabIndex = 15
        Me.CheckBoxGecontroleerd.Text = "Door ons gecontroleerd"
        Me.CheckBoxGecontroleerd.UseVisualStyleBackColor = True
        '
        'BtnHoofdmenu
        '
        Me.BtnHoofdmenu.AutoSize = True
        Me.BtnHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnHoofdmenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHoofdmenu.Location = New System.Drawing.Point(834, 660)
        Me.BtnHoofdmenu.Name = "BtnHoofdmenu"
        Me.BtnHoofdmenu.Size = New System.Drawing.Size(137, 23)
        Me.BtnHoofdmenu.TabIndex = 11
        Me.BtnHoofdmenu.Text = "Hoofdmenu"
        Me.BtnHoofdmenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnHoofdmenu.UseVisualStyleBackColor = False
        '
        'BtnTekeningenOpslaan
        '
        Me.BtnTekeningenOpslaan.AutoSize = True
        Me.BtnTekeningenOpslaan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnTekeningenOpslaan.Location = New System.Drawing.Point(516, 71)
        Me.BtnTekeningenOpslaan.Name = "BtnTekeningenOpslaan"
        Me.BtnTekeningenOpslaan.Size = New System.Drawing.Size(191, 23)
        Me.BtnTekeningenOpslaan.TabIndex = 2
        Me.BtnTekeningenOpslaan.Text = "Tekeningen opslaan voor verzenden"
        Me.BtnTekeningenOpslaan.UseVisualStyleBackColor = False
        '
        'BtnFrmNieuweTekening
        '
        Me.BtnFrmNieuweTekening.AutoSize = True
        Me.BtnFrmNieuweTekening.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnFrmNieuweTekening.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFrmNieuweTekening.Location = New System.Drawing.Point(834, 631)
        Me.BtnFrmNieuweTekening.Name = "BtnFrmNieuweTekening"
        Me.BtnFrmNieuweTekening.Size = New System.Drawing.Size(137, 23)
        Me.BtnFrmNieuweTekening.TabIndex = 10
        Me.BtnFrmNieuweTekening.Text = "Menu Invoer Tekeningen"
        Me.BtnFrmNieuweTekening.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFrmNieuweTekening.UseVisualStyleBackColor = False
        '
        'AdresTextBox
        '
        Me.AdresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BedrijvenBindingSource1, "Postbus", True))
        Me.AdresTextBox.Location = New System.Drawing.Point(678, 367)
        Me.AdresTextBox.Name = "AdresTextBox"
        Me.AdresTextBox.Size = New System.Drawing.Size(215, 20)
        Me.AdresTextBox.TabIndex = 9
        '
        'PostcodeTextBox
        '
        Me.PostcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BedrijvenBindingSource1, "Postcode 2", True))
        Me.PostcodeTextBox.Location = New System.Drawing.Point(678, 394)
        Me.PostcodeTextBox.Name = "PostcodeTextBox"
        Me.PostcodeTextBox.Size = New System.Drawing.Size(215, 20)
        Me.PostcodeTextBox.TabIndex = 10
        '
        'ContactenBindingSource
        '
        Me.ContactenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.ContactenBindingSource.DataMember = "FK_Contacten_Bedrijven"
        '
        'ContactpersoonComboBox
        '
        Me.ContactpersoonComboBox.DataSource = Me.FKContactenBedrijvenBindingSource1
        Me.ContactpersoonComboBox.DisplayMember = "Contactpersoon"
        Me.ContactpersoonComboBox.FormattingEnabled = True
        Me.ContactpersoonComboBox.Location = New System.Drawing.Point(678, 340)
        Me.ContactpersoonComboBox.Name = "ContactpersoonComboBox"
        Me.ContactpersoonComboBox.Size = New System.Drawing.Size(215, 21)
        Me.ContactpersoonComboBox.TabIndex = 7
        '
        'FKContactenBedrijvenBindingSource1
        '
        Me.FKContactenBedrijvenBindingSource1.DataSource = Me.BedrijvenBindingSource1
        Me.FKContactenBedrijvenBindingSource1.DataMember = "FK_Contacten_Bedrijven"
        '
        'FKContactenBedrijvenBindingSource
        '
        Me.FKContactenBedrijvenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.FKContactenBedrijvenBindingSource.DataMember = "FK_Contacten_Bedrijven"
        '
        'LblRetourdatum
        '
        Me.LblRetourdatum.AutoSize = True
        Me.LblRetourdatum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRetourdatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRetourdatum.Location = New System.Drawing.Point(513, 527)
        Me.LblRetourdatum.Name = "LblRetourdatum"
        Me.LblRetourdatum.Size = New System.Drawing.Size(80, 15)
        Me.LblRetourdatum.TabIndex = 38
        Me.LblRetourdatum.Text = "Retour voor:"
        '
        'DTPRetourdatum
        '
        Me.DTPRetourdatum.Checked = False
        Me.DTPRetourdatum.Location = New System.Drawing.Point(678, 521)
        Me.DTPRetourdatum.Name = "DTPRetourdatum"
        Me.DTPRetourdatum.Size = New System.Drawing.Size(200, 20)
        Me.DTPRetourdatum.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(510, 548)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 26)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "(Bij geen gemaakte selectie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " wordt geen da" & _
            "tum vermeld)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(516, 462)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 17)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Briefopdracht:"
        '
        'BtnRetourdatumwissen
        '
        Me.BtnRetourdatumwissen.AutoSize = True
        Me.BtnRetourdatumwissen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnRetourdatumwissen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRetourdatumwissen.Location = New System.Drawing.Point(679, 550)
        Me.BtnRetourdatumwissen.Name = "BtnRetourdatumwissen"
        Me.BtnRetourdatumwissen.Size = New System.Drawing.Size(83, 23)
        Me.BtnRetourdatumwissen.TabIndex = 17
        Me.BtnRetourdatumwissen.Text = "Datum wissen"
        Me.BtnRetourdatumwissen.UseVisualStyleBackColor = False
        '
        'TekeningenTableAdapter
        '
        Me.TekeningenTableAdapter.ClearBeforeFill = True
        '
        'BedrijvenTableAdapter
        '
        Me.BedrijvenTableAdapter.ClearBeforeFill = True
        '
        'ContactenTableAdapter
        '
        Me.ContactenTableAdapter.ClearBeforeFill = True
        '
        'FKTekeningenBedrijvenBindingSource
        '
        Me.FKTekeningenBedrijvenBindingSource.DataSource = Me.BedrijvenBindingSource1
        Me.FKTekeningenBedrijvenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'BtnSelectieWissen
        '
        Me.BtnSelectieWissen.AutoSize = True
        Me.BtnSelectieWissen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnSelectieWissen.Location = New System.Drawing.Point(516, 100)
        Me.BtnSelectieWissen.Name = "BtnSelectieWissen"
        Me.BtnSelectieWissen.Size = New System.Drawing.Size(190, 23)
        Me.BtnSelectieWissen.TabIndex = 48
        Me.BtnSelectieWissen.Text = "Selectie wissen"
        Me.BtnSelectieWissen.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(715, 129)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 23)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "Alle tekeningen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(983, 691)
        Me.ShapeContainer1.TabIndex = 50
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 507
        Me.LineShape1.X2 = 507
        Me.LineShape1.Y1 = -5
        Me.LineShape1.Y2 = 695
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 507
        Me.LineShape2.X2 = 989
        Me.LineShape2.Y1 = 157
        Me.LineShape2.Y2 = 157
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 507
        Me.LineShape3.X2 = 989
        Me.LineShape3.Y1 = 276
        Me.LineShape3.Y2 = 276
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 507
        Me.LineShape4.X2 = 989
        Me.LineShape4.Y1 = 448
        Me.LineShape4.Y2 = 448
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 507
        Me.LineShape5.X2 = 989
        Me.LineShape5.Y1 = 604
        Me.LineShape5.Y2 = 604
        '
        'FrmVerzendbrief
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(983, 691)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtnSelectieWissen)
        Me.Controls.Add(Me.BtnRetourdatumwissen)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DTPRetourdatum)
        Me.Controls.Add(Me.LblRetourdatum)
        Me.Controls.Add(ContactpersoonLabel)
        Me.Controls.Add(Me.ContactpersoonComboBox)
        Me.Controls.Add(Postcode_2Label)
        Me.Controls.Add(Me.PostcodeTextBox)
        Me.Controls.Add(Me.AdresTextBox)
        Me.Controls.Add(Me.BtnFrmNieuweTekening)
        Me.Controls.Add(Me.BtnTekeningenOpslaan)
        Me.Controls.Add(Me.BtnHoofdmenu)
        Me.Controls.Add(Me.CheckBoxGecontroleerd)
        Me.Controls.Add(Me.CheckBoxVoorUitvoering)
        Me.Controls.Add(Me.CheckBox1TerControle)
        Me.Controls.Add(Me.CheckBoxTerInformatie)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtBoxBegeleidendschrijven)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(BedrijfsnaamLabel1)
        Me.Controls.Add(Me.BedrijfsnaamComboBox1)
        Me.Controls.Add(PlaatsLabel1)
        Me.Controls.Add(Me.PlaatsTextBox1)
        Me.Controls.Add(PostbusLabel)
        Me.Controls.Add(Me.BtnVerzendBrief)
        Me.Controls.Add(Me.BtnAlleTekeningen)
        Me.Controls.Add(BedrijfsnaamLabel)
        Me.Controls.Add(Me.BedrijfsnaamComboBox)
        Me.Controls.Add(PlaatsLabel)
        Me.Controls.Add(Me.PlaatsTextBox)
        Me.Controls.Add(Me.BtnTekeningenBedrijf)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TekVanBedrijvenDataGridView)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "FrmVerzendbrief"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Verzendbrief"
        CType(Me.TekVanBedrijvenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKContactenBedrijvenBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKContactenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DocRegData2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents TekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
    Friend WithEvents TekVanBedrijvenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnTekeningenBedrijf As System.Windows.Forms.Button
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents BedrijfsnaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PlaatsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnAlleTekeningen As System.Windows.Forms.Button
    Friend WithEvents BtnVerzendBrief As System.Windows.Forms.Button
    Friend WithEvents BedrijfsnaamComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PlaatsTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtBoxBegeleidendschrijven As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTerInformatie As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1TerControle As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVoorUitvoering As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGecontroleerd As System.Windows.Forms.CheckBox
    Friend WithEvents BtnHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents BtnTekeningenOpslaan As System.Windows.Forms.Button
    Friend WithEvents BtnFrmNieuweTekening As System.Windows.Forms.Button
    Friend WithEvents AdresTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.ContactenTableAdapter
    Friend WithEvents ContactpersoonComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKContactenBedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LblRetourdatum As System.Windows.Forms.Label
    Friend WithEvents DTPRetourdatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnRetourdatumwissen As System.Windows.Forms.Button
    Friend WithEvents BedrijvenBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FKTekeningenBedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FKContactenBedrijvenBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BtnSelectieWissen As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
