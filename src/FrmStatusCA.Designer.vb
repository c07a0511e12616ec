<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStatusCA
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.DiagramControl1 = New DevExpress.XtraDiagram.DiagramControl()
        Me.DiagramControl2 = New DevExpress.XtraDiagram.DiagramControl()
        Me.DiagramControl3 = New DevExpress.XtraDiagram.DiagramControl()
        Me.DiagramControl4 = New DevExpress.XtraDiagram.DiagramControl()
        Me.DiagramControl5 = New DevExpress.XtraDiagram.DiagramControl()
        Me.Status_Stopped = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        CType(Me.DiagramControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiagramControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiagramControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiagramControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiagramControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1 (Standard view; its tiles are made in FrmStatusCA_Load)
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.TabIndex = 0
        '
        'PanelControl2 (Graphic view)
        '
        Me.PanelControl2.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Visible = False
        '
        'PanelControl3 (CompScan view; its tiles are made in FrmStatusCA_Load)
        '
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Visible = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        '
        'XtraTabPage1 to XtraTabPage5: TabIndex 0 to 4 picks DiagramControl1 to 5
        '
        Me.XtraTabPage1.Controls.Add(Me.DiagramControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.TabIndex = 0
        Me.XtraTabPage1.Text = "1 of 5 Comp/Cond Panels"
        Me.XtraTabPage2.Controls.Add(Me.DiagramControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.TabIndex = 1
        Me.XtraTabPage2.Text = "2 of 5 Comp/Cond Panels"
        Me.XtraTabPage3.Controls.Add(Me.DiagramControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.TabIndex = 2
        Me.XtraTabPage3.Text = "3 of 5 Comp/Cond Panels"
        Me.XtraTabPage4.Controls.Add(Me.DiagramControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.TabIndex = 3
        Me.XtraTabPage4.Text = "4 of 5 Comp/Cond Panels"
        Me.XtraTabPage5.Controls.Add(Me.DiagramControl5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.TabIndex = 4
        Me.XtraTabPage5.Text = "5 of 5 Comp/Cond Panels"
        '
        'DiagramControl1 to DiagramControl5
        '
        Me.DiagramControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DiagramControl1.Name = "DiagramControl1"
        Me.DiagramControl1.OptionsView.ShowRulers = False
        Me.DiagramControl1.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DiagramControl2.Name = "DiagramControl2"
        Me.DiagramControl2.OptionsView.ShowRulers = False
        Me.DiagramControl2.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DiagramControl3.Name = "DiagramControl3"
        Me.DiagramControl3.OptionsView.ShowRulers = False
        Me.DiagramControl3.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DiagramControl4.Name = "DiagramControl4"
        Me.DiagramControl4.OptionsView.ShowRulers = False
        Me.DiagramControl4.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        Me.DiagramControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DiagramControl5.Name = "DiagramControl5"
        Me.DiagramControl5.OptionsView.ShowRulers = False
        Me.DiagramControl5.OptionsView.ToolboxVisibility = DevExpress.Diagram.Core.ToolboxVisibility.Closed
        '
        'Status_Stopped
        '
        Me.Status_Stopped.Interval = 200000
        '
        'FrmStatusCA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmStatusCA"
        Me.Text = "Compressor/Condenser Status"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        CType(Me.DiagramControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiagramControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiagramControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiagramControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiagramControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DiagramControl1 As DevExpress.XtraDiagram.DiagramControl
    Friend WithEvents DiagramControl2 As DevExpress.XtraDiagram.DiagramControl
    Friend WithEvents DiagramControl3 As DevExpress.XtraDiagram.DiagramControl
    Friend WithEvents DiagramControl4 As DevExpress.XtraDiagram.DiagramControl
    Friend WithEvents DiagramControl5 As DevExpress.XtraDiagram.DiagramControl
    Friend WithEvents Status_Stopped As System.Windows.Forms.Timer
End Class
