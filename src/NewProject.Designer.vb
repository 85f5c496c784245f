<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewProject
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewProject))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.PanelHead = New System.Windows.Forms.Panel()
        Me.LabelNewProject = New System.Windows.Forms.Label()
        Me.LabelMelrofen = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelProjectFile = New System.Windows.Forms.Label()
        Me.LabelProjectName = New System.Windows.Forms.Label()
        Me.TbProjectName = New System.Windows.Forms.TextBox()
        Me.TbProjectFile = New System.Windows.Forms.TextBox()
        Me.BtnProjectFile = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TbProjectLocation = New System.Windows.Forms.TextBox()
        Me.LabelProjectLocation = New System.Windows.Forms.Label()
        Me.BtnProjectLocation = New System.Windows.Forms.Button()
        Me.BtnCreate = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.LabelError = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHead.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.Melrofen.My.Resources.Resources.Logo
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(10, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LabelTitle
        '
        Me.LabelTitle.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelTitle.Location = New System.Drawing.Point(9, 55)
        Me.LabelTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelTitle.Size = New System.Drawing.Size(366, 36)
        Me.LabelTitle.TabIndex = 3
        Me.LabelTitle.Text = "Configure your new project"
        Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelHead
        '
        Me.PanelHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.PanelHead.Controls.Add(Me.LabelNewProject)
        Me.PanelHead.Controls.Add(Me.LabelMelrofen)
        Me.PanelHead.Location = New System.Drawing.Point(69, 3)
        Me.PanelHead.Name = "PanelHead"
        Me.PanelHead.Size = New System.Drawing.Size(302, 50)
        Me.PanelHead.TabIndex = 1
        '
        'LabelNewProject
        '
        Me.LabelNewProject.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNewProject.ForeColor = System.Drawing.Color.White
        Me.LabelNewProject.Location = New System.Drawing.Point(0, 0)
        Me.LabelNewProject.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelNewProject.Name = "LabelNewProject"
        Me.LabelNewProject.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelNewProject.Size = New System.Drawing.Size(306, 28)
        Me.LabelNewProject.TabIndex = 4
        Me.LabelNewProject.Text = "New Project"
        Me.LabelNewProject.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelMelrofen
        '
        Me.LabelMelrofen.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelMelrofen.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMelrofen.ForeColor = System.Drawing.Color.White
        Me.LabelMelrofen.Location = New System.Drawing.Point(0, 29)
        Me.LabelMelrofen.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMelrofen.Name = "LabelMelrofen"
        Me.LabelMelrofen.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelMelrofen.Size = New System.Drawing.Size(306, 21)
        Me.LabelMelrofen.TabIndex = 5
        Me.LabelMelrofen.Text = "Melrofen"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.54039!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.45961!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelProjectFile, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelProjectName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TbProjectName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TbProjectFile, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnProjectFile, 2, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(13, 106)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(359, 56)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'LabelProjectFile
        '
        Me.LabelProjectFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelProjectFile.Location = New System.Drawing.Point(3, 28)
        Me.LabelProjectFile.Name = "LabelProjectFile"
        Me.LabelProjectFile.Size = New System.Drawing.Size(103, 28)
        Me.LabelProjectFile.TabIndex = 4
        Me.LabelProjectFile.Text = "Project file:"
        Me.LabelProjectFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelProjectName
        '
        Me.LabelProjectName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelProjectName.Location = New System.Drawing.Point(3, 0)
        Me.LabelProjectName.Name = "LabelProjectName"
        Me.LabelProjectName.Size = New System.Drawing.Size(103, 28)
        Me.LabelProjectName.TabIndex = 0
        Me.LabelProjectName.Text = "Project name:"
        Me.LabelProjectName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbProjectName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TbProjectName, 2)
        Me.TbProjectName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbProjectName.Location = New System.Drawing.Point(112, 3)
        Me.TbProjectName.Name = "TbProjectName"
        Me.TbProjectName.Size = New System.Drawing.Size(244, 22)
        Me.TbProjectName.TabIndex = 1
        '
        'TbProjectFile
        '
        Me.TbProjectFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbProjectFile.Location = New System.Drawing.Point(112, 31)
        Me.TbProjectFile.Name = "TbProjectFile"
        Me.TbProjectFile.ReadOnly = True
        Me.TbProjectFile.Size = New System.Drawing.Size(202, 22)
        Me.TbProjectFile.TabIndex = 5
        '
        'BtnProjectFile
        '
        Me.BtnProjectFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProjectFile.Location = New System.Drawing.Point(320, 31)
        Me.BtnProjectFile.Name = "BtnProjectFile"
        Me.BtnProjectFile.Size = New System.Drawing.Size(36, 22)
        Me.BtnProjectFile.TabIndex = 6
        Me.BtnProjectFile.Text = "..."
        Me.BtnProjectFile.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.54039!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.45961!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TbProjectLocation, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelProjectLocation, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnProjectLocation, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(13, 187)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(359, 28)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'TbProjectLocation
        '
        Me.TbProjectLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbProjectLocation.Location = New System.Drawing.Point(112, 3)
        Me.TbProjectLocation.Name = "TbProjectLocation"
        Me.TbProjectLocation.Size = New System.Drawing.Size(202, 22)
        Me.TbProjectLocation.TabIndex = 5
        '
        'LabelProjectLocation
        '
        Me.LabelProjectLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelProjectLocation.Location = New System.Drawing.Point(3, 0)
        Me.LabelProjectLocation.Name = "LabelProjectLocation"
        Me.LabelProjectLocation.Size = New System.Drawing.Size(103, 28)
        Me.LabelProjectLocation.TabIndex = 4
        Me.LabelProjectLocation.Text = "Project location:"
        Me.LabelProjectLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnProjectLocation
        '
        Me.BtnProjectLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnProjectLocation.Location = New System.Drawing.Point(320, 3)
        Me.BtnProjectLocation.Name = "BtnProjectLocation"
        Me.BtnProjectLocation.Size = New System.Drawing.Size(36, 22)
        Me.BtnProjectLocation.TabIndex = 6
        Me.BtnProjectLocation.Text = "..."
        Me.BtnProjectLocation.UseVisualStyleBackColor = True
        '
        'BtnCreate
        '
        Me.BtnCreate.Location = New System.Drawing.Point(291, 3)
        Me.BtnCreate.Name = "BtnCreate"
        Me.BtnCreate.Size = New System.Drawing.Size(65, 23)
        Me.BtnCreate.TabIndex = 8
        Me.BtnCreate.Text = "Create"
        Me.BtnCreate.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(220, 3)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(65, 23)
        Me.BtnCancel.TabIndex = 9
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'LabelError
        '
        Me.LabelError.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelError.ForeColor = System.Drawing.Color.Red
        Me.LabelError.Location = New System.Drawing.Point(0, 230)
        Me.LabelError.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelError.Name = "LabelError"
        Me.LabelError.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelError.Size = New System.Drawing.Size(384, 22)
        Me.LabelError.TabIndex = 12
        Me.LabelError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.BtnCreate)
        Me.FlowLayoutPanel1.Controls.Add(Me.BtnCancel)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(13, 254)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(359, 30)
        Me.FlowLayoutPanel1.TabIndex = 13
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.PanelHead, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(384, 56)
        Me.TableLayoutPanel3.TabIndex = 14
        '
        'NewProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 291)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.LabelError)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LabelTitle)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NewProject"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "NewProject"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHead.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents LabelNewProject As System.Windows.Forms.Label
    Friend WithEvents LabelMelrofen As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelProjectName As System.Windows.Forms.Label
    Friend WithEvents TbProjectName As System.Windows.Forms.TextBox
    Friend WithEvents LabelProjectFile As System.Windows.Forms.Label
    Friend WithEvents TbProjectFile As System.Windows.Forms.TextBox
    Friend WithEvents BtnProjectFile As System.Windows.Forms.Button
    Friend WithEvents BtnCreate As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TbProjectLocation As System.Windows.Forms.TextBox
    Friend WithEvents LabelProjectLocation As System.Windows.Forms.Label
    Friend WithEvents BtnProjectLocation As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents LabelError As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
End Class
