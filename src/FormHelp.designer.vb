<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHelp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHelp))
        Me.RichTextBoxHelp = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'RichTextBoxHelp
        '
        Me.RichTextBoxHelp.Location = New System.Drawing.Point(12, 10)
        Me.RichTextBoxHelp.MaximumSize = New System.Drawing.Size(450, 495)
        Me.RichTextBoxHelp.Name = "RichTextBoxHelp"
        Me.RichTextBoxHelp.ReadOnly = True
        Me.RichTextBoxHelp.Size = New System.Drawing.Size(450, 495)
        Me.RichTextBoxHelp.TabIndex = 0
        Me.RichTextBoxHelp.Text = ""
        '
        'FormHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 512)
        Me.Controls.Add(Me.RichTextBoxHelp)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(490, 550)
        Me.Name = "FormHelp"
        Me.Text = "DriveR8Convert Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBoxHelp As System.Windows.Forms.RichTextBox
End Class
