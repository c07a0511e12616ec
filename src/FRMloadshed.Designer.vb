<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMloadshed
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelloadshedA = New DevExpress.XtraEditors.PanelControl()
        Me.GridLoadShedA = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextLoadShedA01 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Tempscanid = New DevExpress.XtraEditors.TextEdit()
        Me.CancelLoadShed = New DevExpress.XtraEditors.SimpleButton()
        Me.StopBackColourTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PanelloadshedA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelloadshedA.SuspendLayout()
        CType(Me.GridLoadShedA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextLoadShedA01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tempscanid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelloadshedA
        '
        Me.PanelloadshedA.Controls.Add(Me.CancelLoadShed)
        Me.PanelloadshedA.Controls.Add(Me.Tempscanid)
        Me.PanelloadshedA.Controls.Add(Me.LabelControl2)
        Me.PanelloadshedA.Controls.Add(Me.TextLoadShedA01)
        Me.PanelloadshedA.Controls.Add(Me.LabelControl1)
        Me.PanelloadshedA.Controls.Add(Me.GridLoadShedA)
        Me.PanelloadshedA.Location = New System.Drawing.Point(0, 0)
        Me.PanelloadshedA.Name = "PanelloadshedA"
        Me.PanelloadshedA.Size = New System.Drawing.Size(760, 690)
        Me.PanelloadshedA.TabIndex = 0
        '
        'GridLoadShedA
        '
        Me.GridLoadShedA.Location = New System.Drawing.Point(24, 16)
        Me.GridLoadShedA.MainView = Me.GridView1
        Me.GridLoadShedA.Name = "GridLoadShedA"
        Me.GridLoadShedA.Size = New System.Drawing.Size(400, 656)
        Me.GridLoadShedA.TabIndex = 1
        Me.GridLoadShedA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridLoadShedA
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(448, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(160, 32)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Number of Channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the Load Shed Order."
        '
        'TextLoadShedA01
        '
        Me.TextLoadShedA01.Location = New System.Drawing.Point(624, 32)
        Me.TextLoadShedA01.Name = "TextLoadShedA01"
        Me.TextLoadShedA01.Properties.ReadOnly = True
        Me.TextLoadShedA01.Properties.UseReadOnlyAppearance = False
        Me.TextLoadShedA01.Size = New System.Drawing.Size(48, 22)
        Me.TextLoadShedA01.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(448, 80)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(160, 16)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "TempScan Database"
        '
        'Tempscanid
        '
        Me.Tempscanid.Location = New System.Drawing.Point(624, 80)
        Me.Tempscanid.Name = "Tempscanid"
        Me.Tempscanid.Properties.ReadOnly = True
        Me.Tempscanid.Size = New System.Drawing.Size(112, 22)
        Me.Tempscanid.TabIndex = 5
        '
        'CancelLoadShed
        '
        Me.CancelLoadShed.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelLoadShed.Appearance.Options.UseFont = True
        Me.CancelLoadShed.Location = New System.Drawing.Point(448, 136)
        Me.CancelLoadShed.Name = "CancelLoadShed"
        Me.CancelLoadShed.Size = New System.Drawing.Size(176, 48)
        Me.CancelLoadShed.TabIndex = 6
        Me.CancelLoadShed.Text = "Cancel"
        Me.CancelLoadShed.ToolTip = "Stop setting up load shedding and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set the channels to the original settings."
        Me.CancelLoadShed.Visible = False
        '
        'StopBackColourTimer
        '
        Me.StopBackColourTimer.Interval = 2000
        '
        'FRMloadshed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 690)
        Me.Controls.Add(Me.PanelloadshedA)
        Me.Name = "FRMloadshed"
        Me.Text = "Set Load Shed"
        CType(Me.PanelloadshedA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelloadshedA.ResumeLayout(False)
        CType(Me.GridLoadShedA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextLoadShedA01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tempscanid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelloadshedA As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridLoadShedA As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextLoadShedA01 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tempscanid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CancelLoadShed As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StopBackColourTimer As System.Windows.Forms.Timer
End Class
