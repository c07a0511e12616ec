<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMSave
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
        Me.SaveTextA = New DevExpress.XtraEditors.TextEdit()
        Me.SaveOKA = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveCancelA = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.SaveTextA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SaveTextA
        '
        Me.SaveTextA.Location = New System.Drawing.Point(48, 48)
        Me.SaveTextA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaveTextA.Name = "SaveTextA"
        Me.SaveTextA.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveTextA.Properties.Appearance.Options.UseFont = True
        Me.SaveTextA.Size = New System.Drawing.Size(248, 22)
        Me.SaveTextA.TabIndex = 0
        Me.SaveTextA.ToolTip = "Enter the name of the Table to be Saved." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The name must not have any Spaces in it." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SaveTextA.ToolTipTitle = "Saved Table Name"
        '
        'SaveOKA
        '
        Me.SaveOKA.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveOKA.Appearance.Options.UseFont = True
        Me.SaveOKA.Location = New System.Drawing.Point(48, 88)
        Me.SaveOKA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaveOKA.Name = "SaveOKA"
        Me.SaveOKA.Size = New System.Drawing.Size(84, 30)
        Me.SaveOKA.TabIndex = 1
        Me.SaveOKA.Text = "OK"
        Me.SaveOKA.ToolTip = "Once the name of the Table" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has been entered, press this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OK button to save the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" &
    "atabase Table."
        Me.SaveOKA.ToolTipTitle = "Save Database Table"
        '
        'SaveCancelA
        '
        Me.SaveCancelA.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveCancelA.Appearance.Options.UseFont = True
        Me.SaveCancelA.Location = New System.Drawing.Point(208, 88)
        Me.SaveCancelA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaveCancelA.Name = "SaveCancelA"
        Me.SaveCancelA.Size = New System.Drawing.Size(84, 30)
        Me.SaveCancelA.TabIndex = 2
        Me.SaveCancelA.Text = "Cancel"
        Me.SaveCancelA.ToolTip = "Press this if the save the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Database Table is canceled."
        Me.SaveCancelA.ToolTipTitle = "Cancel Save Database Table"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(56, 24)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(234, 16)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Enter the Name of the Table to Save."
        '
        'FRMSave
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 133)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.SaveCancelA)
        Me.Controls.Add(Me.SaveOKA)
        Me.Controls.Add(Me.SaveTextA)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FRMSave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Save Database Table"
        CType(Me.SaveTextA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveTextA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaveOKA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveCancelA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
