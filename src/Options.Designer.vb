<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Dim NodeKeystore As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Keystore")
        Dim NodeDependencies As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dependencies")
        Dim NodeBuild As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Build")
        Dim NodeGeneral As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General", New System.Windows.Forms.TreeNode() {NodeKeystore, NodeDependencies, NodeBuild})
        Me.TableOptions = New System.Windows.Forms.TableLayoutPanel
        Me.TreeOptions = New System.Windows.Forms.TreeView
        Me.TabOptions = New System.Windows.Forms.TabControl
        Me.Tab1 = New System.Windows.Forms.TabPage
        Me.PanelOptions = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableOptions.SuspendLayout()
        Me.TabOptions.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.PanelOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableOptions
        '
        Me.TableOptions.ColumnCount = 2
        Me.TableOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.35897!))
        Me.TableOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.64103!))
        Me.TableOptions.Controls.Add(Me.TreeOptions, 0, 0)
        Me.TableOptions.Controls.Add(Me.TabOptions, 1, 0)
        Me.TableOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableOptions.Location = New System.Drawing.Point(0, 0)
        Me.TableOptions.Name = "TableOptions"
        Me.TableOptions.RowCount = 1
        Me.TableOptions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.06349!))
        Me.TableOptions.Size = New System.Drawing.Size(624, 441)
        Me.TableOptions.TabIndex = 0
        '
        'TreeOptions
        '
        Me.TreeOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeOptions.FullRowSelect = True
        Me.TreeOptions.HotTracking = True
        Me.TreeOptions.Location = New System.Drawing.Point(3, 3)
        Me.TreeOptions.Name = "TreeOptions"
        NodeKeystore.Name = "NodeKeystore"
        NodeKeystore.Tag = "Keystore"
        NodeKeystore.Text = "Keystore"
        NodeDependencies.Name = "NodeDependencies"
        NodeDependencies.Tag = "Dependencies"
        NodeDependencies.Text = "Dependencies"
        NodeBuild.Name = "NodeBuild"
        NodeBuild.Tag = "Build"
        NodeBuild.Text = "Build"
        NodeGeneral.Name = "NodeGeneral"
        NodeGeneral.Tag = "General"
        NodeGeneral.Text = "General"
        Me.TreeOptions.Nodes.AddRange(New System.Windows.Forms.TreeNode() {NodeGeneral})
        Me.TreeOptions.ShowNodeToolTips = True
        Me.TreeOptions.ShowPlusMinus = False
        Me.TreeOptions.ShowRootLines = False
        Me.TreeOptions.Size = New System.Drawing.Size(145, 435)
        Me.TreeOptions.TabIndex = 1
        '
        'TabOptions
        '
        Me.TabOptions.Controls.Add(Me.Tab1)
        Me.TabOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabOptions.Location = New System.Drawing.Point(154, 3)
        Me.TabOptions.Name = "TabOptions"
        Me.TabOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabOptions.SelectedIndex = 0
        Me.TabOptions.Size = New System.Drawing.Size(467, 435)
        Me.TabOptions.TabIndex = 2
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.PanelOptions)
        Me.Tab1.Location = New System.Drawing.Point(4, 22)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab1.Size = New System.Drawing.Size(459, 409)
        Me.Tab1.TabIndex = 0
        Me.Tab1.Text = "General"
        Me.Tab1.UseVisualStyleBackColor = True
        '
        'PanelOptions
        '
        Me.PanelOptions.Controls.Add(Me.Panel1)
        Me.PanelOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelOptions.Location = New System.Drawing.Point(3, 3)
        Me.PanelOptions.Name = "PanelOptions"
        Me.PanelOptions.Size = New System.Drawing.Size(453, 403)
        Me.PanelOptions.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(453, 403)
        Me.Panel1.TabIndex = 0
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 441)
        Me.Controls.Add(Me.TableOptions)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options - Melrofen"
        Me.TableOptions.ResumeLayout(False)
        Me.TabOptions.ResumeLayout(False)
        Me.Tab1.ResumeLayout(False)
        Me.PanelOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableOptions As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TreeOptions As System.Windows.Forms.TreeView
    Friend WithEvents TabOptions As System.Windows.Forms.TabControl
    Friend WithEvents Tab1 As System.Windows.Forms.TabPage
    Friend WithEvents PanelOptions As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
