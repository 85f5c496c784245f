Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PanelGeneral
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelLang = New System.Windows.Forms.Label()
        Me.CbLang = New System.Windows.Forms.ComboBox()
        Me.BtnApply = New System.Windows.Forms.Button()
        Me.BtnDownload = New System.Windows.Forms.Button()
        Me.CbCheckUpdate = New System.Windows.Forms.CheckBox()
        Me.CbShortcut = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnBrowseProjects = New System.Windows.Forms.Button()
        Me.TbProjects = New System.Windows.Forms.TextBox()
        Me.LabelProjects = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.38866!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.61134!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLang, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CbLang, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnApply, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnDownload, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 15)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(440, 30)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'LabelLang
        '
        Me.LabelLang.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLang.Location = New System.Drawing.Point(3, 0)
        Me.LabelLang.Name = "LabelLang"
        Me.LabelLang.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelLang.Size = New System.Drawing.Size(81, 30)
        Me.LabelLang.TabIndex = 0
        Me.LabelLang.Text = "Language:"
        Me.LabelLang.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CbLang
        '
        Me.CbLang.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbLang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbLang.FormattingEnabled = True
        Me.CbLang.ItemHeight = 13
        Me.CbLang.Location = New System.Drawing.Point(90, 3)
        Me.CbLang.MaxDropDownItems = 100
        Me.CbLang.Name = "CbLang"
        Me.CbLang.Size = New System.Drawing.Size(176, 21)
        Me.CbLang.Sorted = True
        Me.CbLang.TabIndex = 1
        '
        'BtnApply
        '
        Me.BtnApply.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnApply.Location = New System.Drawing.Point(272, 3)
        Me.BtnApply.Name = "BtnApply"
        Me.BtnApply.Size = New System.Drawing.Size(58, 24)
        Me.BtnApply.TabIndex = 3
        Me.BtnApply.Text = "Apply"
        Me.BtnApply.UseVisualStyleBackColor = True
        '
        'BtnDownload
        '
        Me.BtnDownload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnDownload.Location = New System.Drawing.Point(336, 3)
        Me.BtnDownload.Name = "BtnDownload"
        Me.BtnDownload.Size = New System.Drawing.Size(101, 24)
        Me.BtnDownload.TabIndex = 2
        Me.BtnDownload.Text = "Download..."
        Me.BtnDownload.UseVisualStyleBackColor = True
        '
        'CbCheckUpdate
        '
        Me.CbCheckUpdate.Location = New System.Drawing.Point(11, 49)
        Me.CbCheckUpdate.Name = "CbCheckUpdate"
        Me.CbCheckUpdate.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CbCheckUpdate.Size = New System.Drawing.Size(431, 20)
        Me.CbCheckUpdate.TabIndex = 0
        Me.CbCheckUpdate.Text = "Check for updates on startup"
        Me.CbCheckUpdate.UseVisualStyleBackColor = True
        '
        'CbShortcut
        '
        Me.CbShortcut.Location = New System.Drawing.Point(11, 70)
        Me.CbShortcut.Name = "CbShortcut"
        Me.CbShortcut.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CbShortcut.Size = New System.Drawing.Size(431, 20)
        Me.CbShortcut.TabIndex = 1
        Me.CbShortcut.Text = "Desktop shortcut"
        Me.CbShortcut.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 83.52402!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.47597!))
        Me.TableLayoutPanel5.Controls.Add(Me.BtnBrowseProjects, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TbProjects, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(9, 133)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(437, 30)
        Me.TableLayoutPanel5.TabIndex = 21
        '
        'BtnBrowseProjects
        '
        Me.BtnBrowseProjects.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnBrowseProjects.Location = New System.Drawing.Point(368, 3)
        Me.BtnBrowseProjects.Name = "BtnBrowseProjects"
        Me.BtnBrowseProjects.Size = New System.Drawing.Size(66, 24)
        Me.BtnBrowseProjects.TabIndex = 14
        Me.BtnBrowseProjects.Text = "Browse..."
        Me.BtnBrowseProjects.UseVisualStyleBackColor = True
        '
        'TbProjects
        '
        Me.TbProjects.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbProjects.Location = New System.Drawing.Point(3, 3)
        Me.TbProjects.Name = "TbProjects"
        Me.TbProjects.ReadOnly = True
        Me.TbProjects.Size = New System.Drawing.Size(359, 22)
        Me.TbProjects.TabIndex = 13
        '
        'LabelProjects
        '
        Me.LabelProjects.Location = New System.Drawing.Point(6, 104)
        Me.LabelProjects.Name = "LabelProjects"
        Me.LabelProjects.Size = New System.Drawing.Size(440, 26)
        Me.LabelProjects.TabIndex = 20
        Me.LabelProjects.Text = "'My Projects' Directory:"
        Me.LabelProjects.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.Controls.Add(Me.LabelProjects)
        Me.Controls.Add(Me.CbShortcut)
        Me.Controls.Add(Me.CbCheckUpdate)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PanelGeneral"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Size = New System.Drawing.Size(453, 367)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LabelLang As Label
    Friend WithEvents CbLang As ComboBox
    Friend WithEvents BtnDownload As Button
    Friend WithEvents CbCheckUpdate As CheckBox
    Friend WithEvents CbShortcut As CheckBox
    Friend WithEvents BtnApply As Button
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents BtnBrowseProjects As Button
    Friend WithEvents TbProjects As TextBox
    Friend WithEvents LabelProjects As Label
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
End Class
