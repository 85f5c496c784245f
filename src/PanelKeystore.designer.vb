<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PanelKeystore
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.GbLoadKeystore = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TbKeystorePass = New System.Windows.Forms.TextBox()
        Me.LabelKeystorePass = New System.Windows.Forms.Label()
        Me.TbAliasPass = New System.Windows.Forms.TextBox()
        Me.LabelAliasName = New System.Windows.Forms.Label()
        Me.LabelAliasPass = New System.Windows.Forms.Label()
        Me.TbAliasName = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TbKeystore = New System.Windows.Forms.TextBox()
        Me.BtnSelect = New System.Windows.Forms.Button()
        Me.LabelKeystorePath = New System.Windows.Forms.Label()
        Me.GbCreateKeystore = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TbKeystorePass2 = New System.Windows.Forms.TextBox()
        Me.LabelKeystorePass2 = New System.Windows.Forms.Label()
        Me.TbAliasName2 = New System.Windows.Forms.TextBox()
        Me.LabelAliasName2 = New System.Windows.Forms.Label()
        Me.LabelValidity = New System.Windows.Forms.Label()
        Me.NumValidity = New System.Windows.Forms.NumericUpDown()
        Me.LabelAliasPass2 = New System.Windows.Forms.Label()
        Me.TbAliasPass2 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnBrowse = New System.Windows.Forms.Button()
        Me.TbKeystorePath = New System.Windows.Forms.TextBox()
        Me.BtnGenerate = New System.Windows.Forms.Button()
        Me.GbCertificate = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TbCN = New System.Windows.Forms.TextBox()
        Me.TbCountry = New System.Windows.Forms.TextBox()
        Me.LabelCN = New System.Windows.Forms.Label()
        Me.LabelCountry = New System.Windows.Forms.Label()
        Me.LabelOU = New System.Windows.Forms.Label()
        Me.TbState = New System.Windows.Forms.TextBox()
        Me.TbOU = New System.Windows.Forms.TextBox()
        Me.LabelState = New System.Windows.Forms.Label()
        Me.TbCity = New System.Windows.Forms.TextBox()
        Me.LabelOrganization = New System.Windows.Forms.Label()
        Me.LabelCity = New System.Windows.Forms.Label()
        Me.TbOrganization = New System.Windows.Forms.TextBox()
        Me.LabelFileName = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.GbLoadKeystore.SuspendLayout
        Me.TableLayoutPanel2.SuspendLayout
        Me.TableLayoutPanel1.SuspendLayout
        Me.GbCreateKeystore.SuspendLayout
        Me.TableLayoutPanel4.SuspendLayout
        CType(Me.NumValidity,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TableLayoutPanel3.SuspendLayout
        Me.GbCertificate.SuspendLayout
        Me.TableLayoutPanel5.SuspendLayout
        Me.SuspendLayout
        '
        'GbLoadKeystore
        '
        Me.GbLoadKeystore.Controls.Add(Me.TableLayoutPanel2)
        Me.GbLoadKeystore.Controls.Add(Me.TableLayoutPanel1)
        Me.GbLoadKeystore.Controls.Add(Me.LabelKeystorePath)
        Me.GbLoadKeystore.Location = New System.Drawing.Point(5, 15)
        Me.GbLoadKeystore.Name = "GbLoadKeystore"
        Me.GbLoadKeystore.Size = New System.Drawing.Size(410, 170)
        Me.GbLoadKeystore.TabIndex = 1
        Me.GbLoadKeystore.TabStop = false
        Me.GbLoadKeystore.Text = "Load Keystore"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65!))
        Me.TableLayoutPanel2.Controls.Add(Me.TbKeystorePass, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelKeystorePass, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TbAliasPass, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelAliasName, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelAliasPass, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TbAliasName, 1, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(18, 71)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(377, 90)
        Me.TableLayoutPanel2.TabIndex = 10
        '
        'TbKeystorePass
        '
        Me.TbKeystorePass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbKeystorePass.Location = New System.Drawing.Point(134, 3)
        Me.TbKeystorePass.Name = "TbKeystorePass"
        Me.TbKeystorePass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TbKeystorePass.Size = New System.Drawing.Size(240, 22)
        Me.TbKeystorePass.TabIndex = 4
        '
        'LabelKeystorePass
        '
        Me.LabelKeystorePass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKeystorePass.Location = New System.Drawing.Point(3, 0)
        Me.LabelKeystorePass.Name = "LabelKeystorePass"
        Me.LabelKeystorePass.Size = New System.Drawing.Size(125, 30)
        Me.LabelKeystorePass.TabIndex = 3
        Me.LabelKeystorePass.Text = "Keystore Password:"
        Me.LabelKeystorePass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbAliasPass
        '
        Me.TbAliasPass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbAliasPass.Location = New System.Drawing.Point(134, 63)
        Me.TbAliasPass.Name = "TbAliasPass"
        Me.TbAliasPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TbAliasPass.Size = New System.Drawing.Size(240, 22)
        Me.TbAliasPass.TabIndex = 8
        '
        'LabelAliasName
        '
        Me.LabelAliasName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAliasName.Location = New System.Drawing.Point(3, 30)
        Me.LabelAliasName.Name = "LabelAliasName"
        Me.LabelAliasName.Size = New System.Drawing.Size(125, 30)
        Me.LabelAliasName.TabIndex = 5
        Me.LabelAliasName.Text = "Alias Name:"
        Me.LabelAliasName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelAliasPass
        '
        Me.LabelAliasPass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAliasPass.Location = New System.Drawing.Point(3, 60)
        Me.LabelAliasPass.Name = "LabelAliasPass"
        Me.LabelAliasPass.Size = New System.Drawing.Size(125, 30)
        Me.LabelAliasPass.TabIndex = 7
        Me.LabelAliasPass.Text = "Alias Password:"
        Me.LabelAliasPass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbAliasName
        '
        Me.TbAliasName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbAliasName.Location = New System.Drawing.Point(134, 33)
        Me.TbAliasName.Name = "TbAliasName"
        Me.TbAliasName.Size = New System.Drawing.Size(240, 22)
        Me.TbAliasName.TabIndex = 6
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.37135!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.62865!))
        Me.TableLayoutPanel1.Controls.Add(Me.TbKeystore, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnSelect, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 41)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(377, 30)
        Me.TableLayoutPanel1.TabIndex = 9
        '
        'TbKeystore
        '
        Me.TbKeystore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbKeystore.Location = New System.Drawing.Point(3, 3)
        Me.TbKeystore.Name = "TbKeystore"
        Me.TbKeystore.ReadOnly = true
        Me.TbKeystore.Size = New System.Drawing.Size(297, 22)
        Me.TbKeystore.TabIndex = 1
        '
        'BtnSelect
        '
        Me.BtnSelect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnSelect.Location = New System.Drawing.Point(306, 3)
        Me.BtnSelect.Name = "BtnSelect"
        Me.BtnSelect.Size = New System.Drawing.Size(68, 24)
        Me.BtnSelect.TabIndex = 2
        Me.BtnSelect.Text = "Select..."
        Me.BtnSelect.UseVisualStyleBackColor = true
        '
        'LabelKeystorePath
        '
        Me.LabelKeystorePath.Location = New System.Drawing.Point(15, 18)
        Me.LabelKeystorePath.Name = "LabelKeystorePath"
        Me.LabelKeystorePath.Size = New System.Drawing.Size(380, 26)
        Me.LabelKeystorePath.TabIndex = 0
        Me.LabelKeystorePath.Text = "Keystore Location:"
        Me.LabelKeystorePath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GbCreateKeystore
        '
        Me.GbCreateKeystore.Controls.Add(Me.TableLayoutPanel4)
        Me.GbCreateKeystore.Controls.Add(Me.TableLayoutPanel3)
        Me.GbCreateKeystore.Controls.Add(Me.BtnGenerate)
        Me.GbCreateKeystore.Controls.Add(Me.GbCertificate)
        Me.GbCreateKeystore.Controls.Add(Me.LabelFileName)
        Me.GbCreateKeystore.Location = New System.Drawing.Point(5, 199)
        Me.GbCreateKeystore.Name = "GbCreateKeystore"
        Me.GbCreateKeystore.Size = New System.Drawing.Size(410, 451)
        Me.GbCreateKeystore.TabIndex = 9
        Me.GbCreateKeystore.TabStop = false
        Me.GbCreateKeystore.Text = "Create Keystore"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65!))
        Me.TableLayoutPanel4.Controls.Add(Me.TbKeystorePass2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelKeystorePass2, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TbAliasName2, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelAliasName2, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelValidity, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.NumValidity, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelAliasPass2, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TbAliasPass2, 1, 2)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(18, 75)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(377, 120)
        Me.TableLayoutPanel4.TabIndex = 15
        '
        'TbKeystorePass2
        '
        Me.TbKeystorePass2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbKeystorePass2.Location = New System.Drawing.Point(134, 3)
        Me.TbKeystorePass2.Name = "TbKeystorePass2"
        Me.TbKeystorePass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TbKeystorePass2.Size = New System.Drawing.Size(240, 22)
        Me.TbKeystorePass2.TabIndex = 4
        '
        'LabelKeystorePass2
        '
        Me.LabelKeystorePass2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKeystorePass2.Location = New System.Drawing.Point(3, 0)
        Me.LabelKeystorePass2.Name = "LabelKeystorePass2"
        Me.LabelKeystorePass2.Size = New System.Drawing.Size(125, 30)
        Me.LabelKeystorePass2.TabIndex = 3
        Me.LabelKeystorePass2.Text = "Keystore Password:"
        Me.LabelKeystorePass2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbAliasName2
        '
        Me.TbAliasName2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbAliasName2.Location = New System.Drawing.Point(134, 33)
        Me.TbAliasName2.Name = "TbAliasName2"
        Me.TbAliasName2.Size = New System.Drawing.Size(240, 22)
        Me.TbAliasName2.TabIndex = 6
        '
        'LabelAliasName2
        '
        Me.LabelAliasName2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAliasName2.Location = New System.Drawing.Point(3, 30)
        Me.LabelAliasName2.Name = "LabelAliasName2"
        Me.LabelAliasName2.Size = New System.Drawing.Size(125, 30)
        Me.LabelAliasName2.TabIndex = 5
        Me.LabelAliasName2.Text = "Alias Name:"
        Me.LabelAliasName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelValidity
        '
        Me.LabelValidity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelValidity.Location = New System.Drawing.Point(3, 90)
        Me.LabelValidity.Name = "LabelValidity"
        Me.LabelValidity.Size = New System.Drawing.Size(125, 30)
        Me.LabelValidity.TabIndex = 9
        Me.LabelValidity.Text = "Validity (year):"
        Me.LabelValidity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumValidity
        '
        Me.NumValidity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumValidity.Location = New System.Drawing.Point(134, 93)
        Me.NumValidity.Maximum = New Decimal(New Integer() {27, 0, 0, 0})
        Me.NumValidity.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumValidity.Name = "NumValidity"
        Me.NumValidity.Size = New System.Drawing.Size(240, 22)
        Me.NumValidity.TabIndex = 11
        Me.NumValidity.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'LabelAliasPass2
        '
        Me.LabelAliasPass2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAliasPass2.Location = New System.Drawing.Point(3, 60)
        Me.LabelAliasPass2.Name = "LabelAliasPass2"
        Me.LabelAliasPass2.Size = New System.Drawing.Size(125, 30)
        Me.LabelAliasPass2.TabIndex = 7
        Me.LabelAliasPass2.Text = "Alias Password:"
        Me.LabelAliasPass2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbAliasPass2
        '
        Me.TbAliasPass2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbAliasPass2.Location = New System.Drawing.Point(134, 63)
        Me.TbAliasPass2.Name = "TbAliasPass2"
        Me.TbAliasPass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TbAliasPass2.Size = New System.Drawing.Size(240, 22)
        Me.TbAliasPass2.TabIndex = 8
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.37135!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.62865!))
        Me.TableLayoutPanel3.Controls.Add(Me.BtnBrowse, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TbKeystorePath, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(18, 44)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(377, 30)
        Me.TableLayoutPanel3.TabIndex = 14
        '
        'BtnBrowse
        '
        Me.BtnBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnBrowse.Location = New System.Drawing.Point(306, 3)
        Me.BtnBrowse.Name = "BtnBrowse"
        Me.BtnBrowse.Size = New System.Drawing.Size(68, 24)
        Me.BtnBrowse.TabIndex = 2
        Me.BtnBrowse.Text = "Browse..."
        Me.BtnBrowse.UseVisualStyleBackColor = true
        '
        'TbKeystorePath
        '
        Me.TbKeystorePath.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbKeystorePath.Location = New System.Drawing.Point(3, 3)
        Me.TbKeystorePath.Name = "TbKeystorePath"
        Me.TbKeystorePath.Size = New System.Drawing.Size(297, 22)
        Me.TbKeystorePath.TabIndex = 1
        '
        'BtnGenerate
        '
        Me.BtnGenerate.Location = New System.Drawing.Point(313, 422)
        Me.BtnGenerate.Name = "BtnGenerate"
        Me.BtnGenerate.Size = New System.Drawing.Size(82, 23)
        Me.BtnGenerate.TabIndex = 13
        Me.BtnGenerate.Text = "Generate"
        Me.BtnGenerate.UseVisualStyleBackColor = true
        '
        'GbCertificate
        '
        Me.GbCertificate.Controls.Add(Me.TableLayoutPanel5)
        Me.GbCertificate.Location = New System.Drawing.Point(18, 206)
        Me.GbCertificate.Name = "GbCertificate"
        Me.GbCertificate.Size = New System.Drawing.Size(377, 207)
        Me.GbCertificate.TabIndex = 12
        Me.GbCertificate.TabStop = false
        Me.GbCertificate.Text = "Certificate"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61!))
        Me.TableLayoutPanel5.Controls.Add(Me.TbCN, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TbCountry, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelCN, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelCountry, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelOU, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.TbState, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.TbOU, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelState, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.TbCity, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelOrganization, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelCity, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.TbOrganization, 1, 2)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(18, 21)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(341, 180)
        Me.TableLayoutPanel5.TabIndex = 25
        '
        'TbCN
        '
        Me.TbCN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbCN.Location = New System.Drawing.Point(135, 3)
        Me.TbCN.Name = "TbCN"
        Me.TbCN.Size = New System.Drawing.Size(203, 22)
        Me.TbCN.TabIndex = 14
        '
        'TbCountry
        '
        Me.TbCountry.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbCountry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbCountry.Location = New System.Drawing.Point(135, 153)
        Me.TbCountry.MaxLength = 2
        Me.TbCountry.Name = "TbCountry"
        Me.TbCountry.Size = New System.Drawing.Size(203, 22)
        Me.TbCountry.TabIndex = 24
        '
        'LabelCN
        '
        Me.LabelCN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCN.Location = New System.Drawing.Point(3, 0)
        Me.LabelCN.Name = "LabelCN"
        Me.LabelCN.Size = New System.Drawing.Size(126, 30)
        Me.LabelCN.TabIndex = 13
        Me.LabelCN.Text = "Common Name:"
        Me.LabelCN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCountry
        '
        Me.LabelCountry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCountry.Location = New System.Drawing.Point(3, 150)
        Me.LabelCountry.Name = "LabelCountry"
        Me.LabelCountry.Size = New System.Drawing.Size(126, 30)
        Me.LabelCountry.TabIndex = 23
        Me.LabelCountry.Text = "Country Code (&XX):"
        Me.LabelCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOU
        '
        Me.LabelOU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOU.Location = New System.Drawing.Point(3, 30)
        Me.LabelOU.Name = "LabelOU"
        Me.LabelOU.Size = New System.Drawing.Size(126, 30)
        Me.LabelOU.TabIndex = 15
        Me.LabelOU.Text = "Organizational Unit:"
        Me.LabelOU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbState
        '
        Me.TbState.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbState.Location = New System.Drawing.Point(135, 123)
        Me.TbState.Name = "TbState"
        Me.TbState.Size = New System.Drawing.Size(203, 22)
        Me.TbState.TabIndex = 22
        '
        'TbOU
        '
        Me.TbOU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbOU.Location = New System.Drawing.Point(135, 33)
        Me.TbOU.Name = "TbOU"
        Me.TbOU.Size = New System.Drawing.Size(203, 22)
        Me.TbOU.TabIndex = 16
        '
        'LabelState
        '
        Me.LabelState.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelState.Location = New System.Drawing.Point(3, 120)
        Me.LabelState.Name = "LabelState"
        Me.LabelState.Size = New System.Drawing.Size(126, 30)
        Me.LabelState.TabIndex = 21
        Me.LabelState.Text = "State or Province:"
        Me.LabelState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbCity
        '
        Me.TbCity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbCity.Location = New System.Drawing.Point(135, 93)
        Me.TbCity.Name = "TbCity"
        Me.TbCity.Size = New System.Drawing.Size(203, 22)
        Me.TbCity.TabIndex = 20
        '
        'LabelOrganization
        '
        Me.LabelOrganization.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOrganization.Location = New System.Drawing.Point(3, 60)
        Me.LabelOrganization.Name = "LabelOrganization"
        Me.LabelOrganization.Size = New System.Drawing.Size(126, 30)
        Me.LabelOrganization.TabIndex = 17
        Me.LabelOrganization.Text = "Organization:"
        Me.LabelOrganization.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCity
        '
        Me.LabelCity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCity.Location = New System.Drawing.Point(3, 90)
        Me.LabelCity.Name = "LabelCity"
        Me.LabelCity.Size = New System.Drawing.Size(126, 30)
        Me.LabelCity.TabIndex = 19
        Me.LabelCity.Text = "City or Locality:"
        Me.LabelCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbOrganization
        '
        Me.TbOrganization.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbOrganization.Location = New System.Drawing.Point(135, 63)
        Me.TbOrganization.Name = "TbOrganization"
        Me.TbOrganization.Size = New System.Drawing.Size(203, 22)
        Me.TbOrganization.TabIndex = 18
        '
        'LabelFileName
        '
        Me.LabelFileName.Location = New System.Drawing.Point(15, 18)
        Me.LabelFileName.Name = "LabelFileName"
        Me.LabelFileName.Size = New System.Drawing.Size(380, 26)
        Me.LabelFileName.TabIndex = 0
        Me.LabelFileName.Text = "Filename:"
        Me.LabelFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        '
        'BackgroundWorker1
        '
        '
        'PanelKeystore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GbCreateKeystore)
        Me.Controls.Add(Me.GbLoadKeystore)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Name = "PanelKeystore"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Size = New System.Drawing.Size(420, 654)
        Me.GbLoadKeystore.ResumeLayout(false)
        Me.TableLayoutPanel2.ResumeLayout(false)
        Me.TableLayoutPanel2.PerformLayout
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.TableLayoutPanel1.PerformLayout
        Me.GbCreateKeystore.ResumeLayout(false)
        Me.TableLayoutPanel4.ResumeLayout(false)
        Me.TableLayoutPanel4.PerformLayout
        CType(Me.NumValidity,System.ComponentModel.ISupportInitialize).EndInit
        Me.TableLayoutPanel3.ResumeLayout(false)
        Me.TableLayoutPanel3.PerformLayout
        Me.GbCertificate.ResumeLayout(false)
        Me.TableLayoutPanel5.ResumeLayout(false)
        Me.TableLayoutPanel5.PerformLayout
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents GbLoadKeystore As GroupBox
    Friend WithEvents LabelKeystorePath As Label
    Friend WithEvents BtnSelect As Button
    Friend WithEvents TbKeystore As TextBox
    Friend WithEvents LabelKeystorePass As Label
    Friend WithEvents TbKeystorePass As TextBox
    Friend WithEvents TbAliasPass As TextBox
    Friend WithEvents LabelAliasPass As Label
    Friend WithEvents TbAliasName As TextBox
    Friend WithEvents LabelAliasName As Label
    Friend WithEvents GbCreateKeystore As GroupBox
    Friend WithEvents TbAliasPass2 As TextBox
    Friend WithEvents LabelAliasPass2 As Label
    Friend WithEvents TbAliasName2 As TextBox
    Friend WithEvents LabelAliasName2 As Label
    Friend WithEvents TbKeystorePass2 As TextBox
    Friend WithEvents LabelKeystorePass2 As Label
    Friend WithEvents BtnBrowse As Button
    Friend WithEvents TbKeystorePath As TextBox
    Friend WithEvents LabelFileName As Label
    Friend WithEvents NumValidity As NumericUpDown
    Friend WithEvents LabelValidity As Label
    Friend WithEvents GbCertificate As GroupBox
    Friend WithEvents TbCN As TextBox
    Friend WithEvents LabelCN As Label
    Friend WithEvents TbOU As TextBox
    Friend WithEvents LabelOU As Label
    Friend WithEvents TbOrganization As TextBox
    Friend WithEvents LabelOrganization As Label
    Friend WithEvents TbCity As TextBox
    Friend WithEvents LabelCity As Label
    Friend WithEvents TbState As TextBox
    Friend WithEvents LabelState As Label
    Friend WithEvents TbCountry As TextBox
    Friend WithEvents LabelCountry As Label
    Friend WithEvents BtnGenerate As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
End Class
