<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBinnenkomst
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
        Dim BladnummerLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim BinnenkomstLabel As System.Windows.Forms.Label
        Me.BtnHoofdmenu = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Docregdata2DataSet = New TESTaddChildrow.Docregdata2DataSet()
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter()
        Me.TableAdapterManager = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager()
        Me.TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter()
        Me.TekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKTekeningenBedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dtpstanddatum = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BtnfrmPlanning = New System.Windows.Forms.Button()
        Me.BedrijfsnaamComboBox = New System.Windows.Forms.ComboBox()
        Me.NaamComboBox = New System.Windows.Forms.ComboBox()
        Me.BladnummerTextBox = New System.Windows.Forms.TextBox()
        Me.DatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumsTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter()
        Me.DatumComboBox = New System.Windows.Forms.ComboBox()
        Me.FKDatumsTekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BinnenkomstTextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        BedrijfsnaamLabel = New System.Windows.Forms.Label()
        NaamLabel = New System.Windows.Forms.Label()
        BladnummerLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        BinnenkomstLabel = New System.Windows.Forms.Label()
        CType(Me.Docregdata2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BedrijfsnaamLabel
        '
        BedrijfsnaamLabel.AutoSize = True
        BedrijfsnaamLabel.Location = New System.Drawing.Point(12, 52)
        BedrijfsnaamLabel.Name = "BedrijfsnaamLabel"
        BedrijfsnaamLabel.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel.TabIndex = 14
        BedrijfsnaamLabel.Text = "Bedrijfsnaam:"
        '
        'NaamLabel
        '
        NaamLabel.AutoSize = True
        NaamLabel.Location = New System.Drawing.Point(44, 106)
        NaamLabel.Name = "NaamLabel"
        NaamLabel.Size = New System.Drawing.Size(38, 13)
        NaamLabel.TabIndex = 15
        NaamLabel.Text = "Naam:"
        '
        'BladnummerLabel
        '
        BladnummerLabel.AutoSize = True
        BladnummerLabel.Location = New System.Drawing.Point(14, 80)
        BladnummerLabel.Name = "BladnummerLabel"
        BladnummerLabel.Size = New System.Drawing.Size(68, 13)
        BladnummerLabel.TabIndex = 17
        BladnummerLabel.Text = "Bladnummer:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(41, 133)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 18
        DatumLabel.Text = "Datum:"
        '
        'BtnHoofdmenu
        '
        Me.BtnHoofdmenu.AutoSize = True
        Me.BtnHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnHoofdmenu.Location = New System.Drawing.Point(800, 463)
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
        Me.TableAdapterManager.DatumsTableAdapter = Nothing
        Me.TableAdapterManager.GebruikersTableAdapter = Nothing
        Me.TableAdapterManager.StatusTableAdapter = Nothing
        Me.TableAdapterManager.TekeningenlijstTableAdapter = Nothing
        Me.TableAdapterManager.TekeningenTableAdapter = Me.TekeningenTableAdapter
        Me.TableAdapterManager.UpdateOrder = TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verzonden_Tekeningen2TableAdapter = Nothing
        Me.TableAdapterManager.Verzonden_TekeningenTableAdapter = Nothing
        Me.TableAdapterManager.WerkenTableAdapter = Nothing
        '
        'TekeningenTableAdapter
        '
        Me.TekeningenTableAdapter.ClearBeforeFill = True
        '
        'TekeningenBindingSource
        '
        Me.TekeningenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.TekeningenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'FKTekeningenBedrijvenBindingSource
        '
        Me.FKTekeningenBedrijvenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.FKTekeningenBedrijvenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'Dtpstanddatum
        '
        Me.Dtpstanddatum.Location = New System.Drawing.Point(329, 49)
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
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Yellow
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(329, 76)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(571, 344)
        Me.DataGridView1.TabIndex = 2
        '
        'BtnfrmPlanning
        '
        Me.BtnfrmPlanning.AutoSize = True
        Me.BtnfrmPlanning.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnfrmPlanning.Location = New System.Drawing.Point(800, 434)
        Me.BtnfrmPlanning.Name = "BtnfrmPlanning"
        Me.BtnfrmPlanning.Size = New System.Drawing.Size(108, 23)
        Me.BtnfrmPlanning.TabIndex = 3
        Me.BtnfrmPlanning.Text = "Planning"
        Me.BtnfrmPlanning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnfrmPlanning.UseVisualStyleBackColor = False
        '
        'BedrijfsnaamComboBox
        '
        Me.BedrijfsnaamComboBox.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox.FormattingEnabled = True
        Me.BedrijfsnaamComboBox.Location = New System.Drawing.Point(88, 49)
        Me.BedrijfsnaamComboBox.Name = "BedrijfsnaamComboBox"
        Me.BedrijfsnaamComboBox.Size = New System.Drawing.Size(182, 21)
        Me.BedrijfsnaamComboBox.TabIndex = 15
        '
        'NaamComboBox
        '
        Me.NaamComboBox.DataSource = Me.FKTekeningenBedrijvenBindingSource
        Me.NaamComboBox.DisplayMember = "Naam"
        Me.NaamComboBox.FormattingEnabled = True
        Me.NaamComboBox.Location = New System.Drawing.Point(88, 103)
        Me.NaamComboBox.Name = "NaamComboBox"
        Me.NaamComboBox.Size = New System.Drawing.Size(182, 21)
        Me.NaamComboBox.TabIndex = 16
        '
        'BladnummerTextBox
        '
        Me.BladnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKTekeningenBedrijvenBindingSource, "Bladnummer", True))
        Me.BladnummerTextBox.Location = New System.Drawing.Point(88, 77)
        Me.BladnummerTextBox.Name = "BladnummerTextBox"
        Me.BladnummerTextBox.Size = New System.Drawing.Size(182, 20)
        Me.BladnummerTextBox.TabIndex = 18
        '
        'DatumsBindingSource
        '
        Me.DatumsBindingSource.DataMember = "FK_Datums_Tekeningen"
        Me.DatumsBindingSource.DataSource = Me.TekeningenBindingSource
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
        Me.DatumComboBox.Location = New System.Drawing.Point(88, 130)
        Me.DatumComboBox.Name = "DatumComboBox"
        Me.DatumComboBox.Size = New System.Drawing.Size(182, 21)
        Me.DatumComboBox.TabIndex = 19
        '
        'FKDatumsTekeningenBindingSource
        '
        Me.FKDatumsTekeningenBindingSource.DataMember = "FK_Datums_Tekeningen"
        Me.FKDatumsTekeningenBindingSource.DataSource = Me.FKTekeningenBedrijvenBindingSource
        '
        'BinnenkomstLabel
        '
        BinnenkomstLabel.AutoSize = True
        BinnenkomstLabel.Location = New System.Drawing.Point(11, 160)
        BinnenkomstLabel.Name = "BinnenkomstLabel"
        BinnenkomstLabel.Size = New System.Drawing.Size(71, 13)
        BinnenkomstLabel.TabIndex = 19
        BinnenkomstLabel.Text = "Binnenkomst:"
        '
        'BinnenkomstTextBox
        '
        Me.BinnenkomstTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.BinnenkomstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKDatumsTekeningenBindingSource, "Binnenkomst", True))
        Me.BinnenkomstTextBox.Location = New System.Drawing.Point(88, 157)
        Me.BinnenkomstTextBox.Name = "BinnenkomstTextBox"
        Me.BinnenkomstTextBox.ReadOnly = True
        Me.BinnenkomstTextBox.Size = New System.Drawing.Size(182, 20)
        Me.BinnenkomstTextBox.TabIndex = 20
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(920, 498)
        Me.ShapeContainer1.TabIndex = 21
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 317
        Me.LineShape1.X2 = 317
        Me.LineShape1.Y1 = -4
        Me.LineShape1.Y2 = 496
        '
        'frmBinnenkomst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(920, 498)
        Me.Controls.Add(BinnenkomstLabel)
        Me.Controls.Add(Me.BinnenkomstTextBox)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumComboBox)
        Me.Controls.Add(BladnummerLabel)
        Me.Controls.Add(Me.BladnummerTextBox)
        Me.Controls.Add(NaamLabel)
        Me.Controls.Add(Me.NaamComboBox)
        Me.Controls.Add(BedrijfsnaamLabel)
        Me.Controls.Add(Me.BedrijfsnaamComboBox)
        Me.Controls.Add(Me.BtnfrmPlanning)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Dtpstanddatum)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnHoofdmenu)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "frmBinnenkomst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Binnenkomst Tekeningen"
        CType(Me.Docregdata2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Docregdata2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents TableAdapterManager As TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
    Friend WithEvents TekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FKTekeningenBedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dtpstanddatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnfrmPlanning As System.Windows.Forms.Button
    Friend WithEvents BedrijfsnaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BladnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatumsTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter
    Friend WithEvents DatumComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKDatumsTekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BinnenkomstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
