<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Verzonden_Tekeningen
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
        Dim BedrijfsnaamLabel1 As System.Windows.Forms.Label
        Dim BladnummerLabel As System.Windows.Forms.Label
        Dim NaamLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim StatusNaamLabel As System.Windows.Forms.Label
        Me.DGRVerzonden_Tekeningen = New System.Windows.Forms.DataGridView()
        Me.Verzonden_Naar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VerzendDatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bladnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tekening_Naam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bestandsnaam_verzendbrief = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VerzondenTekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocRegData2DataSet = New TESTaddChildrow.Docregdata2DataSet()
        Me.BtnVerzondenNaar = New System.Windows.Forms.Button()
        Me.Verzonden_TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.Verzonden_TekeningenTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnFrmHoofdmenu = New System.Windows.Forms.Button()
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter()
        Me.BedrijfsnaamComboBox = New System.Windows.Forms.ComboBox()
        Me.BedrijfsnaamComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter()
        Me.BladnummerComboBox = New System.Windows.Forms.ComboBox()
        Me.NaamTextBox = New System.Windows.Forms.TextBox()
        Me.DatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumsTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter()
        Me.DatumComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter()
        Me.StatusNaamComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnOntvangenBedrijven = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        BedrijfsnaamLabel = New System.Windows.Forms.Label()
        BedrijfsnaamLabel1 = New System.Windows.Forms.Label()
        BladnummerLabel = New System.Windows.Forms.Label()
        NaamLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        StatusNaamLabel = New System.Windows.Forms.Label()
        CType(Me.DGRVerzonden_Tekeningen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerzondenTekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BedrijfsnaamLabel
        '
        BedrijfsnaamLabel.Location = New System.Drawing.Point(0, 0)
        BedrijfsnaamLabel.Name = "BedrijfsnaamLabel"
        BedrijfsnaamLabel.Size = New System.Drawing.Size(100, 23)
        BedrijfsnaamLabel.TabIndex = 0
        '
        'BedrijfsnaamLabel1
        '
        BedrijfsnaamLabel1.AutoSize = True
        BedrijfsnaamLabel1.Location = New System.Drawing.Point(21, 491)
        BedrijfsnaamLabel1.Name = "BedrijfsnaamLabel1"
        BedrijfsnaamLabel1.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel1.TabIndex = 6
        BedrijfsnaamLabel1.Text = "Bedrijfsnaam:"
        '
        'BladnummerLabel
        '
        BladnummerLabel.AutoSize = True
        BladnummerLabel.Location = New System.Drawing.Point(22, 517)
        BladnummerLabel.Name = "BladnummerLabel"
        BladnummerLabel.Size = New System.Drawing.Size(68, 13)
        BladnummerLabel.TabIndex = 8
        BladnummerLabel.Text = "Bladnummer:"
        '
        'NaamLabel
        '
        NaamLabel.AutoSize = True
        NaamLabel.Location = New System.Drawing.Point(4, 544)
        NaamLabel.Name = "NaamLabel"
        NaamLabel.Size = New System.Drawing.Size(86, 13)
        NaamLabel.TabIndex = 10
        NaamLabel.Text = "Naam Tekening:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(49, 570)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 12
        DatumLabel.Text = "Datum:"
        '
        'StatusNaamLabel
        '
        StatusNaamLabel.AutoSize = True
        StatusNaamLabel.Location = New System.Drawing.Point(49, 597)
        StatusNaamLabel.Name = "StatusNaamLabel"
        StatusNaamLabel.Size = New System.Drawing.Size(40, 13)
        StatusNaamLabel.TabIndex = 14
        StatusNaamLabel.Text = "Status:"
        '
        'DGRVerzonden_Tekeningen
        '
        Me.DGRVerzonden_Tekeningen.AllowUserToAddRows = False
        Me.DGRVerzonden_Tekeningen.AllowUserToDeleteRows = False
        Me.DGRVerzonden_Tekeningen.AllowUserToOrderColumns = True
        Me.DGRVerzonden_Tekeningen.AutoGenerateColumns = False
        Me.DGRVerzonden_Tekeningen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGRVerzonden_Tekeningen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Verzonden_Naar, Me.VerzendDatumDataGridViewTextBoxColumn, Me.Bladnummer, Me.Tekening_Naam, Me.Datum, Me.Status, Me.Bestandsnaam_verzendbrief})
        Me.DGRVerzonden_Tekeningen.DataSource = Me.VerzondenTekeningenBindingSource
        Me.DGRVerzonden_Tekeningen.Location = New System.Drawing.Point(12, 26)
        Me.DGRVerzonden_Tekeningen.Name = "DGRVerzonden_Tekeningen"
        Me.DGRVerzonden_Tekeningen.ReadOnly = True
        Me.DGRVerzonden_Tekeningen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGRVerzonden_Tekeningen.Size = New System.Drawing.Size(985, 423)
        Me.DGRVerzonden_Tekeningen.TabIndex = 9
        '
        'Verzonden_Naar
        '
        Me.Verzonden_Naar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Verzonden_Naar.DataPropertyName = "Verzonden_Naar"
        Me.Verzonden_Naar.HeaderText = "Verzonden_Naar"
        Me.Verzonden_Naar.Name = "Verzonden_Naar"
        Me.Verzonden_Naar.ReadOnly = True
        Me.Verzonden_Naar.Width = 112
        '
        'VerzendDatumDataGridViewTextBoxColumn
        '
        Me.VerzendDatumDataGridViewTextBoxColumn.DataPropertyName = "VerzendDatum"
        Me.VerzendDatumDataGridViewTextBoxColumn.HeaderText = "VerzendDatum"
        Me.VerzendDatumDataGridViewTextBoxColumn.Name = "VerzendDatumDataGridViewTextBoxColumn"
        Me.VerzendDatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Bladnummer
        '
        Me.Bladnummer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Bladnummer.DataPropertyName = "Tekening_Bladnummer"
        Me.Bladnummer.HeaderText = "Tekening_Bladnummer"
        Me.Bladnummer.Name = "Bladnummer"
        Me.Bladnummer.ReadOnly = True
        Me.Bladnummer.Width = 141
        '
        'Tekening_Naam
        '
        Me.Tekening_Naam.DataPropertyName = "Tekening_Naam"
        Me.Tekening_Naam.HeaderText = "Tekening_Naam"
        Me.Tekening_Naam.Name = "Tekening_Naam"
        Me.Tekening_Naam.ReadOnly = True
        Me.Tekening_Naam.Width = 200
        '
        'Datum
        '
        Me.Datum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Datum.DataPropertyName = "Tekening_Datum"
        Me.Datum.HeaderText = "Tekening_Datum"
        Me.Datum.Name = "Datum"
        Me.Datum.ReadOnly = True
        Me.Datum.Width = 114
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Status.DataPropertyName = "Tekening_Status"
        Me.Status.HeaderText = "Tekening_Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 113
        '
        'Bestandsnaam_verzendbrief
        '
        Me.Bestandsnaam_verzendbrief.DataPropertyName = "Bestandsnaam_verzendbrief"
        Me.Bestandsnaam_verzendbrief.HeaderText = "Bestandsnaam_verzendbrief"
        Me.Bestandsnaam_verzendbrief.Name = "Bestandsnaam_verzendbrief"
        Me.Bestandsnaam_verzendbrief.ReadOnly = True
        Me.Bestandsnaam_verzendbrief.Width = 150
        '
        'VerzondenTekeningenBindingSource
        '
        Me.VerzondenTekeningenBindingSource.DataMember = "Verzonden_Tekeningen"
        Me.VerzondenTekeningenBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'DocRegData2DataSet
        '
        Me.DocRegData2DataSet.DataSetName = "DocRegData2DataSet"
        Me.DocRegData2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnVerzondenNaar
        '
        Me.BtnVerzondenNaar.AutoSize = True
        Me.BtnVerzondenNaar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnVerzondenNaar.Location = New System.Drawing.Point(505, 579)
        Me.BtnVerzondenNaar.Name = "BtnVerzondenNaar"
        Me.BtnVerzondenNaar.Size = New System.Drawing.Size(152, 36)
        Me.BtnVerzondenNaar.TabIndex = 2
        Me.BtnVerzondenNaar.Text = "Tekeningen Verzonden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "naar Bedrijf"
        Me.BtnVerzondenNaar.UseVisualStyleBackColor = False
        '
        'Verzonden_TekeningenTableAdapter
        '
        Me.Verzonden_TekeningenTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(505, 539)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Bedrijven:"
        '
        'BtnFrmHoofdmenu
        '
        Me.BtnFrmHoofdmenu.AutoSize = True
        Me.BtnFrmHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnFrmHoofdmenu.Location = New System.Drawing.Point(918, 592)
        Me.BtnFrmHoofdmenu.Name = "BtnFrmHoofdmenu"
        Me.BtnFrmHoofdmenu.Size = New System.Drawing.Size(79, 23)
        Me.BtnFrmHoofdmenu.TabIndex = 10
        Me.BtnFrmHoofdmenu.Text = "Hoofdmenu"
        Me.BtnFrmHoofdmenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFrmHoofdmenu.UseVisualStyleBackColor = False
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
        Me.BedrijfsnaamComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BedrijfsnaamComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BedrijfsnaamComboBox.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox.FormattingEnabled = True
        Me.BedrijfsnaamComboBox.Location = New System.Drawing.Point(572, 536)
        Me.BedrijfsnaamComboBox.Name = "BedrijfsnaamComboBox"
        Me.BedrijfsnaamComboBox.Size = New System.Drawing.Size(153, 21)
        Me.BedrijfsnaamComboBox.TabIndex = 1
        Me.BedrijfsnaamComboBox.ValueMember = "BedrijvenID"
        '
        'BedrijfsnaamComboBox1
        '
        Me.BedrijfsnaamComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BedrijfsnaamComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BedrijfsnaamComboBox1.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox1.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox1.FormattingEnabled = True
        Me.BedrijfsnaamComboBox1.Location = New System.Drawing.Point(96, 487)
        Me.BedrijfsnaamComboBox1.Name = "BedrijfsnaamComboBox1"
        Me.BedrijfsnaamComboBox1.Size = New System.Drawing.Size(153, 21)
        Me.BedrijfsnaamComboBox1.TabIndex = 3
        '
        'TekeningenBindingSource
        '
        Me.TekeningenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.TekeningenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'TekeningenTableAdapter
        '
        Me.TekeningenTableAdapter.ClearBeforeFill = True
        '
        'BladnummerComboBox
        '
        Me.BladnummerComboBox.DataSource = Me.TekeningenBindingSource
        Me.BladnummerComboBox.DisplayMember = "Bladnummer"
        Me.BladnummerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BladnummerComboBox.FormattingEnabled = True
        Me.BladnummerComboBox.Location = New System.Drawing.Point(96, 514)
        Me.BladnummerComboBox.Name = "BladnummerComboBox"
        Me.BladnummerComboBox.Size = New System.Drawing.Size(153, 21)
        Me.BladnummerComboBox.TabIndex = 4
        Me.BladnummerComboBox.ValueMember = "Bladnummer"
        '
        'NaamTextBox
        '
        Me.NaamTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TekeningenBindingSource, "Naam", True))
        Me.NaamTextBox.Location = New System.Drawing.Point(96, 541)
        Me.NaamTextBox.Name = "NaamTextBox"
        Me.NaamTextBox.Size = New System.Drawing.Size(153, 20)
        Me.NaamTextBox.TabIndex = 5
        '
        'DatumsBindingSource
        '
        Me.DatumsBindingSource.DataSource = Me.TekeningenBindingSource
        Me.DatumsBindingSource.DataMember = "FK_Datums_Tekeningen"
        '
        'DatumsTableAdapter
        '
        Me.DatumsTableAdapter.ClearBeforeFill = True
        '
        'DatumComboBox
        '
        Me.DatumComboBox.DataSource = Me.DatumsBindingSource
        Me.DatumComboBox.DisplayMember = "Datum"
        Me.DatumComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DatumComboBox.FormattingEnabled = True
        Me.DatumComboBox.Location = New System.Drawing.Point(96, 567)
        Me.DatumComboBox.Name = "DatumComboBox"
        Me.DatumComboBox.Size = New System.Drawing.Size(153, 21)
        Me.DatumComboBox.TabIndex = 6
        Me.DatumComboBox.ValueMember = "Datum"
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataSource = Me.DatumsBindingSource
        Me.StatusBindingSource.DataMember = "FK_Status_Datums"
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'StatusNaamComboBox
        '
        Me.StatusNaamComboBox.DataSource = Me.StatusBindingSource
        Me.StatusNaamComboBox.DisplayMember = "StatusNaam"
        Me.StatusNaamComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusNaamComboBox.FormattingEnabled = True
        Me.StatusNaamComboBox.Location = New System.Drawing.Point(96, 594)
        Me.StatusNaamComboBox.Name = "StatusNaamComboBox"
        Me.StatusNaamComboBox.Size = New System.Drawing.Size(153, 21)
        Me.StatusNaamComboBox.TabIndex = 7
        Me.StatusNaamComboBox.ValueMember = "StatusNaam"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(505, 503)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(237, 17)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Naar Bedrijf Verzonden tekeningen:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 464)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 17)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Tekening verzonden naar:"
        '
        'BtnOntvangenBedrijven
        '
        Me.BtnOntvangenBedrijven.AutoSize = True
        Me.BtnOntvangenBedrijven.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnOntvangenBedrijven.Location = New System.Drawing.Point(273, 579)
        Me.BtnOntvangenBedrijven.Name = "BtnOntvangenBedrijven"
        Me.BtnOntvangenBedrijven.Size = New System.Drawing.Size(152, 36)
        Me.BtnOntvangenBedrijven.TabIndex = 8
        Me.BtnOntvangenBedrijven.Text = "Ontvangen bedrijven"
        Me.BtnOntvangenBedrijven.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(722, 452)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(275, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Dubbel klik snel op verzendbrief om te openen!"
        '
        'Verzonden_Tekeningen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(1009, 627)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnOntvangenBedrijven)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(StatusNaamLabel)
        Me.Controls.Add(Me.StatusNaamComboBox)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumComboBox)
        Me.Controls.Add(NaamLabel)
        Me.Controls.Add(Me.NaamTextBox)
        Me.Controls.Add(BladnummerLabel)
        Me.Controls.Add(Me.BladnummerComboBox)
        Me.Controls.Add(BedrijfsnaamLabel1)
        Me.Controls.Add(Me.BedrijfsnaamComboBox1)
        Me.Controls.Add(Me.BedrijfsnaamComboBox)
        Me.Controls.Add(Me.BtnFrmHoofdmenu)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(BedrijfsnaamLabel)
        Me.Controls.Add(Me.BtnVerzondenNaar)
        Me.Controls.Add(Me.DGRVerzonden_Tekeningen)
        Me.Name = "Verzonden_Tekeningen"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Verzonden Tekeningen"
        CType(Me.DGRVerzonden_Tekeningen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerzondenTekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGRVerzonden_Tekeningen As System.Windows.Forms.DataGridView
    Friend WithEvents BtnVerzondenNaar As System.Windows.Forms.Button
    Friend WithEvents DocRegData2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents VerzondenTekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Verzonden_TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.Verzonden_TekeningenTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnFrmHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents BedrijfsnaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BedrijfsnaamComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
    Friend WithEvents BladnummerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NaamTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatumsTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter
    Friend WithEvents DatumComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter
    Friend WithEvents StatusNaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnOntvangenBedrijven As System.Windows.Forms.Button
    Friend WithEvents Verzonden_Naar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VerzendDatumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bladnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tekening_Naam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bestandsnaam_verzendbrief As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
