' Replies to the "T" poll (StatusTimerA, page 8). The unit sends two records, one after the other;
' each ends with its keyword and FRMmdi.SearchTextA hands it on. Positions are 1-based, as Mid reads
' them; every field is right-justified ASCII digits (negative numbers as "-01000"), no CR or LF.
' Codes: -1000 Not Con, -1001 Ovr Rge, -1002 No Sen.
'
' "presss" -> Statusp_do, 658 characters:
'   1-19      header (the unit's time and date), shown verbatim in the bar.
'   20-424    compressor n = 1 to 27, 15 characters each from 20 + (n - 1) * 15:
'               +0 to +7   eight state digits, stage 1 first (1 on, 0 off). For a Screw SA, Variable
'                          or Screw CS compressor (setp3 col 17 = 8, 9, 10) digit 1 is running and,
'                          for Screw SA, digit 2 is full load.
'               +8 to +13  capacity in % (whole number), shown for Variable and Screw CS.
'               +14        alarm digit (1 alarm).
'   425-556   condenser n = 1 to 12, 11 characters each from 425 + (n - 1) * 11:
'               +0 to +3   four state digits, stage 1 first. For a variable condenser (setp3 col 21
'                          = 4) digit 1 is the variable fan running, digit 2 loaded, and the step
'                          is the count of digits 3 and 4 that are on.
'               +4 to +9   fan speed in % (whole number), shown for a variable condenser.
'               +10        alarm digit.
'   557-652   16 pressures, 6 characters each from 557 + i * 6 (i = 0 to 15), whole numbers.
'   653-658   "presss"
'
' "compsc" -> Statuscs_Do, 700 characters (the CompScan readings of each compressor):
'   1-19      header, as above.
'   20-694    compressor n = 1 to 27, 25 characters each from 20 + (n - 1) * 25:
'               +0 to +5   suction pressure (whole number)
'               +6 to +11  discharge pressure (whole number)
'               +12 to +17 oil pressure (whole number)
'               +18 to +23 discharge temperature in tenths (000855 shows as 85.5)
'               +24        alarm digit.
'   695-700   "compsc"
Public Class FrmStatusCA
    Public Sub LockPanels()
    End Sub
    Public Sub UnLockPanels()
    End Sub
    Public Sub SavePanels()
    End Sub
    Public Sub PlacePanel()
    End Sub
    Public Sub DeletePanel()
    End Sub
    Public Sub QuickPrint()
    End Sub
    Public Sub PreviewPrint()
    End Sub
    Public Sub Statusp_do()
    End Sub
    Public Sub Statuscs_Do()
    End Sub
End Class
