<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInlogscherm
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
        Dim E_mailLabel As System.Windows.Forms.Label
        Dim FunctieLabel As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnLogin = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtwachtwoord = New System.Windows.Forms.MaskedTextBox()
        Me.DocRegData2DataSet = New TESTaddChildrow.Docregdata2DataSet()
        Me.GebruikersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GebruikersTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.GebruikersTableAdapter()
        Me.GebruikersnaamComboBox = New System.Windows.Forms.ComboBox()
        Me.WerkenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WerkenTableAdapter = New TESTaddChildrow.Docregdata2DataSetTableAdapters.WerkenTableAdapter()
        Me.TableAdapterManager = New TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager()
        Me.CmbWerknummer = New System.Windows.Forms.ComboBox()
        Me.E_mailTextBox = New System.Windows.Forms.TextBox()
        Me.FunctieTextBox = New System.Windows.Forms.TextBox()
        Me.PlaatsTextBox = New System.Windows.Forms.TextBox()
        Me.ArchitectTextBox = New System.Windows.Forms.TextBox()
        Me.ConstructeurTextBox = New System.Windows.Forms.TextBox()
        Me.txtProjectdir = New System.Windows.Forms.TextBox()
        Me.WerkomschrijvingTextBox = New System.Windows.Forms.TextBox()
        E_mailLabel = New System.Windows.Forms.Label()
        FunctieLabel = New System.Windows.Forms.Label()
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GebruikersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WerkenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'E_mailLabel
        '
        E_mailLabel.AutoSize = True
        E_mailLabel.Location = New System.Drawing.Point(12, 143)
        E_mailLabel.Name = "E_mailLabel"
        E_mailLabel.Size = New System.Drawing.Size(38, 13)
        E_mailLabel.TabIndex = 12
        E_mailLabel.Text = "E-mail:"
        '
        'FunctieLabel
        '
        FunctieLabel.AutoSize = True
        FunctieLabel.Location = New System.Drawing.Point(12, 185)
        FunctieLabel.Name = "FunctieLabel"
        FunctieLabel.Size = New System.Drawing.Size(45, 13)
        FunctieLabel.TabIndex = 13
        FunctieLabel.Text = "Functie:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 26)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Voer je login-naam en wachtwoord in," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kies te" & _
            "vens het werknummer:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Login-naam:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Wachtwoord:"
        '
        'BtnLogin
        '
        Me.BtnLogin.Location = New System.Drawing.Point(317, 419)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(75, 23)
        Me.BtnLogin.TabIndex = 3
        Me.BtnLogin.Text = "Inloggen"
        Me.BtnLogin.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 239)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Selecteer werknummer:"
        '
        'txtwachtwoord
        '
        Me.txtwachtwoord.Location = New System.Drawing.Point(15, 115)
        Me.txtwachtwoord.Name = "txtwachtwoord"
        Me.txtwachtwoord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtwachtwoord.Size = New System.Drawing.Size(154, 20)
        Me.txtwachtwoord.TabIndex = 1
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
        'GebruikersnaamComboBox
        '
        Me.GebruikersnaamComboBox.DataSource = Me.GebruikersBindingSource
        Me.GebruikersnaamComboBox.DisplayMember = "Gebruikersnaam"
        Me.GebruikersnaamComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GebruikersnaamComboBox.FormattingEnabled = True
        Me.GebruikersnaamComboBox.Location = New System.Drawing.Point(15, 74)
        Me.GebruikersnaamComboBox.Name = "GebruikersnaamComboBox"
        Me.GebruikersnaamComboBox.Size = New System.Drawing.Size(154, 21)
        Me.GebruikersnaamComboBox.TabIndex = 0
        Me.GebruikersnaamComboBox.ValueMember = "Gebruikersnaam"
        '
        'WerkenBindingSource
        '
        Me.WerkenBindingSource.DataMember = "Werken"
        Me.WerkenBindingSource.DataSource = Me.DocRegData2DataSet
        '
        'WerkenTableAdapter
        '
        Me.WerkenTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.WerkenTableAdapter = Me.WerkenTableAdapter
        '
        'CmbWerknummer
        '
        Me.CmbWerknummer.DataSource = Me.WerkenBindingSource
        Me.CmbWerknummer.DisplayMember = "Werknummer"
        Me.CmbWerknummer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbWerknummer.FormattingEnabled = True
        Me.CmbWerknummer.Location = New System.Drawing.Point(15, 255)
        Me.CmbWerknummer.Name = "CmbWerknummer"
        Me.CmbWerknummer.Size = New System.Drawing.Size(136, 21)
        Me.CmbWerknummer.TabIndex = 2
        Me.CmbWerknummer.ValueMember = "Werknummer"
        '
        'E_mailTextBox
        '
        Me.E_mailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GebruikersBindingSource, "E-mail", True))
        Me.E_mailTextBox.Location = New System.Drawing.Point(15, 159)
        Me.E_mailTextBox.Name = "E_mailTextBox"
        Me.E_mailTextBox.ReadOnly = True
        Me.E_mailTextBox.Size = New System.Drawing.Size(154, 20)
        Me.E_mailTextBox.TabIndex = 13
        '
        'FunctieTextBox
        '
        Me.FunctieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GebruikersBindingSource, "Functie", True))
        Me.FunctieTextBox.Location = New System.Drawing.Point(15, 201)
        Me.FunctieTextBox.Name = "FunctieTextBox"
        Me.FunctieTextBox.ReadOnly = True
        Me.FunctieTextBox.Size = New System.Drawing.Size(154, 20)
        Me.FunctieTextBox.TabIndex = 14
        '
        'PlaatsTextBox
        '
        Me.PlaatsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WerkenBindingSource, "Plaats", True))
        Me.PlaatsTextBox.Location = New System.Drawing.Point(15, 308)
        Me.PlaatsTextBox.Name = "PlaatsTextBox"
        Me.PlaatsTextBox.ReadOnly = True
        Me.PlaatsTextBox.Size = New System.Drawing.Size(377, 20)
        Me.PlaatsTextBox.TabIndex = 15
        '
        'ArchitectTextBox
        '
        Me.ArchitectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WerkenBindingSource, "Architect", True))
        Me.ArchitectTextBox.Location = New System.Drawing.Point(15, 334)
        Me.ArchitectTextBox.Name = "ArchitectTextBox"
        Me.ArchitectTextBox.ReadOnly = True
        Me.ArchitectTextBox.Size = New System.Drawing.Size(377, 20)
        Me.ArchitectTextBox.TabIndex = 16
        '
        'ConstructeurTextBox
        '
        Me.ConstructeurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WerkenBindingSource, "Constructeur", True))
        Me.ConstructeurTextBox.Location = New System.Drawing.Point(15, 360)
        Me.ConstructeurTextBox.Name = "ConstructeurTextBox"
        Me.ConstructeurTextBox.ReadOnly = True
        Me.ConstructeurTextBox.Size = New System.Drawing.Size(377, 20)
        Me.ConstructeurTextBox.TabIndex = 17
        '
        'txtProjectdir
        '
        Me.txtProjectdir.Location = New System.Drawing.Point(15, 386)
        Me.txtProjectdir.Name = "txtProjectdir"
        Me.txtProjectdir.ReadOnly = True
        Me.txtProjectdir.Size = New System.Drawing.Size(377, 20)
        Me.txtProjectdir.TabIndex = 18
        '
        'WerkomschrijvingTextBox
        '
        Me.WerkomschrijvingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WerkenBindingSource, "Werkomschrijving", True))
        Me.WerkomschrijvingTextBox.Location = New System.Drawing.Point(15, 282)
        Me.WerkomschrijvingTextBox.Name = "WerkomschrijvingTextBox"
        Me.WerkomschrijvingTextBox.ReadOnly = True
        Me.WerkomschrijvingTextBox.Size = New System.Drawing.Size(377, 20)
        Me.WerkomschrijvingTextBox.TabIndex = 19
        '
        'FrmInlogscherm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 462)
        Me.Controls.Add(Me.WerkomschrijvingTextBox)
        Me.Controls.Add(Me.txtProjectdir)
        Me.Controls.Add(Me.ConstructeurTextBox)
        Me.Controls.Add(Me.ArchitectTextBox)
        Me.Controls.Add(Me.PlaatsTextBox)
        Me.Controls.Add(FunctieLabel)
        Me.Controls.Add(Me.FunctieTextBox)
        Me.Controls.Add(E_mailLabel)
        Me.Controls.Add(Me.E_mailTextBox)
        Me.Controls.Add(Me.CmbWerknummer)
        Me.Controls.Add(Me.GebruikersnaamComboBox)
        Me.Controls.Add(Me.txtwachtwoord)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnLogin)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmInlogscherm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inloggen"
        CType(Me.DocRegData2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GebruikersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WerkenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnLogin As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtwachtwoord As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DocRegData2DataSet As TESTaddChildrow.Docregdata2DataSet
    Friend WithEvents GebruikersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GebruikersTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.GebruikersTableAdapter
    Friend WithEvents GebruikersnaamComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WerkenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WerkenTableAdapter As TESTaddChildrow.Docregdata2DataSetTableAdapters.WerkenTableAdapter
    Friend WithEvents TableAdapterManager As TESTaddChildrow.Docregdata2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents CmbWerknummer As System.Windows.Forms.ComboBox
    Friend WithEvents E_mailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FunctieTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlaatsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArchitectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConstructeurTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtProjectdir As System.Windows.Forms.TextBox
    Friend WithEvents WerkomschrijvingTextBox As System.Windows.Forms.TextBox

End Class
