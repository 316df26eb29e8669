<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bedrijven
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
        Me.BtnNieuw = New System.Windows.Forms.Button
        Me.BtnWijzigen = New System.Windows.Forms.Button
        Me.BtnVerwijderen = New System.Windows.Forms.Button
        Me.BtnEerste = New System.Windows.Forms.Button
        Me.Btnvorige = New System.Windows.Forms.Button
        Me.BtnVolgende = New System.Windows.Forms.Button
        Me.BtnLaatste = New System.Windows.Forms.Button
        Me.DgrBedrijven = New System.Windows.Forms.DataGridView
        Me.BtnContacten = New System.Windows.Forms.Button
        Me.BtnHoofdmenu = New System.Windows.Forms.Button
        Me.DocRegData2DataSet = New TESTaddChildrow.Docregdata2DataSet
        Me.ContactenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.ContactenTableAdapter
        Me.TxtZoek = New System.Windows.Forms.TextBox
        Me.BtnZoek = New System.Windows.Forms.Button
        Me.BtnPrintBedrijven = New System.Windows.Forms.Button
        CType(Me.DgrBedrijven, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnNieuw
        '
        Me.BtnNieuw.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnNieuw.Location = New System.Drawing.Point(12, 12)
        Me.BtnNieuw.Name = "BtnNieuw"
        Me.BtnNieuw.Size = New System.Drawing.Size(75, 23)
        Me.BtnNieuw.TabIndex = 0
        Me.BtnNieuw.Text = "Nieuw"
        Me.BtnNieuw.UseVisualStyleBackColor = False
        '
        'BtnWijzigen
        '
        Me.BtnWijzigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnWijzigen.Location = New System.Drawing.Point(93, 12)
        Me.BtnWijzigen.Name = "BtnWijzigen"
        Me.BtnWijzigen.Size = New System.Drawing.Size(75, 23)
        Me.BtnWijzigen.TabIndex = 1
        Me.BtnWijzigen.Text = "Wijzigen"
        Me.BtnWijzigen.UseVisualStyleBackColor = False
        '
        'BtnVerwijderen
        '
        Me.BtnVerwijderen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnVerwijderen.Location = New System.Drawing.Point(174, 12)
        Me.BtnVerwijderen.Name = "BtnVerwijderen"
        Me.BtnVerwijderen.Size = New System.Drawing.Size(75, 23)
        Me.BtnVerwijderen.TabIndex = 2
        Me.BtnVerwijderen.Text = "Verwijderen"
        Me.BtnVerwijderen.UseVisualStyleBackColor = False
        '
        'BtnEerste
        '
        Me.BtnEerste.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnEerste.Location = New System.Drawing.Point(700, 12)
        Me.BtnEerste.Name = "BtnEerste"
        Me.BtnEerste.Size = New System.Drawing.Size(54, 23)
        Me.BtnEerste.TabIndex = 3
        Me.BtnEerste.Text = "<<"
        Me.BtnEerste.UseVisualStyleBackColor = False
        '
        'Btnvorige
        '
        Me.Btnvorige.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btnvorige.Location = New System.Drawing.Point(760, 12)
        Me.Btnvorige.Name = "Btnvorige"
        Me.Btnvorige.Size = New System.Drawing.Size(54, 23)
        Me.Btnvorige.TabIndex = 4
        Me.Btnvorige.Text = "<"
        Me.Btnvorige.UseVisualStyleBackColor = False
        '
        'BtnVolgende
        '
        Me.BtnVolgende.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnVolgende.Location = New System.Drawing.Point(820, 12)
        Me.BtnVolgende.Name = "BtnVolgende"
        Me.BtnVolgende.Size = New System.Drawing.Size(54, 23)
        Me.BtnVolgende.TabIndex = 5
        Me.BtnVolgende.Text = ">"
        Me.BtnVolgende.UseVisualStyleBackColor = False
        '
        'BtnLaatste
        '
        Me.BtnLaatste.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnLaatste.Location = New System.Drawing.Point(880, 12)
        Me.BtnLaatste.Name = "BtnLaatste"
        Me.BtnLaatste.Size = New System.Drawing.Size(54, 23)
        Me.BtnLaatste.TabIndex = 6
        Me.BtnLaatste.Text = ">>"
        Me.BtnLaatste.UseVisualStyleBackColor = False
        '
        'DgrBedrijven
        '
        Me.DgrBedrijven.AllowUserToAddRows = False
        Me.DgrBedrijven.AllowUserToDeleteRows = False
        Me.DgrBedrijven.AllowUserToOrderColumns = True
        Me.DgrBedrijven.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgrBedrijven.BackgroundColor = System.Drawing.Color.Yellow
        Me.DgrBedrijven.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgrBedrijven.Location = New System.Drawing.Point(13, 41)
        Me.DgrBedrijven.Name = "DgrBedrijven"
        Me.DgrBedrijven.ReadOnly = True
        Me.DgrBedrijven.Size = New System.Drawing.Size(924, 555)
        Me.DgrBedrijven.TabIndex = 7
        '
        'BtnContacten
        '
        Me.BtnContacten.AutoSize = True
        Me.BtnContacten.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnContacten.Location = New System.Drawing.Point(833, 602)
        Me.BtnContacten.Name = "BtnContacten"
        Me.BtnContacten.Size = New System.Drawing.Size(104, 23)
        Me.BtnContacten.TabIndex = 8
        Me.BtnContacten.Text = "Menu Contacten"
        Me.BtnContacten.UseVisualStyleBackColor = False
        '
        'BtnHoofdmenu
        '
        Me.BtnHoofdmenu.AutoSize = True
        Me.BtnHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnHoofdmenu.Location = New System.Drawing.Point(833, 631)
        Me.BtnHoofdmenu.Name = "BtnHoofdmenu"
        Me.BtnHoofdmenu.Size = New System.Drawing.Size(104, 23)
        Me.BtnHoofdmenu.TabIndex = 9
        Me.BtnHoofdmenu.Text = "Hoofdmenu"
        Me.BtnHoofdmenu.UseVisualStyleBackColor = False
        '
        'DocRegData2DataSet
        '
        Me.DocRegData2DataSet.DataSetName = "DocRegData2DataSet"
        Me.DocRegData2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ContactenBindingSource
        '
        Me.ContactenBindingSource.DataMember = "Contacten"
        Me.ContactenBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'ContactenTableAdapter
        '
        Me.ContactenTableAdapter.ClearBeforeFill = True
        '
        'TxtZoek
        '
        Me.TxtZoek.Location = New System.Drawing.Point(540, 15)
        Me.TxtZoek.Name = "TxtZoek"
        Me.TxtZoek.Size = New System.Drawing.Size(129, 20)
        Me.TxtZoek.TabIndex = 10
        '
        'BtnZoek
        '
        Me.BtnZoek.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnZoek.Location = New System.Drawing.Point(467, 12)
        Me.BtnZoek.Name = "BtnZoek"
        Me.BtnZoek.Size = New System.Drawing.Size(67, 23)
        Me.BtnZoek.TabIndex = 11
        Me.BtnZoek.Text = "Zoek"
        Me.BtnZoek.UseVisualStyleBackColor = False
        '
        'BtnPrintBedrijven
        '
        Me.BtnPrintBedrijven.AutoSize = True
        Me.BtnPrintBedrijven.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnPrintBedrijven.Location = New System.Drawing.Point(307, 12)
        Me.BtnPrintBedrijven.Name = "BtnPrintBedrijven"
        Me.BtnPrintBedrijven.Size = New System.Drawing.Size(94, 23)
        Me.BtnPrintBedrijven.TabIndex = 12
        Me.BtnPrintBedrijven.Text = "Afdrukken Lijst"
        Me.BtnPrintBedrijven.UseVisualStyleBackColor = False
        '
        'Bedrijven
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(946, 666)
        Me.Controls.Add(Me.BtnPrintBedrijven)
        Me.Controls.Add(Me.BtnZoek)
        Me.Controls.Add(Me.TxtZoek)
        Me.Controls.Add(Me.BtnHoofdmenu)
        Me.Controls.Add(Me.BtnContacten)
        Me.Controls.Add(Me.DgrBedrijven)
        Me.Controls.Add(Me.BtnLaatste)
        Me.Controls.Add(Me.BtnVolgende)
        Me.Controls.Add(Me.Btnvorige)
        Me.Controls.Add(Me.BtnEerste)
        Me.Controls.Add(Me.BtnVerwijderen)
        Me.Controls.Add(Me.BtnWijzigen)
        Me.Controls.Add(Me.BtnNieuw)
        Me.Name = "Bedrijven"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Bedrijven"
        CType(Me.DgrBedrijven, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnNieuw As System.Windows.Forms.Button
    Friend WithEvents BtnWijzigen As System.Windows.Forms.Button
    Friend WithEvents BtnVerwijderen As System.Windows.Forms.Button
    Friend WithEvents BtnEerste As System.Windows.Forms.Button
    Friend WithEvents Btnvorige As System.Windows.Forms.Button
    Friend WithEvents BtnVolgende As System.Windows.Forms.Button
    Friend WithEvents BtnLaatste As System.Windows.Forms.Button
    Friend WithEvents DgrBedrijven As System.Windows.Forms.DataGridView
    Friend WithEvents BtnContacten As System.Windows.Forms.Button
    Friend WithEvents BtnHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents DocRegData2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents ContactenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.ContactenTableAdapter
    Friend WithEvents TxtZoek As System.Windows.Forms.TextBox
    Friend WithEvents BtnZoek As System.Windows.Forms.Button
    Friend WithEvents BtnPrintBedrijven As System.Windows.Forms.Button
End Class
