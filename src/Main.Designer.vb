<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnNewProject = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnAddVariable = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnMelrofen = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BtnOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListVariables = New System.Windows.Forms.ListBox()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNewProject, Me.ToolStripSeparator1, Me.BtnAddVariable, Me.ToolStripSeparator2, Me.BtnMelrofen})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(624, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'BtnNewProject
        '
        Me.BtnNewProject.Name = "BtnNewProject"
        Me.BtnNewProject.Text = "New Project"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'BtnAddVariable
        '
        Me.BtnAddVariable.Name = "BtnAddVariable"
        Me.BtnAddVariable.Text = "Add Variable"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'BtnMelrofen
        '
        Me.BtnMelrofen.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnOptions, Me.ToolStripSeparator3, Me.BtnAbout})
        Me.BtnMelrofen.Name = "BtnMelrofen"
        Me.BtnMelrofen.Text = "Melrofen"
        '
        'BtnOptions
        '
        Me.BtnOptions.Name = "BtnOptions"
        Me.BtnOptions.Text = "Options"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'BtnAbout
        '
        Me.BtnAbout.Name = "BtnAbout"
        Me.BtnAbout.Text = "About Melrofen"
        '
        'ListVariables
        '
        Me.ListVariables.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListVariables.Location = New System.Drawing.Point(0, 25)
        Me.ListVariables.Name = "ListVariables"
        Me.ListVariables.Size = New System.Drawing.Size(624, 416)
        Me.ListVariables.TabIndex = 1
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 441)
        Me.Controls.Add(Me.ListVariables)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Melrofen"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents BtnNewProject As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BtnAddVariable As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BtnMelrofen As ToolStripDropDownButton
    Friend WithEvents BtnOptions As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BtnAbout As ToolStripMenuItem
    Friend WithEvents ListVariables As ListBox
End Class
