' The start: the main window, opened as the program opens it (TheProgram), loads behind
' the licence check, and its ribbon drives the program.
Public Class StartTests
    Implements IClassFixture(Of TheProgram)

    Private ReadOnly window As TheProgram

    Public Sub New(window As TheProgram)
        Me.window = window
    End Sub

    <Fact>
    Public Sub MainWindowLoadsItsNinePagesAndARibbonClickReachesBarItemSetA()
        window.Mdi.Invoke(
            Sub()
                Dim mdi = window.Mdi
                Assert.Equal({"Connection", "Gen Settings", "Set Load Shed", "History", "Power Used", "Alarms", "Room Status", "Multi Temp Rooms", "Compressor/Condenser Status"},
                             mdi.ribbonControl1.Pages.Select(Function(p) p.Text).ToArray())
                Assert.Equal("Demo Finished. Registration Required.", mdi.MdiChildren.OfType(Of TempScan.FRMConnect)().Single().GroupControl6.Text)

                ' "About" on the Connection page: Bar_item_setA(492) shows the splash form as the About box.
                Dim about = CType(Descendants(mdi.ribbonControl1).First(Function(c) c.Tag Is mdi.BarButtonItemA492), Button)
                about.PerformClick()
                Assert.True(TempScan.My.MyProject.Forms.FrmSplash.Visible)
                TempScan.My.MyProject.Forms.FrmSplash.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ASkinPickedInTheGalleryIsSavedInGenInfoAndRestoredAtTheNextStart()
        Dim name = window.Ui(Function()
                                 Dim gallery = CType(Descendants(window.Mdi.ribbonControl1).First(Function(c) c.Tag Is window.Mdi.SkinRibbonGalleryBarItem1), ListBox)
                                 gallery.SelectedIndex = 1
                                 Return CStr(gallery.SelectedItem)
                             End Function)
        ' The gallery's click starts Timer3, whose tick saves the skin name.
        Assert.True(window.WaitFor(Function() name.Equals(TempScan.Module1.DsGenInfoA.Tables("GenInfo").Rows(0)(1)), 10))
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = Nothing
        Using again As New TheProgram(window.Folder)
            Assert.Equal(name, again.Ui(Function() again.Mdi.DefaultLookAndFeel1.LookAndFeel.SkinName))
        End Using
    End Sub

    ' Channel Number (A122 on Room Status, A123 on Multi Temp Rooms), clicked in the ribbon:
    ' each page's headings switch from the channel names to the unit's channel numbers.
    <Fact>
    Public Sub ChannelNumberInTheRibbonSwitchesTheRoomHeadings()
        window.Ui(Sub()
                      Dim mdi = window.Mdi
                      mdi.ribbonControl1.SelectedPage = mdi.ribbonControl1.Pages.First(Function(p) p.Text = "Room Status")
                      For Each item In {mdi.BarButtonItemA122, mdi.BarButtonItemA123}
                          Dim choice = Descendants(mdi.ribbonControl1).First(Function(c) c.Tag Is item).Controls.OfType(Of DevExpress.XtraEditors.RadioGroup)().Single()
                          CType(choice.Controls(1), RadioButton).PerformClick()
                      Next
                      Assert.Equal({1, 1}, {TempScan.Module1.StatusRAChannelHeading, TempScan.Module1.MultiRAChannelHeading})
                      Assert.Equal("Ch001", TempScan.My.MyProject.Forms.FrmStatusRA.GroupControl01.Text)
                  End Sub)
    End Sub

    Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(Descendants(child)))
    End Function
End Class
