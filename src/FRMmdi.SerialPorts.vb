' Configures the two serial ports SPA and SPP from stored settings rows, and sets the connection
' form's combo boxes to match. Each setup method closes its port if it is open and reloads the
' port-name list from the system. It then replaces missing settings with defaults and saves them
' through the data adapter before reading them back. Index columns drive the combo boxes, and
' companion columns further along the row hold the actual port name, baud rate, data bits and stop
' bits applied to the port. A timer tick disables itself and triggers the TempScan connect button
' once.
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors
Imports System.IO.File
Imports System.Data.OleDb
Imports System.Text
Imports System.IO.Ports
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.Utils
Imports constants = DevExpress.Utils.Drawing.constants

Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm




    ''' <summary>
    ''' Reads settings from row TempscanDoing of the TempScanNames table: columns 3–8 hold combo
    ''' indexes and columns 9–14 hold the matching port values.
    ''' </summary>
    Public Sub SetSerialPortA()
        Dim ColumnValue As Double

        Try
            ' The port is closed first because SerialPort does not allow PortName to be changed
            ' while open.
            If SPA.IsOpen = True Then SPA.Close()
            ' FirstStart stays True through both Try blocks and is cleared at the end even when an
            ' error was shown, since both blocks catch their exceptions.
            FirstStart = True
            FRMConnect.SerialPortCombo1A.Properties.Items.Clear()
            ' The combo lists ports in the order GetPortNames returns them, so the index stored in
            ' column 3 is a position in this list, not a port number.
            SerialPortsA = SerialPort.GetPortNames()
            FRMConnect.SerialPortCombo1A.Properties.Items.AddRange(SerialPortsA)

        Catch ex As Exception

            XtraMessageBox.Show("mdi.setserialporta" & vbNewLine & ex.Message)

        End Try

        ' This block runs even if the port-list refresh above failed.
        Try
            ' Building the command builder on the adapter supplies the update commands that
            ' DaTempScanNamesA.Update needs to write the repaired row back.
            Dim CmdBuilder As New OleDbCommandBuilder(DaTempScanNamesA)

            ' Column 3 is read before the null check so the Else branch can range-check it.
            If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(3)) = False Then ColumnValue = Convert.ToDouble(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(3))


            If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(3)) = True Then
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(3) = 0
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(9) = "Com1"
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
                ColumnValue = Convert.ToDouble(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(3))
            Else
                ' A stored index outside 0–10 is reset along with the port name. For example, a
                ' stored 12 becomes index 0 with "Com1" written to column 9.
                If ColumnValue < 0 Or ColumnValue > 10 Then
                    DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(3) = 0
                    DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(9) = "Com1"
                    DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
                End If
            End If

            ' Each check looks only at the index column and, when it is null, also overwrites its
            ' companion column: index 6 with 9600 baud, 3 with 8 data bits, 2 with 2 stop bits, 2
            ' with parity "None", and 0 with handshake "None". Each repair is saved with its own
            ' Update call.
            If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(4)) = True Then
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(4) = 6
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(10) = 9600
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
            End If
            If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(5)) = True Then
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(5) = 3
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(11) = 8
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
            End If
            If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(6)) = True Then
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(6) = 2
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(12) = 2
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
            End If

            If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(7)) = True Then
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(7) = 2
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(13) = "None"
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
            End If
            If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(8)) = True Then
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(8) = 0
                DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(14) = "None"
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
            End If


            ' An index larger than the combo's item count throws, and the Catch below then skips
            ' all remaining port settings.
            FRMConnect.SerialPortCombo1A.SelectedIndex = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(3))
            FRMConnect.SerialPortCombo2A.SelectedIndex = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(4))

            ' Speed depends on the baud combo index: 0–2 give 13, 3 gives 8, 4 gives 4, 5 gives 2,
            ' and 6 or higher gives 1. So the default index 6 yields Speed 1.
            Select Case FRMConnect.SerialPortCombo2A.SelectedIndex
                Case 0 To 2
                    Speed = 13
                Case 3
                    Speed = 8
                Case 4
                    Speed = 4
                Case 5
                    Speed = 2
                Case Else
                    Speed = 1
            End Select
            FRMConnect.SerialPortCombo3A.SelectedIndex = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(5))
            FRMConnect.SerialPortCombo4A.SelectedIndex = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(6))
            FRMConnect.SerialPortCombo5A.SelectedIndex = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(7))
            FRMConnect.SerialPortCombo6A.SelectedIndex = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(8))

            ' The port itself is configured from the companion value columns, not from the combo
            ' indexes.
            SPA.PortName = Convert.ToString(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(9))
            SPA.BaudRate = Convert.ToInt32(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(10))
            SPA.DataBits = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(11))

            ' The stop-bits number is assigned straight to the StopBits enum, where 0 is None, 1
            ' is One, 2 is Two and 3 is OnePointFive. The default value 2 therefore gives two stop
            ' bits.
            ColumnValue = Convert.ToDouble(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(12))

            SPA.StopBits = ColumnValue

            ' Parity comes from the index in column 7, not the text in column 13. The cases follow
            ' the combo order Even, Mark, None, Odd, Space, so the default index 2 gives None,
            ' matching the default text.
            ColumnValue = Convert.ToDouble(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(7))

            Select Case ColumnValue
                Case 0 : SPA.Parity = Parity.Even
                Case 1 : SPA.Parity = Parity.Mark
                Case 2 : SPA.Parity = Parity.None
                Case 3 : SPA.Parity = Parity.Odd
                Case 4 : SPA.Parity = Parity.Space
                Case Else
                    SPA.Parity = Parity.None
            End Select

            ' Handshake also comes from its index column: 0 None, 1 XOnXOff, 2 RequestToSend, 3
            ' RequestToSendXOnXOff. Any other value falls back to None.
            ColumnValue = Convert.ToDouble(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(8))
            Select Case ColumnValue
                Case 0 : SPA.Handshake = Handshake.None
                Case 1 : SPA.Handshake = Handshake.XOnXOff
                Case 2 : SPA.Handshake = Handshake.RequestToSend
                Case 3 : SPA.Handshake = Handshake.RequestToSendXOnXOff
                Case Else
                    SPA.Handshake = Handshake.None
            End Select

            ' Sets the encoding that the port's string read and write methods use to code page
            ' 28605.
            SPA.Encoding = Encoding.GetEncoding(28605)
        Catch ex As Exception

            XtraMessageBox.Show("mdi.setserialporta" & vbNewLine & ex.Message)

        End Try
        ' This runs after both Try blocks whatever happened, so FirstStart never stays True after
        ' this method.
        FirstStart = False
       
    End Sub
    ''' <summary>
    ''' Same as SetSerialPortA, but for SPP from the GenInfo table. Settings
    ''' live in Rows(1), so the table needs at least two rows. Otherwise the error is shown by the
    ''' second Catch.
    ''' </summary>
    Public Sub SetSerialPortP()
        Try
            If SPP.IsOpen = True Then SPP.Close()
            FirstStart = True
            FRMConnect.SerialPortCombo1P.Properties.Items.Clear()
            SerialPortsP = SerialPort.GetPortNames()
            FRMConnect.SerialPortCombo1P.Properties.Items.AddRange(SerialPortsP)
        Catch ex As Exception
            XtraMessageBox.Show("mdi.setserialportp" & vbNewLine & ex.Message)
        End Try
        Try

            ' In GenInfo, the index columns are 1–6 and the value columns are 11–16, ten positions
            ' apart.
            Dim CmdBuilder As New OleDbCommandBuilder(DaGenInfoA)

            ' Null indexes get the same defaults as in SetSerialPortA. Here, though, the port
            ' index is only checked for null, not for range.
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(1).Item(1)) = True Then
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(1) = 0
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(11) = "Com1"
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            End If
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(1).Item(2)) = True Then
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(2) = 6
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(12) = 9600
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            End If
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(1).Item(3)) = True Then
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(3) = 3
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(13) = 8
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            End If
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(1).Item(4)) = True Then
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(4) = 2
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(14) = 2
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            End If

            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(1).Item(5)) = True Then
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(5) = 2
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(15) = "None"
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            End If
            If IsDBNull(DsGenInfoA.Tables("GenInfo").Rows(1).Item(6)) = True Then
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(6) = 0
                DsGenInfoA.Tables("GenInfo").Rows(1).Item(16) = "None"
                DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            End If

            ' As in SetSerialPortA, an index beyond the combo's item count throws and skips the
            ' port setup below.
            FRMConnect.SerialPortCombo1P.SelectedIndex = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(1).Item(1))
            FRMConnect.SerialPortCombo2P.SelectedIndex = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(1).Item(2))
            FRMConnect.SerialPortCombo3P.SelectedIndex = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(1).Item(3))
            FRMConnect.SerialPortCombo4P.SelectedIndex = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(1).Item(4))
            FRMConnect.SerialPortCombo5P.SelectedIndex = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(1).Item(5))
            FRMConnect.SerialPortCombo6P.SelectedIndex = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(1).Item(6))

            ' These values are assigned from the row items without explicit conversion, so a value
            ' that cannot convert throws and is reported by the Catch.
            SPP.PortName = DsGenInfoA.Tables("GenInfo").Rows(1).Item(11)
            SPP.BaudRate = DsGenInfoA.Tables("GenInfo").Rows(1).Item(12)
            SPP.DataBits = DsGenInfoA.Tables("GenInfo").Rows(1).Item(13)

            SPP.StopBits = DsGenInfoA.Tables("GenInfo").Rows(1).Item(14)


            ' The Select compares the row item directly against the integer cases. The mapping
            ' matches SetSerialPortA, and unknown values fall back to None.
            Select Case DsGenInfoA.Tables("GenInfo").Rows(1).Item(5)
                Case 0 : SPP.Parity = Parity.Even
                Case 1 : SPP.Parity = Parity.Mark
                Case 2 : SPP.Parity = Parity.None
                Case 3 : SPP.Parity = Parity.Odd
                Case 4 : SPP.Parity = Parity.Space
                Case Else
                    SPP.Parity = Parity.None
            End Select

            Select Case DsGenInfoA.Tables("GenInfo").Rows(1).Item(6)
                Case 0 : SPP.Handshake = Handshake.None
                Case 1 : SPP.Handshake = Handshake.XOnXOff
                Case 2 : SPP.Handshake = Handshake.RequestToSend
                Case 3 : SPP.Handshake = Handshake.RequestToSendXOnXOff
                Case Else
                    SPP.Handshake = Handshake.None
            End Select

            ' The same code page is used here as for SPA.
            SPP.Encoding = Encoding.GetEncoding(28605)


        Catch ex As Exception

            XtraMessageBox.Show("mdi.setserialportp" & vbNewLine & ex.Message)

        End Try
        FirstStart = False
    End Sub

    Private Sub TimerAutoConnectA_Tick(sender As Object, e As EventArgs) Handles TimerAutoConnectA.Tick
        ' The timer is disabled before the click, so the connect action fires once each time the
        ' timer is enabled. PerformClick raises the button's Click event as if the user had
        ' clicked it.
        TimerAutoConnectA.Enabled = False

        FRMConnect.ConnectTempScanA.PerformClick()
    End Sub


End Class
