<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanning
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BedrijfsnaamLabel As System.Windows.Forms.Label
        Dim NaamLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim BinnenkomstLabel As System.Windows.Forms.Label
        Dim StatusNaamLabel As System.Windows.Forms.Label
        Me.BtnHoofdmenu = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Docregdata2DataSet = New TESTaddChildrow.Docregdata2DataSet()
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter()
        Me.TableAdapterManager = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager()
        Me.DatumsTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter()
        Me.StatusTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter()
        Me.TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter()
        Me.BedrijfsnaamComboBox = New System.Windows.Forms.ComboBox()
        Me.TekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NaamComboBox = New System.Windows.Forms.ComboBox()
        Me.FKTekeningenBedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumComboBox = New System.Windows.Forms.ComboBox()
        Me.FKDatumsTekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BinnenkomstTextBox = New System.Windows.Forms.TextBox()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusNaamComboBox = New System.Windows.Forms.ComboBox()
        Me.Dtpstanddatum = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BtnStandPer = New System.Windows.Forms.Button()
        Me.BtnfrmPlanning = New System.Windows.Forms.Button()
        BedrijfsnaamLabel = New System.Windows.Forms.Label()
        NaamLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        BinnenkomstLabel = New System.Windows.Forms.Label()
        StatusNaamLabel = New System.Windows.Forms.Label()
        CType(Me.Docregdata2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BedrijfsnaamLabel
        '
        BedrijfsnaamLabel.AutoSize = True
        BedrijfsnaamLabel.Location = New System.Drawing.Point(11, 28)
        BedrijfsnaamLabel.Name = "BedrijfsnaamLabel"
        BedrijfsnaamLabel.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel.TabIndex = 4
        BedrijfsnaamLabel.Text = "Bedrijfsnaam:"
        '
        'NaamLabel
        '
        NaamLabel.AutoSize = True
        NaamLabel.Location = New System.Drawing.Point(43, 55)
        NaamLabel.Name = "NaamLabel"
        NaamLabel.Size = New System.Drawing.Size(38, 13)
        NaamLabel.TabIndex = 5
        NaamLabel.Text = "Naam:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(40, 82)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 6
        DatumLabel.Text = "Datum:"
        '
        'BinnenkomstLabel
        '
        BinnenkomstLabel.AutoSize = True
        BinnenkomstLabel.Location = New System.Drawing.Point(10, 135)
        BinnenkomstLabel.Name = "BinnenkomstLabel"
        BinnenkomstLabel.Size = New System.Drawing.Size(71, 13)
        BinnenkomstLabel.TabIndex = 10
        BinnenkomstLabel.Text = "Binnenkomst:"
        '
        'StatusNaamLabel
        '
        StatusNaamLabel.AutoSize = True
        StatusNaamLabel.Location = New System.Drawing.Point(10, 108)
        StatusNaamLabel.Name = "StatusNaamLabel"
        StatusNaamLabel.Size = New System.Drawing.Size(71, 13)
        StatusNaamLabel.TabIndex = 11
        StatusNaamLabel.Text = "Status Naam:"
        '
        'BtnHoofdmenu
        '
        Me.BtnHoofdmenu.AutoSize = True
        Me.BtnHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnHoofdmenu.Location = New System.Drawing.Point(792, 455)
        Me.BtnHoofdmenu.Name = "BtnHoofdmenu"
        Me.BtnHoofdmenu.Size = New System.Drawing.Size(108, 23)
        Me.BtnHoofdmenu.TabIndex = 4
        Me.BtnHoofdmenu.Text = "Hoofdmenu"
        Me.BtnHoofdmenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnHoofdmenu.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Datum binnenkomst nieuwe tekening per tekening:"
        '
        'Docregdata2DataSet
        '
        Me.Docregdata2DataSet.DataSetName = "docregdata2DataSet"
        Me.Docregdata2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BedrijvenBindingSource
        '
        Me.BedrijvenBindingSource.DataMember = "Bedrijven"
        Me.BedrijvenBindingSource.DataSource = Me.Docregdata2DataSet
        '
        'BedrijvenTableAdapter
        '
        Me.BedrijvenTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Verzonden_TekeningenTableAdapter = Nothing
        Me.TableAdapterManager.WerkenTableAdapter = Nothing
        '
        'DatumsTableAdapter
        '
        Me.DatumsTableAdapter.ClearBeforeFill = True
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'TekeningenTableAdapter
        '
        Me.TekeningenTableAdapter.ClearBeforeFill = True
        '
        'BedrijfsnaamComboBox
        '
        Me.BedrijfsnaamComboBox.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox.FormattingEnabled = True
        Me.BedrijfsnaamComboBox.Location = New System.Drawing.Point(87, 25)
        Me.BedrijfsnaamComboBox.Name = "BedrijfsnaamComboBox"
        Me.BedrijfsnaamComboBox.Size = New System.Drawing.Size(191, 21)
        Me.BedrijfsnaamComboBox.TabIndex = 5
        '
        'TekeningenBindingSource
        '
        Me.TekeningenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        Me.TekeningenBindingSource.DataSource = Me.BedrijvenBindingSource
        '
        'NaamComboBox
        '
        Me.NaamComboBox.DataSource = Me.FKTekeningenBedrijvenBindingSource
        Me.NaamComboBox.DisplayMember = "Naam"
        Me.NaamComboBox.FormattingEnabled = True
        Me.NaamComboBox.Location = New System.Drawing.Point(87, 52)
        Me.NaamComboBox.Name = "NaamComboBox"
        Me.NaamComboBox.Size = New System.Drawing.Size(191, 21)
        Me.NaamComboBox.TabIndex = 6
        '
        'FKTekeningenBedrijvenBindingSource
        '
        Me.FKTekeningenBedrijvenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        Me.FKTekeningenBedrijvenBindingSource.DataSource = Me.BedrijvenBindingSource
        '
        'DatumsBindingSource
        '
        Me.DatumsBindingSource.DataMember = "FK_Datums_Tekeningen"
        Me.DatumsBindingSource.DataSource = Me.TekeningenBindingSource
        '
        'DatumComboBox
        '
        Me.DatumComboBox.DataSource = Me.FKDatumsTekeningenBindingSource
        Me.DatumComboBox.DisplayMember = "Datum"
        Me.DatumComboBox.FormattingEnabled = True
        Me.DatumComboBox.Location = New System.Drawing.Point(87, 79)
        Me.DatumComboBox.Name = "DatumComboBox"
        Me.DatumComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DatumComboBox.TabIndex = 7
        '
        'FKDatumsTekeningenBindingSource
        '
        Me.FKDatumsTekeningenBindingSource.DataMember = "FK_Datums_Tekeningen"
        Me.FKDatumsTekeningenBindingSource.DataSource = Me.FKTekeningenBedrijvenBindingSource
        '
        'BinnenkomstTextBox
        '
        Me.BinnenkomstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDatumsTekeningenBindingSource, "Binnenkomst", True))
        Me.BinnenkomstTextBox.Location = New System.Drawing.Point(87, 132)
        Me.BinnenkomstTextBox.Name = "BinnenkomstTextBox"
        Me.BinnenkomstTextBox.ReadOnly = True
        Me.BinnenkomstTextBox.Size = New System.Drawing.Size(121, 20)
        Me.BinnenkomstTextBox.TabIndex = 11
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "FK_Status_Datums"
        Me.StatusBindingSource.DataSource = Me.FKDatumsTekeningenBindingSource
        '
        'StatusNaamComboBox
        '
        Me.StatusNaamComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatusBindingSource, "StatusNaam", True))
        Me.StatusNaamComboBox.FormattingEnabled = True
        Me.StatusNaamComboBox.Location = New System.Drawing.Point(87, 105)
        Me.StatusNaamComboBox.Name = "StatusNaamComboBox"
        Me.StatusNaamComboBox.Size = New System.Drawing.Size(121, 21)
        Me.StatusNaamComboBox.TabIndex = 8
        '
        'Dtpstanddatum
        '
        Me.Dtpstanddatum.Location = New System.Drawing.Point(410, 26)
        Me.Dtpstanddatum.Name = "Dtpstanddatum"
        Me.Dtpstanddatum.Size = New System.Drawing.Size(200, 20)
        Me.Dtpstanddatum.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(326, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(308, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Weergave binnenkomst nieuwe tekening voor datum:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(329, 52)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(571, 344)
        Me.DataGridView1.TabIndex = 2
        '
        'BtnStandPer
        '
        Me.BtnStandPer.AutoSize = True
        Me.BtnStandPer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnStandPer.Location = New System.Drawing.Point(329, 25)
        Me.BtnStandPer.Name = "BtnStandPer"
        Me.BtnStandPer.Size = New System.Drawing.Size(77, 23)
        Me.BtnStandPer.TabIndex = 1
        Me.BtnStandPer.Text = "Binnen voor:"
        Me.BtnStandPer.UseVisualStyleBackColor = False
        '
        'BtnfrmPlanning
        '
        Me.BtnfrmPlanning.AutoSize = True
        Me.BtnfrmPlanning.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnfrmPlanning.Location = New System.Drawing.Point(792, 426)
        Me.BtnfrmPlanning.Name = "BtnfrmPlanning"
        Me.BtnfrmPlanning.Size = New System.Drawing.Size(108, 23)
        Me.BtnfrmPlanning.TabIndex = 3
        Me.BtnfrmPlanning.Text = "Planning"
        Me.BtnfrmPlanning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnfrmPlanning.UseVisualStyleBackColor = False
        '
        'frmPlanning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(912, 490)
        Me.Controls.Add(Me.BtnfrmPlanning)
        Me.Controls.Add(Me.BtnStandPer)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Dtpstanddatum)
        Me.Controls.Add(StatusNaamLabel)
        Me.Controls.Add(Me.StatusNaamComboBox)
        Me.Controls.Add(BinnenkomstLabel)
        Me.Controls.Add(Me.BinnenkomstTextBox)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumComboBox)
        Me.Controls.Add(NaamLabel)
        Me.Controls.Add(Me.NaamComboBox)
        Me.Controls.Add(BedrijfsnaamLabel)
        Me.Controls.Add(Me.BedrijfsnaamComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnHoofdmenu)
        Me.Name = "frmPlanning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Binnenkomst Nieuwe Tekeningen"
        CType(Me.Docregdata2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Docregdata2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents TableAdapterManager As TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BedrijfsnaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
    Friend WithEvents TekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DatumsTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter
    Friend WithEvents FKTekeningenBedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatumComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKDatumsTekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BinnenkomstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusNaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dtpstanddatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnStandPer As System.Windows.Forms.Button
    Friend WithEvents BtnfrmPlanning As System.Windows.Forms.Button
End Class
