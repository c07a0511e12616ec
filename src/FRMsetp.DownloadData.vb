' Builds the comma-separated record for one channel in the shared download_data string, taking
' every value from row download_chan of the "setp" table in DsSetp1A, DsSetp2A and DsSetp3A. The
' caller sets download_chan and fills the three datasets first, then reads download_data after the
' call returns, since the Sub itself returns nothing. Values stored as "hours:minutes" are written
' as total minutes, and many numeric values are multiplied by ten before being written. The record
' grows in blocks, and a chain of channel cutoffs ends it early, so higher channel numbers get
' shorter records and only channel 0 gets every block. TempScanVersion and the selection in
' ComboBoxEditA0011 change which fields appear and how one group of twenty values is scaled.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Data.OleDb
Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every field, including the last one written, is followed by a comma, so the finished string
    ''' always ends in a trailing comma wherever the record stops. The string carries no field
    ''' names, so each field's meaning rests only on its position; moving, adding or removing a term
    ''' anywhere shifts every later field for all channels that reach that point.
    ''' </summary>
    Sub sin_chan_down_load()
        ' Holds the twenty values of the scaled group built near the end; the loop below writes
        ' elements 0 through 19 only.
        Dim a(20) As Double
        Dim kk As Integer = 0
        ' Any failure inside jumps to the Catch below, for example a row index beyond a table's
        ' row count, a null or non-numeric cell passed to CInt or CDbl, or a time cell with no
        ' colon.
        Try

            ' This is an assignment, not an append, so each call starts a fresh record. The first
            ' block goes to every channel: the channel number itself, then twelve cells from
            ' DsSetp1A and DsSetp2A. Each time cell is split on ":" and becomes hours times 60
            ' plus minutes, so "08:30" gives 8*60+30 = 510; "08:30:15" also gives 510 because only
            ' the first two parts are read, while "0830" has no second part and throws.
            download_data = download_chan & "," & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(1)) & "," & DsSetp2A.Tables("setp").Rows(download_chan).Item(11) & "," _
                 & CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(12)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(12)), ":")(1)) & "," _
                 & CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(13)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(13)), ":")(1)) & "," _
                 & CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(14)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(14)), ":")(1)) & "," _
                 & CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(15)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(15)), ":")(1)) & "," _
                  & DsSetp1A.Tables("setp").Rows(download_chan).Item(25) & "," _
                & DsSetp2A.Tables("setp").Rows(download_chan).Item(16) & "," _
                & CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(17)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(17)), ":")(1)) & "," _
                 & CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(18)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(18)), ":")(1)) & "," _
                 & CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(19)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(19)), ":")(1)) & "," _
                 & CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(20)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(20)), ":")(1)) & ","
            ' Channels 200 and up stop after the thirteen fields of the first block.
            If download_chan > 199 Then
                GoTo A2
            End If
            ' Second block, for channels 0 to 199: eight DsSetp1A values are multiplied by ten
            ' after CDbl, so a cell holding 12.5 is written as 125, while items 18 and 23 and
            ' items 54 through 60 are written as stored; items 6 to 9 are times turned into
            ' minutes as in the first block.
            download_data = download_data & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(14)) * 10 & "," _
                & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(15)) * 10 & "," _
                  & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(16)) * 10 & "," _
                  & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(17)) * 10 & "," _
                  & DsSetp1A.Tables("setp").Rows(download_chan).Item(18) & "," _
                  & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(19)) * 10 & "," _
                  & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(20)) * 10 & "," _
                  & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(21)) * 10 & "," _
                  & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(22)) * 10 & "," _
                  & DsSetp1A.Tables("setp").Rows(download_chan).Item(23) & "," _
                & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(6)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(6)), ":")(1)) & "," _
                 & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(7)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(7)), ":")(1)) & "," _
                  & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(8)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(8)), ":")(1)) & "," _
                  & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(9)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(9)), ":")(1)) & "," _
                      & DsSetp1A.Tables("setp").Rows(download_chan).Item(54) & "," _
                      & DsSetp1A.Tables("setp").Rows(download_chan).Item(55) & "," _
                      & DsSetp1A.Tables("setp").Rows(download_chan).Item(56) & "," _
                      & DsSetp1A.Tables("setp").Rows(download_chan).Item(57) & "," _
                      & DsSetp1A.Tables("setp").Rows(download_chan).Item(58) & "," _
                      & DsSetp1A.Tables("setp").Rows(download_chan).Item(59) & "," _
                      & DsSetp1A.Tables("setp").Rows(download_chan).Item(60) & ","
            ' Channels 100 to 199 end after the second block.
            If download_chan > 99 Then
                GoTo A2
            End If
            ' Third block, for channels 0 to 99, with cells from all three datasets in an order
            ' that does not follow column index. CInt rounds halves to the even neighbour, so a
            ' cell of 2.5 is written as 2 and 3.5 as 4; items 35 to 42 are times in minutes, and
            ' items 2 to 5 and 10 are multiplied by ten.
            download_data = download_data & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(48)) & "," _
               & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(49)) & "," _
               & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(50)) & "," _
               & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(44)) & "," _
               & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(43)) & "," _
                & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(52)) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(53) & "," _
               & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(2)) * 10 & "," _
               & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(3)) * 10 & "," _
               & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(4)) * 10 & "," _
               & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(5)) * 10 & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(29) & "," _
               & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(30)) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(31) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(32) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(33) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(34) & "," _
               & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(35)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(35)), ":")(1)) & "," _
               & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(36)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(36)), ":")(1)) & "," _
                & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(37)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(37)), ":")(1)) & "," _
                & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(38)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(38)), ":")(1)) & "," _
                & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(39)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(39)), ":")(1)) & "," _
                & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(40)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(40)), ":")(1)) & "," _
                & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(41)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(41)), ":")(1)) & "," _
                & CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(42)), ":")(0)) * 60 + CInt(Split(CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(42)), ":")(1)) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(51) & "," _
               & DsSetp3A.Tables("setp").Rows(download_chan).Item(61) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(26) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(27) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(28) & "," _
               & CDbl(DsSetp1A.Tables("setp").Rows(download_chan).Item(10)) * 10 & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(11) & "," _
               & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(45)) & "," _
               & DsSetp2A.Tables("setp").Rows(download_chan).Item(21) & "," _
               & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(46)) & "," _
               & CInt(DsSetp2A.Tables("setp").Rows(download_chan).Item(24)) & "," _
               & DsSetp1A.Tables("setp").Rows(download_chan).Item(13) & "," _
               & DsSetp3A.Tables("setp").Rows(download_chan).Item(62) & "," _
               & CInt(DsSetp1A.Tables("setp").Rows(download_chan).Item(12)) & ","
            ' Channels 66 to 99 end after the third block.
            If download_chan > 65 Then
                GoTo A2
            End If
            ' The next fields exist only when TempScanVersion is 14 or more. Below that they are
            ' left out entirely and the cutoff at 32 inside is never reached, so channels 27 to 65
            ' then stop at the cutoff of 26 with nothing added after the third block.
            If TempScanVersion >= 14 Then
                ' Items 75 and 76 go to every channel from 0 to 65 on version 14 or more, each
                ' multiplied by ten, so 0.8 is written as 8.
                download_data = download_data & CDbl(DsSetp3A.Tables("setp").Rows(download_chan).Item(75)) * 10 & ","
                download_data = download_data & CDbl(DsSetp3A.Tables("setp").Rows(download_chan).Item(76)) * 10 & ","
                ' With the newer version, channels 33 to 65 get only the two scaled values above;
                ' channels up to 32 also get items 77 to 79, each multiplied by ten.
                If download_chan > 32 Then
                    GoTo A2
                End If
                download_data = download_data & CDbl(DsSetp3A.Tables("setp").Rows(download_chan).Item(77)) * 10 & ","
                download_data = download_data & CDbl(DsSetp3A.Tables("setp").Rows(download_chan).Item(78)) * 10 & ","
                download_data = download_data & CDbl(DsSetp3A.Tables("setp").Rows(download_chan).Item(79)) * 10 & ","
            End If

            ' Channels 27 and up end here whatever the version; with version 14 or more, channels
            ' 27 to 32 have just received all five scaled values.
            If download_chan > 26 Then
                GoTo A2
            End If
            ' Five DsSetp3A cells for channels 0 to 26, written through CStr with no scaling; CStr
            ' on a null cell throws, which ends the record in the Catch.
            download_data = download_data & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(20)) & "," _
                             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(17)) & "," _
                             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(18)) & "," _
                             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(59)) & "," _
                             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(19)) & ","
            ' Channels 15 to 26 end after these five fields.
            If download_chan > 14 Then
                GoTo A2
            End If
            ' Four more unscaled DsSetp3A cells, items 54 to 57, for channels 0 to 14.
            download_data = download_data & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(54)) & "," _
                               & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(55)) & "," _
                               & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(56)) & "," _
                               & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(57)) & ","
            ' Channels 12 to 14 end here; channels 0 to 11 get three more cells.
            If download_chan > 11 Then
                GoTo A2
            End If
            download_data = download_data & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(22)) & "," _
                              & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(58)) & "," _
                              & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(21)) & ","
            ' Every channel from 1 to 11 stops here, so all the remaining blocks belong to channel
            ' 0 alone.
            If download_chan >= 1 Then GoTo A2

            ' Channel 0 only: forty-three cells from all three datasets appended as text through
            ' CStr, with no scaling and no time conversion.
            download_data = download_data & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(2)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(3)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(61)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(62)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(63)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(64)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(65)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(66)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(67)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(68)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(69)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(70)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(71)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(72)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(73)) & "," _
            & CStr(DsSetp1A.Tables("setp").Rows(download_chan).Item(74)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(1)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(4)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(5)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(6)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(7)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(8)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(7)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(8)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(9)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(10)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(11)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(12)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(13)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(14)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(15)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(16)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(10)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(36)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(37)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(38)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(39)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(40)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(41)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(42)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(43)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(44)) & "," _
             & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(45)) & ","


            ' The twenty values from DsSetp2A items 26 to 35 and 46 to 55 are gathered in a first
            ' and then written in one loop. When ComboBoxEditA0011 has its first entry selected
            ' they are taken as stored; otherwise each is multiplied by ten, so 1.5 becomes 15.
            ' Each of the five If blocks fills one slot in each group of five, so a(0) to a(4)
            ' come from items 46 to 50, a(5) to a(9) from 51 to 55, a(10) to a(14) from 26 to 30
            ' and a(15) to a(19) from 31 to 35.
            If ComboBoxEditA0011.SelectedIndex = 0 Then
                ' Assigning the cell straight to a Double element relies on implicit conversion,
                ' so a text cell "2.5" is stored as 2.5 and later written in the Double's own
                ' format rather than as the original text.
                a(0) = DsSetp2A.Tables("setp").Rows(download_chan).Item(46)
                a(5) = DsSetp2A.Tables("setp").Rows(download_chan).Item(51)
                a(10) = DsSetp2A.Tables("setp").Rows(download_chan).Item(26)
                a(15) = DsSetp2A.Tables("setp").Rows(download_chan).Item(31)
            Else
                a(0) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(46)) * 10
                a(5) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(51)) * 10
                a(10) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(26)) * 10
                a(15) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(31)) * 10
            End If

            ' Second slot of each group: items 47, 52, 27 and 32, under the same scaling choice.
            If ComboBoxEditA0011.SelectedIndex = 0 Then
                a(1) = DsSetp2A.Tables("setp").Rows(download_chan).Item(47)
                a(6) = DsSetp2A.Tables("setp").Rows(download_chan).Item(52)
                a(11) = DsSetp2A.Tables("setp").Rows(download_chan).Item(27)
                a(16) = DsSetp2A.Tables("setp").Rows(download_chan).Item(32)
            Else
                a(1) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(47)) * 10
                a(6) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(52)) * 10
                a(11) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(27)) * 10
                a(16) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(32)) * 10
            End If
            ' Third slot of each group: items 48, 53, 28 and 33.
            If ComboBoxEditA0011.SelectedIndex = 0 Then
                a(2) = DsSetp2A.Tables("setp").Rows(download_chan).Item(48)
                a(7) = DsSetp2A.Tables("setp").Rows(download_chan).Item(53)
                a(12) = DsSetp2A.Tables("setp").Rows(download_chan).Item(28)
                a(17) = DsSetp2A.Tables("setp").Rows(download_chan).Item(33)
            Else
                a(2) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(48)) * 10
                a(7) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(53)) * 10
                a(12) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(28)) * 10
                a(17) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(33)) * 10
            End If

            ' Fourth slot of each group: items 49, 54, 29 and 34.
            If ComboBoxEditA0011.SelectedIndex = 0 Then
                a(3) = DsSetp2A.Tables("setp").Rows(download_chan).Item(49)
                a(8) = DsSetp2A.Tables("setp").Rows(download_chan).Item(54)
                a(13) = DsSetp2A.Tables("setp").Rows(download_chan).Item(29)
                a(18) = DsSetp2A.Tables("setp").Rows(download_chan).Item(34)
            Else
                a(3) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(49)) * 10
                a(8) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(54)) * 10
                a(13) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(29)) * 10
                a(18) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(34)) * 10
            End If

            ' Fifth slot of each group: items 50, 55, 30 and 35, which completes all twenty
            ' elements before the loop reads them.
            If ComboBoxEditA0011.SelectedIndex = 0 Then
                a(4) = DsSetp2A.Tables("setp").Rows(download_chan).Item(50)
                a(9) = DsSetp2A.Tables("setp").Rows(download_chan).Item(55)
                a(14) = DsSetp2A.Tables("setp").Rows(download_chan).Item(30)
                a(19) = DsSetp2A.Tables("setp").Rows(download_chan).Item(35)
            Else
                a(4) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(50)) * 10
                a(9) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(55)) * 10
                a(14) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(30)) * 10
                a(19) = CDbl(DsSetp2A.Tables("setp").Rows(download_chan).Item(35)) * 10
            End If

            ' Writes a(0) to a(19) in index order, so the written order is items 46 to 55 followed
            ' by 26 to 35, not the order in which the If blocks filled them.
            For kk = 0 To 19
                download_data = download_data & CStr(a(kk)) & ","
            Next

            ' Final channel 0 block, all written as text through CStr; only item 53 of DsSetp3A
            ' passes through CInt first, so a stored 4.5 is written as 4.
            download_data = download_data & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(61)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(62)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(63)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(64)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(65)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(66)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(67)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(68)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(69)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(70)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(33)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(34)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(35)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(36)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(37)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(38)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(39)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(40)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(41)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(42)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(23)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(24)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(25)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(26)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(27)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(28)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(29)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(30)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(31)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(32)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(56)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(57)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(58)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(59)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(60)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(9)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(71)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(72)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(73)) & "," _
           & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(0)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(1)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(2)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(3)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(4)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(5)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(6)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(22)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(23)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(60)) & "," _
            & CStr(CInt(DsSetp3A.Tables("setp").Rows(download_chan).Item(53))) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(48)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(49)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(50)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(51)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(52)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(43)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(44)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(45)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(46)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(47)) & "," _
            & CStr(DsSetp2A.Tables("setp").Rows(download_chan).Item(25)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(63)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(64)) & "," _
            & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(65)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(66)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(67)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(68)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(69)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(70)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(71)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(72)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(73)) & "," _
             & CStr(DsSetp3A.Tables("setp").Rows(download_chan).Item(74)) & ","

' Every early cutoff jumps to this label inside the Try, so download_data keeps everything
' appended so far, trailing comma included.
A2:
        Catch ex As Exception
            ' The exception is shown with the method name and then swallowed, so the Sub returns
            ' normally. download_data then holds the text from the last statement that completed,
            ' because a statement that throws partway through its expression assigns nothing.
            XtraMessageBox.Show("sin_chan_down_load" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
