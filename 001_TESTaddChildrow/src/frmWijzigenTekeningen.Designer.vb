<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWijzigenTekeningen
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
        Dim BladnummerLabel As System.Windows.Forms.Label
        Dim NaamLabel As System.Windows.Forms.Label
        Dim TekenkastnrLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim StatusNaamLabel As System.Windows.Forms.Label
        Me.BtnHoofdmenu = New System.Windows.Forms.Button()
        Me.Docregdata2DataSet = New TESTaddChildrow.Docregdata2DataSet()
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter()
        Me.TableAdapterManager = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager()
        Me.DatumsTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter()
        Me.StatusTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter()
        Me.TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter()
        Me.BedrijfsnaamComboBox = New System.Windows.Forms.ComboBox()
        Me.TekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BladnummerTextBox = New System.Windows.Forms.TextBox()
        Me.NaamComboBox = New System.Windows.Forms.ComboBox()
        Me.FKTekeningenBedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TekenkastnrTextBox = New System.Windows.Forms.TextBox()
        Me.DatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumComboBox = New System.Windows.Forms.ComboBox()
        Me.FKDatumsTekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusNaamComboBox = New System.Windows.Forms.ComboBox()
        Me.FKStatusDatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnWijzigGegevens = New System.Windows.Forms.Button()
        Me.TxtwijzBladnummer = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TxtWijzNaam = New System.Windows.Forms.TextBox()
        Me.TxtWijzKastnr = New System.Windows.Forms.TextBox()
        Me.CmdWijzStatus = New System.Windows.Forms.ComboBox()
        Me.TxtWijzDatum = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        BedrijfsnaamLabel = New System.Windows.Forms.Label()
        BladnummerLabel = New System.Windows.Forms.Label()
        NaamLabel = New System.Windows.Forms.Label()
        TekenkastnrLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        StatusNaamLabel = New System.Windows.Forms.Label()
        CType(Me.Docregdata2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKStatusDatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BedrijfsnaamLabel
        '
        BedrijfsnaamLabel.AutoSize = True
        BedrijfsnaamLabel.Location = New System.Drawing.Point(21, 53)
        BedrijfsnaamLabel.Name = "BedrijfsnaamLabel"
        BedrijfsnaamLabel.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel.TabIndex = 7
        BedrijfsnaamLabel.Text = "Bedrijfsnaam:"
        '
        'BladnummerLabel
        '
        BladnummerLabel.AutoSize = True
        BladnummerLabel.Location = New System.Drawing.Point(23, 80)
        BladnummerLabel.Name = "BladnummerLabel"
        BladnummerLabel.Size = New System.Drawing.Size(68, 13)
        BladnummerLabel.TabIndex = 8
        BladnummerLabel.Text = "Bladnummer:"
        '
        'NaamLabel
        '
        NaamLabel.AutoSize = True
        NaamLabel.Location = New System.Drawing.Point(53, 106)
        NaamLabel.Name = "NaamLabel"
        NaamLabel.Size = New System.Drawing.Size(38, 13)
        NaamLabel.TabIndex = 9
        NaamLabel.Text = "Naam:"
        '
        'TekenkastnrLabel
        '
        TekenkastnrLabel.AutoSize = True
        TekenkastnrLabel.Location = New System.Drawing.Point(21, 133)
        TekenkastnrLabel.Name = "TekenkastnrLabel"
        TekenkastnrLabel.Size = New System.Drawing.Size(70, 13)
        TekenkastnrLabel.TabIndex = 10
        TekenkastnrLabel.Text = "Tekenkastnr:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(50, 159)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 11
        DatumLabel.Text = "Datum:"
        '
        'StatusNaamLabel
        '
        StatusNaamLabel.AutoSize = True
        StatusNaamLabel.Location = New System.Drawing.Point(50, 186)
        StatusNaamLabel.Name = "StatusNaamLabel"
        StatusNaamLabel.Size = New System.Drawing.Size(40, 13)
        StatusNaamLabel.TabIndex = 12
        StatusNaamLabel.Text = "Status:"
        '
        'BtnHoofdmenu
        '
        Me.BtnHoofdmenu.AutoSize = True
        Me.BtnHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnHoofdmenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHoofdmenu.Location = New System.Drawing.Point(428, 284)
        Me.BtnHoofdmenu.Name = "BtnHoofdmenu"
        Me.BtnHoofdmenu.Size = New System.Drawing.Size(110, 23)
        Me.BtnHoofdmenu.TabIndex = 12
        Me.BtnHoofdmenu.Text = "Hoofdmenu"
        Me.BtnHoofdmenu.UseVisualStyleBackColor = False
        '
        'Docregdata2DataSet
        '
        Me.Docregdata2DataSet.DataSetName = "Docregdata2DataSet"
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
        Me.TableAdapterManager.Verzonden_Tekeningen2TableAdapter = Nothing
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
        Me.BedrijfsnaamComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BedrijfsnaamComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BedrijfsnaamComboBox.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox.FormattingEnabled = True
        Me.BedrijfsnaamComboBox.Location = New System.Drawing.Point(97, 50)
        Me.BedrijfsnaamComboBox.Name = "BedrijfsnaamComboBox"
        Me.BedrijfsnaamComboBox.Size = New System.Drawing.Size(168, 21)
        Me.BedrijfsnaamComboBox.TabIndex = 0
        Me.BedrijfsnaamComboBox.ValueMember = "BedrijvenID"
        '
        'TekeningenBindingSource
        '
        Me.TekeningenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.TekeningenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'BladnummerTextBox
        '
        Me.BladnummerTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.BladnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKTekeningenBedrijvenBindingSource, "Bladnummer", True))
        Me.BladnummerTextBox.Location = New System.Drawing.Point(97, 77)
        Me.BladnummerTextBox.Name = "BladnummerTextBox"
        Me.BladnummerTextBox.ReadOnly = True
        Me.BladnummerTextBox.Size = New System.Drawing.Size(168, 20)
        Me.BladnummerTextBox.TabIndex = 1
        '
        'NaamComboBox
        '
        Me.NaamComboBox.DataSource = Me.FKTekeningenBedrijvenBindingSource
        Me.NaamComboBox.DisplayMember = "Naam"
        Me.NaamComboBox.FormattingEnabled = True
        Me.NaamComboBox.Location = New System.Drawing.Point(97, 103)
        Me.NaamComboBox.Name = "NaamComboBox"
        Me.NaamComboBox.Size = New System.Drawing.Size(168, 21)
        Me.NaamComboBox.TabIndex = 2
        Me.NaamComboBox.ValueMember = "TekeningID"
        '
        'FKTekeningenBedrijvenBindingSource
        '
        Me.FKTekeningenBedrijvenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.FKTekeningenBedrijvenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'TekenkastnrTextBox
        '
        Me.TekenkastnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKTekeningenBedrijvenBindingSource, "Tekenkastnr", True))
        Me.TekenkastnrTextBox.Location = New System.Drawing.Point(97, 130)
        Me.TekenkastnrTextBox.Name = "TekenkastnrTextBox"
        Me.TekenkastnrTextBox.Size = New System.Drawing.Size(168, 20)
        Me.TekenkastnrTextBox.TabIndex = 3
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
        Me.DatumComboBox.Location = New System.Drawing.Point(97, 156)
        Me.DatumComboBox.Name = "DatumComboBox"
        Me.DatumComboBox.Size = New System.Drawing.Size(168, 21)
        Me.DatumComboBox.TabIndex = 4
        Me.DatumComboBox.ValueMember = "DatumID"
        '
        'FKDatumsTekeningenBindingSource
        '
        Me.FKDatumsTekeningenBindingSource.DataMember = "FK_Datums_Tekeningen"
        Me.FKDatumsTekeningenBindingSource.DataSource = Me.FKTekeningenBedrijvenBindingSource
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "FK_Status_Datums"
        Me.StatusBindingSource.DataSource = Me.DatumsBindingSource
        '
        'StatusNaamComboBox
        '
        Me.StatusNaamComboBox.DataSource = Me.FKStatusDatumsBindingSource
        Me.StatusNaamComboBox.DisplayMember = "StatusNaam"
        Me.StatusNaamComboBox.FormattingEnabled = True
        Me.StatusNaamComboBox.Location = New System.Drawing.Point(97, 183)
        Me.StatusNaamComboBox.Name = "StatusNaamComboBox"
        Me.StatusNaamComboBox.Size = New System.Drawing.Size(168, 21)
        Me.StatusNaamComboBox.TabIndex = 5
        Me.StatusNaamComboBox.ValueMember = "StatusID"
        '
        'FKStatusDatumsBindingSource
        '
        Me.FKStatusDatumsBindingSource.DataMember = "FK_Status_Datums"
        Me.FKStatusDatumsBindingSource.DataSource = Me.FKDatumsTekeningenBindingSource
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Selecteer te wijzigen tekening:"
        '
        'BtnWijzigGegevens
        '
        Me.BtnWijzigGegevens.AutoSize = True
        Me.BtnWijzigGegevens.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnWijzigGegevens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWijzigGegevens.Location = New System.Drawing.Point(314, 221)
        Me.BtnWijzigGegevens.Name = "BtnWijzigGegevens"
        Me.BtnWijzigGegevens.Size = New System.Drawing.Size(135, 23)
        Me.BtnWijzigGegevens.TabIndex = 11
        Me.BtnWijzigGegevens.Text = "Wijzig gegevens!!"
        Me.BtnWijzigGegevens.UseVisualStyleBackColor = False
        '
        'TxtwijzBladnummer
        '
        Me.TxtwijzBladnummer.Location = New System.Drawing.Point(303, 77)
        Me.TxtwijzBladnummer.Name = "TxtwijzBladnummer"
        Me.TxtwijzBladnummer.Size = New System.Drawing.Size(146, 20)
        Me.TxtwijzBladnummer.TabIndex = 6
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(550, 319)
        Me.ShapeContainer1.TabIndex = 18
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 288
        Me.LineShape1.X2 = 288
        Me.LineShape1.Y1 = -9
        Me.LineShape1.Y2 = 345
        '
        'TxtWijzNaam
        '
        Me.TxtWijzNaam.Location = New System.Drawing.Point(303, 103)
        Me.TxtWijzNaam.Name = "TxtWijzNaam"
        Me.TxtWijzNaam.Size = New System.Drawing.Size(146, 20)
        Me.TxtWijzNaam.TabIndex = 7
        '
        'TxtWijzKastnr
        '
        Me.TxtWijzKastnr.Location = New System.Drawing.Point(303, 130)
        Me.TxtWijzKastnr.Name = "TxtWijzKastnr"
        Me.TxtWijzKastnr.Size = New System.Drawing.Size(146, 20)
        Me.TxtWijzKastnr.TabIndex = 8
        '
        'CmdWijzStatus
        '
        Me.CmdWijzStatus.FormattingEnabled = True
        Me.CmdWijzStatus.Items.AddRange(New Object() {"Voorlopig", "Voor Uitvoering", "Definitief", "Vervallen"})
        Me.CmdWijzStatus.Location = New System.Drawing.Point(303, 183)
        Me.CmdWijzStatus.Name = "CmdWijzStatus"
        Me.CmdWijzStatus.Size = New System.Drawing.Size(146, 21)
        Me.CmdWijzStatus.TabIndex = 10
        '
        'TxtWijzDatum
        '
        Me.TxtWijzDatum.Location = New System.Drawing.Point(303, 157)
        Me.TxtWijzDatum.Name = "TxtWijzDatum"
        Me.TxtWijzDatum.Size = New System.Drawing.Size(146, 20)
        Me.TxtWijzDatum.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(456, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "dd-mm-yyyy"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(311, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 30)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Wijzig alleen bij eerder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "foutieve invoer!!!"
        '
        'frmWijzigenTekeningen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(550, 319)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtWijzDatum)
        Me.Controls.Add(Me.CmdWijzStatus)
        Me.Controls.Add(Me.TxtWijzKastnr)
        Me.Controls.Add(Me.TxtWijzNaam)
        Me.Controls.Add(Me.TxtwijzBladnummer)
        Me.Controls.Add(Me.BtnWijzigGegevens)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(StatusNaamLabel)
        Me.Controls.Add(Me.StatusNaamComboBox)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumComboBox)
        Me.Controls.Add(TekenkastnrLabel)
        Me.Controls.Add(Me.TekenkastnrTextBox)
        Me.Controls.Add(NaamLabel)
        Me.Controls.Add(Me.NaamComboBox)
        Me.Controls.Add(BladnummerLabel)
        Me.Controls.Add(Me.BladnummerTextBox)
        Me.Controls.Add(BedrijfsnaamLabel)
        Me.Controls.Add(Me.BedrijfsnaamComboBox)
        Me.Controls.Add(Me.BtnHoofdmenu)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "frmWijzigenTekeningen"
        Me.Text = "Menu Wijzigen Tekeningen"
        CType(Me.Docregdata2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKStatusDatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents Docregdata2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents TableAdapterManager As TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
    Friend WithEvents BedrijfsnaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatumsTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter
    Friend WithEvents BladnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TekenkastnrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter
    Friend WithEvents DatumComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusNaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKTekeningenBedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FKStatusDatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnWijzigGegevens As System.Windows.Forms.Button
    Friend WithEvents TxtwijzBladnummer As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TxtWijzNaam As System.Windows.Forms.TextBox
    Friend WithEvents TxtWijzKastnr As System.Windows.Forms.TextBox
    Friend WithEvents CmdWijzStatus As System.Windows.Forms.ComboBox
    Friend WithEvents FKDatumsTekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TxtWijzDatum As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
