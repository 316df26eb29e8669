<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerzondenTekeningen2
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
        Dim StatusNaamLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim NaamLabel As System.Windows.Forms.Label
        Dim BladnummerLabel As System.Windows.Forms.Label
        Dim BedrijfsnaamLabel1 As System.Windows.Forms.Label
        Me.DgrVerzondenTekeningen = New System.Windows.Forms.DataGridView()
        Me.BtnFrmHoofdmenu = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BedrijfsnaamComboBox = New System.Windows.Forms.ComboBox()
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Docregdata2DataSet = New TESTaddChildrow.Docregdata2DataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnVerzondenNaar = New System.Windows.Forms.Button()
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter()
        Me.BtnOntvangenBedrijven = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager()
        Me.DatumsTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter()
        Me.StatusTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter()
        Me.TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter()
        Me.BedrijfsnaamComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NaamComboBox = New System.Windows.Forms.ComboBox()
        Me.FKTekeningenBedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BladnummerTextBox = New System.Windows.Forms.TextBox()
        Me.DatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumComboBox = New System.Windows.Forms.ComboBox()
        Me.FKDatumsTekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusNaamComboBox = New System.Windows.Forms.ComboBox()
        Me.FKStatusDatumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        StatusNaamLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        NaamLabel = New System.Windows.Forms.Label()
        BladnummerLabel = New System.Windows.Forms.Label()
        BedrijfsnaamLabel1 = New System.Windows.Forms.Label()
        CType(Me.DgrVerzondenTekeningen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Docregdata2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKStatusDatumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusNaamLabel
        '
        StatusNaamLabel.AutoSize = True
        StatusNaamLabel.Location = New System.Drawing.Point(71, 484)
        StatusNaamLabel.Name = "StatusNaamLabel"
        StatusNaamLabel.Size = New System.Drawing.Size(40, 13)
        StatusNaamLabel.TabIndex = 38
        StatusNaamLabel.Text = "Status:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(71, 457)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 37
        DatumLabel.Text = "Datum:"
        '
        'NaamLabel
        '
        NaamLabel.AutoSize = True
        NaamLabel.Location = New System.Drawing.Point(26, 431)
        NaamLabel.Name = "NaamLabel"
        NaamLabel.Size = New System.Drawing.Size(86, 13)
        NaamLabel.TabIndex = 36
        NaamLabel.Text = "Naam Tekening:"
        '
        'BladnummerLabel
        '
        BladnummerLabel.AutoSize = True
        BladnummerLabel.Location = New System.Drawing.Point(44, 404)
        BladnummerLabel.Name = "BladnummerLabel"
        BladnummerLabel.Size = New System.Drawing.Size(68, 13)
        BladnummerLabel.TabIndex = 35
        BladnummerLabel.Text = "Bladnummer:"
        '
        'BedrijfsnaamLabel1
        '
        BedrijfsnaamLabel1.AutoSize = True
        BedrijfsnaamLabel1.Location = New System.Drawing.Point(43, 378)
        BedrijfsnaamLabel1.Name = "BedrijfsnaamLabel1"
        BedrijfsnaamLabel1.Size = New System.Drawing.Size(70, 13)
        BedrijfsnaamLabel1.TabIndex = 33
        BedrijfsnaamLabel1.Text = "Bedrijfsnaam:"
        '
        'DgrVerzondenTekeningen
        '
        Me.DgrVerzondenTekeningen.AllowUserToAddRows = False
        Me.DgrVerzondenTekeningen.AllowUserToDeleteRows = False
        Me.DgrVerzondenTekeningen.AllowUserToOrderColumns = True
        Me.DgrVerzondenTekeningen.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DgrVerzondenTekeningen.BackgroundColor = System.Drawing.Color.Yellow
        Me.DgrVerzondenTekeningen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgrVerzondenTekeningen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgrVerzondenTekeningen.Location = New System.Drawing.Point(12, 12)
        Me.DgrVerzondenTekeningen.Name = "DgrVerzondenTekeningen"
        Me.DgrVerzondenTekeningen.ReadOnly = True
        Me.DgrVerzondenTekeningen.Size = New System.Drawing.Size(842, 318)
        Me.DgrVerzondenTekeningen.TabIndex = 0
        '
        'BtnFrmHoofdmenu
        '
        Me.BtnFrmHoofdmenu.AutoSize = True
        Me.BtnFrmHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnFrmHoofdmenu.Location = New System.Drawing.Point(783, 482)
        Me.BtnFrmHoofdmenu.Name = "BtnFrmHoofdmenu"
        Me.BtnFrmHoofdmenu.Size = New System.Drawing.Size(79, 23)
        Me.BtnFrmHoofdmenu.TabIndex = 11
        Me.BtnFrmHoofdmenu.Text = "Hoofdmenu"
        Me.BtnFrmHoofdmenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFrmHoofdmenu.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(579, 333)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(275, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Dubbel klik snel op verzendbrief om te openen!"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(500, 374)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(237, 17)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Naar Bedrijf Verzonden tekeningen:"
        '
        'BedrijfsnaamComboBox
        '
        Me.BedrijfsnaamComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BedrijfsnaamComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BedrijfsnaamComboBox.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox.FormattingEnabled = True
        Me.BedrijfsnaamComboBox.Location = New System.Drawing.Point(567, 407)
        Me.BedrijfsnaamComboBox.Name = "BedrijfsnaamComboBox"
        Me.BedrijfsnaamComboBox.Size = New System.Drawing.Size(153, 21)
        Me.BedrijfsnaamComboBox.TabIndex = 28
        Me.BedrijfsnaamComboBox.ValueMember = "BedrijvenID"
        '
        'BedrijvenBindingSource
        '
        Me.BedrijvenBindingSource.DataMember = "Bedrijven"
        Me.BedrijvenBindingSource.DataSource = Me.Docregdata2DataSet
        '
        'Docregdata2DataSet
        '
        Me.Docregdata2DataSet.DataSetName = "Docregdata2DataSet"
        Me.Docregdata2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(500, 410)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Bedrijven:"
        '
        'BtnVerzondenNaar
        '
        Me.BtnVerzondenNaar.AutoSize = True
        Me.BtnVerzondenNaar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnVerzondenNaar.Location = New System.Drawing.Point(568, 450)
        Me.BtnVerzondenNaar.Name = "BtnVerzondenNaar"
        Me.BtnVerzondenNaar.Size = New System.Drawing.Size(152, 36)
        Me.BtnVerzondenNaar.TabIndex = 29
        Me.BtnVerzondenNaar.Text = "Tekeningen Verzonden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "naar Bedrijf"
        Me.BtnVerzondenNaar.UseVisualStyleBackColor = False
        '
        'BedrijvenTableAdapter
        '
        Me.BedrijvenTableAdapter.ClearBeforeFill = True
        '
        'BtnOntvangenBedrijven
        '
        Me.BtnOntvangenBedrijven.AutoSize = True
        Me.BtnOntvangenBedrijven.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnOntvangenBedrijven.Location = New System.Drawing.Point(297, 450)
        Me.BtnOntvangenBedrijven.Name = "BtnOntvangenBedrijven"
        Me.BtnOntvangenBedrijven.Size = New System.Drawing.Size(152, 36)
        Me.BtnOntvangenBedrijven.TabIndex = 34
        Me.BtnOntvangenBedrijven.Text = "Ontvangen bedrijven"
        Me.BtnOntvangenBedrijven.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 351)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 17)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Tekening verzonden naar:"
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
        'BedrijfsnaamComboBox1
        '
        Me.BedrijfsnaamComboBox1.DataSource = Me.BedrijvenBindingSource
        Me.BedrijfsnaamComboBox1.DisplayMember = "Bedrijfsnaam"
        Me.BedrijfsnaamComboBox1.FormattingEnabled = True
        Me.BedrijfsnaamComboBox1.Location = New System.Drawing.Point(119, 375)
        Me.BedrijfsnaamComboBox1.Name = "BedrijfsnaamComboBox1"
        Me.BedrijfsnaamComboBox1.Size = New System.Drawing.Size(168, 21)
        Me.BedrijfsnaamComboBox1.TabIndex = 40
        Me.BedrijfsnaamComboBox1.ValueMember = "BedrijvenID"
        '
        'TekeningenBindingSource
        '
        Me.TekeningenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.TekeningenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'NaamComboBox
        '
        Me.NaamComboBox.DataSource = Me.FKTekeningenBedrijvenBindingSource
        Me.NaamComboBox.DisplayMember = "Naam"
        Me.NaamComboBox.FormattingEnabled = True
        Me.NaamComboBox.Location = New System.Drawing.Point(119, 428)
        Me.NaamComboBox.Name = "NaamComboBox"
        Me.NaamComboBox.Size = New System.Drawing.Size(169, 21)
        Me.NaamComboBox.TabIndex = 41
        Me.NaamComboBox.ValueMember = "TekeningID"
        '
        'FKTekeningenBedrijvenBindingSource
        '
        Me.FKTekeningenBedrijvenBindingSource.DataSource = Me.BedrijvenBindingSource
        Me.FKTekeningenBedrijvenBindingSource.DataMember = "FK_Tekeningen_Bedrijven"
        '
        'BladnummerTextBox
        '
        Me.BladnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKTekeningenBedrijvenBindingSource, "Bladnummer", True))
        Me.BladnummerTextBox.Location = New System.Drawing.Point(119, 401)
        Me.BladnummerTextBox.Name = "BladnummerTextBox"
        Me.BladnummerTextBox.Size = New System.Drawing.Size(168, 20)
        Me.BladnummerTextBox.TabIndex = 42
        '
        'DatumsBindingSource
        '
        Me.DatumsBindingSource.DataSource = Me.FKTekeningenBedrijvenBindingSource
        Me.DatumsBindingSource.DataMember = "FK_Datums_Tekeningen"
        '
        'DatumComboBox
        '
        Me.DatumComboBox.DataSource = Me.FKDatumsTekeningenBindingSource
        Me.DatumComboBox.DisplayMember = "Datum"
        Me.DatumComboBox.FormattingEnabled = True
        Me.DatumComboBox.Location = New System.Drawing.Point(119, 454)
        Me.DatumComboBox.Name = "DatumComboBox"
        Me.DatumComboBox.Size = New System.Drawing.Size(168, 21)
        Me.DatumComboBox.TabIndex = 43
        Me.DatumComboBox.ValueMember = "DatumID"
        '
        'FKDatumsTekeningenBindingSource
        '
        Me.FKDatumsTekeningenBindingSource.DataSource = Me.FKTekeningenBedrijvenBindingSource
        Me.FKDatumsTekeningenBindingSource.DataMember = "FK_Datums_Tekeningen"
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataSource = Me.FKDatumsTekeningenBindingSource
        Me.StatusBindingSource.DataMember = "FK_Status_Datums"
        '
        'StatusNaamComboBox
        '
        Me.StatusNaamComboBox.DataSource = Me.FKStatusDatumsBindingSource
        Me.StatusNaamComboBox.DisplayMember = "StatusNaam"
        Me.StatusNaamComboBox.FormattingEnabled = True
        Me.StatusNaamComboBox.Location = New System.Drawing.Point(119, 481)
        Me.StatusNaamComboBox.Name = "StatusNaamComboBox"
        Me.StatusNaamComboBox.Size = New System.Drawing.Size(168, 21)
        Me.StatusNaamComboBox.TabIndex = 44
        Me.StatusNaamComboBox.ValueMember = "StatusID"
        '
        'FKStatusDatumsBindingSource
        '
        Me.FKStatusDatumsBindingSource.DataSource = Me.FKDatumsTekeningenBindingSource
        Me.FKStatusDatumsBindingSource.DataMember = "FK_Status_Datums"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(874, 517)
        Me.ShapeContainer1.TabIndex = 45
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -3
        Me.LineShape1.X2 = 877
        Me.LineShape1.Y1 = 346
        Me.LineShape1.Y2 = 346
        '
        'VerzondenTekeningen2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(874, 517)
        Me.Controls.Add(Me.StatusNaamComboBox)
        Me.Controls.Add(Me.DatumComboBox)
        Me.Controls.Add(Me.BladnummerTextBox)
        Me.Controls.Add(Me.NaamComboBox)
        Me.Controls.Add(Me.BedrijfsnaamComboBox1)
        Me.Controls.Add(Me.BtnOntvangenBedrijven)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(StatusNaamLabel)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(NaamLabel)
        Me.Controls.Add(BladnummerLabel)
        Me.Controls.Add(BedrijfsnaamLabel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BedrijfsnaamComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnVerzondenNaar)
        Me.Controls.Add(Me.BtnFrmHoofdmenu)
        Me.Controls.Add(Me.DgrVerzondenTekeningen)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "VerzondenTekeningen2"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verzonden Tekeningen2"
        CType(Me.DgrVerzondenTekeningen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Docregdata2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTekeningenBedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKDatumsTekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKStatusDatumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DgrVerzondenTekeningen As System.Windows.Forms.DataGridView
    Friend WithEvents BtnFrmHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BedrijfsnaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnVerzondenNaar As System.Windows.Forms.Button
    Friend WithEvents Docregdata2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents BtnOntvangenBedrijven As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableAdapterManager As TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
    Friend WithEvents BedrijfsnaamComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DatumsTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.DatumsTableAdapter
    Friend WithEvents FKTekeningenBedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BladnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.StatusTableAdapter
    Friend WithEvents DatumComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKDatumsTekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusNaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKStatusDatumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
