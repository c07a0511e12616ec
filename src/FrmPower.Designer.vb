<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPower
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
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Me.GridPowerA = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ChartPowerA = New DevExpress.XtraCharts.ChartControl()
        Me.RibbonChartPowerA = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.TextInA = New DevExpress.XtraEditors.MemoEdit()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialogP = New System.Windows.Forms.OpenFileDialog()
        CType(Me.GridPowerA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartPowerA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonChartPowerA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextInA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridPowerA
        '
        Me.GridPowerA.Location = New System.Drawing.Point(0, 0)
        Me.GridPowerA.MainView = Me.GridView1
        Me.GridPowerA.Name = "GridPowerA"
        Me.GridPowerA.Size = New System.Drawing.Size(1357, 824)
        Me.GridPowerA.TabIndex = 0
        Me.GridPowerA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridPowerA
        Me.GridView1.Name = "GridView1"
        '
        'ChartPowerA
        '
        Me.ChartPowerA.Diagram = XyDiagram1
        Me.ChartPowerA.Location = New System.Drawing.Point(0, 0)
        Me.ChartPowerA.Name = "ChartPowerA"
        Me.ChartPowerA.Size = New System.Drawing.Size(1357, 824)
        Me.ChartPowerA.TabIndex = 1
        '
        'RibbonChartPowerA
        '
        Me.RibbonChartPowerA.Location = New System.Drawing.Point(0, 0)
        Me.RibbonChartPowerA.Name = "RibbonChartPowerA"
        Me.RibbonChartPowerA.Size = New System.Drawing.Size(1357, 162)
        '
        'TextInA
        '
        Me.TextInA.Location = New System.Drawing.Point(32, 768)
        Me.TextInA.Name = "TextInA"
        Me.TextInA.Size = New System.Drawing.Size(1278, 61)
        Me.TextInA.TabIndex = 2
        Me.TextInA.Visible = False
        '
        'Timer3
        '
        '
        'FrmPower
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 824)
        Me.ControlBox = False
        Me.Controls.Add(Me.GridPowerA)
        Me.Controls.Add(Me.ChartPowerA)
        Me.Controls.Add(Me.TextInA)
        Me.Controls.Add(Me.RibbonChartPowerA)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmPower"
        Me.Text = "TempScan A-32 Power Used"
        CType(Me.GridPowerA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartPowerA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonChartPowerA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextInA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
