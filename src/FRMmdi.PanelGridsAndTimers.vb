' Handlers of the FRMmdi ribbon form drive the five diagram controls on FrmStatusRA and the five
' on FrmStatusCA. One drop-down per form picks the grid size, one check item per form shows or
' hides the grid, and a shape editor stores its value in the shared Module1.ShapetoUse before
' asking that form's PlacePanel to run. Two timers act as one-shot delays: Timer_re_send reports a
' set point that did not reach the TempScan, using Module1.MessageDone as a guard, and
' Timer_Status_Updated clears three status captions. Dispose releases the designer's component
' container.
Imports DevExpress.XtraEditors
Imports System.Threading
Imports TempScan.Module1
Imports System.ComponentModel
Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Maps the drop-down value to a square grid size shared by all five FrmStatusRA diagrams: 0
    ''' gives 4x4, 1 gives 8x8, and any other value gives 16x16. For example, 2 lands in the Else
    ''' branch and sets 16x16. EditValue is an Object, so the comparison uses VB late-bound
    ''' conversion. An empty EditValue compares equal to 0 and gives 4x4, while text that cannot be
    ''' converted throws and is caught below.
    ''' </summary>
    Private Sub BarEditItem22_EditValueChanged(sender As Object, e As EventArgs) Handles BarEditItem22.EditValueChanged
        Try
            If BarEditItem22.EditValue = 0 Then
                ' GridSize is a Nullable(Of SizeF), so each size is wrapped before it is assigned.
                ' The same width and height keep the grid cells square.
                FrmStatusRA.DiagramControl1.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
                FrmStatusRA.DiagramControl2.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
                FrmStatusRA.DiagramControl3.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
                FrmStatusRA.DiagramControl4.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
                FrmStatusRA.DiagramControl5.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
            ElseIf BarEditItem22.EditValue = 1 Then
                FrmStatusRA.DiagramControl1.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
                FrmStatusRA.DiagramControl2.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
                FrmStatusRA.DiagramControl3.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
                FrmStatusRA.DiagramControl4.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
                FrmStatusRA.DiagramControl5.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
            Else
                FrmStatusRA.DiagramControl1.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
                FrmStatusRA.DiagramControl2.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
                FrmStatusRA.DiagramControl3.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
                FrmStatusRA.DiagramControl4.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
                FrmStatusRA.DiagramControl5.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
            End If
        Catch ex As Exception
            ' Any failure while reading the value or assigning a size is shown in a message box
            ' instead of leaving the handler.
            DevExpress.XtraEditors.XtraMessageBox.Show("BarEditItem22_ItemClick" & vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same 0, 1, other mapping as the FrmStatusRA handler, but for the FrmStatusCA
    ''' diagrams. The two drop-downs are independent, so each status form keeps its own grid size.
    ''' </summary>
    Private Sub BarEditItem16_EditValueChanged(sender As Object, e As EventArgs) Handles BarEditItem16.EditValueChanged
        Try
            If BarEditItem16.EditValue = 0 Then
                FrmStatusCA.DiagramControl1.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
                FrmStatusCA.DiagramControl2.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
                FrmStatusCA.DiagramControl3.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
                FrmStatusCA.DiagramControl4.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
                FrmStatusCA.DiagramControl5.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(4.0!, 4.0!))
            ElseIf BarEditItem16.EditValue = 1 Then
                FrmStatusCA.DiagramControl1.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
                FrmStatusCA.DiagramControl2.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
                FrmStatusCA.DiagramControl3.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
                FrmStatusCA.DiagramControl4.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
                FrmStatusCA.DiagramControl5.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(8.0!, 8.0!))
            Else
                FrmStatusCA.DiagramControl1.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
                FrmStatusCA.DiagramControl2.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
                FrmStatusCA.DiagramControl3.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
                FrmStatusCA.DiagramControl4.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
                FrmStatusCA.DiagramControl5.OptionsView.GridSize = New System.Nullable(Of System.Drawing.SizeF)(New System.Drawing.SizeF(16.0!, 16.0!))
            End If
        Catch ex As Exception
            ' Errors here are also reported in a message box and then swallowed.
            DevExpress.XtraEditors.XtraMessageBox.Show("BarEditItem22_ItemClick" & vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the check state to ShowGrid on all five FrmStatusRA diagrams. Unlike the grid-size
    ''' handlers this one has no Try block, so an exception is not caught here.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            FrmStatusRA.DiagramControl1.OptionsView.ShowGrid = True
            FrmStatusRA.DiagramControl2.OptionsView.ShowGrid = True
            FrmStatusRA.DiagramControl3.OptionsView.ShowGrid = True
            FrmStatusRA.DiagramControl4.OptionsView.ShowGrid = True
            FrmStatusRA.DiagramControl5.OptionsView.ShowGrid = True
        Else
            FrmStatusRA.DiagramControl1.OptionsView.ShowGrid = False
            FrmStatusRA.DiagramControl2.OptionsView.ShowGrid = False
            FrmStatusRA.DiagramControl3.OptionsView.ShowGrid = False
            FrmStatusRA.DiagramControl4.OptionsView.ShowGrid = False
            FrmStatusRA.DiagramControl5.OptionsView.ShowGrid = False
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as above, applied to the five FrmStatusCA diagrams only.
    ''' </summary>
    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            FrmStatusCA.DiagramControl1.OptionsView.ShowGrid = True
            FrmStatusCA.DiagramControl2.OptionsView.ShowGrid = True
            FrmStatusCA.DiagramControl3.OptionsView.ShowGrid = True
            FrmStatusCA.DiagramControl4.OptionsView.ShowGrid = True
            FrmStatusCA.DiagramControl5.OptionsView.ShowGrid = True
        Else
            FrmStatusCA.DiagramControl1.OptionsView.ShowGrid = False
            FrmStatusCA.DiagramControl2.OptionsView.ShowGrid = False
            FrmStatusCA.DiagramControl3.OptionsView.ShowGrid = False
            FrmStatusCA.DiagramControl4.OptionsView.ShowGrid = False
            FrmStatusCA.DiagramControl5.OptionsView.ShowGrid = False
        End If
    End Sub

    ''' <summary>
    ''' HiddenEditor fires when the in-place editor closes, so the value is taken once, after
    ''' editing ends. It is read late-bound from sender. Convert.ToInt16 turns an empty value into 0
    ''' and throws for a value outside the Int16 range.
    ''' </summary>
    Private Sub BarEditItem19_HiddenEditor(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEditItem19.HiddenEditor
        Module1.ShapetoUse = Convert.ToInt16(sender.EditValue)
        ' The shape is stored in Module1 before this call, so the value is already set when
        ' PlacePanel runs.
        FrmStatusRA.PlacePanel()
    End Sub

    Private Sub BarEditItem20_HiddenEditor(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEditItem20.HiddenEditor
        ' Writes the same shared Module1.ShapetoUse field as the FrmStatusRA editor, so whichever
        ' editor closed last decides its value.
        Module1.ShapetoUse = Convert.ToInt16(sender.EditValue)
        FrmStatusCA.PlacePanel()
    End Sub

    Private Sub Timer_re_send_Tick(sender As Object, e As EventArgs) Handles Timer_re_send.Tick
        ' The timer is disabled first so each start gives exactly one tick.
        Timer_re_send.Enabled = False
        ' Clears the resend counter before the user is told about the failure.
        Module1.re_send_count = 0
        ' If MessageDone is already set, another failure notice is in progress and this tick adds
        ' no second box.
        If Module1.MessageDone Then Exit Sub
        ' The flag stays set while the modal box is open and is cleared once the user presses OK,
        ' so only one notice shows at a time.
        Module1.MessageDone = True
        XtraMessageBox.Show("The set point was not updated to the Tempscan correctly." & vbCrLf & "You will have to redo the set point again.", "Set Point not updated to the TempScan", MessageBoxButtons.OK)
        Module1.MessageDone = False
    End Sub

    Private Sub Timer_Status_Updated_Tick(sender As Object, e As EventArgs) Handles Timer_Status_Updated.Tick
        ' Also a one-shot: it stops itself, then blanks the three status captions.
        Timer_Status_Updated.Enabled = False
        BarStaticItem11.Caption = ""
        BarStaticItem12.Caption = ""
        BarStaticItem13.Caption = ""
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only for an explicit dispose, not from
        ' finalization, and only when the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base RibbonForm is always given the chance to release its own resources, whichever
        ' branch ran above.
        MyBase.Dispose(disposing)
    End Sub

End Class
