' Declares part of a DevExpress ribbon form: two public arrays, a flag, an image, a component
' container and a ribbon page, with no code here that reads or assigns them.
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Threading.Thread
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.ComponentModel
Imports DevExpress.XtraExport

Imports DevExpress.Utils
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraDiagram
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.LookAndFeel


Partial Public Class FRMmdi
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'check all serial 08/06/2018
    Public SerialPortsA As Array
    Public SerialPortsP As Array

    ''' <summary>
    ''' Starts as False, the default for a Boolean field, until other code sets it.
    ''' </summary>
    Private done_mess As Boolean


    ''' <summary>
    ''' Holds Nothing until some code assigns an image to it.
    ''' </summary>
    Private computer_network_red As System.Drawing.Image

    Private components As System.ComponentModel.IContainer

    Private RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage

End Class
