Imports System.IO.StringReader
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars
Imports System.Drawing
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.Accessibility

Partial Public Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.LabelControl75.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl75.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl75.AppearanceHovered.Options.UseFont = True
        Me.LabelControl75.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl75.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl75.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl75.AppearancePressed.Options.UseFont = True
        Me.LabelControl75.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl75.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl75.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl75.TabIndex = 28
        Me.LabelControl75.Text = "Room 6"
        Me.LabelControl75.UseMnemonic = False
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl76.Appearance.Options.UseBackColor = True
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Appearance.Options.UseTextOptions = True
        Me.LabelControl76.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl76.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl76.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl76.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl76.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl76.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl76.AppearanceHovered.Options.UseFont = True
        Me.LabelControl76.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl76.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl76.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl76.AppearancePressed.Options.UseFont = True
        Me.LabelControl76.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl76.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl76.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl76.TabIndex = 27
        Me.LabelControl76.Text = "Room5"
        Me.LabelControl76.UseMnemonic = False
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl77.Appearance.Options.UseBackColor = True
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Appearance.Options.UseTextOptions = True
        Me.LabelControl77.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl77.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl77.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl77.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl77.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl77.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl77.AppearanceHovered.Options.UseFont = True
        Me.LabelControl77.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl77.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl77.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl77.AppearancePressed.Options.UseFont = True
        Me.LabelControl77.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl77.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl77.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl77.TabIndex = 26
        Me.LabelControl77.Text = "Room 4"
        Me.LabelControl77.UseMnemonic = False
        '
        'LabelControl78
        '
        Me.LabelControl78.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl78.Appearance.Options.UseBackColor = True
        Me.LabelControl78.Appearance.Options.UseFont = True
        Me.LabelControl78.Appearance.Options.UseTextOptions = True
        Me.LabelControl78.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl78.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl78.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl78.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl78.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl78.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl78.AppearanceHovered.Options.UseFont = True
        Me.LabelControl78.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl78.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl78.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl78.AppearancePressed.Options.UseFont = True
        Me.LabelControl78.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl78.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl78.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl78.TabIndex = 25
        Me.LabelControl78.Text = "Room 3"
        Me.LabelControl78.UseMnemonic = False
        '
        'LabelControl79
        '
        Me.LabelControl79.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl79.Appearance.Options.UseBackColor = True
        Me.LabelControl79.Appearance.Options.UseFont = True
        Me.LabelControl79.Appearance.Options.UseTextOptions = True
        Me.LabelControl79.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl79.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl79.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl79.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl79.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl79.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl79.AppearanceHovered.Options.UseFont = True
        Me.LabelControl79.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl79.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl79.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl79.AppearancePressed.Options.UseFont = True
        Me.LabelControl79.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl79.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl79.Location = New System.Drawing.Point(20, 49)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl79.TabIndex = 24
        Me.LabelControl79.Text = "Room 2"
        Me.LabelControl79.UseMnemonic = False
        '
        'TextEdit71
        '
        Me.TextEdit71.EditValue = "????"
        Me.TextEdit71.Location = New System.Drawing.Point(104, 208)
        Me.TextEdit71.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit71.Name = "TextEdit71"
        Me.TextEdit71.Properties.AllowFocused = False
        Me.TextEdit71.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit71.Properties.Appearance.Options.UseFont = True
        Me.TextEdit71.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit71.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit71.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit71.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit71.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit71.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit71.Properties.ReadOnly = True
        Me.TextEdit71.Properties.UseReadOnlyAppearance = False
        Me.TextEdit71.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit71.TabIndex = 23
        Me.TextEdit71.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit72
        '
        Me.TextEdit72.EditValue = "????"
        Me.TextEdit72.Location = New System.Drawing.Point(104, 188)
        Me.TextEdit72.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit72.Name = "TextEdit72"
        Me.TextEdit72.Properties.AllowFocused = False
        Me.TextEdit72.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit72.Properties.Appearance.Options.UseFont = True
        Me.TextEdit72.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit72.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit72.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit72.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit72.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit72.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit72.Properties.ReadOnly = True
        Me.TextEdit72.Properties.UseReadOnlyAppearance = False
        Me.TextEdit72.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit72.TabIndex = 22
        Me.TextEdit72.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit73
        '
        Me.TextEdit73.EditValue = "????"
        Me.TextEdit73.Location = New System.Drawing.Point(104, 168)
        Me.TextEdit73.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit73.Name = "TextEdit73"
        Me.TextEdit73.Properties.AllowFocused = False
        Me.TextEdit73.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit73.Properties.Appearance.Options.UseFont = True
        Me.TextEdit73.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit73.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit73.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit73.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit73.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit73.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit73.Properties.ReadOnly = True
        Me.TextEdit73.Properties.UseReadOnlyAppearance = False
        Me.TextEdit73.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit73.TabIndex = 21
        Me.TextEdit73.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit74
        '
        Me.TextEdit74.EditValue = "????"
        Me.TextEdit74.Location = New System.Drawing.Point(104, 148)
        Me.TextEdit74.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit74.Name = "TextEdit74"
        Me.TextEdit74.Properties.AllowFocused = False
        Me.TextEdit74.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit74.Properties.Appearance.Options.UseFont = True
        Me.TextEdit74.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit74.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit74.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit74.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit74.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit74.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit74.Properties.ReadOnly = True
        Me.TextEdit74.Properties.UseReadOnlyAppearance = False
        Me.TextEdit74.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit74.TabIndex = 20
        Me.TextEdit74.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit75
        '
        Me.TextEdit75.EditValue = "????"
        Me.TextEdit75.Location = New System.Drawing.Point(104, 128)
        Me.TextEdit75.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit75.Name = "TextEdit75"
        Me.TextEdit75.Properties.AllowFocused = False
        Me.TextEdit75.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit75.Properties.Appearance.Options.UseFont = True
        Me.TextEdit75.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit75.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit75.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit75.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit75.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit75.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit75.Properties.ReadOnly = True
        Me.TextEdit75.Properties.UseReadOnlyAppearance = False
        Me.TextEdit75.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit75.TabIndex = 19
        Me.TextEdit75.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit76
        '
        Me.TextEdit76.EditValue = "????"
        Me.TextEdit76.Location = New System.Drawing.Point(104, 108)
        Me.TextEdit76.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit76.Name = "TextEdit76"
        Me.TextEdit76.Properties.AllowFocused = False
        Me.TextEdit76.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit76.Properties.Appearance.Options.UseFont = True
        Me.TextEdit76.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit76.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit76.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit76.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit76.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit76.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit76.Properties.ReadOnly = True
        Me.TextEdit76.Properties.UseReadOnlyAppearance = False
        Me.TextEdit76.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit76.TabIndex = 18
        Me.TextEdit76.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit77
        '
        Me.TextEdit77.EditValue = "????"
        Me.TextEdit77.Location = New System.Drawing.Point(104, 88)
        Me.TextEdit77.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit77.Name = "TextEdit77"
        Me.TextEdit77.Properties.AllowFocused = False
        Me.TextEdit77.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit77.Properties.Appearance.Options.UseFont = True
        Me.TextEdit77.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit77.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit77.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit77.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit77.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit77.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit77.Properties.ReadOnly = True
        Me.TextEdit77.Properties.UseReadOnlyAppearance = False
        Me.TextEdit77.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit77.TabIndex = 17
        Me.TextEdit77.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit78
        '
        Me.TextEdit78.EditValue = "????"
        Me.TextEdit78.Location = New System.Drawing.Point(104, 68)
        Me.TextEdit78.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit78.Name = "TextEdit78"
        Me.TextEdit78.Properties.AllowFocused = False
        Me.TextEdit78.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit78.Properties.Appearance.Options.UseFont = True
        Me.TextEdit78.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit78.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit78.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit78.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit78.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit78.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit78.Properties.ReadOnly = True
        Me.TextEdit78.Properties.UseReadOnlyAppearance = False
        Me.TextEdit78.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit78.TabIndex = 16
        Me.TextEdit78.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextEdit79
        '
        Me.TextEdit79.EditValue = "????"
        Me.TextEdit79.Location = New System.Drawing.Point(104, 48)
        Me.TextEdit79.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit79.Name = "TextEdit79"
        Me.TextEdit79.Properties.AllowFocused = False
        Me.TextEdit79.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit79.Properties.Appearance.Options.UseFont = True
        Me.TextEdit79.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit79.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit79.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit79.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit79.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit79.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit79.Properties.ReadOnly = True
        Me.TextEdit79.Properties.UseReadOnlyAppearance = False
        Me.TextEdit79.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit79.TabIndex = 15
        Me.TextEdit79.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl80
        '
        Me.LabelControl80.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl80.Appearance.Options.UseBackColor = True
        Me.LabelControl80.Appearance.Options.UseFont = True
        Me.LabelControl80.Appearance.Options.UseTextOptions = True
        Me.LabelControl80.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl80.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl80.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl80.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl80.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl80.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl80.AppearanceHovered.Options.UseFont = True
        Me.LabelControl80.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl80.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl80.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl80.AppearancePressed.Options.UseFont = True
        Me.LabelControl80.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl80.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl80.Location = New System.Drawing.Point(20, 29)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl80.TabIndex = 14
        Me.LabelControl80.Text = "Room 1"
        Me.LabelControl80.UseMnemonic = False
        '
        'TextEdit80
        '
        Me.TextEdit80.EditValue = "????"
        Me.TextEdit80.Location = New System.Drawing.Point(104, 28)
        Me.TextEdit80.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit80.Name = "TextEdit80"
        Me.TextEdit80.Properties.AllowFocused = False
        Me.TextEdit80.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit80.Properties.Appearance.Options.UseFont = True
        Me.TextEdit80.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit80.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit80.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit80.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit80.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit80.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit80.Properties.ReadOnly = True
        Me.TextEdit80.Properties.UseReadOnlyAppearance = False
        Me.TextEdit80.Size = New System.Drawing.Size(64, 18)
        Me.TextEdit80.TabIndex = 13
        Me.TextEdit80.ToolTip = "The Temperature of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the selected channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupControl7
        '
        Me.GroupControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.Appearance.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl7.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl7.Controls.Add(Me.Label7)
        Me.GroupControl7.Controls.Add(Me.LabelControl61)
        Me.GroupControl7.Controls.Add(Me.LabelControl62)
        Me.GroupControl7.Controls.Add(Me.LabelControl63)
        Me.GroupControl7.Controls.Add(Me.LabelControl64)
        Me.GroupControl7.Controls.Add(Me.LabelControl65)
        Me.GroupControl7.Controls.Add(Me.LabelControl66)
        Me.GroupControl7.Controls.Add(Me.LabelControl67)
        Me.GroupControl7.Controls.Add(Me.LabelControl68)
        Me.GroupControl7.Controls.Add(Me.LabelControl69)
        Me.GroupControl7.Controls.Add(Me.TextEdit61)
        Me.GroupControl7.Controls.Add(Me.TextEdit62)
        Me.GroupControl7.Controls.Add(Me.TextEdit63)
        Me.GroupControl7.Controls.Add(Me.TextEdit64)
        Me.GroupControl7.Controls.Add(Me.TextEdit65)
        Me.GroupControl7.Controls.Add(Me.TextEdit66)
        Me.GroupControl7.Controls.Add(Me.TextEdit67)
        Me.GroupControl7.Controls.Add(Me.TextEdit68)
        Me.GroupControl7.Controls.Add(Me.TextEdit69)
        Me.GroupControl7.Controls.Add(Me.LabelControl70)
        Me.GroupControl7.Controls.Add(Me.TextEdit70)
        Me.GroupControl7.Location = New System.Drawing.Point(208, 264)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(177, 234)
        Me.GroupControl7.TabIndex = 6
        Me.GroupControl7.Text = "Room 1  Bank 1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(0, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 15)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "L1"
        Me.Label7.Visible = False
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseBackColor = True
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseTextOptions = True
        Me.LabelControl61.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl61.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl61.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl61.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl61.AppearanceHovered.Options.UseFont = True
        Me.LabelControl61.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl61.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl61.AppearancePressed.Options.UseFont = True
        Me.LabelControl61.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl61.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl61.Location = New System.Drawing.Point(20, 209)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl61.TabIndex = 32
        Me.LabelControl61.Text = "Room 10"
        Me.LabelControl61.UseMnemonic = False
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.Options.UseBackColor = True
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseTextOptions = True
        Me.LabelControl62.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl62.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl62.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl62.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl62.AppearanceHovered.Options.UseFont = True
        Me.LabelControl62.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl62.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl62.AppearancePressed.Options.UseFont = True
        Me.LabelControl62.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl62.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl62.Location = New System.Drawing.Point(20, 189)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl62.TabIndex = 31
        Me.LabelControl62.Text = "Room 9"
        Me.LabelControl62.UseMnemonic = False
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.Options.UseBackColor = True
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseTextOptions = True
        Me.LabelControl63.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl63.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl63.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl63.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl63.AppearanceHovered.Options.UseFont = True
        Me.LabelControl63.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl63.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl63.AppearancePressed.Options.UseFont = True
        Me.LabelControl63.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl63.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.Location = New System.Drawing.Point(20, 169)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl63.TabIndex = 30
        Me.LabelControl63.Text = "Room 8"
        Me.LabelControl63.UseMnemonic = False
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl64.Appearance.Options.UseBackColor = True
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.Appearance.Options.UseTextOptions = True
        Me.LabelControl64.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl64.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl64.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl64.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl64.AppearanceHovered.Options.UseFont = True
        Me.LabelControl64.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl64.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl64.AppearancePressed.Options.UseFont = True
        Me.LabelControl64.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl64.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl64.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl64.TabIndex = 29
        Me.LabelControl64.Text = "Room 7"
        Me.LabelControl64.UseMnemonic = False
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.Options.UseBackColor = True
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Appearance.Options.UseTextOptions = True
        Me.LabelControl65.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl65.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl65.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl65.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl65.AppearanceHovered.Options.UseFont = True
        Me.LabelControl65.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl65.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl65.AppearancePressed.Options.UseFont = True
        Me.LabelControl65.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl65.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl65.Location = New System.Drawing.Point(20, 129)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl65.TabIndex = 28
        Me.LabelControl65.Text = "Room 6"
        Me.LabelControl65.UseMnemonic = False
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl66.Appearance.Options.UseBackColor = True
        Me.LabelControl66.Appearance.Options.UseFont = True
        Me.LabelControl66.Appearance.Options.UseTextOptions = True
        Me.LabelControl66.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl66.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl66.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl66.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl66.AppearanceHovered.Options.UseFont = True
        Me.LabelControl66.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl66.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl66.AppearancePressed.Options.UseFont = True
        Me.LabelControl66.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl66.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl66.Location = New System.Drawing.Point(20, 109)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl66.TabIndex = 27
        Me.LabelControl66.Text = "Room5"
        Me.LabelControl66.UseMnemonic = False
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl67.Appearance.Options.UseBackColor = True
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Appearance.Options.UseTextOptions = True
        Me.LabelControl67.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl67.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl67.AppearanceDisabled.Options.UseTextOptions = True
        Me.LabelControl67.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.AppearanceHovered.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl67.AppearanceHovered.Options.UseFont = True
        Me.LabelControl67.AppearanceHovered.Options.UseTextOptions = True
        Me.LabelControl67.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.AppearancePressed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl67.AppearancePressed.Options.UseFont = True
        Me.LabelControl67.AppearancePressed.Options.UseTextOptions = True
        Me.LabelControl67.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.Location = New System.Drawing.Point(20, 89)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl67.TabIndex = 26
        Me.LabelControl67.Text = "Room 4"
        Me.LabelControl67.UseMnemonic = False
    End Sub

End Class
