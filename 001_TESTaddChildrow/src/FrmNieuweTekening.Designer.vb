<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNieuweTekening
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
        Dim NaamLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim LblStatusBestaand As System.Windows.Forms.Label
        Dim LblStatusNieuw As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Me.DocRegData2DataSet = New TESTaddChildrow.Docregdata2DataSet()
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter()
        Me.BedrijfsnaamComboBoxBestaand = New System.Windows.Forms.ComboBox()
        Me.TekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter()
        Me.NaamComboBox = New System.Windows.Forms.ComboBox()
        Me.FKTekeningenBedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumsTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter()
        Me.DatumComboBox = New System.Windows.Forms.ComboBox()
        Me.FKDatumsTekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnDatumOpslaan = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TxtBladnummer = New System.Windows.Forms.TextBox()
        Me.LblBladnummer = New System.Windows.Forms.Label()
        Me.LblNaam = New System.Windows.Forms.Label()
        Me.TxtNaam = New System.Windows.Forms.TextBox()
        Me.BedrijfsnaamComboBoxNieuw = New System.Windows.Forms.ComboBox()
        Me.LblDatumNieuw = New System.Windows.Forms.Label()
        Me.DateTimePickerNieuw = New System.Windows.Forms.DateTimePicker()
        Me.BtnOpslaanNieuw = New System.Windows.Forms.Button()
        Me.BtnVerzendbrief = New System.Windows.Forms.Button()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter()
        Me.CmbNieuweStatusDatum = New System.Windows.Forms.ComboBox()
        Me.CmbNieuweStatusTekening = New System.Windows.Forms.ComboBox()
        Me.StatusIDComboBox = New System.Windows.Forms.ComboBox()
        Me.FKStatusDatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKStatusDatumsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnHoofdmenu = New System.Windows.Forms.Button()
        Me.DtpBinnenkomstNieuw = New System.Windows.Forms.DateTimePicker()
        Me.DtpBinnenkomstDatum = New System.Windows.Forms.DateTimePicker()
        Me.TxtTekenkastnr = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        BedrijfsnaamLabel = New System.Windows.Forms.Label()
        NaamLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        LblStatusBestaand = New System.Windows.Forms.Label()
        LblStatusNieuw = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Me.BladnummerTextBox = New System.Windows.Forms.TextBox()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKStatusDatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKStatusDatumsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BedrijfsnaamLabel
        '
        BedrijfsnaamLabel.AutoSize = True
        BedrijfsnaamLabel.Location = New System.Drawing.Point(26, 48)
        BedrijfsnaamLabel.Name = "BedrijfsnaamLabel"
        BedrijfsnaamLabel.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel.TabIndex = 1
        BedrijfsnaamLabel.Text = "Bedrijfsnaam:"
        '
        'NaamLabel
        '
        NaamLabel.AutoSize = True
        NaamLabel.Location = New System.Drawing.Point(369, 100)
        NaamLabel.Name = "NaamLabel"
        NaamLabel.Size = New System.Drawing.Size(38, 13)
        NaamLabel.TabIndex = 2
        NaamLabel.Text = "Naam:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(307, 127)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(100, 13)
        DatumLabel.TabIndex = 4
        DatumLabel.Text = "Bestaande Datums:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(327, 212)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(80, 13)
        Label1.TabIndex = 8
        Label1.Text = "Nieuwe Datum:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(296, 238)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(111, 13)
        Label2.TabIndex = 9
        Label2.Text = "Status nieuwe Datum:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Yellow
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(340, 18)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(216, 15)
        Label3.TabIndex = 10
        Label3.Text = "Bestaande Tekening, nieuwe datum:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Yellow
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(29, 18)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(112, 15)
        Label4.TabIndex = 14
        Label4.Text = "Nieuwe Tekening:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(337, 49)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(70, 13)
        Label5.TabIndex = 21
        Label5.Text = "Bedrijfsnaam:"
        '
        'LblStatusBestaand
        '
        LblStatusBestaand.AutoSize = True
        LblStatusBestaand.Location = New System.Drawing.Point(320, 155)
        LblStatusBestaand.Name = "LblStatusBestaand"
        LblStatusBestaand.Size = New System.Drawing.Size(87, 13)
        LblStatusBestaand.TabIndex = 24
        LblStatusBestaand.Text = "Status bestaand:"
        '
        'LblStatusNieuw
        '
        LblStatusNieuw.AutoSize = True
        LblStatusNieuw.Location = New System.Drawing.Point(56, 156)
        LblStatusNieuw.Name = "LblStatusNieuw"
        LblStatusNieuw.Size = New System.Drawing.Size(40, 13)
        LblStatusNieuw.TabIndex = 25
        LblStatusNieuw.Text = "Status:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(6, 183)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(90, 13)
        Label12.TabIndex = 46
        Label12.Text = "Binnen gekomen:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(317, 266)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(90, 13)
        Label13.TabIndex = 49
        Label13.Text = "Binnen gekomen:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(23, 211)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(73, 13)
        Label14.TabIndex = 50
        Label14.Text = "Tekenkastnr.:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(369, 76)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(43, 13)
        Label15.TabIndex = 52
        Label15.Text = "Bladnr.:"
        '
        'DocRegData2DataSet
        '
        Me.DocRegData2DataSet.DataSetName = "DocRegData2DataSet"
        Me.DocRegData2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'BedrijfsnaamComboBoxBestaand
        '
        Me.BedrijfsnaamComboBoxBestaand.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BedrijfsnaamComboBoxBestaand.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BedrijfsnaamComboBoxBestaand.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBoxBestaand.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBoxBestaand.FormattingEnabled = True
        Me.BedrijfsnaamComboBoxBestaand.Location = New System.Drawing.Point(413, 45)
        Me.BedrijfsnaamComboBoxBestaand.Name = "BedrijfsnaamComboBoxBestaand"
        Me.BedrijfsnaamComboBoxBestaand.Size = New System.Drawing.Size(164, 21)
        Me.BedrijfsnaamComboBoxBestaand.TabIndex = 8
        Me.BedrijfsnaamComboBoxBestaand.ValueMember = "BedrijvenID"
        '
        'TekeningenBindingSource
        '
        Me.TekeningenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        Me.TekeningenBindingSource.DataSource = Me.BedrijvenBindingSource
        '
        'TekeningenTableAdapter
        '
        Me.TekeningenTableAdapter.ClearBeforeFill = True
        '
        'NaamComboBox
        '
        Me.NaamComboBox.DataSource = Me.FKTekeningenBedrijvenBindingSource
        Me.NaamComboBox.DisplayMember = "Naam"
        Me.NaamComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NaamComboBox.FormattingEnabled = True
        Me.NaamComboBox.Location = New System.Drawing.Point(413, 97)
        Me.NaamComboBox.Name = "NaamComboBox"
        Me.NaamComboBox.Size = New System.Drawing.Size(164, 21)
        Me.NaamComboBox.TabIndex = 9
        Me.NaamComboBox.ValueMember = "TekeningID"
        '
        'FKTekeningenBedrijvenBindingSource
        '
        Me.FKTekeningenBedrijvenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.FKTekeningenBedrijvenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'DatumsBindingSource
        '
        Me.DatumsBindingSource.DataMember = "FK_Datums_Tekeningen"
        Me.DatumsBindingSource.DataSource = Me.FKTekeningenBedrijvenBindingSource
        '
        'DatumsTableAdapter
        '
        Me.DatumsTableAdapter.ClearBeforeFill = True
        '
        'DatumComboBox
        '
        Me.DatumComboBox.DataSource = Me.FKDatumsTekeningenBindingSource
        Me.DatumComboBox.DisplayMember = "Datum"
        Me.DatumComboBox.FormatString = "d"
        Me.DatumComboBox.FormattingEnabled = True
        Me.DatumComboBox.Location = New System.Drawing.Point(413, 124)
        Me.DatumComboBox.MaxDropDownItems = 20
        Me.DatumComboBox.Name = "DatumComboBox"
        Me.DatumComboBox.Size = New System.Drawing.Size(107, 21)
        Me.DatumComboBox.TabIndex = 10
        Me.DatumComboBox.ValueMember = "DatumID"
        '
        'FKDatumsTekeningenBindingSource
        '
        Me.FKDatumsTekeningenBindingSource.DataMember = "FK_Datums_Tekeningen"
        Me.FKDatumsTekeningenBindingSource.DataSource = Me.FKTekeningenBedrijvenBindingSource
        '
        'BtnDatumOpslaan
        '
        Me.BtnDatumOpslaan.AutoSize = True
        Me.BtnDatumOpslaan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnDatumOpslaan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDatumOpslaan.Location = New System.Drawing.Point(413, 298)
        Me.BtnDatumOpslaan.Name = "BtnDatumOpslaan"
        Me.BtnDatumOpslaan.Size = New System.Drawing.Size(135, 23)
        Me.BtnDatumOpslaan.TabIndex = 15
        Me.BtnDatumOpslaan.Text = "Sla nieuwe datum op"
        Me.BtnDatumOpslaan.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(413, 209)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(107, 20)
        Me.DateTimePicker1.TabIndex = 12
        '
        'TxtBladnummer
        '
        Me.TxtBladnummer.Location = New System.Drawing.Point(102, 73)
        Me.TxtBladnummer.Name = "TxtBladnummer"
        Me.TxtBladnummer.Size = New System.Drawing.Size(164, 20)
        Me.TxtBladnummer.TabIndex = 2
        '
        'LblBladnummer
        '
        Me.LblBladnummer.AutoSize = True
        Me.LblBladnummer.Location = New System.Drawing.Point(53, 76)
        Me.LblBladnummer.Name = "LblBladnummer"
        Me.LblBladnummer.Size = New System.Drawing.Size(43, 13)
        Me.LblBladnummer.TabIndex = 16
        Me.LblBladnummer.Text = "Bladnr.:"
        '
        'LblNaam
        '
        Me.LblNaam.AutoSize = True
        Me.LblNaam.Location = New System.Drawing.Point(58, 103)
        Me.LblNaam.Name = "LblNaam"
        Me.LblNaam.Size = New System.Drawing.Size(38, 13)
        Me.LblNaam.TabIndex = 17
        Me.LblNaam.Text = "Naam:"
        '
        'TxtNaam
        '
        Me.TxtNaam.Location = New System.Drawing.Point(102, 100)
        Me.TxtNaam.Name = "TxtNaam"
        Me.TxtNaam.Size = New System.Drawing.Size(164, 20)
        Me.TxtNaam.TabIndex = 3
        '
        'BedrijfsnaamComboBoxNieuw
        '
        Me.BedrijfsnaamComboBoxNieuw.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BedrijfsnaamComboBoxNieuw.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BedrijfsnaamComboBoxNieuw.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBoxNieuw.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBoxNieuw.FormattingEnabled = True
        Me.BedrijfsnaamComboBoxNieuw.Location = New System.Drawing.Point(102, 46)
        Me.BedrijfsnaamComboBoxNieuw.Name = "BedrijfsnaamComboBoxNieuw"
        Me.BedrijfsnaamComboBoxNieuw.Size = New System.Drawing.Size(164, 21)
        Me.BedrijfsnaamComboBoxNieuw.TabIndex = 1
        Me.BedrijfsnaamComboBoxNieuw.ValueMember = "BedrijvenID"
        '
        'LblDatumNieuw
        '
        Me.LblDatumNieuw.AutoSize = True
        Me.LblDatumNieuw.Location = New System.Drawing.Point(55, 130)
        Me.LblDatumNieuw.Name = "LblDatumNieuw"
        Me.LblDatumNieuw.Size = New System.Drawing.Size(41, 13)
        Me.LblDatumNieuw.TabIndex = 22
        Me.LblDatumNieuw.Text = "Datum:"
        '
        'DateTimePickerNieuw
        '
        Me.DateTimePickerNieuw.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePickerNieuw.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerNieuw.Location = New System.Drawing.Point(102, 126)
        Me.DateTimePickerNieuw.Name = "DateTimePickerNieuw"
        Me.DateTimePickerNieuw.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePickerNieuw.TabIndex = 4
        '
        'BtnOpslaanNieuw
        '
        Me.BtnOpslaanNieuw.AutoSize = True
        Me.BtnOpslaanNieuw.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnOpslaanNieuw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOpslaanNieuw.Location = New System.Drawing.Point(102, 298)
        Me.BtnOpslaanNieuw.Name = "BtnOpslaanNieuw"
        Me.BtnOpslaanNieuw.Size = New System.Drawing.Size(150, 23)
        Me.BtnOpslaanNieuw.TabIndex = 7
        Me.BtnOpslaanNieuw.Text = "Sla nieuwe tekening op"
        Me.BtnOpslaanNieuw.UseVisualStyleBackColor = False
        '
        'BtnVerzendbrief
        '
        Me.BtnVerzendbrief.AutoSize = True
        Me.BtnVerzendbrief.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnVerzendbrief.Location = New System.Drawing.Point(477, 366)
        Me.BtnVerzendbrief.Name = "BtnVerzendbrief"
        Me.BtnVerzendbrief.Size = New System.Drawing.Size(121, 23)
        Me.BtnVerzendbrief.TabIndex = 28
        Me.BtnVerzendbrief.Text = "Menu Verzendbrieven"
        Me.BtnVerzendbrief.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVerzendbrief.UseVisualStyleBackColor = False
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "FK_Status_Datums"
        Me.StatusBindingSource.DataSource = Me.FKDatumsTekeningenBindingSource
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'CmbNieuweStatusDatum
        '
        Me.CmbNieuweStatusDatum.DisplayMember = "StatusNaam"
        Me.CmbNieuweStatusDatum.FormattingEnabled = True
        Me.CmbNieuweStatusDatum.Location = New System.Drawing.Point(413, 235)
        Me.CmbNieuweStatusDatum.MaxDropDownItems = 5
        Me.CmbNieuweStatusDatum.Name = "CmbNieuweStatusDatum"
        Me.CmbNieuweStatusDatum.Size = New System.Drawing.Size(107, 21)
        Me.CmbNieuweStatusDatum.TabIndex = 13
        Me.CmbNieuweStatusDatum.ValueMember = "StatusNaam"
        '
        'CmbNieuweStatusTekening
        '
        Me.CmbNieuweStatusTekening.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNieuweStatusTekening.FormattingEnabled = True
        Me.CmbNieuweStatusTekening.Location = New System.Drawing.Point(102, 153)
        Me.CmbNieuweStatusTekening.MaxDropDownItems = 5
        Me.CmbNieuweStatusTekening.MaxLength = 15
        Me.CmbNieuweStatusTekening.Name = "CmbNieuweStatusTekening"
        Me.CmbNieuweStatusTekening.Size = New System.Drawing.Size(104, 21)
        Me.CmbNieuweStatusTekening.Sorted = True
        Me.CmbNieuweStatusTekening.TabIndex = 5
        '
        'StatusIDComboBox
        '
        Me.StatusIDComboBox.DataSource = Me.FKStatusDatumsBindingSource
        Me.StatusIDComboBox.DisplayMember = "StatusNaam"
        Me.StatusIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusIDComboBox.FormattingEnabled = True
        Me.StatusIDComboBox.Location = New System.Drawing.Point(413, 152)
        Me.StatusIDComboBox.MaxDropDownItems = 20
        Me.StatusIDComboBox.Name = "StatusIDComboBox"
        Me.StatusIDComboBox.Size = New System.Drawing.Size(107, 21)
        Me.StatusIDComboBox.TabIndex = 11
        Me.StatusIDComboBox.ValueMember = "StatusID"
        '
        'FKStatusDatumsBindingSource
        '
        Me.FKStatusDatumsBindingSource.DataMember = "FK_Status_Datums"
        Me.FKStatusDatumsBindingSource.DataSource = Me.FKDatumsTekeningenBindingSource
        '
        'FKStatusDatumsBindingSource1
        '
        Me.FKStatusDatumsBindingSource1.DataMember = "FK_Status_Datums"
        Me.FKStatusDatumsBindingSource1.DataSource = Me.FKDatumsTekeningenBindingSource
        '
        'BtnHoofdmenu
        '
        Me.BtnHoofdmenu.AutoSize = True
        Me.BtnHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnHoofdmenu.Location = New System.Drawing.Point(477, 395)
        Me.BtnHoofdmenu.Name = "BtnHoofdmenu"
        Me.BtnHoofdmenu.Size = New System.Drawing.Size(121, 23)
        Me.BtnHoofdmenu.TabIndex = 33
        Me.BtnHoofdmenu.Text = "Hoofdmenu"
        Me.BtnHoofdmenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnHoofdmenu.UseVisualStyleBackColor = False
        '
        'DtpBinnenkomstNieuw
        '
        Me.DtpBinnenkomstNieuw.CustomFormat = "dd-MM-yyyy"
        Me.DtpBinnenkomstNieuw.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpBinnenkomstNieuw.Location = New System.Drawing.Point(102, 182)
        Me.DtpBinnenkomstNieuw.Name = "DtpBinnenkomstNieuw"
        Me.DtpBinnenkomstNieuw.Size = New System.Drawing.Size(104, 20)
        Me.DtpBinnenkomstNieuw.TabIndex = 6
        '
        'DtpBinnenkomstDatum
        '
        Me.DtpBinnenkomstDatum.CustomFormat = "dd-MM-yyyy"
        Me.DtpBinnenkomstDatum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpBinnenkomstDatum.Location = New System.Drawing.Point(413, 262)
        Me.DtpBinnenkomstDatum.Name = "DtpBinnenkomstDatum"
        Me.DtpBinnenkomstDatum.Size = New System.Drawing.Size(107, 20)
        Me.DtpBinnenkomstDatum.TabIndex = 14
        '
        'TxtTekenkastnr
        '
        Me.TxtTekenkastnr.Location = New System.Drawing.Point(102, 208)
        Me.TxtTekenkastnr.Name = "TxtTekenkastnr"
        Me.TxtTekenkastnr.Size = New System.Drawing.Size(100, 20)
        Me.TxtTekenkastnr.TabIndex = 51
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BedrijvenTableAdapter = Me.BedrijvenTableAdapter
        Me.TableAdapterManager.ContactenTableAdapter = Nothing
        Me.TableAdapterManager.DatumsTableAdapter = Me.DatumsTableAdapter
        Me.TableAdapterManager.GebruikersTableAdapter = Nothing
        Me.TableAdapterManager.StatusTableAdapter = Me.StatusTableAdapter
        Me.TableAdapterManager.TekeningenlijstTableAdapter = Nothing
        Me.TableAdapterManager.TekeningenTableAdapter = Me.TekeningenTableAdapter
        Me.TableAdapterManager.UpdateOrder = TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verzonden_Tekeningen2TableAdapter = Nothing
        Me.TableAdapterManager.Verzonden_TekeningenTableAdapter = Nothing
        Me.TableAdapterManager.WerkenTableAdapter = Nothing
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(610, 430)
        Me.ShapeContainer1.TabIndex = 54
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 290
        Me.LineShape1.X2 = 290
        Me.LineShape1.Y1 = -10
        Me.LineShape1.Y2 = 434
        '
        'BladnummerTextBox
        '
        Me.BladnummerTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.BladnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKTekeningenBedrijvenBindingSource, "Bladnummer", True))
        Me.BladnummerTextBox.Location = New System.Drawing.Point(413, 71)
        Me.BladnummerTextBox.Name = "BladnummerTextBox"
        Me.BladnummerTextBox.ReadOnly = True
        Me.BladnummerTextBox.Size = New System.Drawing.Size(164, 20)
        Me.BladnummerTextBox.TabIndex = 1
        '
        'FrmNieuweTekening
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(610, 430)
        Me.Controls.Add(Me.BladnummerTextBox)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Me.TxtTekenkastnr)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.DtpBinnenkomstDatum)
        Me.Controls.Add(Me.DtpBinnenkomstNieuw)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.BtnHoofdmenu)
        Me.Controls.Add(Me.StatusIDComboBox)
        Me.Controls.Add(Me.CmbNieuweStatusTekening)
        Me.Controls.Add(Me.CmbNieuweStatusDatum)
        Me.Controls.Add(Me.BtnVerzendbrief)
        Me.Controls.Add(Me.BtnOpslaanNieuw)
        Me.Controls.Add(LblStatusNieuw)
        Me.Controls.Add(LblStatusBestaand)
        Me.Controls.Add(Me.DateTimePickerNieuw)
        Me.Controls.Add(Me.LblDatumNieuw)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.BedrijfsnaamComboBoxNieuw)
        Me.Controls.Add(Me.TxtNaam)
        Me.Controls.Add(Me.LblNaam)
        Me.Controls.Add(Me.LblBladnummer)
        Me.Controls.Add(Me.TxtBladnummer)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.BtnDatumOpslaan)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumComboBox)
        Me.Controls.Add(NaamLabel)
        Me.Controls.Add(Me.NaamComboBox)
        Me.Controls.Add(BedrijfsnaamLabel)
        Me.Controls.Add(Me.BedrijfsnaamComboBoxBestaand)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "FrmNieuweTekening"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu NieuweTekening"
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKStatusDatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKStatusDatumsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DocRegData2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents BedrijfsnaamComboBoxBestaand As System.Windows.Forms.ComboBox
    Friend WithEvents TekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
    Friend WithEvents NaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKTekeningenBedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatumsTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter
    Friend WithEvents DatumComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKDatumsTekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BtnDatumOpslaan As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtBladnummer As System.Windows.Forms.TextBox
    Friend WithEvents LblBladnummer As System.Windows.Forms.Label
    Friend WithEvents LblNaam As System.Windows.Forms.Label
    Friend WithEvents TxtNaam As System.Windows.Forms.TextBox
    Friend WithEvents BedrijfsnaamComboBoxNieuw As System.Windows.Forms.ComboBox
    Friend WithEvents LblDatumNieuw As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerNieuw As System.Windows.Forms.DateTimePicker
    Friend WithEvents BtnOpslaanNieuw As System.Windows.Forms.Button
    Friend WithEvents BtnVerzendbrief As System.Windows.Forms.Button
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter
    Friend WithEvents CmbNieuweStatusDatum As System.Windows.Forms.ComboBox
    Friend WithEvents CmbNieuweStatusTekening As System.Windows.Forms.ComboBox
    Friend WithEvents StatusIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKStatusDatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FKStatusDatumsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BtnHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents DtpBinnenkomstNieuw As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtpBinnenkomstDatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtTekenkastnr As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents BladnummerTextBox As System.Windows.Forms.TextBox
End Class
