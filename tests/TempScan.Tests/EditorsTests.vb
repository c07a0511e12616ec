Imports TempScan
Imports TempScan.Module1

' Jobs of the program that rest on the editors part of the DevExpress stand-in.
Public Class EditorsTests
    <Fact>
    Public Sub TheAboutBoxFillsItsTextAndShowsCloseOnlyAfterTheStartupSplash()
        ' The first pass stands for the startup splash, so the OK button is expected hidden; the
        ' first Show is expected to clear SplashFirst, so on the second pass OK is expected
        ' visible.
        SplashFirst = True
        For Each later In {False, True}
            Using about As New FrmSplash
                about.Show()
                Assert.Equal("TempScan  Version  4.5.25", about.LabelProductName.Text)
                Assert.StartsWith("This software was written in Australia", about.TextBoxDescription.Text)
                Assert.Equal(later, about.OKButton.Visible)
            End Using
        Next
        ' After both passes the flag is expected to stay cleared, so later About boxes also show
        ' OK.
        Assert.False(SplashFirst)
    End Sub

    <Fact>
    Public Sub LoadHistoryFieldsListsTheFirstThreeFieldsAndEachLoggedChannel()
        ' The module's datasets are swapped for small hand-built ones and put back in Finally,
        ' even when an assertion fails, so later tests see the program's own tables.
        Dim savedFields = DsSetpFieldsA, savedInfo = DsInfoA
        Try
            DsSetpFieldsA = New DataSet
            Dim fields = DsSetpFieldsA.Tables.Add("fields")
            fields.Columns.Add("ID")
            fields.Columns.Add("Number")
            fields.Columns.Add("Name")
            ' Builds 219 field rows: rows 0 to 2 are named f0 to f2 and the rest c0 to c215, so
            ' channel row n of info matches field c n.
            For row = 0 To 218
                fields.Rows.Add(row, row, If(row < 3, "f" & row, "c" & (row - 3)))
            Next
            DsInfoA = New DataSet
            Dim info = DsInfoA.Tables.Add("info")
            For column = 0 To 28
                info.Columns.Add("C" & column, GetType(Integer))
            Next
            For row = 0 To 215
                info.Rows.Add(info.NewRow())
                ' Column 28 is 1 only on info rows 0 and 5, so only channels c0 and c5 count as
                ' logged.
                info.Rows(row)(28) = If(row = 0 OrElse row = 5, 1, 0)
            Next
            LoadHistoryFields()
            ' The expected list is the three leading fields followed by c0 and c5, in row order.
            Assert.Equal("f0,f1,f2,c0,c5", HisFieldsToDis)
            Assert.Equal(4, HisFieldsNumber)
        Finally
            DsSetpFieldsA = savedFields
            DsInfoA = savedInfo
        End Try
    End Sub
End Class
