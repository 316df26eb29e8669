<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTekeningen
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
        Me.DocRegData2DataSet = New TESTaddChildrow.Docregdata2DataSet()
        Me.TekeningenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TekeningenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter()
        Me.TekeningenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedrijvenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BedrijvenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter()
        Me.TekVanBedrijvenDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnTekeningenBedrijf = New System.Windows.Forms.Button()
        Me.BtnBedrijven = New System.Windows.Forms.Button()
        Me.Btn_Invoer_Tekeningen = New System.Windows.Forms.Button()
        Me.BtnHoofdmenu = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekeningenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TekVanBedrijvenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DocRegData2DataSet
        '
        Me.DocRegData2DataSet.DataSetName = "DocRegData2DataSet"
        Me.DocRegData2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TekeningenBindingSource
        '
        Me.TekeningenBindingSource.DataMember = "Tekeningen"
        Me.TekeningenBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'TekeningenTableAdapter
        '
        Me.TekeningenTableAdapter.ClearBeforeFill = True
        '
        'TekeningenDataGridView
        '
        Me.TekeningenDataGridView.AllowUserToAddRows = False
        Me.TekeningenDataGridView.AllowUserToDeleteRows = False
        Me.TekeningenDataGridView.AutoGenerateColumns = False
        Me.TekeningenDataGridView.BackgroundColor = System.Drawing.Color.Yellow
        Me.TekeningenDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TekeningenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2})
        Me.TekeningenDataGridView.DataSource = Me.TekeningenBindingSource
        Me.TekeningenDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.TekeningenDataGridView.Name = "TekeningenDataGridView"
        Me.TekeningenDataGridView.ReadOnly = True
        Me.TekeningenDataGridView.Size = New System.Drawing.Size(620, 216)
        Me.TekeningenDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Bladnummer"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Bladnummer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Naam"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Naam"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 250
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
        'TekVanBedrijvenDataGridView
        '
        Me.TekVanBedrijvenDataGridView.AllowUserToAddRows = False
        Me.TekVanBedrijvenDataGridView.AllowUserToDeleteRows = False
        Me.TekVanBedrijvenDataGridView.AutoGenerateColumns = False
        Me.TekVanBedrijvenDataGridView.BackgroundColor = System.Drawing.Color.Yellow
        Me.TekVanBedrijvenDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TekVanBedrijvenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.TekVanBedrijvenDataGridView.DataSource = Me.BedrijvenBindingSource
        Me.TekVanBedrijvenDataGridView.Location = New System.Drawing.Point(12, 271)
        Me.TekVanBedrijvenDataGridView.Name = "TekVanBedrijvenDataGridView"
        Me.TekVanBedrijvenDataGridView.ReadOnly = True
        Me.TekVanBedrijvenDataGridView.Size = New System.Drawing.Size(444, 250)
        Me.TekVanBedrijvenDataGridView.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "BedrijvenID"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Bedrijfsnaam"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Bedrijfsnaam"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 250
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Plaats"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Plaats"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'BtnTekeningenBedrijf
        '
        Me.BtnTekeningenBedrijf.AutoSize = True
        Me.BtnTekeningenBedrijf.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnTekeningenBedrijf.Location = New System.Drawing.Point(478, 271)
        Me.BtnTekeningenBedrijf.Name = "BtnTekeningenBedrijf"
        Me.BtnTekeningenBedrijf.Size = New System.Drawing.Size(154, 42)
        Me.BtnTekeningenBedrijf.TabIndex = 2
        Me.BtnTekeningenBedrijf.Text = "Laat Tekeningen Bedrijf Zien"
        Me.BtnTekeningenBedrijf.UseVisualStyleBackColor = False
        '
        'BtnBedrijven
        '
        Me.BtnBedrijven.AutoSize = True
        Me.BtnBedrijven.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnBedrijven.Location = New System.Drawing.Point(591, 484)
        Me.BtnBedrijven.Name = "BtnBedrijven"
        Me.BtnBedrijven.Size = New System.Drawing.Size(137, 23)
        Me.BtnBedrijven.TabIndex = 4
        Me.BtnBedrijven.Text = "Menu Bedrijven"
        Me.BtnBedrijven.UseVisualStyleBackColor = False
        '
        'Btn_Invoer_Tekeningen
        '
        Me.Btn_Invoer_Tekeningen.AutoSize = True
        Me.Btn_Invoer_Tekeningen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Invoer_Tekeningen.Location = New System.Drawing.Point(591, 455)
        Me.Btn_Invoer_Tekeningen.Name = "Btn_Invoer_Tekeningen"
        Me.Btn_Invoer_Tekeningen.Size = New System.Drawing.Size(137, 23)
        Me.Btn_Invoer_Tekeningen.TabIndex = 3
        Me.Btn_Invoer_Tekeningen.Text = "Menu Invoer Tekeningen"
        Me.Btn_Invoer_Tekeningen.UseVisualStyleBackColor = False
        '
        'BtnHoofdmenu
        '
        Me.BtnHoofdmenu.AutoSize = True
        Me.BtnHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnHoofdmenu.Location = New System.Drawing.Point(591, 513)
        Me.BtnHoofdmenu.Name = "BtnHoofdmenu"
        Me.BtnHoofdmenu.Size = New System.Drawing.Size(137, 23)
        Me.BtnHoofdmenu.TabIndex = 5
        Me.BtnHoofdmenu.Text = "Hoofdmenu"
        Me.BtnHoofdmenu.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(740, 548)
        Me.ShapeContainer1.TabIndex = 7
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -1
        Me.LineShape1.X2 = 748
        Me.LineShape1.Y1 = 251
        Me.LineShape1.Y2 = 251
        '
        'FrmTekeningen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(740, 548)
        Me.Controls.Add(Me.BtnHoofdmenu)
        Me.Controls.Add(Me.Btn_Invoer_Tekeningen)
        Me.Controls.Add(Me.BtnBedrijven)
        Me.Controls.Add(Me.BtnTekeningenBedrijf)
        Me.Controls.Add(Me.TekVanBedrijvenDataGridView)
        Me.Controls.Add(Me.TekeningenDataGridView)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "FrmTekeningen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Tekeningen"
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekeningenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedrijvenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TekVanBedrijvenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DocRegData2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents TekeningenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TekeningenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.TekeningenTableAdapter
    Friend WithEvents TekeningenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedrijvenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedrijvenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.BedrijvenTableAdapter
    Friend WithEvents TekVanBedrijvenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BtnTekeningenBedrijf As System.Windows.Forms.Button
    Friend WithEvents BtnBedrijven As System.Windows.Forms.Button
    Friend WithEvents Btn_Invoer_Tekeningen As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
