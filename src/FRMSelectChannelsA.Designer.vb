<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMselectChannelsA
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
        Me.components = New System.ComponentModel.Container()
        Me.GridSelectChannelsA = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DeSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectAllConnected = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectPointer = New DevExpress.XtraEditors.SimpleButton()
        Me.CloseSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextNumberSelectedA = New DevExpress.XtraEditors.TextEdit()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.GridSelectChannelsA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextNumberSelectedA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridSelectChannelsA
        '
        Me.GridSelectChannelsA.DataMember = "movingmessage"
        Me.GridSelectChannelsA.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
        Me.GridSelectChannelsA.Location = New System.Drawing.Point(24, 16)
        Me.GridSelectChannelsA.MainView = Me.GridView1
        Me.GridSelectChannelsA.Margin = New System.Windows.Forms.Padding(4)
        Me.GridSelectChannelsA.Name = "GridSelectChannelsA"
        Me.GridSelectChannelsA.Size = New System.Drawing.Size(288, 656)
        Me.GridSelectChannelsA.TabIndex = 116
        Me.GridSelectChannelsA.UseEmbeddedNavigator = True
        Me.GridSelectChannelsA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.ActiveFilterEnabled = False
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.GridControl = Me.GridSelectChannelsA
        Me.GridView1.Name = "GridView1"
        Me.GridView1.NewItemRowText = "Click here to add a TempScan"
        Me.GridView1.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowColumnResizing = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsEditForm.EditFormColumnCount = 2
        Me.GridView1.OptionsEditForm.ShowUpdateCancelPanel = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsLayout.Columns.AddNewColumns = False
        Me.GridView1.OptionsLayout.Columns.RemoveOldColumns = False
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsPrint.PrintPreview = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'DeSelectAll
        '
        Me.DeSelectAll.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeSelectAll.Appearance.Options.UseFont = True
        Me.DeSelectAll.Location = New System.Drawing.Point(336, 248)
        Me.DeSelectAll.Name = "DeSelectAll"
        Me.DeSelectAll.Size = New System.Drawing.Size(176, 48)
        Me.DeSelectAll.TabIndex = 118
        Me.DeSelectAll.Text = "DeSelect All Channels"
        Me.DeSelectAll.ToolTip = "Delete all channels."
        '
        'SelectAllConnected
        '
        Me.SelectAllConnected.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllConnected.Appearance.Options.UseFont = True
        Me.SelectAllConnected.Location = New System.Drawing.Point(336, 336)
        Me.SelectAllConnected.Name = "SelectAllConnected"
        Me.SelectAllConnected.Size = New System.Drawing.Size(176, 48)
        Me.SelectAllConnected.TabIndex = 119
        Me.SelectAllConnected.Text = "Select All Conected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Channels"
        Me.SelectAllConnected.ToolTip = "Selecting all channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that are set to connected."
        '
        'SelectPointer
        '
        Me.SelectPointer.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPointer.Appearance.Options.UseFont = True
        Me.SelectPointer.Location = New System.Drawing.Point(336, 424)
        Me.SelectPointer.Name = "SelectPointer"
        Me.SelectPointer.Size = New System.Drawing.Size(176, 48)
        Me.SelectPointer.TabIndex = 120
        Me.SelectPointer.Text = "Select Single Channel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Indication"
        Me.SelectPointer.ToolTip = "For selecting only one channel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to be displayed in the graph" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at the cursor position." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CloseSelect
        '
        Me.CloseSelect.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseSelect.Appearance.Options.UseFont = True
        Me.CloseSelect.Location = New System.Drawing.Point(336, 512)
        Me.CloseSelect.Name = "CloseSelect"
        Me.CloseSelect.Size = New System.Drawing.Size(176, 48)
        Me.CloseSelect.TabIndex = 121
        Me.CloseSelect.Text = "Close"
        Me.CloseSelect.ToolTip = "Closes the selection panel."
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(336, 192)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.Maximum = 215
        Me.ProgressBarControl1.Size = New System.Drawing.Size(176, 16)
        Me.ProgressBarControl1.TabIndex = 122
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Red
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Location = New System.Drawing.Point(336, 600)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(176, 16)
        Me.PanelControl1.TabIndex = 123
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(368, 80)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(116, 32)
        Me.LabelControl1.TabIndex = 124
        Me.LabelControl1.Text = "Number of Channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Currently Selected."
        '
        'TextNumberSelectedA
        '
        Me.TextNumberSelectedA.Location = New System.Drawing.Point(400, 128)
        Me.TextNumberSelectedA.Name = "TextNumberSelectedA"
        Me.TextNumberSelectedA.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNumberSelectedA.Properties.Appearance.Options.UseFont = True
        Me.TextNumberSelectedA.Properties.Appearance.Options.UseTextOptions = True
        Me.TextNumberSelectedA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextNumberSelectedA.Properties.ReadOnly = True
        Me.TextNumberSelectedA.Properties.UseReadOnlyAppearance = False
        Me.TextNumberSelectedA.Size = New System.Drawing.Size(48, 22)
        Me.TextNumberSelectedA.TabIndex = 125
        '
        'Timer1
        '
        '
        'FRMselectChannelsA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(533, 693)
        Me.Controls.Add(Me.TextNumberSelectedA)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.CloseSelect)
        Me.Controls.Add(Me.SelectPointer)
        Me.Controls.Add(Me.SelectAllConnected)
        Me.Controls.Add(Me.DeSelectAll)
        Me.Controls.Add(Me.GridSelectChannelsA)
        Me.Name = "FRMselectChannelsA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Channels to Display, Graph and Print"
        CType(Me.GridSelectChannelsA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextNumberSelectedA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridSelectChannelsA As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DeSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectAllConnected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectPointer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextNumberSelectedA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
