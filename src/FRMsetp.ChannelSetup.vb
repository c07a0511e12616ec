Imports System.IO.Ports
Imports DevExpress.XtraReports.UI


Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Copies the stored settings of the channel at SetpChanSelA from DsSetp1A, DsSetp2A and
    ''' DsSetp3A into the setup controls. Some values come from the channel's row and others always
    ''' from row 0, so the row-0 fields show the same values whichever channel is selected. Every
    ''' column is read by position, so inserting, removing or reordering columns in a "setp" table
    ''' shifts what each control shows.
    ''' </summary>
    Public Sub SetupA()
        ' Everything up to the tab reset runs inside one Try, so the first read or conversion that
        ' throws ends the whole load. Controls set before that line show the new channel, controls
        ' after it keep the previous channel's values, and none of the dependent refresh calls
        ' run. SetpChanSelA is used as a zero-based row position in DsSetp1A, DsSetp3A and,
        ' further down, DsSetp2A, so a value at or past a table's row count also throws and lands
        ' in the Catch.
        Try

            ' Stays True while the controls are filled. It is cleared before the dependent refresh
            ' calls at the end, so those calls run with it False.
            DoingChangeChannels = True

            ' Convert.ToString returns an empty string for a DBNull column, so a missing value
            ' leaves the spin edit blank instead of throwing.
            SpinEditA0001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(2))
            ' Columns 2 to 5 of the channel row go in order to the first four spin edits, so
            ' SpinEditA0001 shows column 2 and SpinEditA0004 shows column 5. Columns 6 to 9 are
            ' skipped here because TimeEditA0001 to A0004 read them as times further down.
            SpinEditA0002.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(3))
            SpinEditA0003.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(4))
            SpinEditA0004.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(5))
            ' Column 10 comes after the four time columns. Columns 11, 12 and 13 of this row are
            ' read later by ComboBoxEditA0002, CheckEditA0041 and ComboBoxEditA0006, which is why
            ' the next spin edit from DsSetp1A starts at column 14.
            SpinEditA0005.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(10))
            ' DsSetp3A is also read by the selected channel's row here, so it too needs at least
            ' SetpChanSelA + 1 rows. Column 62 and then columns 75 to 79 go to SpinEditA0006 to
            ' A0011.
            SpinEditA0006.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(62))
            SpinEditA0007.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(75))
            SpinEditA0008.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(76))
            SpinEditA0009.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(77))
            SpinEditA0010.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(78))
            SpinEditA0011.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(79))
            ' Columns 14 to 23 map one to one onto SpinEditA0012 to A0021, so each control reads
            ' the column two above its number. For example, SpinEditA0017 reads column 19.
            SpinEditA0012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(14))
            SpinEditA0013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(15))
            SpinEditA0014.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(16))
            SpinEditA0015.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(17))
            SpinEditA0016.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(18))
            SpinEditA0017.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(19))
            SpinEditA0018.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(20))
            SpinEditA0019.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(21))
            SpinEditA0020.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(22))
            SpinEditA0021.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(23))
            ' Column 29 jumps over columns 24 to 28. Of those, 26, 27 and 28 feed
            ' ComboBoxEditA0003 to A0005 below. Column 30 goes to CheckEditA0008, so the spin
            ' edits pick up again at column 31 and run to 34.
            SpinEditA0022.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(29))
            SpinEditA0023.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(31))
            SpinEditA0024.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(32))
            SpinEditA0025.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(33))
            SpinEditA0026.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(34))
            ' Column 53 sits just before the seven flag columns, 54 to 60, that drive the daily
            ' checkboxes further down.
            SpinEditA0027.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(53))
            ' DsSetp2A is read from row 0 here but from row SetpChanSelA further down, so that
            ' table needs at least SetpChanSelA + 1 rows.
            SpinEditA0028.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(4))
            ' Columns 4 to 9 of DsSetp2A's row 0 map in order onto SpinEditA0028 to A0033, so the
            ' column is the control number minus 24. For example, SpinEditA0031 reads column 7.
            SpinEditA0029.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(5))
            SpinEditA0030.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(6))
            SpinEditA0031.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(7))
            SpinEditA0032.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(8))
            SpinEditA0033.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(9))

            ' These values always come from row 0 of DsSetp1A, not from the selected channel's
            ' row.
            SpinEditA0034.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(61))
            ' The fourteen row-0 columns 61 to 74 are read in an interleaved order. Controls come
            ' in threes whose columns step by 5: SpinEditA0034, A0035 and A0036 read 61, 66 and
            ' 71, and the next three read 62, 67 and 72. The fifth group has only A0046 and A0047,
            ' which read 65 and 70, because the run of columns stops at 74.
            SpinEditA0035.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(66))
            SpinEditA0036.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(71))
            SpinEditA0037.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(62))
            SpinEditA0038.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(67))
            SpinEditA0039.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(72))
            SpinEditA0040.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(63))
            SpinEditA0041.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(68))
            SpinEditA0042.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(73))
            SpinEditA0043.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(64))
            SpinEditA0044.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(69))
            SpinEditA0045.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(74))
            SpinEditA0046.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(65))
            SpinEditA0047.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(0)(70))
            ' DsSetp2A row 0 supplies column 1 and column 10 here. From SpinEditA0050 to A0084 the
            ' mapping is a straight run with the same offset as SpinEditA0028 to A0033: the column
            ' is the control number minus 24. So SpinEditA0060 reads column 36 and SpinEditA0084
            ' reads column 60.
            SpinEditA0048.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(1))
            SpinEditA0049.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(10))
            SpinEditA0050.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(26))
            SpinEditA0051.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(27))
            SpinEditA0052.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(28))
            SpinEditA0053.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(29))
            SpinEditA0054.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(30))
            SpinEditA0055.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(31))
            SpinEditA0056.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(32))
            SpinEditA0057.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(33))
            SpinEditA0058.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(34))
            SpinEditA0059.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(35))
            SpinEditA0060.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(36))
            SpinEditA0061.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(37))
            SpinEditA0062.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(38))
            SpinEditA0063.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(39))
            SpinEditA0064.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(40))
            SpinEditA0065.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(41))
            SpinEditA0066.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(42))
            SpinEditA0067.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(43))
            SpinEditA0068.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(44))
            SpinEditA0069.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(45))
            SpinEditA0070.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(46))
            SpinEditA0071.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(47))
            SpinEditA0072.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(48))
            SpinEditA0073.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(49))
            SpinEditA0074.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(50))
            SpinEditA0075.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(51))
            SpinEditA0076.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(52))
            SpinEditA0077.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(53))
            SpinEditA0078.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(54))
            SpinEditA0079.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(55))
            SpinEditA0080.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(56))
            SpinEditA0081.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(57))
            SpinEditA0082.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(58))
            SpinEditA0083.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(59))
            SpinEditA0084.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(60))

            ' Row 0 of DsSetp3A starts with columns 7 to 11 for SpinEditA0085 to A0089, then jumps
            ' to columns 33 to 42 for A0090 to A0099. Columns 1 to 6 and 12 to 16 of the same row
            ' are read further down by SpinEditA0114 to A0124.
            SpinEditA0085.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(7))
            SpinEditA0086.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(8))
            SpinEditA0087.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(9))
            SpinEditA0088.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(10))
            SpinEditA0089.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(11))
            SpinEditA0090.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(33))
            SpinEditA0091.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(34))
            SpinEditA0092.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(35))
            SpinEditA0093.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(36))
            SpinEditA0094.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(37))
            SpinEditA0095.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(38))
            SpinEditA0096.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(39))
            SpinEditA0097.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(40))
            SpinEditA0098.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(41))
            SpinEditA0099.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(42))
            ' DsSetp2A row 0 columns 61 to 74 continue the run that ended at column 60 and fill
            ' SpinEditA0100 to A0113. Each control reads its number minus 39, so SpinEditA0105
            ' reads column 66.
            SpinEditA0100.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(61))
            SpinEditA0101.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(62))
            SpinEditA0102.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(63))
            SpinEditA0103.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(64))
            SpinEditA0104.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(65))
            SpinEditA0105.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(66))
            SpinEditA0106.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(67))
            SpinEditA0107.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(68))
            SpinEditA0108.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(69))
            SpinEditA0109.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(70))
            SpinEditA0110.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(71))
            SpinEditA0111.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(72))
            SpinEditA0112.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(73))
            SpinEditA0113.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(74))
            ' Three runs of DsSetp3A row 0 follow. Columns 1 to 6 go to SpinEditA0114 to A0119,
            ' columns 12 to 16 to A0120 to A0124, and columns 43 to 47 to A0125 to A0129. The last
            ' run continues straight after column 42, which SpinEditA0099 reads.
            SpinEditA0114.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(1))
            SpinEditA0115.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(2))
            SpinEditA0116.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(3))
            SpinEditA0117.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(4))
            SpinEditA0118.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(5))
            SpinEditA0119.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(6))
            SpinEditA0120.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(12))
            SpinEditA0121.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(13))
            SpinEditA0122.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(14))
            SpinEditA0123.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(15))
            SpinEditA0124.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(16))
            SpinEditA0125.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(43))
            SpinEditA0126.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(44))
            SpinEditA0127.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(45))
            SpinEditA0128.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(46))
            SpinEditA0129.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(47))


            ' Only DisplayingA values 2 and 3 load extra fields. For any other value those
            ' controls keep whatever they showed before.
            Select Case DisplayingA
                ' When DisplayingA is 2, columns 17 to 19 of DsSetp3A's channel row are loaded.
                ' None of the Case 3 controls are touched, so SpinEditA0130 to A0133 and
                ' ComboBoxEditA0036 keep their earlier contents.
                Case 2
                    SpinEditA0134.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(18))
                    SpinEditA0135.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(19))
                    ' Convert.ToInt16 throws on DBNull and on values outside the Int16 range.
                    ' Either failure skips the rest of the loading and goes to the message box.
                    ComboBoxEditA0010.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(17))
                Case 3
                    ' When DisplayingA is 3, columns 54 to 57 go to SpinEditA0130 to A0133 and
                    ' column 21 goes to ComboBoxEditA0036. The Case 2 controls stay as they were.
                    SpinEditA0130.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(54))
                    SpinEditA0131.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(55))
                    SpinEditA0132.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(56))
                    SpinEditA0133.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(57))
                    ComboBoxEditA0036.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(21))
            End Select

            ' Columns 2 and 3 of DsSetp2A's row 0 fill the gap between column 1, read by
            ' SpinEditA0048, and columns 4 to 9, read by SpinEditA0028 to A0033.
            SpinEditA0136.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(2))
            SpinEditA0137.Text = Convert.ToString(DsSetp2A.Tables("setp").Rows(0)(3))

            ' These four row-0 columns of DsSetp3A are read out of numeric order: 63, 22, 20 and
            ' 64. Columns 20 and 22 here come from row 0, while their neighbours 18, 19 and 21 are
            ' read from the channel row in the Select Case above.
            SpinEditA0138.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(63))
            SpinEditA0139.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(22))
            SpinEditA0140.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(20))
            SpinEditA0141.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(0)(64))

            ' Each stored number is used directly as a position in the combo box's item list.
            ' Reordering or inserting items changes which choice a stored value selects.
            ComboBoxEditA0001.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(61))
            ' Convert.ToInt16 rounds a floating-point value to the nearest whole number, and a
            ' value exactly halfway goes to the even neighbour. So a stored 2.5 selects index 2
            ' and a stored 3.5 selects index 4. A text value is parsed and throws if it is not a
            ' number.
            ComboBoxEditA0002.SelectedIndex = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(11))
            ComboBoxEditA0003.SelectedIndex = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(26))
            ComboBoxEditA0004.SelectedIndex = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(27))
            ComboBoxEditA0005.SelectedIndex = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(28))
            ComboBoxEditA0006.SelectedIndex = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(13))
            ComboBoxEditA0007.SelectedIndex = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(51))
            ' These two combo boxes read DsSetp2A by the selected channel's row, unlike the row-0
            ' reads of DsSetp2A above.
            ComboBoxEditA0008.SelectedIndex = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(11))
            ComboBoxEditA0009.SelectedIndex = Convert.ToInt16(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(16))
            ' Row 0 columns 70 to 74 go to ComboBoxEditA0011 to A0015, and then columns 65 to 69
            ' go to A0016 to A0020. The second five controls therefore read the five columns that
            ' come before those of the first five.
            ComboBoxEditA0011.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(70))
            ComboBoxEditA0012.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(71))
            ComboBoxEditA0013.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(72))
            ComboBoxEditA0014.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(73))
            ComboBoxEditA0015.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(74))
            ComboBoxEditA0016.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(65))
            ComboBoxEditA0017.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(66))
            ComboBoxEditA0018.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(67))
            ComboBoxEditA0019.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(68))
            ComboBoxEditA0020.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(69))
            ' ComboBoxEditA0021 to A0030 read columns 23 to 32 in pairs five columns apart.
            ' Counting pairs from k = 0, pair k reads columns 23 + k and 28 + k. For example,
            ' ComboBoxEditA0025 and A0026 form pair 2 and read columns 25 and 30.
            ComboBoxEditA0021.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(23))
            ComboBoxEditA0022.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(28))
            ComboBoxEditA0023.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(24))
            ComboBoxEditA0024.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(29))
            ComboBoxEditA0025.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(25))
            ComboBoxEditA0026.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(30))
            ComboBoxEditA0027.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(26))
            ComboBoxEditA0028.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(31))
            ComboBoxEditA0029.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(27))
            ComboBoxEditA0030.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(32))
            ' Columns 48 to 52 continue on from columns 43 to 47, which SpinEditA0125 to A0129
            ' read, with one column per combo box in order.
            ComboBoxEditA0031.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(48))
            ComboBoxEditA0032.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(49))
            ComboBoxEditA0033.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(50))
            ComboBoxEditA0034.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(51))
            ComboBoxEditA0035.SelectedIndex = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(52))

            ' Convert.ToDateTime throws on DBNull, so every time column must hold a value or the
            ' loading stops at this point.
            TimeEditA0001.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(6))
            ' Columns 6 to 9 of DsSetp1A's channel row feed TimeEditA0001 to A0004 in order. These
            ' are the columns the first spin edits skipped.
            TimeEditA0002.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(7))
            TimeEditA0003.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(8))
            TimeEditA0004.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(9))

            ' Columns 35 to 42 run straight onto TimeEditA0005 to A0012, where the column is the
            ' control number plus 30. The run ends just before columns 43 and 44, which
            ' CheckEditA0006 and A0005 read.
            TimeEditA0005.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(35))
            TimeEditA0006.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(36))
            TimeEditA0007.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(37))
            TimeEditA0008.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(38))
            TimeEditA0009.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(39))
            TimeEditA0010.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(40))
            TimeEditA0011.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(41))
            TimeEditA0012.Time = Convert.ToDateTime(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(42))

            ' Like the combo boxes above, these times come from DsSetp2A's channel row, not from
            ' row 0.
            TimeEditA0013.Time = Convert.ToDateTime(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(12))
            ' Columns 12 to 15 of DsSetp2A's channel row feed TimeEditA0013 to A0016, where the
            ' column is the control number minus 1.
            TimeEditA0014.Time = Convert.ToDateTime(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(13))
            TimeEditA0015.Time = Convert.ToDateTime(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(14))
            TimeEditA0016.Time = Convert.ToDateTime(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(15))

            ' Column 16, between the two runs, is read by ComboBoxEditA0009 rather than by a time
            ' edit. TimeEditA0017 to A0020 therefore start again at column 17, and each reads the
            ' column equal to its own number.
            TimeEditA0017.Time = Convert.ToDateTime(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(17))
            TimeEditA0018.Time = Convert.ToDateTime(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(18))
            TimeEditA0019.Time = Convert.ToDateTime(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(19))
            TimeEditA0020.Time = Convert.ToDateTime(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(20))


            ' The column packs four on/off flags into one number. The binary text is padded to
            ' four digits so that Mid positions 1 to 4 always exist. Position 4, the lowest bit,
            ' drives the first checkbox of the group. For example, 5 gives "101", padded to
            ' "0101", which checks A0001 and A0003 and clears A0002 and A0004.
            Dim A As Integer = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(54))
            ' PadLeft never shortens the text. A value above 15, such as 16 giving "10000", puts
            ' the wrong bits at positions 1 to 4. A negative value gives 32 binary digits. Only 0
            ' to 15 maps correctly.
            Dim B As String = Convert.ToString(A, 2).PadLeft(4, "0")
            ' Mid counts from 1, so Mid(B, 4, 1) is the rightmost character of the padded text.
            ' Each checkbox is set on both branches, so none keeps a state left over from the
            ' previous channel.
            If Mid(B, 4, 1) = "1" Then CheckEditDailyA0001.Checked = True Else CheckEditDailyA0001.Checked = False
            If Mid(B, 3, 1) = "1" Then CheckEditDailyA0002.Checked = True Else CheckEditDailyA0002.Checked = False
            If Mid(B, 2, 1) = "1" Then CheckEditDailyA0003.Checked = True Else CheckEditDailyA0003.Checked = False
            If Mid(B, 1, 1) = "1" Then CheckEditDailyA0004.Checked = True Else CheckEditDailyA0004.Checked = False


            ' Columns 55 to 60 follow the same four-bit layout, each driving the next group of
            ' four checkboxes.
            A = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(55))
            ' A and B are reused by every group. Each group rebuilds B from its own column before
            ' setting any of its checkboxes, so column 55 alone decides CheckEditDailyA0005 to
            ' A0008.
            B = Convert.ToString(A, 2).PadLeft(4, "0")
            If Mid(B, 4, 1) = "1" Then CheckEditDailyA0005.Checked = True Else CheckEditDailyA0005.Checked = False
            If Mid(B, 3, 1) = "1" Then CheckEditDailyA0006.Checked = True Else CheckEditDailyA0006.Checked = False
            If Mid(B, 2, 1) = "1" Then CheckEditDailyA0007.Checked = True Else CheckEditDailyA0007.Checked = False
            If Mid(B, 1, 1) = "1" Then CheckEditDailyA0008.Checked = True Else CheckEditDailyA0008.Checked = False



            ' Counting column 54 as group 0, the column 54 + g drives checkboxes 4g + 1 to 4g + 4.
            ' Column 56 is group 2, so it drives CheckEditDailyA0009 to A0012.
            A = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(56))
            B = Convert.ToString(A, 2).PadLeft(4, "0")
            If Mid(B, 4, 1) = "1" Then CheckEditDailyA0009.Checked = True Else CheckEditDailyA0009.Checked = False
            If Mid(B, 3, 1) = "1" Then CheckEditDailyA0010.Checked = True Else CheckEditDailyA0010.Checked = False
            If Mid(B, 2, 1) = "1" Then CheckEditDailyA0011.Checked = True Else CheckEditDailyA0011.Checked = False
            If Mid(B, 1, 1) = "1" Then CheckEditDailyA0012.Checked = True Else CheckEditDailyA0012.Checked = False


            ' Column 57 is group 3, which covers CheckEditDailyA0013 to A0016. For example, a
            ' stored 12 becomes "1100", which checks A0015 and A0016 and clears A0013 and A0014.
            A = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(57))
            B = Convert.ToString(A, 2).PadLeft(4, "0")
            If Mid(B, 4, 1) = "1" Then CheckEditDailyA0013.Checked = True Else CheckEditDailyA0013.Checked = False
            If Mid(B, 3, 1) = "1" Then CheckEditDailyA0014.Checked = True Else CheckEditDailyA0014.Checked = False
            If Mid(B, 2, 1) = "1" Then CheckEditDailyA0015.Checked = True Else CheckEditDailyA0015.Checked = False
            If Mid(B, 1, 1) = "1" Then CheckEditDailyA0016.Checked = True Else CheckEditDailyA0016.Checked = False


            ' Column 58 drives CheckEditDailyA0017 to A0020. A stored 15 gives "1111" and checks
            ' all four, while a stored 0 gives "0000" and clears all four.
            A = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(58))
            B = Convert.ToString(A, 2).PadLeft(4, "0")
            If Mid(B, 4, 1) = "1" Then CheckEditDailyA0017.Checked = True Else CheckEditDailyA0017.Checked = False
            If Mid(B, 3, 1) = "1" Then CheckEditDailyA0018.Checked = True Else CheckEditDailyA0018.Checked = False
            If Mid(B, 2, 1) = "1" Then CheckEditDailyA0019.Checked = True Else CheckEditDailyA0019.Checked = False
            If Mid(B, 1, 1) = "1" Then CheckEditDailyA0020.Checked = True Else CheckEditDailyA0020.Checked = False

            ' Column 59 is group 5 and drives CheckEditDailyA0021 to A0024.
            A = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(59))
            B = Convert.ToString(A, 2).PadLeft(4, "0")
            If Mid(B, 4, 1) = "1" Then CheckEditDailyA0021.Checked = True Else CheckEditDailyA0021.Checked = False
            If Mid(B, 3, 1) = "1" Then CheckEditDailyA0022.Checked = True Else CheckEditDailyA0022.Checked = False
            If Mid(B, 2, 1) = "1" Then CheckEditDailyA0023.Checked = True Else CheckEditDailyA0023.Checked = False
            If Mid(B, 1, 1) = "1" Then CheckEditDailyA0024.Checked = True Else CheckEditDailyA0024.Checked = False

            ' Column 60 is the last of the seven flag columns and drives A0025 to A0028, so
            ' columns 54 to 60 together set 28 daily checkboxes.
            A = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(60))
            B = Convert.ToString(A, 2).PadLeft(4, "0")
            If Mid(B, 4, 1) = "1" Then CheckEditDailyA0025.Checked = True Else CheckEditDailyA0025.Checked = False
            If Mid(B, 3, 1) = "1" Then CheckEditDailyA0026.Checked = True Else CheckEditDailyA0026.Checked = False
            If Mid(B, 2, 1) = "1" Then CheckEditDailyA0027.Checked = True Else CheckEditDailyA0027.Checked = False
            If Mid(B, 1, 1) = "1" Then CheckEditDailyA0028.Checked = True Else CheckEditDailyA0028.Checked = False

            ' Convert.ToBoolean treats any nonzero number as True and also accepts "True"/"False"
            ' text. It throws on DBNull.
            CheckEditA0001.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(45))

            ' Columns 48, 49 and 50 each drive one checkbox, and each caption is chosen from
            ' Checked straight after it is assigned. The caption therefore always reflects the
            ' stored value rather than the control's earlier state.
            CheckEditA0002.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(48))
            ' The caption names the mode currently selected, so it is set together with the
            ' checked state. Otherwise the text would not match the loaded value.
            If CheckEditA0002.Checked Then
                CheckEditA0002.Text = "Control Cooling"
            Else
                CheckEditA0002.Text = "Control Heating"
            End If

            CheckEditA0003.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(49))
            If CheckEditA0003.Checked Then
                CheckEditA0003.Text = "Fans Automatic"
            Else
                CheckEditA0003.Text = "Fans Continuous"
            End If

            CheckEditA0004.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(50))
            If CheckEditA0004.Checked Then
                CheckEditA0004.Text = "Control ON (auto)"
            Else
                CheckEditA0004.Text = "Control OFF"
            End If

            ' Columns 44 and 43 are read in the reverse of the control order, so CheckEditA0005
            ' takes the higher column.
            CheckEditA0005.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(44))
            CheckEditA0006.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(43))

            CheckEditA0007.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(52))
            If CheckEditA0007.Checked Then
                CheckEditA0007.Text = "Long Term ON"
            Else
                CheckEditA0007.Text = "Long Term OFF"
            End If
            ' Column 30 is the one skipped between SpinEditA0022 and A0023. Column 46 sits between
            ' flag column 45 and flag columns 48 to 50 read above.
            CheckEditA0008.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(30))
            CheckEditA0009.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(46))

            ' Each of these three checkboxes comes from a different dataset, all read from the
            ' selected channel's row: DsSetp2A column 24, DsSetp3A column 53 and DsSetp1A column
            ' 12.
            CheckEditA0039.Checked = Convert.ToBoolean(DsSetp2A.Tables("setp").Rows(SetpChanSelA)(24))
            CheckEditA0040.Checked = Convert.ToBoolean(DsSetp3A.Tables("setp").Rows(SetpChanSelA)(53))
            CheckEditA0041.Checked = Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(SetpChanSelA)(12))

            ' This runs only after every field holds the new channel's values, so the calls below
            ' work from the loaded channel rather than the previous one.
            DoingChangeChannels = False

            ' This is the first of the dependent calls. It runs after the time edits and all 28
            ' daily checkboxes have been loaded for the new channel.
            SetUpDailyTimes()

            ' These bank, difference and order setups come after SetUpDailyTimes and before the
            ' tab change. They are the last work done inside the Try block.
            NumBanksChan()
            NumBanksComp()
            NumBanksCond()
            SetCompDiff()
            SetCondDiff()
            SetLiquDiff()
            CompOrder()
            CondOrder()
            ' These calls run one after another inside the Try, so an exception in any of them
            ' skips the calls after it. It also skips the tab reset and the grid option set below.
            SetupTypeofControl()

            ' Always opens the first tab, whichever tab was showing for the previous channel.
            XtraTabControl2.SelectedTabPageIndex = 0

            ' The grid's filter panel is set never to show.
            GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never

        Catch ex As Exception
            ' The flag is cleared on this failure path as well, so both ways out of the method
            ' leave DoingChangeChannels False. On this path none of the dependent refresh calls
            ' run, and the tab and grid settings below the calls are not applied.
            DoingChangeChannels = False
            ' The method name is put in front of the message so the source of the error can be
            ' told apart from other setup screens. A failure here leaves the controls partly
            ' loaded.
            DevExpress.XtraEditors.XtraMessageBox.Show("SetupA" + vbNewLine + ex.Message)
        End Try
    End Sub

End Class
