Namespace BelviVel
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
        Me.CrystalViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.listBoxEmployees = New System.Windows.Forms.ListBox()
        Me.btnTestGo = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnDataset = New System.Windows.Forms.Button()
        Me.labelCopyright = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.groupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CrystalViewer
        '
        Me.CrystalViewer.ActiveViewIndex = -1
        Me.CrystalViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalViewer.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalViewer.Location = New System.Drawing.Point(0, 125)
        Me.CrystalViewer.Name = "CrystalViewer"
        Me.CrystalViewer.ShowCopyButton = False
        Me.CrystalViewer.ShowExportButton = False
        Me.CrystalViewer.ShowGotoPageButton = False
        Me.CrystalViewer.ShowGroupTreeButton = False
        Me.CrystalViewer.ShowLogo = False
        Me.CrystalViewer.ShowParameterPanelButton = False
        Me.CrystalViewer.Size = New System.Drawing.Size(901, 292)
        Me.CrystalViewer.TabIndex = 1
        Me.CrystalViewer.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        Me.CrystalViewer.Visible = False
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.listBoxEmployees)
        Me.groupBox1.Location = New System.Drawing.Point(12, 2)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(232, 117)
        Me.groupBox1.TabIndex = 21
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Employees"
        '
        'listBoxEmployees
        '
        Me.listBoxEmployees.FormattingEnabled = True
        Me.listBoxEmployees.Location = New System.Drawing.Point(10, 23)
        Me.listBoxEmployees.Name = "listBoxEmployees"
        Me.listBoxEmployees.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.listBoxEmployees.Size = New System.Drawing.Size(216, 82)
        Me.listBoxEmployees.Sorted = True
        Me.listBoxEmployees.TabIndex = 19
        '
        'btnTestGo
        '
        Me.btnTestGo.Location = New System.Drawing.Point(277, 44)
        Me.btnTestGo.Name = "btnTestGo"
        Me.btnTestGo.Size = New System.Drawing.Size(117, 34)
        Me.btnTestGo.TabIndex = 22
        Me.btnTestGo.Text = "Build Report"
        Me.btnTestGo.UseVisualStyleBackColor = True
        Me.btnTestGo.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 461)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(916, 22)
        Me.StatusStrip1.TabIndex = 23
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(115, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(421, 44)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(117, 34)
        Me.btnReset.TabIndex = 24
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        Me.btnReset.Visible = False
        '
        'btnDataset
        '
        Me.btnDataset.Location = New System.Drawing.Point(564, 44)
        Me.btnDataset.Name = "btnDataset"
        Me.btnDataset.Size = New System.Drawing.Size(117, 34)
        Me.btnDataset.TabIndex = 25
        Me.btnDataset.Text = "Test Dataset"
        Me.btnDataset.UseVisualStyleBackColor = True
        Me.btnDataset.Visible = False
        '
        'labelCopyright
        '
        Me.labelCopyright.AutoSize = True
        Me.labelCopyright.Location = New System.Drawing.Point(653, 448)
        Me.labelCopyright.Name = "labelCopyright"
        Me.labelCopyright.Size = New System.Drawing.Size(263, 13)
        Me.labelCopyright.TabIndex = 27
        Me.labelCopyright.Text = "Copyright (c) 2016-2017, Galvalia Inc. All rights reserved"
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(653, 432)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(126, 13)
        Me.LabelVersion.TabIndex = 26
        Me.LabelVersion.Text = "Version 1.0.9 6-July-2017"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 483)
        Me.Controls.Add(Me.labelCopyright)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.btnDataset)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnTestGo)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.CrystalViewer)
        Me.Name = "Main"
        Me.Text = "BelviVel Report"
        Me.groupBox1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CrystalViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents listBoxEmployees As System.Windows.Forms.ListBox
    Friend WithEvents btnTestGo As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnDataset As System.Windows.Forms.Button
    Friend WithEvents labelCopyright As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
End Namespace
