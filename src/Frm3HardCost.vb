' Declares the controls and cost subtotals of a Windows Form for entering hard costs: a tab
' control with nine pages, many labels and group boxes, fourteen free-text cost boxes, and nine
' Decimal subtotals. Every control field is Friend WithEvents, so any code in the same assembly
' can reach it, and a handler that names it in a Handles clause is wired to whatever control the
' field currently holds. The subtotals are plain Decimal fields that nothing here links to the
' text boxes, so keeping them in step is up to whatever code assigns them.
Imports System.Data.SqlServerCe
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm3HardCost
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different TabControl to it moves any
    ''' Handles-bound handlers from the old control to the new one, and assigning Nothing detaches
    ''' them.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Nine tab pages are declared, and the numbers in their names skip several values, so a page's
    ''' name number cannot be relied on as its index within TabControl1.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The labels are declared in falling number order, but field declaration order has no effect
    ''' on where a control appears, on its tab order or on its z-order.
    ''' </summary>
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every cost box holds free text, not a number. An empty box, a stray space or a value with a
    ''' currency sign has to be dealt with before it is turned into a Decimal, or the conversion
    ''' fails.
    ''' </summary>
    Friend WithEvents TxtDEle As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each of these boxes, like TxtDEle above, is reachable from other forms in the assembly.
    ''' Reading Text returns the box's current string at the moment of the call, not a value
    ''' captured when the form loaded.
    ''' </summary>
    Friend WithEvents TxtDMiscLabor As System.Windows.Forms.TextBox
    Friend WithEvents TxtDDumster As System.Windows.Forms.TextBox
    Friend WithEvents TxtDAuxilaryBuild As System.Windows.Forms.TextBox
    Friend WithEvents TxtDLandscape As System.Windows.Forms.TextBox
    Friend WithEvents TxtDFoundation As System.Windows.Forms.TextBox
    Friend WithEvents TxtDFraming As System.Windows.Forms.TextBox
    Friend WithEvents TxtDSheetrock As System.Windows.Forms.TextBox
    Friend WithEvents TxtDCeramic As System.Windows.Forms.TextBox
    Friend WithEvents TxtDFlooring As System.Windows.Forms.TextBox
    Friend WithEvents TxtDCabs As System.Windows.Forms.TextBox
    Friend WithEvents TxtDPlumbLines As System.Windows.Forms.TextBox
    Friend WithEvents TxtDRemoveGas As System.Windows.Forms.TextBox
    Friend WithEvents TxtDRemoveEle As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label numbering here is not continuous, so a missing number does not mean a control has been
    ''' removed from the form.
    ''' </summary>
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' A control placed in a GroupBox belongs to that box's Controls collection rather than the
    ''' form's, so a loop over the form's Controls that does not recurse will not reach it.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox7 and GroupBox6 are declared next to each other, but declaration order says nothing
    ''' about which one is nested inside which or where either one sits on the form.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox15 is the last container declared, and the group box numbers skip 3, 4 and 14, so
    ''' their names cannot be used to count the boxes.
    ''' </summary>
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' These nine subtotals are public fields, so any code that can reach the form can read or
    ''' overwrite them, and setting one does not refresh its text box. A field that has never been
    ''' assigned reads as 0, the same as a trade that really costs nothing.
    ''' </summary>
    Public tDemo As Decimal
    ''' <summary>
    ''' Because these are fields rather than properties, Windows Forms data binding, which binds
    ''' only to properties, cannot attach a control directly to any of them.
    ''' </summary>
    Public tExcavation As Decimal
    Public tFoundationFrame As Decimal
    Public tRoofSiding As Decimal
    Public tMechanicals As Decimal
    ''' <summary>
    ''' Decimal holds cents exactly: adding 0.10 to 0.20 gives exactly 0.30, whereas Double would
    ''' give 0.30000000000000004. That makes equality tests on subtotals dependable.
    ''' </summary>
    Public tInsulationSheetrock As Decimal
    Public tTrimCabs As Decimal
    Public tFloorFinishes As Decimal
    ''' <summary>
    ''' A grand total made by adding the nine subtotals stays exact, so 1250.10 plus 999.90 gives
    ''' 2250.00. A sum beyond Decimal's range of about 7.9e28 raises OverflowException instead of
    ''' wrapping around.
    ''' </summary>
    Public tServiceMisc As Decimal
End Class
