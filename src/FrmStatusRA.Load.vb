' This is the Load handler of the room-status form. It fills twenty-entry control lists, one list
' per status field, so index k of every list points at the controls of the same panel. It then
' picks the standard or the graphic room view from a general-info setting, colours the daily text
' boxes, and calls SetupChanGridRA and Display_Rooms. After that it counts the first 200 info rows
' flagged for display and packs their indices into ChanShown, loads any saved diagram layouts for
' the current scan ID, starts Timer1 and names five tabs. The lists are filled before the grid
' setup, the room display and the timer start, and ChanShown is built before the timer is enabled.
' Any exception ends the remaining steps, resets StatusDelayCount and shows a message box.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraDiagram
Imports System.Drawing
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts.Designer

Partial Public Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs once when the form loads. All work sits in one Try block, so a failure at any step
    ''' skips every later step. For example, a missing GenInfo row 11 means no diagrams are loaded
    ''' and the timer is never started.
    ''' </summary>
    Private Sub FrmStatusRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' ChanNum holds Label1 through Label20 in order, so index 0 is Label1 and index 19 is
            ' Label20. Every list below is appended with Add in the same panel order, and position
            ' k means panel k+1 in each of them.
            ChanNum.Add(Label1)
            ChanNum.Add(Label2)
            ChanNum.Add(Label3)
            ChanNum.Add(Label4)
            ChanNum.Add(Label5)
            ChanNum.Add(Label6)
            ChanNum.Add(Label7)
            ChanNum.Add(Label8)
            ChanNum.Add(Label9)
            ChanNum.Add(Label10)
            ChanNum.Add(Label11)
            ChanNum.Add(Label12)
            ChanNum.Add(Label13)
            ChanNum.Add(Label14)
            ChanNum.Add(Label15)
            ChanNum.Add(Label16)
            ChanNum.Add(Label17)
            ChanNum.Add(Label18)
            ChanNum.Add(Label19)
            ChanNum.Add(Label20)

            ' TbRnoRA holds the twenty group boxes, one per panel, in order from GroupControl01 to
            ' GroupControl20.
            TbRnoRA.Add(GroupControl01)
            TbRnoRA.Add(GroupControl02)
            TbRnoRA.Add(GroupControl03)
            TbRnoRA.Add(GroupControl04)
            TbRnoRA.Add(GroupControl05)
            TbRnoRA.Add(GroupControl06)
            TbRnoRA.Add(GroupControl07)
            TbRnoRA.Add(GroupControl08)
            TbRnoRA.Add(GroupControl09)
            TbRnoRA.Add(GroupControl10)
            TbRnoRA.Add(GroupControl11)
            TbRnoRA.Add(GroupControl12)
            TbRnoRA.Add(GroupControl13)
            TbRnoRA.Add(GroupControl14)
            TbRnoRA.Add(GroupControl15)
            TbRnoRA.Add(GroupControl16)
            TbRnoRA.Add(GroupControl17)
            TbRnoRA.Add(GroupControl18)
            TbRnoRA.Add(GroupControl19)
            TbRnoRA.Add(GroupControl20)

            ' The label numbers in this list do not rise evenly. They jump from 12 to 25 and then
            ' step by 7. The position in the list, not the control's name, identifies the panel:
            ' index 1 is LabelControl25 and index 19 is LabelControl151.
            TbBnkRA.Add(LabelControl12)
            TbBnkRA.Add(LabelControl25)
            TbBnkRA.Add(LabelControl32)
            TbBnkRA.Add(LabelControl39)
            TbBnkRA.Add(LabelControl46)
            TbBnkRA.Add(LabelControl53)
            TbBnkRA.Add(LabelControl60)
            TbBnkRA.Add(LabelControl67)
            TbBnkRA.Add(LabelControl74)
            TbBnkRA.Add(LabelControl81)
            TbBnkRA.Add(LabelControl88)
            TbBnkRA.Add(LabelControl95)
            TbBnkRA.Add(LabelControl102)
            TbBnkRA.Add(LabelControl109)
            TbBnkRA.Add(LabelControl116)
            TbBnkRA.Add(LabelControl123)
            TbBnkRA.Add(LabelControl130)
            TbBnkRA.Add(LabelControl137)
            TbBnkRA.Add(LabelControl144)
            TbBnkRA.Add(LabelControl151)

            ' TbCtlRA starts at TextEdit22 and then steps by 4 (29, 33, 37 and so on). From the
            ' second panel on, each panel's four text boxes run downward from this list through
            ' TbAs1RA, TbAs2RA and TbAs3RA. For panel 2 that is TextEdit29, 28, 27 and 26.
            TbCtlRA.Add(TextEdit22)
            TbCtlRA.Add(TextEdit29)
            TbCtlRA.Add(TextEdit33)
            TbCtlRA.Add(TextEdit37)
            TbCtlRA.Add(TextEdit41)
            TbCtlRA.Add(TextEdit45)
            TbCtlRA.Add(TextEdit49)
            TbCtlRA.Add(TextEdit53)
            TbCtlRA.Add(TextEdit57)
            TbCtlRA.Add(TextEdit61)
            TbCtlRA.Add(TextEdit65)
            TbCtlRA.Add(TextEdit69)
            TbCtlRA.Add(TextEdit73)
            TbCtlRA.Add(TextEdit77)
            TbCtlRA.Add(TextEdit81)
            TbCtlRA.Add(TextEdit85)
            TbCtlRA.Add(TextEdit89)
            TbCtlRA.Add(TextEdit93)
            TbCtlRA.Add(TextEdit97)
            TbCtlRA.Add(TextEdit101)

            ' TbAs1RA sits one number below TbCtlRA for each panel after the first, for example
            ' TextEdit28 beside TextEdit29. The first panel is the exception, using TextEdit23
            ' beside TextEdit22.
            TbAs1RA.Add(TextEdit23)
            TbAs1RA.Add(TextEdit28)
            TbAs1RA.Add(TextEdit32)
            TbAs1RA.Add(TextEdit36)
            TbAs1RA.Add(TextEdit40)
            TbAs1RA.Add(TextEdit44)
            TbAs1RA.Add(TextEdit48)
            TbAs1RA.Add(TextEdit52)
            TbAs1RA.Add(TextEdit56)
            TbAs1RA.Add(TextEdit60)
            TbAs1RA.Add(TextEdit64)
            TbAs1RA.Add(TextEdit68)
            TbAs1RA.Add(TextEdit72)
            TbAs1RA.Add(TextEdit76)
            TbAs1RA.Add(TextEdit80)
            TbAs1RA.Add(TextEdit84)
            TbAs1RA.Add(TextEdit88)
            TbAs1RA.Add(TextEdit92)
            TbAs1RA.Add(TextEdit96)
            TbAs1RA.Add(TextEdit100)

            ' TbAs2RA follows the same pattern, one below TbAs1RA from panel 2 onward. Panel 1
            ' uses TextEdit24.
            TbAs2RA.Add(TextEdit24)
            TbAs2RA.Add(TextEdit27)
            TbAs2RA.Add(TextEdit31)
            TbAs2RA.Add(TextEdit35)
            TbAs2RA.Add(TextEdit39)
            TbAs2RA.Add(TextEdit43)
            TbAs2RA.Add(TextEdit47)
            TbAs2RA.Add(TextEdit51)
            TbAs2RA.Add(TextEdit55)
            TbAs2RA.Add(TextEdit59)
            TbAs2RA.Add(TextEdit63)
            TbAs2RA.Add(TextEdit67)
            TbAs2RA.Add(TextEdit71)
            TbAs2RA.Add(TextEdit75)
            TbAs2RA.Add(TextEdit79)
            TbAs2RA.Add(TextEdit83)
            TbAs2RA.Add(TextEdit87)
            TbAs2RA.Add(TextEdit91)
            TbAs2RA.Add(TextEdit95)
            TbAs2RA.Add(TextEdit99)

            ' TbAs3RA is the lowest-numbered box of each panel from panel 2 onward, starting at
            ' TextEdit26. Panel 1 uses TextEdit25.
            TbAs3RA.Add(TextEdit25)
            TbAs3RA.Add(TextEdit26)
            TbAs3RA.Add(TextEdit30)
            TbAs3RA.Add(TextEdit34)
            TbAs3RA.Add(TextEdit38)
            TbAs3RA.Add(TextEdit42)
            TbAs3RA.Add(TextEdit46)
            TbAs3RA.Add(TextEdit50)
            TbAs3RA.Add(TextEdit54)
            TbAs3RA.Add(TextEdit58)
            TbAs3RA.Add(TextEdit62)
            TbAs3RA.Add(TextEdit66)
            TbAs3RA.Add(TextEdit70)
            TbAs3RA.Add(TextEdit74)
            TbAs3RA.Add(TextEdit78)
            TbAs3RA.Add(TextEdit82)
            TbAs3RA.Add(TextEdit86)
            TbAs3RA.Add(TextEdit90)
            TbAs3RA.Add(TextEdit94)
            TbAs3RA.Add(TextEdit98)

            ' TbLiqRA starts at LabelControl13, then 24, and then steps by 7. Each following label
            ' list (TbFanRA, TbDefRA, TbSucRA, TbPidRA, TbAlmRA) starts one higher and runs one
            ' lower per panel.
            TbLiqRA.Add(LabelControl13)
            TbLiqRA.Add(LabelControl24)
            TbLiqRA.Add(LabelControl31)
            TbLiqRA.Add(LabelControl38)
            TbLiqRA.Add(LabelControl45)
            TbLiqRA.Add(LabelControl52)
            TbLiqRA.Add(LabelControl59)
            TbLiqRA.Add(LabelControl66)
            TbLiqRA.Add(LabelControl73)
            TbLiqRA.Add(LabelControl80)
            TbLiqRA.Add(LabelControl87)
            TbLiqRA.Add(LabelControl94)
            TbLiqRA.Add(LabelControl101)
            TbLiqRA.Add(LabelControl108)
            TbLiqRA.Add(LabelControl115)
            TbLiqRA.Add(LabelControl122)
            TbLiqRA.Add(LabelControl129)
            TbLiqRA.Add(LabelControl136)
            TbLiqRA.Add(LabelControl143)
            TbLiqRA.Add(LabelControl150)

            TbFanRA.Add(LabelControl14)
            TbFanRA.Add(LabelControl23)
            TbFanRA.Add(LabelControl30)
            TbFanRA.Add(LabelControl37)
            TbFanRA.Add(LabelControl44)
            TbFanRA.Add(LabelControl51)
            TbFanRA.Add(LabelControl58)
            TbFanRA.Add(LabelControl65)
            TbFanRA.Add(LabelControl72)
            TbFanRA.Add(LabelControl79)
            TbFanRA.Add(LabelControl86)
            TbFanRA.Add(LabelControl93)
            TbFanRA.Add(LabelControl100)
            TbFanRA.Add(LabelControl107)
            TbFanRA.Add(LabelControl114)
            TbFanRA.Add(LabelControl121)
            TbFanRA.Add(LabelControl128)
            TbFanRA.Add(LabelControl135)
            TbFanRA.Add(LabelControl142)
            TbFanRA.Add(LabelControl149)

            TbDefRA.Add(LabelControl15)
            TbDefRA.Add(LabelControl22)
            TbDefRA.Add(LabelControl29)
            TbDefRA.Add(LabelControl36)
            TbDefRA.Add(LabelControl43)
            TbDefRA.Add(LabelControl50)
            TbDefRA.Add(LabelControl57)
            TbDefRA.Add(LabelControl64)
            TbDefRA.Add(LabelControl71)
            TbDefRA.Add(LabelControl78)
            TbDefRA.Add(LabelControl85)
            TbDefRA.Add(LabelControl92)
            TbDefRA.Add(LabelControl99)
            TbDefRA.Add(LabelControl106)
            TbDefRA.Add(LabelControl113)
            TbDefRA.Add(LabelControl120)
            TbDefRA.Add(LabelControl127)
            TbDefRA.Add(LabelControl134)
            TbDefRA.Add(LabelControl141)
            TbDefRA.Add(LabelControl148)


            ' TbSucRA is a separate list from suc below. This one holds one label per panel,
            ' twenty in total.
            TbSucRA.Add(LabelControl16)
            TbSucRA.Add(LabelControl21)
            TbSucRA.Add(LabelControl28)
            TbSucRA.Add(LabelControl35)
            TbSucRA.Add(LabelControl42)
            TbSucRA.Add(LabelControl49)
            TbSucRA.Add(LabelControl56)
            TbSucRA.Add(LabelControl63)
            TbSucRA.Add(LabelControl70)
            TbSucRA.Add(LabelControl77)
            TbSucRA.Add(LabelControl84)
            TbSucRA.Add(LabelControl91)
            TbSucRA.Add(LabelControl98)
            TbSucRA.Add(LabelControl105)
            TbSucRA.Add(LabelControl112)
            TbSucRA.Add(LabelControl119)
            TbSucRA.Add(LabelControl126)
            TbSucRA.Add(LabelControl133)
            TbSucRA.Add(LabelControl140)
            TbSucRA.Add(LabelControl147)

            TbPidRA.Add(LabelControl17)
            TbPidRA.Add(LabelControl20)
            TbPidRA.Add(LabelControl27)
            TbPidRA.Add(LabelControl34)
            TbPidRA.Add(LabelControl41)
            TbPidRA.Add(LabelControl48)
            TbPidRA.Add(LabelControl55)
            TbPidRA.Add(LabelControl62)
            TbPidRA.Add(LabelControl69)
            TbPidRA.Add(LabelControl76)
            TbPidRA.Add(LabelControl83)
            TbPidRA.Add(LabelControl90)
            TbPidRA.Add(LabelControl97)
            TbPidRA.Add(LabelControl104)
            TbPidRA.Add(LabelControl111)
            TbPidRA.Add(LabelControl118)
            TbPidRA.Add(LabelControl125)
            TbPidRA.Add(LabelControl132)
            TbPidRA.Add(LabelControl139)
            TbPidRA.Add(LabelControl146)

            ' TbAlmRA closes the per-panel label lists. For panel 2 it holds LabelControl19, the
            ' last of the run 25 down to 19 that the lists above share out.
            TbAlmRA.Add(LabelControl18)
            TbAlmRA.Add(LabelControl19)
            TbAlmRA.Add(LabelControl26)
            TbAlmRA.Add(LabelControl33)
            TbAlmRA.Add(LabelControl40)
            TbAlmRA.Add(LabelControl47)
            TbAlmRA.Add(LabelControl54)
            TbAlmRA.Add(LabelControl61)
            TbAlmRA.Add(LabelControl68)
            TbAlmRA.Add(LabelControl75)
            TbAlmRA.Add(LabelControl82)
            TbAlmRA.Add(LabelControl89)
            TbAlmRA.Add(LabelControl96)
            TbAlmRA.Add(LabelControl103)
            TbAlmRA.Add(LabelControl110)
            TbAlmRA.Add(LabelControl117)
            TbAlmRA.Add(LabelControl124)
            TbAlmRA.Add(LabelControl131)
            TbAlmRA.Add(LabelControl138)
            TbAlmRA.Add(LabelControl145)

            ' suc holds sixteen text boxes in interleaved order. Each triple (6,11,16), (7,12,17)
            ' and so on takes one box from each of the colour groups set below: ColourDaily5,
            ' ColourDaily6 and ColourDaily3. Index 15 is TextEdit21, the only box given
            ' ColourDaily2.
            suc.Add(TextEdit6)
            suc.Add(TextEdit11)
            suc.Add(TextEdit16)
            suc.Add(TextEdit7)
            suc.Add(TextEdit12)
            suc.Add(TextEdit17)
            suc.Add(TextEdit8)
            suc.Add(TextEdit13)
            suc.Add(TextEdit18)
            suc.Add(TextEdit9)
            suc.Add(TextEdit14)
            suc.Add(TextEdit19)
            suc.Add(TextEdit10)
            suc.Add(TextEdit15)
            suc.Add(TextEdit20)
            suc.Add(TextEdit21)

            ' tmp holds TextEdit1 to TextEdit5, all coloured ColourDaily1 below. Labp holds five
            ' labels in matching order.
            tmp.Add(TextEdit1)
            tmp.Add(TextEdit2)
            tmp.Add(TextEdit3)
            tmp.Add(TextEdit4)
            tmp.Add(TextEdit5)

            Labp.Add(LabelControl7)
            Labp.Add(LabelControl8)
            Labp.Add(LabelControl9)
            Labp.Add(LabelControl10)
            Labp.Add(LabelControl11)

            ' A value of 0 in GenInfo row 11, column 1 selects the standard room view, and any
            ' other value selects the graphic view. The chosen panel is shown and brought to the
            ' front, and the other is hidden, so only one view is visible.
            If DsGenInfoA.Tables("GenInfo").Rows(11).Item(1) = 0 Then
                StatusRoomStandardA.Visible = True
                StatusRoomStandardA.BringToFront()
                StatusRoomGraphicA.Visible = False
            Else
                StatusRoomGraphicA.Visible = True
                StatusRoomGraphicA.BringToFront()
                StatusRoomStandardA.Visible = False
            End If

            ' These colours line up with the groupings in suc and tmp. TextEdit1–5 get
            ' ColourDaily1, 6–10 get ColourDaily5, 11–15 get ColourDaily6, 16–20 get ColourDaily3,
            ' and 21 gets ColourDaily2.
            TextEdit1.BackColor = ColourDaily1
            TextEdit2.BackColor = ColourDaily1
            TextEdit3.BackColor = ColourDaily1
            TextEdit4.BackColor = ColourDaily1
            TextEdit5.BackColor = ColourDaily1
            TextEdit6.BackColor = ColourDaily5
            TextEdit7.BackColor = ColourDaily5
            TextEdit8.BackColor = ColourDaily5
            TextEdit9.BackColor = ColourDaily5
            TextEdit10.BackColor = ColourDaily5
            TextEdit11.BackColor = ColourDaily6
            TextEdit12.BackColor = ColourDaily6
            TextEdit13.BackColor = ColourDaily6
            TextEdit14.BackColor = ColourDaily6
            TextEdit15.BackColor = ColourDaily6
            TextEdit16.BackColor = ColourDaily3
            TextEdit17.BackColor = ColourDaily3
            TextEdit18.BackColor = ColourDaily3
            TextEdit19.BackColor = ColourDaily3
            TextEdit20.BackColor = ColourDaily3
            TextEdit21.BackColor = ColourDaily2

            ' This is called only after all the control lists above are filled.
            SetupChanGridRA()

            Display_Rooms()
            ' ChannelsDisplayed counts how many of info rows 0–199 have column 7 set to True. If
            ' rows 0, 5 and 9 are the only flagged rows, it ends at 3. The table must have at
            ' least 200 rows, or the indexer throws and the Catch block takes over.
            ChannelsDisplayed = 0
            For i = 0 To 199
                If DsInfoA.Tables("info").Rows(i).Item(7) = True Then
                    ChannelsDisplayed += 1
                End If
            Next

            ' PanelsRoomStatus is set to True, and five ribbon groups on the MDI parent form are
            ' disabled.
            PanelsRoomStatus = True
            FRMmdi.RibbonPageGroup56.Enabled = False
            FRMmdi.RibbonPageGroup57.Enabled = False
            FRMmdi.RibbonPageGroup60.Enabled = False
            FRMmdi.RibbonPageGroup61.Enabled = False
            FRMmdi.RibbonPageGroup62.Enabled = False

            ' All five diagram controls get the same 8×8 grid.
            DiagramControl1.OptionsView.GridSize = New SizeF(8, 8)
            DiagramControl2.OptionsView.GridSize = New SizeF(8, 8)
            DiagramControl3.OptionsView.GridSize = New SizeF(8, 8)
            DiagramControl4.OptionsView.GridSize = New SizeF(8, 8)
            DiagramControl5.OptionsView.GridSize = New SizeF(8, 8)

            ' Every side of each diagram's scroll margin is padded by Integer.MaxValue, so
            ' scrolling is not bounded by where the shapes lie.
            DiagramControl1.OptionsView.ScrollMargin = New Padding(Integer.MaxValue)
            DiagramControl2.OptionsView.ScrollMargin = New Padding(Integer.MaxValue)
            DiagramControl3.OptionsView.ScrollMargin = New Padding(Integer.MaxValue)
            DiagramControl4.OptionsView.ScrollMargin = New Padding(Integer.MaxValue)
            DiagramControl5.OptionsView.ScrollMargin = New Padding(Integer.MaxValue)


            ' Each diagram loads its saved layout from "DiagramN-<TempScanIDdoing>.xml" in the
            ' process's current directory, which need not be the executable's folder. With
            ' TempScanIDdoing = 3, diagram 1 reads Diagram1-3.xml. If a file is missing, that
            ' diagram keeps its designer content.
            If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram1-" & Convert.ToString(TempScanIDdoing) & ".xml") Then
                DiagramControl1.LoadDocument(CurDir() & "\Diagram1-" & Convert.ToString(TempScanIDdoing) & ".xml")
            End If
            If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram2-" & Convert.ToString(TempScanIDdoing) & ".xml") Then
                DiagramControl2.LoadDocument(CurDir() & "\Diagram2-" & Convert.ToString(TempScanIDdoing) & ".xml")
            End If
            If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram3-" & Convert.ToString(TempScanIDdoing) & ".xml") Then
                DiagramControl3.LoadDocument(CurDir() & "\Diagram3-" & Convert.ToString(TempScanIDdoing) & ".xml")
            End If
            If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram4-" & Convert.ToString(TempScanIDdoing) & ".xml") Then
                DiagramControl4.LoadDocument(CurDir() & "\Diagram4-" & Convert.ToString(TempScanIDdoing) & ".xml")
            End If
            If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram5-" & Convert.ToString(TempScanIDdoing) & ".xml") Then
                DiagramControl5.LoadDocument(CurDir() & "\Diagram5-" & Convert.ToString(TempScanIDdoing) & ".xml")
            End If

            ' ChanShown packs the indices of the flagged rows into consecutive slots. With only
            ' rows 2 and 7 flagged, ChanShown(0) = 2, ChanShown(1) = 7, and ii ends at 2, the same
            ' as ChannelsDisplayed. ii is not declared in this method. Slots from ii upward are
            ' not written here.
            ii = 0
            For i = 0 To 199
                If CBool(Convert.ToString(DsInfoA.Tables("info").Rows(i).Item(7))) Then
                    ChanShown(ii) = i
                    ii += 1
                End If
            Next

            ' The timer is enabled only after ChanShown, the control lists and the diagrams are
            ' set up. At 100 ms it ticks about ten times a second.
            Timer1.Interval = 100
            Timer1.Enabled = True


            ' The captions of the five tab pages come from column 42 of info rows 0 to 4, one row
            ' per tab in order. The tab control must have at least five pages.
            XtraTabControl1.TabPages(0).Text = Convert.ToString(DsInfoA.Tables("info").Rows(0).Item(42))
            XtraTabControl1.TabPages(1).Text = Convert.ToString(DsInfoA.Tables("info").Rows(1).Item(42))
            XtraTabControl1.TabPages(2).Text = Convert.ToString(DsInfoA.Tables("info").Rows(2).Item(42))
            XtraTabControl1.TabPages(3).Text = Convert.ToString(DsInfoA.Tables("info").Rows(3).Item(42))
            XtraTabControl1.TabPages(4).Text = Convert.ToString(DsInfoA.Tables("info").Rows(4).Item(42))

            ' The checkbox starts from GenInfo row 10, column 30.
            CheckEdit1.EditValue = DsGenInfoA.Tables("GenInfo").Rows(10).Item(30)

        Catch ex As Exception
            ' StatusDelayCount is reset to 0, and the message names this handler along with the
            ' exception text. The form still opens, with only the steps completed before the
            ' failure in effect.
            StatusDelayCount = 0
            XtraMessageBox.Show("FrmStatusRA_Load" & vbNewLine & ex.Message)
        End Try

    End Sub


End Class
