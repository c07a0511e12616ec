Partial Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart2()
        Me.BarButtonItemA069Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA069Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA069Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA069Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA069Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA069Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA069Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA069Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA069Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA069Edit.AutoHeight = False
        Me.BarButtonItemA069Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA069Edit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TimeandDate", "Date and Time", 95, DevExpress.Utils.FormatType.DateTime, "g", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Xposition", "Pos.", 25, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Center)})
        Me.BarButtonItemA069Edit.DisplayFormat.FormatString = "g"
        Me.BarButtonItemA069Edit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BarButtonItemA069Edit.DisplayMember = "TimeandDate"
        Me.BarButtonItemA069Edit.DropDownRows = 15
        Me.BarButtonItemA069Edit.Name = "BarButtonItemA069Edit"
        Me.BarButtonItemA069Edit.NullText = "No Data"
        Me.BarButtonItemA069Edit.ValueMember = "Xposition"
        '
        'BarButtonItemA070Edit
        '
        Me.BarButtonItemA070Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA070Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA070Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA070Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA070Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA070Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA070Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA070Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA070Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA070Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA070Edit.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA070Edit.AppearanceDropDownHeader.Options.UseFont = True
        Me.BarButtonItemA070Edit.AppearanceDropDownHeader.Options.UseTextOptions = True
        Me.BarButtonItemA070Edit.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA070Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA070Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA070Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA070Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA070Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA070Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA070Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA070Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA070Edit.AutoHeight = False
        Me.BarButtonItemA070Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA070Edit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TimeandDate", "Date and Time", 95, DevExpress.Utils.FormatType.DateTime, "g", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Xposition", "Pos.", 25, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Center)})
        Me.BarButtonItemA070Edit.DisplayFormat.FormatString = "g"
        Me.BarButtonItemA070Edit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BarButtonItemA070Edit.DisplayMember = "TimeandDate"
        Me.BarButtonItemA070Edit.DropDownRows = 15
        Me.BarButtonItemA070Edit.Name = "BarButtonItemA070Edit"
        Me.BarButtonItemA070Edit.NullText = "No Data"
        Me.BarButtonItemA070Edit.ValueMember = "Xposition"
        '
        'BarButtonItemA42Edit
        '
        Me.BarButtonItemA42Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA42Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA42Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA42Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA42Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA42Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA42Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA42Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA42Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA42Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA42Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarButtonItemA42Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA42Edit.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA42Edit.AppearanceDropDownHeader.Options.UseFont = True
        Me.BarButtonItemA42Edit.AppearanceDropDownHeader.Options.UseTextOptions = True
        Me.BarButtonItemA42Edit.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA42Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA42Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA42Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA42Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA42Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA42Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA42Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA42Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA42Edit.AutoHeight = False
        Me.BarButtonItemA42Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA42Edit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TimeandDate", "Date and Time", 95, DevExpress.Utils.FormatType.DateTime, "d", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Xposition", "Pos.", 20, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Center)})
        Me.BarButtonItemA42Edit.DisplayFormat.FormatString = "g"
        Me.BarButtonItemA42Edit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BarButtonItemA42Edit.DisplayMember = "TimeandDate"
        Me.BarButtonItemA42Edit.DropDownRows = 15
        Me.BarButtonItemA42Edit.Name = "BarButtonItemA42Edit"
        Me.BarButtonItemA42Edit.NullText = "No Data"
        Me.BarButtonItemA42Edit.ValueMember = "Xposition"
        '
        'RepositoryItemRadioGroup2
        '
        Me.RepositoryItemRadioGroup2.Name = "RepositoryItemRadioGroup2"
        '
        'BarButtonItemA27Edit
        '
        Me.BarButtonItemA27Edit.AllowMouseWheel = False
        Me.BarButtonItemA27Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA27Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA27Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA27Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA27Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA27Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA27Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA27Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA27Edit.Columns = 1
        Me.BarButtonItemA27Edit.EnableFocusRect = True
        Me.BarButtonItemA27Edit.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Name"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Number")})
        Me.BarButtonItemA27Edit.Name = "BarButtonItemA27Edit"
        '
        'BarButtonItemA072Edit
        '
        Me.BarButtonItemA072Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA072Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA072Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA072Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA072Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA072Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA072Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA072Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA072Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA072Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA072Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarButtonItemA072Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA072Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA072Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA072Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA072Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA072Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA072Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA072Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA072Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA072Edit.AutoHeight = False
        Me.BarButtonItemA072Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA072Edit.DropDownRows = 20
        Me.BarButtonItemA072Edit.Name = "BarButtonItemA072Edit"
        Me.BarButtonItemA072Edit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'BarButtonItemA073Edit
        '
        Me.BarButtonItemA073Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA073Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA073Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA073Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA073Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA073Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA073Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA073Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA073Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA073Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA073Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarButtonItemA073Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA073Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA073Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA073Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA073Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA073Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA073Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA073Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA073Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA073Edit.AutoHeight = False
        Me.BarButtonItemA073Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA073Edit.DropDownRows = 20
        Me.BarButtonItemA073Edit.Name = "BarButtonItemA073Edit"
        Me.BarButtonItemA073Edit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'BarButtonItemA074Edit
        '
        Me.BarButtonItemA074Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA074Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA074Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA074Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA074Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA074Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA074Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA074Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA074Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA074Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA074Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA074Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA074Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA074Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA074Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA074Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA074Edit.AutoHeight = False
        Me.BarButtonItemA074Edit.Name = "BarButtonItemA074Edit"
        Me.BarButtonItemA074Edit.ReadOnly = True
        Me.BarButtonItemA074Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA075Edit
        '
        Me.BarButtonItemA075Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA075Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA075Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA075Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA075Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA075Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA075Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA075Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA075Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA075Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA075Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA075Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA075Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA075Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA075Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA075Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA075Edit.AutoHeight = False
        Me.BarButtonItemA075Edit.Name = "BarButtonItemA075Edit"
        Me.BarButtonItemA075Edit.ReadOnly = True
        Me.BarButtonItemA075Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA076Edit
        '
        Me.BarButtonItemA076Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA076Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA076Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA076Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA076Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA076Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA076Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA076Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA076Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA076Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA076Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarButtonItemA076Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA076Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA076Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA076Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA076Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA076Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA076Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA076Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA076Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA076Edit.AutoHeight = False
        Me.BarButtonItemA076Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA076Edit.DropDownRows = 20
        Me.BarButtonItemA076Edit.Name = "BarButtonItemA076Edit"
        Me.BarButtonItemA076Edit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'BarButtonItemA077Edit
        '
        Me.BarButtonItemA077Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA077Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA077Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA077Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA077Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA077Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA077Edit.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077Edit.AppearanceDropDown.Options.UseFont = True
        Me.BarButtonItemA077Edit.AppearanceDropDown.Options.UseTextOptions = True
        Me.BarButtonItemA077Edit.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA077Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA077Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA077Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA077Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA077Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA077Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA077Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA077Edit.AutoHeight = False
        Me.BarButtonItemA077Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA077Edit.DropDownRows = 20
        Me.BarButtonItemA077Edit.Name = "BarButtonItemA077Edit"
        Me.BarButtonItemA077Edit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'BarButtonItemA079Edit
        '
        Me.BarButtonItemA079Edit.AutoHeight = False
        Me.BarButtonItemA079Edit.AutomaticColor = System.Drawing.Color.Black
        Me.BarButtonItemA079Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA079Edit.ColorText = DevExpress.XtraEditors.Controls.ColorText.None
        Me.BarButtonItemA079Edit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BarButtonItemA079Edit.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BarButtonItemA079Edit.Name = "BarButtonItemA079Edit"
        Me.BarButtonItemA079Edit.StoreColorAsInteger = True
        '
        'BarButtonItemA080Edit
        '
        Me.BarButtonItemA080Edit.AutoHeight = False
        Me.BarButtonItemA080Edit.AutomaticColor = System.Drawing.Color.Black
        Me.BarButtonItemA080Edit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BarButtonItemA080Edit.ColorText = DevExpress.XtraEditors.Controls.ColorText.None
        Me.BarButtonItemA080Edit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BarButtonItemA080Edit.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BarButtonItemA080Edit.Name = "BarButtonItemA080Edit"
        Me.BarButtonItemA080Edit.StoreColorAsInteger = True
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'BarButtonItemA095Edit
        '
        Me.BarButtonItemA095Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA095Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA095Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA095Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA095Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA095Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA095Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA095Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA095Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA095Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA095Edit.AutoHeight = False
        Me.BarButtonItemA095Edit.Name = "BarButtonItemA095Edit"
        Me.BarButtonItemA095Edit.ReadOnly = True
        Me.BarButtonItemA095Edit.UseReadOnlyAppearance = False
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Caption = "Shading"
        Me.RepositoryItemCheckEdit2.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'BarButtonItemA102Edit
        '
        Me.BarButtonItemA102Edit.Name = "BarButtonItemA102Edit"
        Me.BarButtonItemA102Edit.ShowTitle = True
        Me.BarButtonItemA102Edit.Step = 1
        '
        'BarButtonItemA103Edit
        '
        Me.BarButtonItemA103Edit.Name = "BarButtonItemA103Edit"
        Me.BarButtonItemA103Edit.ShowTitle = True
        Me.BarButtonItemA103Edit.Step = 1
        '
        'BarButtonItemA104Edit
        '
        Me.BarButtonItemA104Edit.Name = "BarButtonItemA104Edit"
        Me.BarButtonItemA104Edit.ShowTitle = True
        Me.BarButtonItemA104Edit.Step = 1
        '
        'BarButtonItemA110Edit
        '
        Me.BarButtonItemA110Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA110Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA110Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA110Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA110Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA110Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA110Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA110Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA110Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA110Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA110Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA110Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA110Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA110Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA110Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA110Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA110Edit.AutoHeight = False
        Me.BarButtonItemA110Edit.Name = "BarButtonItemA110Edit"
        Me.BarButtonItemA110Edit.ReadOnly = True
        Me.BarButtonItemA110Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA111Edit
        '
        Me.BarButtonItemA111Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA111Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA111Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA111Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA111Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA111Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA111Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA111Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA111Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA111Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA111Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA111Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA111Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA111Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA111Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA111Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA111Edit.AutoHeight = False
        Me.BarButtonItemA111Edit.Name = "BarButtonItemA111Edit"
        Me.BarButtonItemA111Edit.ReadOnly = True
        Me.BarButtonItemA111Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA112Edit
        '
        Me.BarButtonItemA112Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA112Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA112Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA112Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA112Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA112Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA112Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA112Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA112Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA112Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA112Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA112Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA112Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA112Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA112Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA112Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA112Edit.AutoHeight = False
        Me.BarButtonItemA112Edit.Name = "BarButtonItemA112Edit"
        Me.BarButtonItemA112Edit.ReadOnly = True
        Me.BarButtonItemA112Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA113Edit
        '
        Me.BarButtonItemA113Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BarButtonItemA113Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA113Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA113Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA113Edit.AutoHeight = False
        Me.BarButtonItemA113Edit.Name = "BarButtonItemA113Edit"
        Me.BarButtonItemA113Edit.ReadOnly = True
        Me.BarButtonItemA113Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA114Edit
        '
        Me.BarButtonItemA114Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA114Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA114Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA114Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA114Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA114Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA114Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA114Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA114Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA114Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA114Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA114Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA114Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA114Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA114Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA114Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA114Edit.AutoHeight = False
        Me.BarButtonItemA114Edit.Name = "BarButtonItemA114Edit"
        Me.BarButtonItemA114Edit.ReadOnly = True
        Me.BarButtonItemA114Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA115Edit
        '
        Me.BarButtonItemA115Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA115Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA115Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA115Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA115Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA115Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA115Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA115Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA115Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA115Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA115Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA115Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA115Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA115Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA115Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA115Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA115Edit.AutoHeight = False
        Me.BarButtonItemA115Edit.Name = "BarButtonItemA115Edit"
        Me.BarButtonItemA115Edit.ReadOnly = True
        Me.BarButtonItemA115Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA116Edit
        '
        Me.BarButtonItemA116Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemA116Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA116Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA116Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA116Edit.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA116Edit.AppearanceDisabled.Options.UseFont = True
        Me.BarButtonItemA116Edit.AppearanceDisabled.Options.UseTextOptions = True
        Me.BarButtonItemA116Edit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA116Edit.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA116Edit.AppearanceFocused.Options.UseFont = True
        Me.BarButtonItemA116Edit.AppearanceFocused.Options.UseTextOptions = True
        Me.BarButtonItemA116Edit.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA116Edit.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.BarButtonItemA116Edit.AppearanceReadOnly.Options.UseFont = True
        Me.BarButtonItemA116Edit.AppearanceReadOnly.Options.UseTextOptions = True
        Me.BarButtonItemA116Edit.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarButtonItemA116Edit.AutoHeight = False
        Me.BarButtonItemA116Edit.Name = "BarButtonItemA116Edit"
        Me.BarButtonItemA116Edit.ReadOnly = True
        Me.BarButtonItemA116Edit.UseReadOnlyAppearance = False
        '
        'BarButtonItemA117Edit
        '
        Me.BarButtonItemA117Edit.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarButtonItemA117Edit.Appearance.Options.UseFont = True
        Me.BarButtonItemA117Edit.Appearance.Options.UseTextOptions = True
        Me.BarButtonItemA117Edit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub
End Class
