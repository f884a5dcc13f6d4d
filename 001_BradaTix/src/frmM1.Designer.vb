<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmM1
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
        Me.SourceRichTextBox = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'SourceRichTextBox
        '
        Me.SourceRichTextBox.BackColor = System.Drawing.Color.White
        Me.SourceRichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SourceRichTextBox.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceRichTextBox.ForeColor = System.Drawing.Color.Black
        Me.SourceRichTextBox.Location = New System.Drawing.Point(0, 0)
        Me.SourceRichTextBox.Name = "SourceRichTextBox"
        Me.SourceRichTextBox.ReadOnly = True
        Me.SourceRichTextBox.Size = New System.Drawing.Size(700, 500)
        Me.SourceRichTextBox.TabIndex = 0
        Me.SourceRichTextBox.Text = ""
        Me.SourceRichTextBox.WordWrap = False
        '
        'frmM1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Controls.Add(Me.SourceRichTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "frmM1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Source with colored syntax"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SourceRichTextBox As System.Windows.Forms.RichTextBox
End Class
