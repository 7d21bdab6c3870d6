<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUpdateCheck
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
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.LabelCurrentVersion = New System.Windows.Forms.Label()
        Me.LabelThisVersion = New System.Windows.Forms.Label()
        Me.TextBoxCurrentVersion = New System.Windows.Forms.TextBox()
        Me.TextBoxThisVersion = New System.Windows.Forms.TextBox()
        Me.TextBoxInfo = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 12)
        Me.WebBrowser1.MaximumSize = New System.Drawing.Size(365, 150)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(365, 150)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(365, 150)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'LabelCurrentVersion
        '
        Me.LabelCurrentVersion.AutoSize = True
        Me.LabelCurrentVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentVersion.Location = New System.Drawing.Point(12, 175)
        Me.LabelCurrentVersion.Name = "LabelCurrentVersion"
        Me.LabelCurrentVersion.Size = New System.Drawing.Size(102, 16)
        Me.LabelCurrentVersion.TabIndex = 5
        Me.LabelCurrentVersion.Text = "Current Version:"
        '
        'LabelThisVersion
        '
        Me.LabelThisVersion.AutoSize = True
        Me.LabelThisVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelThisVersion.Location = New System.Drawing.Point(12, 200)
        Me.LabelThisVersion.Name = "LabelThisVersion"
        Me.LabelThisVersion.Size = New System.Drawing.Size(88, 16)
        Me.LabelThisVersion.TabIndex = 6
        Me.LabelThisVersion.Text = "Your Version:"
        '
        'TextBoxCurrentVersion
        '
        Me.TextBoxCurrentVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBoxCurrentVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCurrentVersion.Location = New System.Drawing.Point(134, 172)
        Me.TextBoxCurrentVersion.Name = "TextBoxCurrentVersion"
        Me.TextBoxCurrentVersion.ReadOnly = True
        Me.TextBoxCurrentVersion.Size = New System.Drawing.Size(100, 22)
        Me.TextBoxCurrentVersion.TabIndex = 7
        '
        'TextBoxThisVersion
        '
        Me.TextBoxThisVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBoxThisVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxThisVersion.Location = New System.Drawing.Point(134, 200)
        Me.TextBoxThisVersion.MaximumSize = New System.Drawing.Size(100, 22)
        Me.TextBoxThisVersion.MinimumSize = New System.Drawing.Size(100, 22)
        Me.TextBoxThisVersion.Name = "TextBoxThisVersion"
        Me.TextBoxThisVersion.ReadOnly = True
        Me.TextBoxThisVersion.Size = New System.Drawing.Size(100, 22)
        Me.TextBoxThisVersion.TabIndex = 8
        '
        'TextBoxInfo
        '
        Me.TextBoxInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBoxInfo.Location = New System.Drawing.Point(15, 237)
        Me.TextBoxInfo.MaximumSize = New System.Drawing.Size(365, 20)
        Me.TextBoxInfo.MinimumSize = New System.Drawing.Size(365, 20)
        Me.TextBoxInfo.Name = "TextBoxInfo"
        Me.TextBoxInfo.ReadOnly = True
        Me.TextBoxInfo.Size = New System.Drawing.Size(365, 20)
        Me.TextBoxInfo.TabIndex = 9
        '
        'FormUpdateCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 262)
        Me.Controls.Add(Me.TextBoxInfo)
        Me.Controls.Add(Me.TextBoxThisVersion)
        Me.Controls.Add(Me.TextBoxCurrentVersion)
        Me.Controls.Add(Me.LabelThisVersion)
        Me.Controls.Add(Me.LabelCurrentVersion)
        Me.Controls.Add(Me.WebBrowser1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 300)
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "FormUpdateCheck"
        Me.Text = "Program Update Check"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents LabelCurrentVersion As System.Windows.Forms.Label
    Friend WithEvents LabelThisVersion As System.Windows.Forms.Label
    Friend WithEvents TextBoxCurrentVersion As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxThisVersion As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInfo As System.Windows.Forms.TextBox
End Class
