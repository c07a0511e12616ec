''' <summary>
''' Shows a centred splash or about form filled from the assembly's information, with a close button
''' and a label that opens a web page when clicked. The shared SplashFirst flag decides whether the
''' close button appears. The load that finds it True hides the button and clears the flag, so every
''' later load shows the button.
''' </summary>
Public Class FrmSplash
    Private Sub FrmSplash_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim ScreenWorkingArea As Rectangle = Screen.FromControl(Me).WorkingArea
        ' Centres the form in the working area of the screen that holds it. For example, an area
        ' height of 800 and a form height of 300 give Top = area top + 250.
        Me.Top = ScreenWorkingArea.Top + CInt((ScreenWorkingArea.Height / 2) - (Me.Height / 2))
        Me.Left = ScreenWorkingArea.Left + CInt((ScreenWorkingArea.Width / 2) - (Me.Width / 2))
        ' Showing the form and pumping messages paints it before the remaining setup runs.
        Me.Show()
        System.Windows.Forms.Application.DoEvents()
        Dim ProductTitle As String

        ' An empty title falls back to the assembly name.
        If My.Application.Info.Title <> "" Then
            ProductTitle = My.Application.Info.Title
        Else
            ProductTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        LabelProductName.Text = "ddd"
        Me.Text = String.Format("About {0}", ProductTitle)
        LabelProductName.Text = "TempScan  Version  4.5.25"
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = "This software was written in Australia for the Refrigeration Industry and Load Shedding control." +
            vbCrLf + vbCrLf + "The software can control up to 100 coolrooms, 27 compessors and 12 Condensers." +
            vbCrLf + "Using power meter pulses, load shed depending on the current KWh power useage."
        OKButton.Visible = False
        If SplashFirst = True Then
            OKButton.Visible = False
            SplashFirst = False
        Else
            OKButton.Visible = True
        End If

    End Sub


    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LabelControl1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LabelControl1.Click
        ' Starts a process for the fixed web address.
        System.Diagnostics.Process.Start("http://www.coolroom-vendor.example/")
    End Sub

    Private Sub LabelControl1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelControl1.MouseEnter
        ' The hand cursor marks the label as clickable, and MouseLeave restores the arrow.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub LabelControl1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelControl1.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

End Class
