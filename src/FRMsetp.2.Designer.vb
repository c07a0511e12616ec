Partial Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
    CType(Me.CheckEditDailyA0021.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage12.SuspendLayout()
    CType(Me.CheckEditDailyA0028.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditDailyA0027.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditDailyA0026.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditDailyA0025.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextEditA0037.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextEditA0036.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextEditA0038.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextEditA0035.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextEditA0034.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextEditA0033.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextEditA0032.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl6.SuspendLayout()
    CType(Me.SpinEditA0021.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0020.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0019.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0018.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0017.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl5.SuspendLayout()
    CType(Me.SpinEditA0016.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0015.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0014.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0013.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0012.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl4.SuspendLayout()
    CType(Me.TimeEditA0004.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0003.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0002.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0001.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelA005, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelA005.SuspendLayout()
    CType(Me.SpinEditA0141.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0140.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0139.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0138.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0137.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0136.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl51, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl46, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl41, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl36, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelA002, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelA002.SuspendLayout()
    CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl11.SuspendLayout()
    CType(Me.SpinEditA0033.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0032.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0031.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0030.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0029.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0028.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl10.SuspendLayout()
    CType(Me.ComboBoxEditA0006.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XtraTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabControl4.SuspendLayout()
    Me.XtraTabPage13.SuspendLayout()
    CType(Me.SpinEditA0036.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0035.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0034.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage14.SuspendLayout()
    CType(Me.SpinEditA0039.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0038.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0037.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage15.SuspendLayout()
    CType(Me.SpinEditA0042.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0041.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0040.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage16.SuspendLayout()
    CType(Me.SpinEditA0045.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0044.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0043.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage17.SuspendLayout()
    CType(Me.SpinEditA0048.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0047.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0046.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0007.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0027.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0039.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0007.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0002.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0003.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0004.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabControl3.SuspendLayout()
    Me.XtraTabPage18.SuspendLayout()
    CType(Me.TimeEditA0016.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0014.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0015.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0013.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0008.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage19.SuspendLayout()
    CType(Me.ComboBoxEditA0009.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0020.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0018.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0019.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0017.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl9.SuspendLayout()
    CType(Me.SpinEditA0049.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl8.SuspendLayout()
    CType(Me.ComboBoxEditA0005.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0004.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0003.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl7.SuspendLayout()
    CType(Me.CheckEditA0001.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0010.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0005.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0006.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0041.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0009.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0026.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0025.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0024.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0023.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0008.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0022.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0012.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0011.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0010.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0009.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0008.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0007.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0006.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TimeEditA0005.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextInA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelA003, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelA003.SuspendLayout()
    CType(Me.ComboBoxEditA0010.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0134.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0135.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XtraTabControl5, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabControl5.SuspendLayout()
    Me.XtraTabPage1.SuspendLayout()
    CType(Me.SpinEditA0050.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0016.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0055.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0065.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0080.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0060.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0070.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0075.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0011.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl15.SuspendLayout()
    CType(Me.SpinEditA0095.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0090.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl14.SuspendLayout()
    CType(Me.ComboBoxEditA0022.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0021.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl13.SuspendLayout()
    CType(Me.SpinEditA0085.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl12.SuspendLayout()
    CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage2.SuspendLayout()
    CType(Me.ComboBoxEditA0017.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0056.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0066.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0081.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0061.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0071.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0076.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0051.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0012.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl16.SuspendLayout()
    CType(Me.SpinEditA0096.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0091.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl17.SuspendLayout()
    CType(Me.ComboBoxEditA0024.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0023.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl18.SuspendLayout()
    CType(Me.SpinEditA0086.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl19.SuspendLayout()
    CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage3.SuspendLayout()
    CType(Me.ComboBoxEditA0018.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0057.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0067.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0082.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0062.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0072.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0077.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0052.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0013.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl20.SuspendLayout()
    CType(Me.SpinEditA0097.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0092.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl21.SuspendLayout()
    CType(Me.ComboBoxEditA0026.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0025.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl22.SuspendLayout()
    CType(Me.SpinEditA0087.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl23.SuspendLayout()
    CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage4.SuspendLayout()
    CType(Me.ComboBoxEditA0019.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0058.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0068.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0083.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0063.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0073.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0078.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0053.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0014.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl24.SuspendLayout()
    CType(Me.SpinEditA0098.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0093.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl25.SuspendLayout()
    CType(Me.ComboBoxEditA0028.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0027.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl26.SuspendLayout()
    CType(Me.SpinEditA0088.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl27.SuspendLayout()
    CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage5.SuspendLayout()
    CType(Me.ComboBoxEditA0020.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0059.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0069.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0084.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0064.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0074.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0079.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0054.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0015.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl28.SuspendLayout()
    CType(Me.SpinEditA0099.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0094.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl29.SuspendLayout()
    CType(Me.ComboBoxEditA0030.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0029.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl30.SuspendLayout()
    CType(Me.SpinEditA0089.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl33, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl34, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl31.SuspendLayout()
    CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl35, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelA004, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelA004.SuspendLayout()
    CType(Me.XtraTabControl6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabControl6.SuspendLayout()
    Me.XtraTabPage25.SuspendLayout()
    CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl32.SuspendLayout()
    CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl38, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl33.SuspendLayout()
    CType(Me.SpinEditA0120.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl34.SuspendLayout()
    CType(Me.ComboBoxEditA0031.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0125.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl37, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl40, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0105.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl39, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0100.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0115.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0110.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage27.SuspendLayout()
    CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl36.SuspendLayout()
    CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl42, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl37.SuspendLayout()
    CType(Me.SpinEditA0121.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl38.SuspendLayout()
    CType(Me.ComboBoxEditA0032.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0126.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl43, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl44, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0106.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl45, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0101.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0116.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0111.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage28.SuspendLayout()
    CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl39.SuspendLayout()
    CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl47, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl40.SuspendLayout()
    CType(Me.SpinEditA0122.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl41.SuspendLayout()
    CType(Me.ComboBoxEditA0033.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0127.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl48, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl49, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0107.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl50, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0102.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0117.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0112.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage29.SuspendLayout()
    CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl42.SuspendLayout()
    CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl52, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl43.SuspendLayout()
    CType(Me.SpinEditA0123.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl44.SuspendLayout()
    CType(Me.ComboBoxEditA0034.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0128.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl53, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl54, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0108.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl55, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0103.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0118.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0113.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage26.SuspendLayout()
    CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl45.SuspendLayout()
    CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl57, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl46.SuspendLayout()
    CType(Me.SpinEditA0124.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl47.SuspendLayout()
    CType(Me.ComboBoxEditA0035.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0129.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl58, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl59, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0109.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl60, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0104.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0119.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0114.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl35.SuspendLayout()
    CType(Me.SpinEditA0133.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0131.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0132.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpinEditA0130.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxEditA0036.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEditA0040.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelSetpA32, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelSetpA32.SuspendLayout()
    CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    Me.TimerSetpA.Interval = 2000
    Me.TimerChanAllowed.Interval = 1000
    Me.TimerStartUp.Interval = 2000
    Me.StopBackColourTimer.Interval = 2000
    Me.StartupDelay.Interval = 3000
    '
    'GroupControl2
    '
    Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupControl2.AppearanceCaption.Options.UseFont = True
    Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
    Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GroupControl2.Controls.Add(Me.LabelControl15)
    Me.GroupControl2.Controls.Add(Me.SetpChanSelTA)
    Me.GroupControl2.Controls.Add(Me.CheckAllowA)
    Me.GroupControl2.Controls.Add(Me.CheckSetpSearchA)
    Me.GroupControl2.Controls.Add(Me.GridSelectA)
    Me.GroupControl2.Location = New System.Drawing.Point(8, 24)
    Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.GroupControl2.Name = "GroupControl2"
    Me.GroupControl2.Size = New System.Drawing.Size(309, 520)
    Me.GroupControl2.TabIndex = 134
    Me.GroupControl2.Text = "Select Channel && Edit Name && Connected"
    '
    'LabelControl15
    '
    Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl15.Appearance.Options.UseFont = True
    Me.LabelControl15.Appearance.Options.UseTextOptions = True
    Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.LabelControl15.LineVisible = True
    Me.LabelControl15.Location = New System.Drawing.Point(168, 464)
    Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4)
    Me.LabelControl15.Name = "LabelControl15"
    Me.LabelControl15.Size = New System.Drawing.Size(130, 16)
    Me.LabelControl15.TabIndex = 141
    Me.LabelControl15.Text = "Selected Channel  No."
    Me.LabelControl15.ToolTip = "Indicates TempSan version number."
    Me.LabelControl15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
    Me.LabelControl15.ToolTipTitle = "TempScan Version"
    '
    'SetpChanSelTA
    '
    Me.SetpChanSelTA.EditValue = ""
    Me.SetpChanSelTA.Location = New System.Drawing.Point(208, 488)
    Me.SetpChanSelTA.Margin = New System.Windows.Forms.Padding(4)
    Me.SetpChanSelTA.Name = "SetpChanSelTA"
    Me.SetpChanSelTA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.SetpChanSelTA.Properties.Appearance.Options.UseFont = True
    Me.SetpChanSelTA.Properties.Appearance.Options.UseTextOptions = True
    Me.SetpChanSelTA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.SetpChanSelTA.Size = New System.Drawing.Size(64, 20)
    Me.SetpChanSelTA.TabIndex = 140
    Me.SetpChanSelTA.ToolTip = "Change the current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selected channals name"
    Me.SetpChanSelTA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
    Me.SetpChanSelTA.ToolTipTitle = "Selected Channel"
    '
    'CheckAllowA
    '
    Me.CheckAllowA.Location = New System.Drawing.Point(24, 456)
    Me.CheckAllowA.Margin = New System.Windows.Forms.Padding(4)
    Me.CheckAllowA.Name = "CheckAllowA"
    Me.CheckAllowA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckAllowA.Properties.Appearance.Options.UseFont = True
    Me.CheckAllowA.Properties.Caption = "Allow Edit."
    Me.CheckAllowA.Size = New System.Drawing.Size(115, 20)
    Me.CheckAllowA.TabIndex = 139
    Me.CheckAllowA.ToolTip = "Left click to allow editing the channel name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and select channels to be connected or not."
    Me.CheckAllowA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
    Me.CheckAllowA.ToolTipTitle = "Edit"
    '
    'CheckSetpSearchA
    '
    Me.CheckSetpSearchA.Location = New System.Drawing.Point(24, 488)
    Me.CheckSetpSearchA.Margin = New System.Windows.Forms.Padding(4)
    Me.CheckSetpSearchA.Name = "CheckSetpSearchA"
    Me.CheckSetpSearchA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckSetpSearchA.Properties.Appearance.Options.UseFont = True
    Me.CheckSetpSearchA.Properties.Caption = "Show Search Bar"
    Me.CheckSetpSearchA.Size = New System.Drawing.Size(131, 20)
    Me.CheckSetpSearchA.TabIndex = 138
    Me.CheckSetpSearchA.ToolTip = "Left click to display a search bar or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "not for selecting channels." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    Me.CheckSetpSearchA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
    Me.CheckSetpSearchA.ToolTipTitle = "Search"
    '
    'GridSelectA
    '
    Me.GridSelectA.DataMember = "movingmessage"
    Me.GridSelectA.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4)
    Me.GridSelectA.Location = New System.Drawing.Point(21, 39)
    Me.GridSelectA.MainView = Me.GridView1
    Me.GridSelectA.Margin = New System.Windows.Forms.Padding(4)
    Me.GridSelectA.Name = "GridSelectA"
    Me.GridSelectA.Size = New System.Drawing.Size(267, 401)
    Me.GridSelectA.TabIndex = 115
    Me.GridSelectA.UseEmbeddedNavigator = True
    Me.GridSelectA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'GridView1
    '
    Me.GridView1.ActiveFilterEnabled = False
    Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
    Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GridView1.Appearance.Row.Options.UseTextOptions = True
    Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GridView1.GridControl = Me.GridSelectA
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
    Me.GridView1.OptionsView.ShowGroupPanel = False
    '
    'PanelA001
    '
    Me.PanelA001.Controls.Add(Me.GroupControl1)
    Me.PanelA001.Controls.Add(Me.GroupControl3)
    Me.PanelA001.Controls.Add(Me.TextEditA0037)
    Me.PanelA001.Controls.Add(Me.TextEditA0036)
    Me.PanelA001.Controls.Add(Me.TextEditA0038)
    Me.PanelA001.Controls.Add(Me.TextEditA0035)
    Me.PanelA001.Controls.Add(Me.TextEditA0034)
    Me.PanelA001.Controls.Add(Me.TextEditA0033)
    Me.PanelA001.Controls.Add(Me.TextEditA0032)
    Me.PanelA001.Controls.Add(Me.GroupControl6)
    Me.PanelA001.Controls.Add(Me.GroupControl5)
    Me.PanelA001.Controls.Add(Me.GroupControl4)
    Me.PanelA001.Location = New System.Drawing.Point(192, 600)
    Me.PanelA001.Name = "PanelA001"
    Me.PanelA001.Size = New System.Drawing.Size(1032, 528)
    Me.PanelA001.TabIndex = 147
    '
    'GroupControl1
    '
    Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupControl1.AppearanceCaption.Options.UseFont = True
    Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
    Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GroupControl1.Controls.Add(Me.PopupContainerControl1)
    Me.GroupControl1.Controls.Add(Me.SimpleButton13)
    Me.GroupControl1.Controls.Add(Me.PanelControlA0003)
    Me.GroupControl1.Controls.Add(Me.Text2)
    Me.GroupControl1.Controls.Add(Me.PanelControlA0002)
    Me.GroupControl1.Controls.Add(Me.LabelControl16)
    Me.GroupControl1.Controls.Add(Me.PanelControlA0001)
    Me.GroupControl1.Controls.Add(Me.LabelControl14)
    Me.GroupControl1.Controls.Add(Me.LabelControl13)
    Me.GroupControl1.Controls.Add(Me.LabelControl12)
    Me.GroupControl1.Controls.Add(Me.LabelControl11)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0011)
    Me.GroupControl1.Controls.Add(Me.LabelControl10)
    Me.GroupControl1.Controls.Add(Me.LabelControl9)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0006)
    Me.GroupControl1.Controls.Add(Me.ComboBoxEditA0002)
    Me.GroupControl1.Controls.Add(Me.LabelControl7)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0005)
    Me.GroupControl1.Controls.Add(Me.LabelControl5)
    Me.GroupControl1.Controls.Add(Me.ComboBoxEditA0001)
    Me.GroupControl1.Controls.Add(Me.LabelControl4)
    Me.GroupControl1.Controls.Add(Me.LabelControl3)
    Me.GroupControl1.Controls.Add(Me.LabelControl2)
    Me.GroupControl1.Controls.Add(Me.LabelControl1)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0004)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0003)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0002)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0001)
    Me.GroupControl1.Controls.Add(Me.LabelControl6)
    Me.GroupControl1.Controls.Add(Me.LabelControl8)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0008)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0010)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0007)
    Me.GroupControl1.Controls.Add(Me.SpinEditA0009)
    Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
    Me.GroupControl1.Margin = New System.Windows.Forms.Padding(4)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(400, 520)
    Me.GroupControl1.TabIndex = 148
    Me.GroupControl1.Text = "Temperature Set Points"
    '
    'PopupContainerControl1
    '
    Me.PopupContainerControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl253)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl264)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl263)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl262)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl259)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl258)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl257)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl256)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl255)
    Me.PopupContainerControl1.Controls.Add(Me.SimpleButton14)
    Me.PopupContainerControl1.Controls.Add(Me.LabelControl254)
    Me.PopupContainerControl1.Location = New System.Drawing.Point(8, 272)
    Me.PopupContainerControl1.Name = "PopupContainerControl1"
    Me.PopupContainerControl1.Size = New System.Drawing.Size(384, 240)
    Me.PopupContainerControl1.TabIndex = 204
    '
    'LabelControl253
    '
    Me.LabelControl253.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl253.Appearance.Options.UseFont = True
    Me.LabelControl253.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl253.AppearanceDisabled.Options.UseFont = True
    Me.LabelControl253.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl253.AppearanceHovered.Options.UseFont = True
    Me.LabelControl253.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl253.AppearancePressed.Options.UseFont = True
    Me.LabelControl253.Location = New System.Drawing.Point(8, 184)
    Me.LabelControl253.Name = "LabelControl253"
    Me.LabelControl253.Size = New System.Drawing.Size(314, 16)
    Me.LabelControl253.TabIndex = 12
    Me.LabelControl253.Text = "Control is varied using the set point and the split value."
    '
    'LabelControl264
    '
    Me.LabelControl264.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl264.Appearance.Options.UseFont = True
    Me.LabelControl264.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl264.AppearanceDisabled.Options.UseFont = True
    Me.LabelControl264.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl264.AppearanceHovered.Options.UseFont = True
    Me.LabelControl264.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl264.AppearancePressed.Options.UseFont = True
    Me.LabelControl264.Location = New System.Drawing.Point(8, 144)
    Me.LabelControl264.Name = "LabelControl264"
    Me.LabelControl264.Size = New System.Drawing.Size(327, 16)
    Me.LabelControl264.TabIndex = 11
    Me.LabelControl264.Text = "Control is turned ON and OFF at 100% with the set point."
    '
    'LabelControl263
    '
    Me.LabelControl263.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl263.Appearance.Options.UseFont = True
    Me.LabelControl263.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl263.AppearanceDisabled.Options.UseFont = True
    Me.LabelControl263.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl263.AppearanceHovered.Options.UseFont = True
    Me.LabelControl263.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl263.AppearancePressed.Options.UseFont = True
    Me.LabelControl263.Location = New System.Drawing.Point(8, 104)
    End Sub

End Class
