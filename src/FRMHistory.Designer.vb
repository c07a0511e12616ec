<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMHistory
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
        Me.GridHistoryA = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ChartHistoryA = New DevExpress.XtraCharts.ChartControl()
        Me.RibbonChartHistoryA = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.TextInA = New DevExpress.XtraEditors.MemoEdit()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialogH = New System.Windows.Forms.OpenFileDialog()
        CType(Me.GridHistoryA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartHistoryA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonChartHistoryA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextInA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridHistoryA
        '
        Me.GridHistoryA.Location = New System.Drawing.Point(0, 0)
        Me.GridHistoryA.MainView = Me.GridView1
        Me.GridHistoryA.Name = "GridHistoryA"
        Me.GridHistoryA.Size = New System.Drawing.Size(1357, 824)
        Me.GridHistoryA.TabIndex = 0
        Me.GridHistoryA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridHistoryA
        Me.GridView1.Name = "GridView1"
        '
        'ChartHistoryA
        '
        Me.ChartHistoryA.Diagram = XyDiagram1
        Me.ChartHistoryA.Location = New System.Drawing.Point(0, 0)
        Me.ChartHistoryA.Name = "ChartHistoryA"
        Me.ChartHistoryA.Size = New System.Drawing.Size(1357, 824)
        Me.ChartHistoryA.TabIndex = 1
        '
        'RibbonChartHistoryA
        '
        Me.RibbonChartHistoryA.Location = New System.Drawing.Point(0, 0)
        Me.RibbonChartHistoryA.Name = "RibbonChartHistoryA"
        Me.RibbonChartHistoryA.Size = New System.Drawing.Size(1357, 162)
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
        'FRMHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 824)
        Me.ControlBox = False
        Me.Controls.Add(Me.GridHistoryA)
        Me.Controls.Add(Me.ChartHistoryA)
        Me.Controls.Add(Me.TextInA)
        Me.Controls.Add(Me.RibbonChartHistoryA)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FRMHistory"
        Me.Text = "TempScan A-32 History"
        CType(Me.GridHistoryA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartHistoryA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonChartHistoryA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextInA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
