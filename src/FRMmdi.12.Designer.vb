Partial Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMmdi))
        Me.ImageCollection16.InsertGalleryImage("converttoparagraphs_16x16.png", "images/reports/converttoparagraphs_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/converttoparagraphs_16x16.png"), 706)
        Me.ImageCollection16.Images.SetKeyName(706, "converttoparagraphs_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletefooter_16x16.png", "images/reports/deletefooter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/deletefooter_16x16.png"), 707)
        Me.ImageCollection16.Images.SetKeyName(707, "deletefooter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletegroupfooter_16x16.png", "images/reports/deletegroupfooter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/deletegroupfooter_16x16.png"), 708)
        Me.ImageCollection16.Images.SetKeyName(708, "deletegroupfooter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletegroupheader_16x16.png", "images/reports/deletegroupheader_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/deletegroupheader_16x16.png"), 709)
        Me.ImageCollection16.Images.SetKeyName(709, "deletegroupheader_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deleteheader_16x16.png", "images/reports/deleteheader_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/deleteheader_16x16.png"), 710)
        Me.ImageCollection16.Images.SetKeyName(710, "deleteheader_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("designreport_16x16.png", "images/reports/designreport_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/designreport_16x16.png"), 711)
        Me.ImageCollection16.Images.SetKeyName(711, "designreport_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("editpagehf_16x16.png", "images/reports/editpagehf_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/editpagehf_16x16.png"), 712)
        Me.ImageCollection16.Images.SetKeyName(712, "editpagehf_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("emptyparagraphseparator_16x16.png", "images/reports/emptyparagraphseparator_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/emptyparagraphseparator_16x16.png"), 713)
        Me.ImageCollection16.Images.SetKeyName(713, "emptyparagraphseparator_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("emptytablerowseparator_16x16.png", "images/reports/emptytablerowseparator_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/emptytablerowseparator_16x16.png"), 714)
        Me.ImageCollection16.Images.SetKeyName(714, "emptytablerowseparator_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("groupfieldcollection_16x16.png", "images/reports/groupfieldcollection_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/groupfieldcollection_16x16.png"), 715)
        Me.ImageCollection16.Images.SetKeyName(715, "groupfieldcollection_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("groupfooter_16x16.png", "images/reports/groupfooter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/groupfooter_16x16.png"), 716)
        Me.ImageCollection16.Images.SetKeyName(716, "groupfooter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("groupheader_16x16.png", "images/reports/groupheader_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/groupheader_16x16.png"), 717)
        Me.ImageCollection16.Images.SetKeyName(717, "groupheader_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("insertfooter_16x16.png", "images/reports/insertfooter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/insertfooter_16x16.png"), 718)
        Me.ImageCollection16.Images.SetKeyName(718, "insertfooter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("insertheader_16x16.png", "images/reports/insertheader_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/insertheader_16x16.png"), 719)
        Me.ImageCollection16.Images.SetKeyName(719, "insertheader_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("none_16x16.png", "images/reports/none_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/none_16x16.png"), 720)
        Me.ImageCollection16.Images.SetKeyName(720, "none_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("parameters_16x16.png", "images/reports/parameters_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/parameters_16x16.png"), 721)
        Me.ImageCollection16.Images.SetKeyName(721, "parameters_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("report_16x16.png", "images/reports/report_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/report_16x16.png"), 722)
        Me.ImageCollection16.Images.SetKeyName(722, "report_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("separator_16x16.png", "images/reports/separator_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/separator_16x16.png"), 723)
        Me.ImageCollection16.Images.SetKeyName(723, "separator_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("save_16x16.png", "images/save/save_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/save/save_16x16.png"), 724)
        Me.ImageCollection16.Images.SetKeyName(724, "save_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("saveall_16x16.png", "images/save/saveall_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/save/saveall_16x16.png"), 725)
        Me.ImageCollection16.Images.SetKeyName(725, "saveall_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("saveandclose_16x16.png", "images/save/saveandclose_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/save/saveandclose_16x16.png"), 726)
        Me.ImageCollection16.Images.SetKeyName(726, "saveandclose_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("saveandnew_16x16.png", "images/save/saveandnew_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/save/saveandnew_16x16.png"), 727)
        Me.ImageCollection16.Images.SetKeyName(727, "saveandnew_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("saveas_16x16.png", "images/save/saveas_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/save/saveas_16x16.png"), 728)
        Me.ImageCollection16.Images.SetKeyName(728, "saveas_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("savedialog_16x16.png", "images/save/savedialog_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/save/savedialog_16x16.png"), 729)
        Me.ImageCollection16.Images.SetKeyName(729, "savedialog_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("saveto_16x16.png", "images/save/saveto_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/save/saveto_16x16.png"), 730)
        Me.ImageCollection16.Images.SetKeyName(730, "saveto_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("bluewhitered_16x16.png", "images/scales/bluewhitered_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/bluewhitered_16x16.png"), 731)
        Me.ImageCollection16.Images.SetKeyName(731, "bluewhitered_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("geenyellow_16x16.png", "images/scales/geenyellow_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/geenyellow_16x16.png"), 732)
        Me.ImageCollection16.Images.SetKeyName(732, "geenyellow_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("greenwhite_16x16.png", "images/scales/greenwhite_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/greenwhite_16x16.png"), 733)
        Me.ImageCollection16.Images.SetKeyName(733, "greenwhite_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("greenwhitered_16x16.png", "images/scales/greenwhitered_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/greenwhitered_16x16.png"), 734)
        Me.ImageCollection16.Images.SetKeyName(734, "greenwhitered_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("greenyellowred_16x16.png", "images/scales/greenyellowred_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/greenyellowred_16x16.png"), 735)
        Me.ImageCollection16.Images.SetKeyName(735, "greenyellowred_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("redwhite_16x16.png", "images/scales/redwhite_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/redwhite_16x16.png"), 736)
        Me.ImageCollection16.Images.SetKeyName(736, "redwhite_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("redwhiteblue_16x16.png", "images/scales/redwhiteblue_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/redwhiteblue_16x16.png"), 737)
        Me.ImageCollection16.Images.SetKeyName(737, "redwhiteblue_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("redwhitegreen_16x16.png", "images/scales/redwhitegreen_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/redwhitegreen_16x16.png"), 738)
        Me.ImageCollection16.Images.SetKeyName(738, "redwhitegreen_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("redyellowgreen_16x16.png", "images/scales/redyellowgreen_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/redyellowgreen_16x16.png"), 739)
        Me.ImageCollection16.Images.SetKeyName(739, "redyellowgreen_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("whitegreen_16x16.png", "images/scales/whitegreen_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/whitegreen_16x16.png"), 740)
        Me.ImageCollection16.Images.SetKeyName(740, "whitegreen_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("whitered_16x16.png", "images/scales/whitered_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/whitered_16x16.png"), 741)
        Me.ImageCollection16.Images.SetKeyName(741, "whitered_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("yellowgreen_16x16.png", "images/scales/yellowgreen_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scales/yellowgreen_16x16.png"), 742)
        Me.ImageCollection16.Images.SetKeyName(742, "yellowgreen_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("agendaview_16x16.png", "images/scheduling/agendaview_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/agendaview_16x16.png"), 743)
        Me.ImageCollection16.Images.SetKeyName(743, "agendaview_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("appointment_16x16.png", "images/scheduling/appointment_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/appointment_16x16.png"), 744)
        Me.ImageCollection16.Images.SetKeyName(744, "appointment_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("calendar_16x16.png", "images/scheduling/calendar_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/calendar_16x16.png"), 745)
        Me.ImageCollection16.Images.SetKeyName(745, "calendar_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("cellsautoheight-_16x16.png", "images/scheduling/cellsautoheight-_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/cellsautoheight-_16x16.png"), 746)
        Me.ImageCollection16.Images.SetKeyName(746, "cellsautoheight-_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("dayview_16x16.png", "images/scheduling/dayview_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/dayview_16x16.png"), 747)
        Me.ImageCollection16.Images.SetKeyName(747, "dayview_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("fullweekview_16x16.png", "images/scheduling/fullweekview_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/fullweekview_16x16.png"), 748)
        Me.ImageCollection16.Images.SetKeyName(748, "fullweekview_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("ganttview_16x16.png", "images/scheduling/ganttview_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/ganttview_16x16.png"), 749)
        Me.ImageCollection16.Images.SetKeyName(749, "ganttview_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("groupbydate_16x16.png", "images/scheduling/groupbydate_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/groupbydate_16x16.png"), 750)
        Me.ImageCollection16.Images.SetKeyName(750, "groupbydate_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("groupbynone_16x16.png", "images/scheduling/groupbynone_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/groupbynone_16x16.png"), 751)
        Me.ImageCollection16.Images.SetKeyName(751, "groupbynone_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("groupbyresource_16x16.png", "images/scheduling/groupbyresource_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/groupbyresource_16x16.png"), 752)
        Me.ImageCollection16.Images.SetKeyName(752, "groupbyresource_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("monthview_16x16.png", "images/scheduling/monthview_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/monthview_16x16.png"), 753)
        Me.ImageCollection16.Images.SetKeyName(753, "monthview_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("recurrence_16x16.png", "images/scheduling/recurrence_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/recurrence_16x16.png"), 754)
        Me.ImageCollection16.Images.SetKeyName(754, "recurrence_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("recurringappointment_16x16.png", "images/scheduling/recurringappointment_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/recurringappointment_16x16.png"), 755)
        Me.ImageCollection16.Images.SetKeyName(755, "recurringappointment_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("showworktimeonly_16x16.png", "images/scheduling/showworktimeonly_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/showworktimeonly_16x16.png"), 756)
        Me.ImageCollection16.Images.SetKeyName(756, "showworktimeonly_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("snaptocells_16x16.png", "images/scheduling/snaptocells_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/snaptocells_16x16.png"), 757)
        Me.ImageCollection16.Images.SetKeyName(757, "snaptocells_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("splitappointment_16x16.png", "images/scheduling/splitappointment_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/splitappointment_16x16.png"), 758)
        Me.ImageCollection16.Images.SetKeyName(758, "splitappointment_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("switchtimescalesto_16x16.png", "images/scheduling/switchtimescalesto_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/switchtimescalesto_16x16.png"), 759)
        Me.ImageCollection16.Images.SetKeyName(759, "switchtimescalesto_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("time_16x16.png", "images/scheduling/time_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/time_16x16.png"), 760)
        Me.ImageCollection16.Images.SetKeyName(760, "time_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("timelineview_16x16.png", "images/scheduling/timelineview_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/timelineview_16x16.png"), 761)
        Me.ImageCollection16.Images.SetKeyName(761, "timelineview_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("today_16x16.png", "images/scheduling/today_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/today_16x16.png"), 762)
        Me.ImageCollection16.Images.SetKeyName(762, "today_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("weekend_16x16.png", "images/scheduling/weekend_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/weekend_16x16.png"), 763)
        Me.ImageCollection16.Images.SetKeyName(763, "weekend_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("weekview_16x16.png", "images/scheduling/weekview_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/weekview_16x16.png"), 764)
        Me.ImageCollection16.Images.SetKeyName(764, "weekview_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("workweekview_16x16.png", "images/scheduling/workweekview_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/scheduling/workweekview_16x16.png"), 765)
        Me.ImageCollection16.Images.SetKeyName(765, "workweekview_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("loadpagesetup_16x16.png", "images/setup/loadpagesetup_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/setup/loadpagesetup_16x16.png"), 766)
        Me.ImageCollection16.Images.SetKeyName(766, "loadpagesetup_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("pagesetup_16x16.png", "images/setup/pagesetup_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/setup/pagesetup_16x16.png"), 767)
        Me.ImageCollection16.Images.SetKeyName(767, "pagesetup_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("properties_16x16.png", "images/setup/properties_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/setup/properties_16x16.png"), 768)
        Me.ImageCollection16.Images.SetKeyName(768, "properties_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("savepagesetup_16x16.png", "images/setup/savepagesetup_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/setup/savepagesetup_16x16.png"), 769)
        Me.ImageCollection16.Images.SetKeyName(769, "savepagesetup_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sortdialog_16x16.png", "images/sort/sortdialog_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/sort/sortdialog_16x16.png"), 770)
        Me.ImageCollection16.Images.SetKeyName(770, "sortdialog_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sortfilter_16x16.png", "images/sort/sortfilter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/sort/sortfilter_16x16.png"), 771)
        Me.ImageCollection16.Images.SetKeyName(771, "sortfilter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sortgroupfooter_16x16.png", "images/sort/sortgroupfooter_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/sort/sortgroupfooter_16x16.png"), 772)
        Me.ImageCollection16.Images.SetKeyName(772, "sortgroupfooter_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sortgroupheader_16x16.png", "images/sort/sortgroupheader_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/sort/sortgroupheader_16x16.png"), 773)
        Me.ImageCollection16.Images.SetKeyName(773, "sortgroupheader_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("allowuserstoeditranges_16x16.png", "images/spreadsheet/allowuserstoeditranges_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/allowuserstoeditranges_16x16.png"), 774)
        Me.ImageCollection16.Images.SetKeyName(774, "allowuserstoeditranges_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("cellstatus_16x16.png", "images/spreadsheet/cellstatus_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/cellstatus_16x16.png"), 775)
        Me.ImageCollection16.Images.SetKeyName(775, "cellstatus_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("createfromselection_16x16.png", "images/spreadsheet/createfromselection_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/createfromselection_16x16.png"), 776)
        Me.ImageCollection16.Images.SetKeyName(776, "createfromselection_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("definename_16x16.png", "images/spreadsheet/definename_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/definename_16x16.png"), 777)
        Me.ImageCollection16.Images.SetKeyName(777, "definename_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletesheet_16x16.png", "images/spreadsheet/deletesheet_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/deletesheet_16x16.png"), 778)
        Me.ImageCollection16.Images.SetKeyName(778, "deletesheet_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletesheetcells_16x16.png", "images/spreadsheet/deletesheetcells_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/deletesheetcells_16x16.png"), 779)
        Me.ImageCollection16.Images.SetKeyName(779, "deletesheetcells_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletesheetcolumns_16x16.png", "images/spreadsheet/deletesheetcolumns_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/deletesheetcolumns_16x16.png"), 780)
        Me.ImageCollection16.Images.SetKeyName(780, "deletesheetcolumns_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("deletesheetrows_16x16.png", "images/spreadsheet/deletesheetrows_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/deletesheetrows_16x16.png"), 781)
        Me.ImageCollection16.Images.SetKeyName(781, "deletesheetrows_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("format_16x16.png", "images/spreadsheet/format_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/format_16x16.png"), 782)
        Me.ImageCollection16.Images.SetKeyName(782, "format_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("freezefirstcolumn_16x16.png", "images/spreadsheet/freezefirstcolumn_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/freezefirstcolumn_16x16.png"), 783)
        Me.ImageCollection16.Images.SetKeyName(783, "freezefirstcolumn_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("freezepanes_16x16.png", "images/spreadsheet/freezepanes_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/freezepanes_16x16.png"), 784)
        Me.ImageCollection16.Images.SetKeyName(784, "freezepanes_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("freezetoprow_16x16.png", "images/spreadsheet/freezetoprow_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/freezetoprow_16x16.png"), 785)
        Me.ImageCollection16.Images.SetKeyName(785, "freezetoprow_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("grouprows_16x16.png", "images/spreadsheet/grouprows_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/grouprows_16x16.png"), 786)
        Me.ImageCollection16.Images.SetKeyName(786, "grouprows_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("hidedetail_16x16.png", "images/spreadsheet/hidedetail_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/hidedetail_16x16.png"), 787)
        Me.ImageCollection16.Images.SetKeyName(787, "hidedetail_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("insertcells_16x16.png", "images/spreadsheet/insertcells_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/insertcells_16x16.png"), 788)
        Me.ImageCollection16.Images.SetKeyName(788, "insertcells_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("insertcolumns_16x16.png", "images/spreadsheet/insertcolumns_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/insertcolumns_16x16.png"), 789)
        Me.ImageCollection16.Images.SetKeyName(789, "insertcolumns_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("insertrows_16x16.png", "images/spreadsheet/insertrows_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/insertrows_16x16.png"), 790)
        Me.ImageCollection16.Images.SetKeyName(790, "insertrows_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("insertsheet_16x16.png", "images/spreadsheet/insertsheet_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/insertsheet_16x16.png"), 791)
        Me.ImageCollection16.Images.SetKeyName(791, "insertsheet_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("namemanager_16x16.png", "images/spreadsheet/namemanager_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/namemanager_16x16.png"), 792)
        Me.ImageCollection16.Images.SetKeyName(792, "namemanager_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("protectsheet_16x16.png", "images/spreadsheet/protectsheet_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/protectsheet_16x16.png"), 793)
        Me.ImageCollection16.Images.SetKeyName(793, "protectsheet_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("protectworkbook_16x16.png", "images/spreadsheet/protectworkbook_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/protectworkbook_16x16.png"), 794)
        Me.ImageCollection16.Images.SetKeyName(794, "protectworkbook_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("showdetail_16x16.png", "images/spreadsheet/showdetail_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/showdetail_16x16.png"), 795)
        Me.ImageCollection16.Images.SetKeyName(795, "showdetail_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sutotal_16x16.png", "images/spreadsheet/sutotal_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/sutotal_16x16.png"), 796)
        Me.ImageCollection16.Images.SetKeyName(796, "sutotal_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("unfreezepanes_16x16.png", "images/spreadsheet/unfreezepanes_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/unfreezepanes_16x16.png"), 797)
        Me.ImageCollection16.Images.SetKeyName(797, "unfreezepanes_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("ungrouprows_16x16.png", "images/spreadsheet/ungrouprows_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/ungrouprows_16x16.png"), 798)
        Me.ImageCollection16.Images.SetKeyName(798, "ungrouprows_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("useinformula_16x16.png", "images/spreadsheet/useinformula_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/spreadsheet/useinformula_16x16.png"), 799)
        Me.ImageCollection16.Images.SetKeyName(799, "useinformula_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("error_16x16.png", "images/status/error_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/status/error_16x16.png"), 800)
        Me.ImageCollection16.Images.SetKeyName(800, "error_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("warning_16x16.png", "images/status/warning_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/status/warning_16x16.png"), 801)
        Me.ImageCollection16.Images.SetKeyName(801, "warning_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("article_16x16.png", "images/support/article_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/article_16x16.png"), 802)
        Me.ImageCollection16.Images.SetKeyName(802, "article_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("breakingchange_16x16.png", "images/support/breakingchange_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/breakingchange_16x16.png"), 803)
        Me.ImageCollection16.Images.SetKeyName(803, "breakingchange_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("example_16x16.png", "images/support/example_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/example_16x16.png"), 804)
        Me.ImageCollection16.Images.SetKeyName(804, "example_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("feature_16x16.png", "images/support/feature_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/feature_16x16.png"), 805)
        Me.ImageCollection16.Images.SetKeyName(805, "feature_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("index_16x16.png", "images/support/index_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/index_16x16.png"), 806)
        Me.ImageCollection16.Images.SetKeyName(806, "index_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("info_16x16.png", "images/support/info_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/info_16x16.png"), 807)
        Me.ImageCollection16.Images.SetKeyName(807, "info_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("issue_16x16.png", "images/support/issue_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/issue_16x16.png"), 808)
        Me.ImageCollection16.Images.SetKeyName(808, "issue_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("knowledgebasearticle_16x16.png", "images/support/knowledgebasearticle_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/knowledgebasearticle_16x16.png"), 809)
        Me.ImageCollection16.Images.SetKeyName(809, "knowledgebasearticle_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("packageproduct_16x16.png", "images/support/packageproduct_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/packageproduct_16x16.png"), 810)
        Me.ImageCollection16.Images.SetKeyName(810, "packageproduct_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("product_16x16.png", "images/support/product_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/product_16x16.png"), 811)
        Me.ImageCollection16.Images.SetKeyName(811, "product_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("question_16x16.png", "images/support/question_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/question_16x16.png"), 812)
        Me.ImageCollection16.Images.SetKeyName(812, "question_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("suggestion_16x16.png", "images/support/suggestion_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/suggestion_16x16.png"), 813)
        Me.ImageCollection16.Images.SetKeyName(813, "suggestion_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("template_16x16.png", "images/support/template_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/template_16x16.png"), 814)
        Me.ImageCollection16.Images.SetKeyName(814, "template_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("version_16x16.png", "images/support/version_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/version_16x16.png"), 815)
        Me.ImageCollection16.Images.SetKeyName(815, "version_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("edittask_16x16.png", "images/tasks/edittask_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/tasks/edittask_16x16.png"), 816)
        Me.ImageCollection16.Images.SetKeyName(816, "edittask_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("newtask_16x16.png", "images/tasks/newtask_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/tasks/newtask_16x16.png"), 817)
        Me.ImageCollection16.Images.SetKeyName(817, "newtask_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("status_16x16.png", "images/tasks/status_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/tasks/status_16x16.png"), 818)
        Me.ImageCollection16.Images.SetKeyName(818, "status_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("task_16x16.png", "images/tasks/task_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/tasks/task_16x16.png"), 819)
        Me.ImageCollection16.Images.SetKeyName(819, "task_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("barcode2_16x16.png", "images/toolbox%20items/barcode2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/barcode2_16x16.png"), 820)
        Me.ImageCollection16.Images.SetKeyName(820, "barcode2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("chart2_16x16.png", "images/toolbox%20items/chart2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/chart2_16x16.png"), 821)
        Me.ImageCollection16.Images.SetKeyName(821, "chart2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("checkbox2_16x16.png", "images/toolbox%20items/checkbox2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/checkbox2_16x16.png"), 822)
        Me.ImageCollection16.Images.SetKeyName(822, "checkbox2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("crossbandbox_16x16.png", "images/toolbox%20items/crossbandbox_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/crossbandbox_16x16.png"), 823)
        Me.ImageCollection16.Images.SetKeyName(823, "crossbandbox_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("crossbandline_16x16.png", "images/toolbox%20items/crossbandline_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/crossbandline_16x16.png"), 824)
        Me.ImageCollection16.Images.SetKeyName(824, "crossbandline_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("label_16x16.png", "images/toolbox%20items/label_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/label_16x16.png"), 825)
        Me.ImageCollection16.Images.SetKeyName(825, "label_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("lineitem_16x16.png", "images/toolbox%20items/lineitem_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/lineitem_16x16.png"), 826)
        Me.ImageCollection16.Images.SetKeyName(826, "lineitem_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("pagebreak_16x16.png", "images/toolbox%20items/pagebreak_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/pagebreak_16x16.png"), 827)
        Me.ImageCollection16.Images.SetKeyName(827, "pagebreak_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("pageinfo_16x16.png", "images/toolbox%20items/pageinfo_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/pageinfo_16x16.png"), 828)
        Me.ImageCollection16.Images.SetKeyName(828, "pageinfo_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("panel_16x16.png", "images/toolbox%20items/panel_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/panel_16x16.png"), 829)
        Me.ImageCollection16.Images.SetKeyName(829, "panel_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("picturebox_16x16.png", "images/toolbox%20items/picturebox_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/picturebox_16x16.png"), 830)
        Me.ImageCollection16.Images.SetKeyName(830, "picturebox_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("pivotgrid_16x16.png", "images/toolbox%20items/pivotgrid_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/pivotgrid_16x16.png"), 831)
        Me.ImageCollection16.Images.SetKeyName(831, "pivotgrid_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("pointer_16x16.png", "images/toolbox%20items/pointer_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/pointer_16x16.png"), 832)
        Me.ImageCollection16.Images.SetKeyName(832, "pointer_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("report2_16x16.png", "images/toolbox%20items/report2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/report2_16x16.png"), 833)
        Me.ImageCollection16.Images.SetKeyName(833, "report2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("richtext_16x16.png", "images/toolbox%20items/richtext_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/richtext_16x16.png"), 834)
        Me.ImageCollection16.Images.SetKeyName(834, "richtext_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("shape_16x16.png", "images/toolbox%20items/shape_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/shape_16x16.png"), 835)
        Me.ImageCollection16.Images.SetKeyName(835, "shape_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("sparkline_16x16.png", "images/toolbox%20items/sparkline_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/sparkline_16x16.png"), 836)
        Me.ImageCollection16.Images.SetKeyName(836, "sparkline_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("subreport_16x16.png", "images/toolbox%20items/subreport_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/subreport_16x16.png"), 837)
        Me.ImageCollection16.Images.SetKeyName(837, "subreport_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("table_16x16.png", "images/toolbox%20items/table_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/table_16x16.png"), 838)
        Me.ImageCollection16.Images.SetKeyName(838, "table_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("tableofcontent_16x16.png", "images/toolbox%20items/tableofcontent_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/tableofcontent_16x16.png"), 839)
        Me.ImageCollection16.Images.SetKeyName(839, "tableofcontent_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("zipcode_16x16.png", "images/toolbox%20items/zipcode_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/toolbox%20items/zipcode_16x16.png"), 840)
        Me.ImageCollection16.Images.SetKeyName(840, "zipcode_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("exponential_16x16.png", "images/trendlines/exponential_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/trendlines/exponential_16x16.png"), 841)
        Me.ImageCollection16.Images.SetKeyName(841, "exponential_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("linear_16x16.png", "images/trendlines/linear_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/trendlines/linear_16x16.png"), 842)
        Me.ImageCollection16.Images.SetKeyName(842, "linear_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("linearforecast_16x16.png", "images/trendlines/linearforecast_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/trendlines/linearforecast_16x16.png"), 843)
        Me.ImageCollection16.Images.SetKeyName(843, "linearforecast_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("trendnone_16x16.png", "images/trendlines/trendnone_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/trendlines/trendnone_16x16.png"), 844)
        Me.ImageCollection16.Images.SetKeyName(844, "trendnone_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("twoperiodmovingaverage_16x16.png", "images/trendlines/twoperiodmovingaverage_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/trendlines/twoperiodmovingaverage_16x16.png"), 845)
        Me.ImageCollection16.Images.SetKeyName(845, "twoperiodmovingaverage_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("window_16x16.png", "images/ui/window_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/ui/window_16x16.png"), 846)
        Me.ImageCollection16.Images.SetKeyName(846, "window_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("zoom_16x16.png", "images/zoom/zoom_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoom_16x16.png"), 847)
        Me.ImageCollection16.Images.SetKeyName(847, "zoom_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("zoom100_16x16.png", "images/zoom/zoom100_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoom100_16x16.png"), 848)
        Me.ImageCollection16.Images.SetKeyName(848, "zoom100_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("zoom2_16x16.png", "images/zoom/zoom2_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoom2_16x16.png"), 849)
        Me.ImageCollection16.Images.SetKeyName(849, "zoom2_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("zoomin_16x16.png", "images/zoom/zoomin_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoomin_16x16.png"), 850)
        Me.ImageCollection16.Images.SetKeyName(850, "zoomin_16x16.png")
        Me.ImageCollection16.InsertGalleryImage("zoomout_16x16.png", "images/zoom/zoomout_16x16.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoomout_16x16.png"), 851)
        Me.ImageCollection16.Images.SetKeyName(851, "zoomout_16x16.png")
        '
        'GalleryDropDown3
        '
        Me.GalleryDropDown3.Name = "GalleryDropDown3"
        Me.GalleryDropDown3.Ribbon = Me.ribbonControl1
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GalleryDropDown1
        '
        Me.GalleryDropDown1.Name = "GalleryDropDown1"
        Me.GalleryDropDown1.Ribbon = Me.ribbonControl1
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.EnableBonusSkins = True
        '
        'SkinRibbonGalleryBarItem2
        '
        Me.SkinRibbonGalleryBarItem2.Caption = "SkinRibbonGalleryBarItem1"
        Me.SkinRibbonGalleryBarItem2.Id = 1
        Me.SkinRibbonGalleryBarItem2.Name = "SkinRibbonGalleryBarItem2"
        '
        'ImageCollLarge
        '
        Me.ImageCollLarge.ImageStream = CType(resources.GetObject("ImageCollLarge.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollLarge.Images.SetKeyName(0, "A-32-Fron-smallt.png")
        '
        'TimerAutoConnectA
        '
        Me.TimerAutoConnectA.Interval = 3000
        '
        'TextInA
        '
        Me.TextInA.Location = New System.Drawing.Point(32, 768)
        Me.TextInA.Name = "TextInA"
        Me.TextInA.Size = New System.Drawing.Size(1278, 61)
        Me.TextInA.TabIndex = 144
        Me.TextInA.Visible = False
        '
        'TextEditColourTest
        '
        Me.TextEditColourTest.Location = New System.Drawing.Point(1168, 696)
        Me.TextEditColourTest.Name = "TextEditColourTest"
        Me.TextEditColourTest.Size = New System.Drawing.Size(88, 20)
        Me.TextEditColourTest.TabIndex = 153
        Me.TextEditColourTest.Visible = False
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.AllowTextClipping = False
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Liquid Level Control"
    End Sub

End Class
