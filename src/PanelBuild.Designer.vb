<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PanelBuild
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
        Me.LabelHeap = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.NumHeap = New System.Windows.Forms.NumericUpDown()
        Me.BtnApply = New System.Windows.Forms.Button()
        Me.CbAsk = New System.Windows.Forms.CheckBox()
        Me.TbLocation = New System.Windows.Forms.TextBox()
        Me.LabelBuildLocation = New System.Windows.Forms.Label()
        Me.BtnBrowseLocation = New System.Windows.Forms.Button()
        Me.GbBuilds = New System.Windows.Forms.GroupBox()
        Me.CbIgnore = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.NumHeap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbBuilds.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelHeap
        '
        Me.LabelHeap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHeap.Location = New System.Drawing.Point(2, 0)
        Me.LabelHeap.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelHeap.Name = "LabelHeap"
        Me.LabelHeap.Size = New System.Drawing.Size(210, 30)
        Me.LabelHeap.TabIndex = 0
        Me.LabelHeap.Text = "JDK maximum heap size (GB):"
        Me.LabelHeap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumHeap
        '
        Me.NumHeap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumHeap.Location = New System.Drawing.Point(216, 3)
        Me.NumHeap.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NumHeap.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumHeap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumHeap.Name = "NumHeap"
        Me.NumHeap.Size = New System.Drawing.Size(148, 22)
        Me.NumHeap.TabIndex = 15
        Me.NumHeap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BtnApply
        '
        Me.BtnApply.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnApply.Location = New System.Drawing.Point(368, 3)
        Me.BtnApply.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnApply.Name = "BtnApply"
        Me.BtnApply.Size = New System.Drawing.Size(62, 24)
        Me.BtnApply.TabIndex = 16
        Me.BtnApply.Text = "Apply"
        Me.BtnApply.UseVisualStyleBackColor = True
        '
        'CbAsk
        '
        Me.CbAsk.Location = New System.Drawing.Point(14, 78)
        Me.CbAsk.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CbAsk.Name = "CbAsk"
        Me.CbAsk.Size = New System.Drawing.Size(402, 20)
        Me.CbAsk.TabIndex = 17
        Me.CbAsk.Text = "Ask where to save each file before compiling"
        Me.CbAsk.UseVisualStyleBackColor = True
        '
        'TbLocation
        '
        Me.TbLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbLocation.Location = New System.Drawing.Point(2, 3)
        Me.TbLocation.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TbLocation.Name = "TbLocation"
        Me.TbLocation.ReadOnly = True
        Me.TbLocation.Size = New System.Drawing.Size(322, 22)
        Me.TbLocation.TabIndex = 18
        '
        'LabelBuildLocation
        '
        Me.LabelBuildLocation.Location = New System.Drawing.Point(12, 18)
        Me.LabelBuildLocation.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBuildLocation.Name = "LabelBuildLocation"
        Me.LabelBuildLocation.Size = New System.Drawing.Size(404, 26)
        Me.LabelBuildLocation.TabIndex = 19
        Me.LabelBuildLocation.Text = "Location:"
        Me.LabelBuildLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnBrowseLocation
        '
        Me.BtnBrowseLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnBrowseLocation.Location = New System.Drawing.Point(328, 3)
        Me.BtnBrowseLocation.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnBrowseLocation.Name = "BtnBrowseLocation"
        Me.BtnBrowseLocation.Size = New System.Drawing.Size(72, 24)
        Me.BtnBrowseLocation.TabIndex = 20
        Me.BtnBrowseLocation.Text = "Browse..."
        Me.BtnBrowseLocation.UseVisualStyleBackColor = True
        '
        'GbBuilds
        '
        Me.GbBuilds.Controls.Add(Me.CbIgnore)
        Me.GbBuilds.Controls.Add(Me.TableLayoutPanel1)
        Me.GbBuilds.Controls.Add(Me.LabelBuildLocation)
        Me.GbBuilds.Controls.Add(Me.CbAsk)
        Me.GbBuilds.Location = New System.Drawing.Point(7, 47)
        Me.GbBuilds.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbBuilds.Name = "GbBuilds"
        Me.GbBuilds.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbBuilds.Size = New System.Drawing.Size(433, 129)
        Me.GbBuilds.TabIndex = 21
        Me.GbBuilds.TabStop = False
        Me.GbBuilds.Text = "Builds"
        '
        'CbIgnore
        '
        Me.CbIgnore.Location = New System.Drawing.Point(14, 103)
        Me.CbIgnore.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CbIgnore.Name = "CbIgnore"
        Me.CbIgnore.Size = New System.Drawing.Size(402, 20)
        Me.CbIgnore.TabIndex = 23
        Me.CbIgnore.Text = "Ignore checking dependencies"
        Me.CbIgnore.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 81.09453!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.90547!))
        Me.TableLayoutPanel1.Controls.Add(Me.BtnBrowseLocation, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TbLocation, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(14, 44)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(402, 30)
        Me.TableLayoutPanel1.TabIndex = 22
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.46994!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.53006!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LabelHeap, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NumHeap, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnApply, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 11)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(432, 30)
        Me.TableLayoutPanel2.TabIndex = 23
        '
        'PanelBuild
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.GbBuilds)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "PanelBuild"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Size = New System.Drawing.Size(452, 367)
        CType(Me.NumHeap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbBuilds.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelHeap As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents NumHeap As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnApply As System.Windows.Forms.Button
    Friend WithEvents CbAsk As System.Windows.Forms.CheckBox
    Friend WithEvents TbLocation As System.Windows.Forms.TextBox
    Friend WithEvents LabelBuildLocation As System.Windows.Forms.Label
    Friend WithEvents BtnBrowseLocation As System.Windows.Forms.Button
    Friend WithEvents GbBuilds As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbIgnore As System.Windows.Forms.CheckBox
End Class
