Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Skins
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Data.SqlClient
Imports System.Math
Imports TempScan.FrmStatus


Imports DevExpress.XtraDiagram
Imports DevExpress.XtraDiagram.Commands
Imports DevExpress.XtraDiagram.Tools

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Friend WithEvents fields from here on can be reached by any code in the same assembly,
    ''' not only by this form. Because of WithEvents, VB wraps each one in a property. Assigning a
    ''' different control moves any Handles-clause handlers from the old control to the new one, and
    ''' assigning Nothing detaches them. Each field holds Nothing until a control is assigned to it.
    ''' </summary>
    Friend WithEvents LabelControl102 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TextEdit70 to TextEdit73 close a run of TextEdit fields that goes in blocks of four from
    ''' TextEdit26: 26–29, 30–33 and so on up to 70–73. That is twelve blocks and 48 fields, so a
    ''' loop over the names TextEdit26 to TextEdit73 would meet each of them once.
    ''' </summary>
    Friend WithEvents TextEdit70 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit71 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit72 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit73 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Eleven GroupControl fields are declared, GroupControl02 through GroupControl12. The order of
    ''' the declarations does not decide which controls sit inside a group. The parent is whichever
    ''' Controls collection a control is added to, and the field order plays no part in that.
    ''' </summary>
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' From LabelControl89 back to LabelControl19, the labels come in runs of seven between the
    ''' GroupControl fields: 89–95, 82–88 and so on down to 19–25. That makes eleven runs and 77
    ''' labels. LabelControl102 stands alone before TextEdit70.
    ''' </summary>
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl90 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl92 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl93 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl94 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl95 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A TextEdit's Text is always a String, while its EditValue is an Object that can hold Nothing
    ''' or a value of some other type. Code reading these fields must choose one of the two and
    ''' convert the result itself.
    ''' </summary>
    Friend WithEvents TextEdit66 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit67 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit68 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit69 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A WinForms control has one parent. Adding a control to a group's Controls collection
    ''' therefore removes it from the collection it was in before.
    ''' </summary>
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl82 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl84 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl85 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl86 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl87 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit62 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit63 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit64 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit65 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit58 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit59 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit60 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit61 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl09 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl69 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl70 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl71 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl72 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl73 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl74 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit54 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit55 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit56 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit57 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl08 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl63 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl64 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl65 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl66 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl67 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit50 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit51 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit52 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit53 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl07 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl55 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl56 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl57 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl58 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl59 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl60 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit46 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit47 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit48 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit49 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl06 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit42 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit43 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit44 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit45 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl05 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit38 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit39 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit40 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit41 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl04 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit34 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit35 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit36 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit37 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl03 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit30 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit31 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit32 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit33 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl02 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit26 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit27 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit28 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit29 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' datain is a plain Windows Forms TextBox, unlike the DevExpress TextEdit fields. It has Text
    ''' but no EditValue, so code written for the TextEdits does not carry over unchanged.
    ''' </summary>
    Friend WithEvents datain As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LabelControl003, LabelControl002 and the other names with leading zeros are different
    ''' identifiers from the same names without the zeros. VB does not drop the zeros, so code must
    ''' use the exact name.
    ''' </summary>
    Friend WithEvents LabelControl003 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl002 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl153 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl152 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl027 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl026 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl025 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl024 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl023 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl022 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl021 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' LabelControl205 down to LabelControl200 are declared in descending order. Neither tab order
    ''' nor z-order follows from this; both depend on properties and on the order in which controls
    ''' are added.
    ''' </summary>
    Friend WithEvents LabelControl205 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl204 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl203 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl202 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl201 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl200 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl155 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' CheckEdit1 is the only check editor among these fields. Its Checked property is a Boolean,
    ''' and CheckedChanged is the event a Handles clause would name to react when it is toggled.
    ''' </summary>
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl156 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TextEdit103 and TextEdit104 lie outside the TextEdit26–TextEdit73 run, so a loop over that
    ''' numeric range would not reach them.
    ''' </summary>
    Friend WithEvents TextEdit103 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit104 As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' A public field of delegate type, not an event. Storing a handler here attaches it to no
    ''' GridView; it runs only where code invokes it. Invoking it while it is still Nothing throws
    ''' NullReferenceException. Any code holding the form can replace it.
    ''' </summary>
    Public RowCellStyle As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventHandler
    ''' <summary>
    ''' A class-level Dim is Private. Grid1Row can be read and written only inside FrmStatusRA, and
    ''' each open instance of the form keeps its own copy.
    ''' </summary>
    Dim Grid1Row As Integer
    ''' <summary>
    ''' Grid1Row and Grid1Col start at 0, which is also a valid first row or column index. A 0 here
    ''' does not by itself mean nothing has been chosen.
    ''' </summary>
    Dim Grid1Col As Integer
    ''' <summary>
    ''' GridVal1 starts as False, the Boolean default. A False value alone cannot tell a flag that
    ''' was never touched from one that was set and then cleared.
    ''' </summary>
    Dim GridVal1 As Boolean

    ''' <summary>
    ''' ii and s are instance fields, not locals. A value one method leaves in them is still there
    ''' when another method of the same form runs. So any method that uses ii as a counter changes
    ''' what every other user of ii sees.
    ''' </summary>
    Dim ii As Integer
    ''' <summary>
    ''' s starts as Nothing. Calling a member such as Length or Trim on it before a string is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Dim s As String
    ''' <summary>
    ''' CurrentChanNumber is Private and starts at 0. Code outside the form cannot set it, unlike
    ''' the Public day_stamp and time_stamp below.
    ''' </summary>
    Dim CurrentChanNumber As Integer
    ''' <summary>
    ''' day_stamp and time_stamp are public and stay 0 until set.
    ''' </summary>
    Public day_stamp As Integer
    ''' <summary>
    ''' DayMask is Private, so nothing outside the form can read or set it, unlike day_stamp beside
    ''' it. An Integer holds 32 bits, and the top bit is the sign. If the field is combined with And
    ''' or Or, setting that bit makes the value negative: &amp;H80000000 reads as -2147483648.
    ''' </summary>
    Dim DayMask As Integer
    ''' <summary>
    ''' time_stamp is a Public field rather than a property. Any code holding the form can write it,
    ''' and no code runs when it changes.
    ''' </summary>
    Public time_stamp As Integer
    ''' <summary>
    ''' cur_time is Private and separate from time_stamp. Writing time_stamp from outside leaves
    ''' cur_time unchanged.
    ''' </summary>
    Dim cur_time As Integer
    ''' <summary>
    ''' Timehhmm, like s, starts as Nothing, and calling its members before a string is assigned
    ''' throws NullReferenceException.
    ''' </summary>
    Dim Timehhmm As String
    ''' <summary>
    ''' TimeDayofWeek is a plain Integer, and its type enforces no range beyond -2147483648 to
    ''' 2147483647. Any narrower range holds only if the code that assigns it keeps that range.
    ''' </summary>
    Dim TimeDayofWeek As Integer
    ''' <summary>
    ''' With VB's default integer overflow checking, arithmetic on these Integer fields that goes
    ''' out of range throws OverflowException instead of wrapping. For example, 2147483647 + 1
    ''' throws.
    ''' </summary>
    Dim TimeMin As Integer
    ''' <summary>
    ''' Converting a Double into one of these Integer fields, by CInt or by implicit conversion,
    ''' does not truncate. It rounds halves to the even neighbour, so 2.5 becomes 2 and 3.5 becomes
    ''' 4.
    ''' </summary>
    Dim TimeTemp1 As Integer
    Dim TimeTemp2 As Integer
    Dim TimeTemp3 As Integer
    Dim TimeTemp4 As Integer
    ''' <summary>
    ''' TypeofCtl is a plain Integer field. Despite the spelling, it has no link to VB's TypeOf … Is
    ''' operator and performs no type test.
    ''' </summary>
    Dim TypeofCtl As Integer
    ''' <summary>
    ''' DiffPos, like the other Private Integer fields above, starts at 0 in each new instance of
    ''' the form. None of these fields is Shared, so instances never see each other's values.
    ''' </summary>
    Dim DiffPos As Integer
    ''' <summary>
    ''' Auto-implemented property, Public by default, with its own backing field that starts as
    ''' Nothing. It is not linked to the Items of DiagramControl1 to DiagramControl5. Reading it
    ''' before something is assigned gives Nothing, and assigning it changes no diagram by itself.
    ''' </summary>
    Property Items As DiagramItemCollection


End Class
