<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PanelDepend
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

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelCordova = New System.Windows.Forms.Label()
        Me.BtnInstallCordova = New System.Windows.Forms.Button()
        Me.GbCordova = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnCheckCordova = New System.Windows.Forms.Button()
        Me.BwCheck = New System.ComponentModel.BackgroundWorker()
        Me.GbGradle = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnCheckGradle = New System.Windows.Forms.Button()
        Me.BtnInstallGradle = New System.Windows.Forms.Button()
        Me.LabelGradle = New System.Windows.Forms.Label()
        Me.GbSdk = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnCheckSdk = New System.Windows.Forms.Button()
        Me.BtnInstallSdk = New System.Windows.Forms.Button()
        Me.LabelSdk = New System.Windows.Forms.Label()
        Me.GbJdk = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnCheckJdk = New System.Windows.Forms.Button()
        Me.BtnInstallJdk = New System.Windows.Forms.Button()
        Me.LabelJdk = New System.Windows.Forms.Label()
        Me.GbNode = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnCheckNode = New System.Windows.Forms.Button()
        Me.BtnInstallNode = New System.Windows.Forms.Button()
        Me.LabelNode = New System.Windows.Forms.Label()
        Me.GbCordova.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GbGradle.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GbSdk.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GbJdk.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GbNode.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelCordova
        '
        Me.LabelCordova.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCordova.ForeColor = System.Drawing.Color.Red
        Me.LabelCordova.Location = New System.Drawing.Point(2, 0)
        Me.LabelCordova.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelCordova.Name = "LabelCordova"
        Me.LabelCordova.Size = New System.Drawing.Size(239, 36)
        Me.LabelCordova.TabIndex = 19
        Me.LabelCordova.Text = "Cordova not installed. Press 'How to install' button then check it."
        Me.LabelCordova.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnInstallCordova
        '
        Me.BtnInstallCordova.Cursor = System.Windows.Forms.Cursors.Help
        Me.BtnInstallCordova.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnInstallCordova.Location = New System.Drawing.Point(305, 3)
        Me.BtnInstallCordova.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnInstallCordova.Name = "BtnInstallCordova"
        Me.BtnInstallCordova.Size = New System.Drawing.Size(96, 30)
        Me.BtnInstallCordova.TabIndex = 20
        Me.BtnInstallCordova.Text = "How to Install"
        Me.BtnInstallCordova.UseVisualStyleBackColor = True
        '
        'GbCordova
        '
        Me.GbCordova.Controls.Add(Me.TableLayoutPanel1)
        Me.GbCordova.Location = New System.Drawing.Point(7, 8)
        Me.GbCordova.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbCordova.Name = "GbCordova"
        Me.GbCordova.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbCordova.Size = New System.Drawing.Size(433, 70)
        Me.GbCordova.TabIndex = 21
        Me.GbCordova.TabStop = False
        Me.GbCordova.Text = "Cordova"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BtnCheckCordova, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnInstallCordova, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCordova, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(14, 21)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(403, 36)
        Me.TableLayoutPanel1.TabIndex = 22
        '
        'BtnCheckCordova
        '
        Me.BtnCheckCordova.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCheckCordova.Location = New System.Drawing.Point(245, 3)
        Me.BtnCheckCordova.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnCheckCordova.Name = "BtnCheckCordova"
        Me.BtnCheckCordova.Size = New System.Drawing.Size(56, 30)
        Me.BtnCheckCordova.TabIndex = 21
        Me.BtnCheckCordova.Text = "Check"
        Me.BtnCheckCordova.UseVisualStyleBackColor = True
        '
        'BwCheck
        '
        '
        'GbGradle
        '
        Me.GbGradle.Controls.Add(Me.TableLayoutPanel2)
        Me.GbGradle.Location = New System.Drawing.Point(7, 84)
        Me.GbGradle.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbGradle.Name = "GbGradle"
        Me.GbGradle.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbGradle.Size = New System.Drawing.Size(433, 70)
        Me.GbGradle.TabIndex = 23
        Me.GbGradle.TabStop = False
        Me.GbGradle.Text = "Gradle"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BtnCheckGradle, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnInstallGradle, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelGradle, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(14, 21)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(403, 36)
        Me.TableLayoutPanel2.TabIndex = 22
        '
        'BtnCheckGradle
        '
        Me.BtnCheckGradle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCheckGradle.Location = New System.Drawing.Point(245, 3)
        Me.BtnCheckGradle.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnCheckGradle.Name = "BtnCheckGradle"
        Me.BtnCheckGradle.Size = New System.Drawing.Size(56, 30)
        Me.BtnCheckGradle.TabIndex = 21
        Me.BtnCheckGradle.Text = "Check"
        Me.BtnCheckGradle.UseVisualStyleBackColor = True
        '
        'BtnInstallGradle
        '
        Me.BtnInstallGradle.Cursor = System.Windows.Forms.Cursors.Help
        Me.BtnInstallGradle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnInstallGradle.Location = New System.Drawing.Point(305, 3)
        Me.BtnInstallGradle.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnInstallGradle.Name = "BtnInstallGradle"
        Me.BtnInstallGradle.Size = New System.Drawing.Size(96, 30)
        Me.BtnInstallGradle.TabIndex = 20
        Me.BtnInstallGradle.Text = "How to Install"
        Me.BtnInstallGradle.UseVisualStyleBackColor = True
        '
        'LabelGradle
        '
        Me.LabelGradle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGradle.ForeColor = System.Drawing.Color.Red
        Me.LabelGradle.Location = New System.Drawing.Point(2, 0)
        Me.LabelGradle.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelGradle.Name = "LabelGradle"
        Me.LabelGradle.Size = New System.Drawing.Size(239, 36)
        Me.LabelGradle.TabIndex = 19
        Me.LabelGradle.Text = "Gradle not installed. Press 'How to install' button then check it."
        Me.LabelGradle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GbSdk
        '
        Me.GbSdk.Controls.Add(Me.TableLayoutPanel3)
        Me.GbSdk.Location = New System.Drawing.Point(7, 236)
        Me.GbSdk.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbSdk.Name = "GbSdk"
        Me.GbSdk.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbSdk.Size = New System.Drawing.Size(433, 70)
        Me.GbSdk.TabIndex = 24
        Me.GbSdk.TabStop = False
        Me.GbSdk.Text = "Android SDK"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.BtnCheckSdk, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnInstallSdk, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelSdk, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(14, 21)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(403, 36)
        Me.TableLayoutPanel3.TabIndex = 22
        '
        'BtnCheckSdk
        '
        Me.BtnCheckSdk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCheckSdk.Location = New System.Drawing.Point(245, 3)
        Me.BtnCheckSdk.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnCheckSdk.Name = "BtnCheckSdk"
        Me.BtnCheckSdk.Size = New System.Drawing.Size(56, 30)
        Me.BtnCheckSdk.TabIndex = 21
        Me.BtnCheckSdk.Text = "Check"
        Me.BtnCheckSdk.UseVisualStyleBackColor = True
        '
        'BtnInstallSdk
        '
        Me.BtnInstallSdk.Cursor = System.Windows.Forms.Cursors.Help
        Me.BtnInstallSdk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnInstallSdk.Location = New System.Drawing.Point(305, 3)
        Me.BtnInstallSdk.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnInstallSdk.Name = "BtnInstallSdk"
        Me.BtnInstallSdk.Size = New System.Drawing.Size(96, 30)
        Me.BtnInstallSdk.TabIndex = 20
        Me.BtnInstallSdk.Text = "How to Install"
        Me.BtnInstallSdk.UseVisualStyleBackColor = True
        '
        'LabelSdk
        '
        Me.LabelSdk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSdk.ForeColor = System.Drawing.Color.Red
        Me.LabelSdk.Location = New System.Drawing.Point(2, 0)
        Me.LabelSdk.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSdk.Name = "LabelSdk"
        Me.LabelSdk.Size = New System.Drawing.Size(239, 36)
        Me.LabelSdk.TabIndex = 19
        Me.LabelSdk.Text = "Android SDK not installed. Press 'How to install' button then check it."
        Me.LabelSdk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GbJdk
        '
        Me.GbJdk.Controls.Add(Me.TableLayoutPanel4)
        Me.GbJdk.Location = New System.Drawing.Point(7, 160)
        Me.GbJdk.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbJdk.Name = "GbJdk"
        Me.GbJdk.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbJdk.Size = New System.Drawing.Size(433, 70)
        Me.GbJdk.TabIndex = 25
        Me.GbJdk.TabStop = False
        Me.GbJdk.Text = "Java Development Kit (JDK)"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.BtnCheckJdk, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.BtnInstallJdk, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelJdk, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(14, 21)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(403, 36)
        Me.TableLayoutPanel4.TabIndex = 22
        '
        'BtnCheckJdk
        '
        Me.BtnCheckJdk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCheckJdk.Location = New System.Drawing.Point(245, 3)
        Me.BtnCheckJdk.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnCheckJdk.Name = "BtnCheckJdk"
        Me.BtnCheckJdk.Size = New System.Drawing.Size(56, 30)
        Me.BtnCheckJdk.TabIndex = 21
        Me.BtnCheckJdk.Text = "Check"
        Me.BtnCheckJdk.UseVisualStyleBackColor = True
        '
        'BtnInstallJdk
        '
        Me.BtnInstallJdk.Cursor = System.Windows.Forms.Cursors.Help
        Me.BtnInstallJdk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnInstallJdk.Location = New System.Drawing.Point(305, 3)
        Me.BtnInstallJdk.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnInstallJdk.Name = "BtnInstallJdk"
        Me.BtnInstallJdk.Size = New System.Drawing.Size(96, 30)
        Me.BtnInstallJdk.TabIndex = 20
        Me.BtnInstallJdk.Text = "How to Install"
        Me.BtnInstallJdk.UseVisualStyleBackColor = True
        '
        'LabelJdk
        '
        Me.LabelJdk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelJdk.ForeColor = System.Drawing.Color.Red
        Me.LabelJdk.Location = New System.Drawing.Point(2, 0)
        Me.LabelJdk.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelJdk.Name = "LabelJdk"
        Me.LabelJdk.Size = New System.Drawing.Size(239, 36)
        Me.LabelJdk.TabIndex = 19
        Me.LabelJdk.Text = "JDK not installed. Press 'How to install' button then check it."
        Me.LabelJdk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GbNode
        '
        Me.GbNode.Controls.Add(Me.TableLayoutPanel5)
        Me.GbNode.Location = New System.Drawing.Point(7, 312)
        Me.GbNode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbNode.Name = "GbNode"
        Me.GbNode.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GbNode.Size = New System.Drawing.Size(433, 70)
        Me.GbNode.TabIndex = 25
        Me.GbNode.TabStop = False
        Me.GbNode.Text = "Node.js"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.BtnCheckNode, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.BtnInstallNode, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelNode, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(14, 21)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(403, 36)
        Me.TableLayoutPanel5.TabIndex = 22
        '
        'BtnCheckNode
        '
        Me.BtnCheckNode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnCheckNode.Location = New System.Drawing.Point(245, 3)
        Me.BtnCheckNode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnCheckNode.Name = "BtnCheckNode"
        Me.BtnCheckNode.Size = New System.Drawing.Size(56, 30)
        Me.BtnCheckNode.TabIndex = 21
        Me.BtnCheckNode.Text = "Check"
        Me.BtnCheckNode.UseVisualStyleBackColor = True
        '
        'BtnInstallNode
        '
        Me.BtnInstallNode.Cursor = System.Windows.Forms.Cursors.Help
        Me.BtnInstallNode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnInstallNode.Location = New System.Drawing.Point(305, 3)
        Me.BtnInstallNode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnInstallNode.Name = "BtnInstallNode"
        Me.BtnInstallNode.Size = New System.Drawing.Size(96, 30)
        Me.BtnInstallNode.TabIndex = 20
        Me.BtnInstallNode.Text = "How to Install"
        Me.BtnInstallNode.UseVisualStyleBackColor = True
        '
        'LabelNode
        '
        Me.LabelNode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelNode.ForeColor = System.Drawing.Color.Red
        Me.LabelNode.Location = New System.Drawing.Point(2, 0)
        Me.LabelNode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelNode.Name = "LabelNode"
        Me.LabelNode.Size = New System.Drawing.Size(239, 36)
        Me.LabelNode.TabIndex = 19
        Me.LabelNode.Text = "Node.js not installed. Press 'How to install' button then check it."
        Me.LabelNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelDepend
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GbNode)
        Me.Controls.Add(Me.GbJdk)
        Me.Controls.Add(Me.GbSdk)
        Me.Controls.Add(Me.GbGradle)
        Me.Controls.Add(Me.GbCordova)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "PanelDepend"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Size = New System.Drawing.Size(452, 403)
        Me.GbCordova.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GbGradle.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GbSdk.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.GbJdk.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.GbNode.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelCordova As System.Windows.Forms.Label
    Friend WithEvents BtnInstallCordova As System.Windows.Forms.Button
    Friend WithEvents GbCordova As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BtnCheckCordova As System.Windows.Forms.Button
    Friend WithEvents LabelConsole As System.Windows.Forms.Label
    Friend WithEvents BwCheck As System.ComponentModel.BackgroundWorker
    Friend WithEvents GbGradle As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents BtnCheckGradle As Button
    Friend WithEvents BtnInstallGradle As Button
    Friend WithEvents LabelGradle As Label
    Friend WithEvents GbSdk As GroupBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents BtnCheckSdk As Button
    Friend WithEvents BtnInstallSdk As Button
    Friend WithEvents LabelSdk As Label
    Friend WithEvents GbJdk As GroupBox
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents BtnCheckJdk As Button
    Friend WithEvents BtnInstallJdk As Button
    Friend WithEvents LabelJdk As Label
    Friend WithEvents GbNode As GroupBox
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents BtnCheckNode As Button
    Friend WithEvents BtnInstallNode As Button
    Friend WithEvents LabelNode As Label
End Class
