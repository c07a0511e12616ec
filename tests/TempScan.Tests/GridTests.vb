Imports System.Reflection

''' <summary>The grids and tab pages of the program's own forms, on a copy of the unit database
''' that the build makes.</summary>
Public Class GridTests
    ''' <summary>Fills the unit's info and setp tables the way FRMmdi.LoadTempScanA does.</summary>
    Private Shared Sub LoadUnit()
        Dim db = Path.Combine(Path.GetTempPath(), "grid-" & Guid.NewGuid().ToString("N") & ".accdb")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "t-1.accdb"), db)
        Module1.DsConnectionTempCurrentA.Close()
        Module1.DsConnectionTempCurrentA.ConnectionString = Module1.DbProvider & "Data Source = " & db
        Module1.DaInfoA = Fill(Module1.DsInfoA, "info")
        Module1.DaSetp1A = Fill(Module1.DsSetp1A, "setp")
        Module1.DaSetp4A = Fill(Module1.DsSetp4A, "setp")
    End Sub

    ' The program's OleDb stand-in classes share their names with System.Data's, so they are
    ' reached through the type of the program's own adapter.
    Private Shared Function Fill(ds As DataSet, table As String) As Object
        ds.Reset()
        Dim adapterType = Module1.DaHistory.GetType()
        Dim da As Object = Activator.CreateInstance(adapterType, "SELECT * FROM " & table & " ORDER BY ID ASC", Module1.DsConnectionTempCurrentA)
        da.Fill(ds, table)
        da.UpdateCommand = Activator.CreateInstance(adapterType.Assembly.GetType("System.Data.OleDb.OleDbCommandBuilder"), da).GetUpdateCommand()
        Return da
    End Function

    ''' <summary>Answers each message box the program opens, keeping its caption.</summary>
    Private Shared Function AnswerMessages(captions As List(Of String)) As Timer
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                        captions.Add(box.Text)
                                        box.Close()
                                    Next
                                End Sub
        Return closer
    End Function

    ''' <summary>A left click in the middle of a cell of the grid inside a GridControl.</summary>
    Private Shared Sub ClickCell(grid As DevExpress.XtraGrid.GridControl, column As Integer, row As Integer)
        Dim dgv = grid.Controls.OfType(Of DataGridView)().Single()
        dgv.FirstDisplayedScrollingRowIndex = row
        Dim box = dgv.GetCellDisplayRectangle(column, row, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, box.X + box.Width \ 2, box.Y + box.Height \ 2, 0)
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {e})
        Next
    End Sub

    <Fact>
    Public Sub TickingAChannelSetsInfoColumn28AndA51stIsRefused()
        LoadUnit()
        Dim info = Module1.DsInfoA.Tables("info")
        For i = 0 To 215
            info.Rows(i)(28) = False
        Next
        info.Rows(221)(34) = 0
        Dim captions As New List(Of String)
        Dim form As New FRMselectChannelsA
        Using AnswerMessages(captions)
            form.Show()
            Try
                Assert.Equal(216, form.GridView1.RowCount)
                ClickCell(form.GridSelectChannelsA, 28, 4)
                Assert.Equal(True, info.Rows(4)(28))
                Assert.Equal("1", form.TextNumberSelectedA.Text)

                form.TextNumberSelectedA.Text = "50"
                ClickCell(form.GridSelectChannelsA, 28, 5)
                Assert.Equal(False, info.Rows(5)(28))
                Assert.Equal("50", form.TextNumberSelectedA.Text)
                Assert.Equal({"To Many Channels Selected"}, captions)
                ' The refused tick is not left in the saved table; closing the form saves nothing more.
                Dim saved As New DataSet
                Fill(saved, "info")
                Assert.Equal(False, saved.Tables("info").Rows(5)(28))

                ' None of the unit's channels is connected: selecting all connected ticks none and
                ' the count follows, and Close then shows that none is selected.
                form.SelectAllConnected.PerformClick()
                Assert.Equal("0", form.TextNumberSelectedA.Text)
                form.CloseSelect.PerformClick()
                Assert.Equal("0", form.TextNumberSelectedA.Text)
                Assert.Equal({"To Many Channels Selected", "None Selected"}, captions)
            Finally
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ANameTypedInTheSetpChannelGridIsPaddedToSixInSetpAndInfo()
        LoadUnit()
        Dim form As New FRMsetp
        Using AnswerMessages(New List(Of String))
            form.Show()
            Module1.DoingLoad = True
            Try
                form.SetupChanGridA()
                form.GridView1.ActiveFilterString = "[ID] < 217"
                Assert.Equal(216, form.GridView1.RowCount)
                Dim dgv = form.GridSelectA.Controls.OfType(Of DataGridView)().Single()
                dgv.CurrentCell = dgv(25, 9)
                dgv.BeginEdit(True)
                dgv.EditingControl.Text = "Cold"
                dgv.EndEdit()
                Assert.Equal("Cold  ", Module1.DsSetp1A.Tables("setp").Rows(9)(25))
                Assert.Equal("Cold  ", Module1.DsInfoA.Tables("info").Rows(9)(36))
            Finally
                Module1.DoingLoad = False
                form.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheNumberOfLiquidBanksShowsThatManySetpTabPages()
        LoadUnit()
        Dim form As New FRMsetp
        Using AnswerMessages(New List(Of String))
            form.Show()
            Try
                Dim tabs = form.XtraTabControl4
                form.SpinEditA0033.Text = "1"
                Assert.Equal(1, tabs.TabCount)
                form.SpinEditA0033.Text = "3"
                Assert.Equal(tabs.TabPages.Take(3).Select(Function(p) p.Name), CType(tabs, TabControl).TabPages.Cast(Of TabPage)().Select(Function(p) p.Name))
            Finally
                form.Close()
            End Try
        End Using
    End Sub
End Class
