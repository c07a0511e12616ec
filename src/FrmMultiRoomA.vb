Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMultiRoomA
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As with each WithEvents field in this class, Visual Basic wraps LabelControl78 in a
    ''' property. Assigning a different control to it unhooks any Handles-clause handlers from the
    ''' old object and hooks them to the new one, and assigning Nothing only unhooks them. Each
    ''' field stays Nothing until something assigns it, and reaching a member through it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls, so renaming one
    ''' breaks references outside this class as well as inside it.
    ''' </summary>
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' By the block rule worked out at GroupControl7, the numbers 71 to 80 fall to group 8, because
    ''' (71 - 1) \ 10 + 1 = 8. That holds even though these fields are declared ahead of the group 7
    ''' block.
    ''' </summary>
    Friend WithEvents TextEdit71 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit72 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit73 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit74 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit75 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit76 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit77 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit78 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit79 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' In each ten-number block the nine pairs ending in 1 to 9 come first, and the pair ending in
    ''' 0 is declared last, here LabelControl80 and then TextEdit80. A search for a block's full run
    ''' has to look past the first nine.
    ''' </summary>
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit80 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' The names follow one numbering rule: the block declared after GroupControlN uses the numbers
    ''' 10 × N - 9 through 10 × N. After GroupControl7 come LabelControl61 to 69 and TextEdit61 to
    ''' 69, then LabelControl70 and TextEdit70. To get the group from a control number n, take (n -
    ''' 1) \ 10 + 1; for TextEdit64 that is 63 \ 10 + 1 = 7. A field declaration does not place a
    ''' control inside a group, because parenting comes from the Controls collections.
    ''' </summary>
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl63 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl64 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl65 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl66 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl67 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl69 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' As DevExpress editors, these expose both Text, a String, and EditValue, an Object that can
    ''' be Nothing. Code reading them should pick one and handle the empty case for it.
    ''' </summary>
    Friend WithEvents TextEdit61 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit62 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit63 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit64 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit65 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit66 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit67 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit68 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit69 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' LabelControl70 and TextEdit70 fill the tenth slot of group 7, declared after the nine, as in
    ''' the seventies block above.
    ''' </summary>
    Friend WithEvents LabelControl70 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit70 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' By the rule, group 6 starts at 6 × 10 - 9 = 51 and ends at 60, matching LabelControl51 to 60
    ''' and TextEdit51 to 60 below. The groups are declared in falling order, 7 down to 2. Field
    ''' order has no effect on layout or behavior here, since none of these fields has an
    ''' initializer.
    ''' </summary>
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl55 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl56 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl57 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl58 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl59 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TextEdit51 gives (51 - 1) \ 10 + 1 = 6, and TextEdit60 gives 59 \ 10 + 1 = 6, so both ends
    ''' of this run map back to GroupControl6.
    ''' </summary>
    Friend WithEvents TextEdit51 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit52 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit53 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit54 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit55 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit56 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit57 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit58 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit59 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl60 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit60 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Group 5 covers 5 × 10 - 9 = 41 through 50, which is the run of LabelControl and TextEdit
    ''' numbers that follows.
    ''' </summary>
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit41 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit42 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit43 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit44 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit45 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit46 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit47 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit48 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit49 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit50 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Group 4 spans 31 to 40. The check (40 - 1) \ 10 + 1 = 4 confirms that TextEdit40 closes this
    ''' block rather than opening the next one.
    ''' </summary>
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit31 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit32 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit33 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit34 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit35 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit36 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit37 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit38 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit39 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit40 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Group 3 spans 21 to 30 by the same rule, 3 × 10 - 9 = 21.
    ''' </summary>
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit21 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit22 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit23 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit24 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit25 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit26 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit27 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit28 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit29 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit30 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Group 2 spans 11 to 20. TextEdit20 closes it just before GroupControl20 is declared, so a
    ''' name ending in 20 is easy to misread: TextEdit20 is group 2, while group 20 starts at 191.
    ''' </summary>
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit18 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit19 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit20 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' From here on, the group numbers and the control numbers both run above 100. The tenth box of
    ''' group 20 is TextEdit200, which is the highest number on the form.
    ''' </summary>
    Friend WithEvents GroupControl20 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Group 20's numbers start at 20 × 10 - 9 = 191, so LabelControl191 onward follows the same
    ''' block rule as the low groups, only with three digits.
    ''' </summary>
    Friend WithEvents LabelControl191 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl192 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl193 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl194 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl195 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl196 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl197 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl198 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl199 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' With three-digit names, any lookup by Name must match the whole string. "TextEdit19" is a
    ''' prefix of TextEdit191 through TextEdit197, so a StartsWith or Contains test would catch the
    ''' wrong controls.
    ''' </summary>
    Friend WithEvents TextEdit191 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit192 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit193 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit194 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit195 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit196 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit197 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' These sit between the group 20 and group 11 declarations, yet the rule gives (115 - 1) \ 10
    ''' + 1 = 12. By number, LabelControl115 to 119 and TextEdit111 to 120 belong to group 12's
    ''' block, not to either neighbor.
    ''' </summary>
    Friend WithEvents LabelControl115 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl116 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl117 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl118 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl119 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TextEdit111 maps to (111 - 1) \ 10 + 1 = 12 and TextEdit119 to 118 \ 10 + 1 = 12, so this
    ''' whole run shares group 12's numbers.
    ''' </summary>
    Friend WithEvents TextEdit111 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit112 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit113 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit114 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit115 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit116 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit117 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit118 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit119 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' LabelControl120 and TextEdit120 are the tenth slot of block 12, since 120 = 12 × 10, and
    ''' they follow the nine as in every lower block.
    ''' </summary>
    Friend WithEvents LabelControl120 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit120 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Group 11 covers 11 × 10 - 9 = 101 through 110, so the LabelControl and TextEdit fields
    ''' numbered 101 to 110 below complete the rule for this group.
    ''' </summary>
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl101 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl102 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl103 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl104 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl105 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl106 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl107 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl108 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl109 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TextEdit101 through TextEdit109 give (n - 1) \ 10 + 1 = 11, the same group as TextEdit110,
    ''' even though the first two digits of 110 differ from those of 101.
    ''' </summary>
    Friend WithEvents TextEdit101 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit102 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit103 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit104 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit105 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit106 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit107 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit108 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit109 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' LabelControl110 and TextEdit110 are the tenth slot of group 11, declared last as in the
    ''' other blocks.
    ''' </summary>
    Friend WithEvents LabelControl110 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TextEdit110 shares the prefix "TextEdit11" with group 2's TextEdit11 and with TextEdit111 to
    ''' 119 of group 12. A prefix match on that text would touch three different groups.
    ''' </summary>
    Friend WithEvents TextEdit110 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' There are twenty plain WinForms labels, matching the twenty room groups in count. Within
    ''' each half of ten they are declared in falling order, just like the groups.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are System.Windows.Forms.Label, not DevExpress LabelControl. Their colors and font
    ''' come from the control's own ForeColor, BackColor and Font rather than a DevExpress
    ''' Appearance object, so styling written for the LabelControl fields won't carry over
    ''' unchanged.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label20 to Label11 are independent fields. Nothing in their declarations ties LabelN to
    ''' GroupControlN, so any pairing has to be made in code that references both.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler may touch the controls
    ''' directly without Invoke. Tick does not fire while the thread is busy. The timer starts
    ''' disabled until Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents Status_Stopped As System.Windows.Forms.Timer
    ''' <summary>
    ''' This is a standard WinForms TextBox, not a DevExpress editor. Its events and properties
    ''' follow System.Windows.Forms rather than XtraEditors.
    ''' </summary>
    Friend WithEvents datain As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This is a public delegate field, not an event. Any holder can overwrite it outright instead
    ''' of adding to it. It is Nothing until assigned, and invoking it while it is Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    Public RowCellStyle As RowCellStyleEventHandler

    ''' <summary>
    ''' Grid1Row and Grid1Col both start at 0. That is also a valid first position, so the default
    ''' cannot be told apart from a real choice of the first row or column.
    ''' </summary>
    Private Grid1Row As Integer
    ''' <summary>
    ''' Grid1Col is Private, so only code inside FrmMultiRoomA, in any of its partial parts, can
    ''' read or set it. It and Grid1Row are two separate integers, so code that moves one must also
    ''' set the other, or the pair will describe a cell nobody chose.
    ''' </summary>
    Private Grid1Col As Integer
    ''' <summary>
    ''' This starts as False and keeps its value for the life of the form.
    ''' </summary>
    Private GridVal1 As Boolean

End Class
