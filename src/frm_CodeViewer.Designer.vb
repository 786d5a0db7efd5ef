Option Strict On
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_CodeViewer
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt_Code = New System.Windows.Forms.TextBox()
        Me.ToolStrip_Controls = New System.Windows.Forms.ToolStrip()
        Me.ToolStripBtn_Save = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip_Controls.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Code
        '
        Me.txt_Code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_Code.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9.75!)
        Me.txt_Code.Multiline = True
        Me.txt_Code.Name = "txt_Code"
        Me.txt_Code.ReadOnly = True
        Me.txt_Code.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_Code.TabIndex = 0
        Me.txt_Code.WordWrap = False
        '
        'ToolStrip_Controls
        '
        Me.ToolStrip_Controls.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtn_Save})
        Me.ToolStrip_Controls.Name = "ToolStrip_Controls"
        Me.ToolStrip_Controls.TabIndex = 1
        '
        'ToolStripBtn_Save
        '
        Me.ToolStripBtn_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripBtn_Save.Name = "ToolStripBtn_Save"
        Me.ToolStripBtn_Save.Text = "Save"
        '
        'frm_CodeViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.txt_Code)
        Me.Controls.Add(Me.ToolStrip_Controls)
        Me.Name = "frm_CodeViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Generated Declarations"
        Me.ToolStrip_Controls.ResumeLayout(False)
        Me.ToolStrip_Controls.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_Code As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip_Controls As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripBtn_Save As System.Windows.Forms.ToolStripButton

End Class
