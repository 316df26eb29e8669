<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInstellingen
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
        Dim WerknummerLabel As System.Windows.Forms.Label
        Dim WerkomschrijvingLabel As System.Windows.Forms.Label
        Me.BtnFrmHoofdmenu = New System.Windows.Forms.Button
        Me.DocRegData2DataSet = New TESTaddChildrow.Docregdata2DataSet
        Me.GebruikersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GebruikersTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.GebruikersTableAdapter
        Me.TableAdapterManager = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtWerknummer = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtOmschrijving = New System.Windows.Forms.TextBox
        Me.TxtPlaats = New System.Windows.Forms.TextBox
        Me.TxtArchitect = New System.Windows.Forms.TextBox
        Me.TxtConstructeur = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtProjectDirectory = New System.Windows.Forms.TextBox
        Me.ProjectDirectory = New System.Windows.Forms.Label
        Me.BtnDirectoryOpslaan = New System.Windows.Forms.Button
        Me.dlgKiesProjectmap = New System.Windows.Forms.FolderBrowserDialog
        Me.BtnKiesDirectory = New System.Windows.Forms.Button
        Me.WerkenTableAdapter1 = New TESTaddChildrow.Docregdata2DataSetTableAdapters.WerkenTableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        Me.WerkenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WerknummerComboBox = New System.Windows.Forms.ComboBox
        Me.WerkomschrijvingTextBox = New System.Windows.Forms.TextBox
        Me.BtnVerwijderWerk = New System.Windows.Forms.Button
        WerknummerLabel = New System.Windows.Forms.Label
        WerkomschrijvingLabel = New System.Windows.Forms.Label
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GebruikersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WerkenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WerknummerLabel
        '
        WerknummerLabel.AutoSize = True
        WerknummerLabel.Location = New System.Drawing.Point(22, 246)
        WerknummerLabel.Name = "WerknummerLabel"
        WerknummerLabel.Size = New System.Drawing.Size(73, 13)
        WerknummerLabel.TabIndex = 40
        WerknummerLabel.Text = "Werknummer:"
        '
        'WerkomschrijvingLabel
        '
        WerkomschrijvingLabel.AutoSize = True
        WerkomschrijvingLabel.Location = New System.Drawing.Point(1, 273)
        WerkomschrijvingLabel.Name = "WerkomschrijvingLabel"
        WerkomschrijvingLabel.Size = New System.Drawing.Size(94, 13)
        WerkomschrijvingLabel.TabIndex = 41
        WerkomschrijvingLabel.Text = "Werkomschrijving:"
        '
        'BtnFrmHoofdmenu
        '
        Me.BtnFrmHoofdmenu.AutoSize = True
        Me.BtnFrmHoofdmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnFrmHoofdmenu.Location = New System.Drawing.Point(396, 311)
        Me.BtnFrmHoofdmenu.Name = "BtnFrmHoofdmenu"
        Me.BtnFrmHoofdmenu.Size = New System.Drawing.Size(114, 23)
        Me.BtnFrmHoofdmenu.TabIndex = 6
        Me.BtnFrmHoofdmenu.Text = "Hoofdmenu"
        Me.BtnFrmHoofdmenu.UseVisualStyleBackColor = False
        '
        'DocRegData2DataSet
        '
        Me.DocRegData2DataSet.DataSetName = "DocRegData2DataSet"
        Me.DocRegData2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GebruikersBindingSource
        '
        Me.GebruikersBindingSource.DataMember = "Gebruikers"
        Me.GebruikersBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'GebruikersTableAdapter
        '
        Me.GebruikersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BedrijvenTableAdapter = Nothing
        Me.TableAdapterManager.ContactenTableAdapter = Nothing
        Me.TableAdapterManager.DatumsTableAdapter = Nothing
        Me.TableAdapterManager.GebruikersTableAdapter = Me.GebruikersTableAdapter
        Me.TableAdapterManager.StatusTableAdapter = Nothing
        Me.TableAdapterManager.TekeningenlijstTableAdapter = Nothing
        Me.TableAdapterManager.TekeningenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verzonden_TekeningenTableAdapter = Nothing
        Me.TableAdapterManager.WerkenTableAdapter = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Aanmaken nieuw werk:"
        '
        'TxtWerknummer
        '
        Me.TxtWerknummer.Location = New System.Drawing.Point(101, 25)
        Me.TxtWerknummer.Name = "TxtWerknummer"
        Me.TxtWerknummer.Size = New System.Drawing.Size(127, 20)
        Me.TxtWerknummer.TabIndex = 26
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Werknummer:"
        '
        'TxtOmschrijving
        '
        Me.TxtOmschrijving.Location = New System.Drawing.Point(101, 51)
        Me.TxtOmschrijving.Name = "TxtOmschrijving"
        Me.TxtOmschrijving.Size = New System.Drawing.Size(248, 20)
        Me.TxtOmschrijving.TabIndex = 28
        '
        'TxtPlaats
        '
        Me.TxtPlaats.Location = New System.Drawing.Point(101, 77)
        Me.TxtPlaats.Name = "TxtPlaats"
        Me.TxtPlaats.Size = New System.Drawing.Size(248, 20)
        Me.TxtPlaats.TabIndex = 29
        '
        'TxtArchitect
        '
        Me.TxtArchitect.Location = New System.Drawing.Point(101, 103)
        Me.TxtArchitect.Name = "TxtArchitect"
        Me.TxtArchitect.Size = New System.Drawing.Size(248, 20)
        Me.TxtArchitect.TabIndex = 30
        '
        'TxtConstructeur
        '
        Me.TxtConstructeur.Location = New System.Drawing.Point(101, 129)
        Me.TxtConstructeur.Name = "TxtConstructeur"
        Me.TxtConstructeur.Size = New System.Drawing.Size(248, 20)
        Me.TxtConstructeur.TabIndex = 31
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(25, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Omschrijving:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(56, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Plaats:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(43, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Architect:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(25, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Constructeur:"
        '
        'TxtProjectDirectory
        '
        Me.TxtProjectDirectory.Location = New System.Drawing.Point(101, 155)
        Me.TxtProjectDirectory.Name = "TxtProjectDirectory"
        Me.TxtProjectDirectory.Size = New System.Drawing.Size(248, 20)
        Me.TxtProjectDirectory.TabIndex = 36
        '
        'ProjectDirectory
        '
        Me.ProjectDirectory.AutoSize = True
        Me.ProjectDirectory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDirectory.Location = New System.Drawing.Point(12, 158)
        Me.ProjectDirectory.Name = "ProjectDirectory"
        Me.ProjectDirectory.Size = New System.Drawing.Size(83, 13)
        Me.ProjectDirectory.TabIndex = 37
        Me.ProjectDirectory.Text = "Projectdirectory:"
        '
        'BtnDirectoryOpslaan
        '
        Me.BtnDirectoryOpslaan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnDirectoryOpslaan.Location = New System.Drawing.Point(355, 191)
        Me.BtnDirectoryOpslaan.Name = "BtnDirectoryOpslaan"
        Me.BtnDirectoryOpslaan.Size = New System.Drawing.Size(121, 23)
        Me.BtnDirectoryOpslaan.TabIndex = 38
        Me.BtnDirectoryOpslaan.Text = "Project opslaan"
        Me.BtnDirectoryOpslaan.UseVisualStyleBackColor = False
        '
        'dlgKiesProjectmap
        '
        Me.dlgKiesProjectmap.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'BtnKiesDirectory
        '
        Me.BtnKiesDirectory.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnKiesDirectory.Location = New System.Drawing.Point(355, 153)
        Me.BtnKiesDirectory.Name = "BtnKiesDirectory"
        Me.BtnKiesDirectory.Size = New System.Drawing.Size(121, 22)
        Me.BtnKiesDirectory.TabIndex = 39
        Me.BtnKiesDirectory.Text = "Kies Projectdirectory"
        Me.BtnKiesDirectory.UseVisualStyleBackColor = False
        '
        'WerkenTableAdapter1
        '
        Me.WerkenTableAdapter1.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 223)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Verwijderen bestaand werk:"
        '
        'WerkenBindingSource
        '
        Me.WerkenBindingSource.DataMember = "Werken"
        Me.WerkenBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'WerknummerComboBox
        '
        Me.WerknummerComboBox.DataSource = Me.WerkenBindingSource
        Me.WerknummerComboBox.DisplayMember = "Werknummer"
        Me.WerknummerComboBox.FormattingEnabled = True
        Me.WerknummerComboBox.Location = New System.Drawing.Point(101, 243)
        Me.WerknummerComboBox.Name = "WerknummerComboBox"
        Me.WerknummerComboBox.Size = New System.Drawing.Size(127, 21)
        Me.WerknummerComboBox.TabIndex = 41
        '
        'WerkomschrijvingTextBox
        '
        Me.WerkomschrijvingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WerkenBindingSource, "Werkomschrijving", True))
        Me.WerkomschrijvingTextBox.Location = New System.Drawing.Point(101, 270)
        Me.WerkomschrijvingTextBox.Name = "WerkomschrijvingTextBox"
        Me.WerkomschrijvingTextBox.Size = New System.Drawing.Size(248, 20)
        Me.WerkomschrijvingTextBox.TabIndex = 42
        '
        'BtnVerwijderWerk
        '
        Me.BtnVerwijderWerk.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnVerwijderWerk.Location = New System.Drawing.Point(355, 270)
        Me.BtnVerwijderWerk.Name = "BtnVerwijderWerk"
        Me.BtnVerwijderWerk.Size = New System.Drawing.Size(121, 22)
        Me.BtnVerwijderWerk.TabIndex = 43
        Me.BtnVerwijderWerk.Text = "Verwijderen!"
        Me.BtnVerwijderWerk.UseVisualStyleBackColor = False
        '
        'FrmInstellingen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(522, 346)
        Me.Controls.Add(Me.BtnVerwijderWerk)
        Me.Controls.Add(WerkomschrijvingLabel)
        Me.Controls.Add(Me.WerkomschrijvingTextBox)
        Me.Controls.Add(WerknummerLabel)
        Me.Controls.Add(Me.WerknummerComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnKiesDirectory)
        Me.Controls.Add(Me.BtnDirectoryOpslaan)
        Me.Controls.Add(Me.ProjectDirectory)
        Me.Controls.Add(Me.TxtProjectDirectory)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtConstructeur)
        Me.Controls.Add(Me.TxtArchitect)
        Me.Controls.Add(Me.TxtPlaats)
        Me.Controls.Add(Me.TxtOmschrijving)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtWerknummer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnFrmHoofdmenu)
        Me.Name = "FrmInstellingen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Instellingen"
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GebruikersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WerkenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnFrmHoofdmenu As System.Windows.Forms.Button
    Friend WithEvents DocRegData2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents GebruikersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GebruikersTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.GebruikersTableAdapter
    Friend WithEvents TableAdapterManager As TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtWerknummer As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtOmschrijving As System.Windows.Forms.TextBox
    Friend WithEvents TxtPlaats As System.Windows.Forms.TextBox
    Friend WithEvents TxtArchitect As System.Windows.Forms.TextBox
    Friend WithEvents TxtConstructeur As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtProjectDirectory As System.Windows.Forms.TextBox
    Friend WithEvents ProjectDirectory As System.Windows.Forms.Label
    Friend WithEvents BtnDirectoryOpslaan As System.Windows.Forms.Button
    Friend WithEvents dlgKiesProjectmap As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BtnKiesDirectory As System.Windows.Forms.Button
    Friend WithEvents WerkenTableAdapter1 As TESTaddChildrow.Docregdata2DataSetTableAdapters.WerkenTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WerkenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WerknummerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WerkomschrijvingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnVerwijderWerk As System.Windows.Forms.Button
End Class
