<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMload
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.ProgressLoadA = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelLoadA = New DevExpress.XtraEditors.LabelControl()
        Me.CancelLoadA = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.ProgressLoadA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressLoadA
        '
        Me.ProgressLoadA.EditValue = 1
        Me.ProgressLoadA.Location = New System.Drawing.Point(16, 64)
        Me.ProgressLoadA.Name = "ProgressLoadA"
        Me.ProgressLoadA.Properties.Maximum = 216
        Me.ProgressLoadA.Size = New System.Drawing.Size(312, 16)
        Me.ProgressLoadA.TabIndex = 2
        '
        'LabelLoadA
        '
        Me.LabelLoadA.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoadA.Location = New System.Drawing.Point(16, 24)
        Me.LabelLoadA.Name = "LabelLoadA"
        Me.LabelLoadA.Size = New System.Drawing.Size(9, 16)
        Me.LabelLoadA.TabIndex = 3
        Me.LabelLoadA.Text = "U"
        '
        'CancelLoadA
        '
        Me.CancelLoadA.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelLoadA.Appearance.Options.UseFont = True
        Me.CancelLoadA.Location = New System.Drawing.Point(120, 96)
        Me.CancelLoadA.Name = "CancelLoadA"
        Me.CancelLoadA.Size = New System.Drawing.Size(104, 24)
        Me.CancelLoadA.TabIndex = 4
        Me.CancelLoadA.Text = "Cancel"
        '
        'FRMload
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 133)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelLoadA)
        Me.Controls.Add(Me.LabelLoadA)
        Me.Controls.Add(Me.ProgressLoadA)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMload"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UpLoad"
        Me.TopMost = True
        CType(Me.ProgressLoadA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProgressLoadA As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LabelLoadA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CancelLoadA As DevExpress.XtraEditors.SimpleButton
End Class
