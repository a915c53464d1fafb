Imports System.Data.OleDb
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GeneralProps
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is WithEvents, so a handler declared with a Handles clause on it attaches when
    ''' the field is assigned, and assigning another instance moves that handler off the old object
    ''' and onto the new one.
    ''' </summary>
    Friend WithEvents re_p_nakd As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels here mix DevExpress LabelControl and WinForms Label, which expose different
    ''' appearance properties, so styling code written for one type does not carry over to the
    ''' other.
    ''' </summary>
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nakd_purch01 As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents re_s_nakd As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nakd01 As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents a07 As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' An ImageList serves images by index or key to the controls that use it, so removing or
    ''' reordering its images changes what every index reference shows.
    ''' </summary>
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents a07_t As System.Windows.Forms.TextBox
    Friend WithEvents re_p_nakd_t As System.Windows.Forms.TextBox
    Friend WithEvents nakd_purch01_t As System.Windows.Forms.TextBox
    Friend WithEvents re_s_nakd_t As System.Windows.Forms.TextBox
    Friend WithEvents nakd01_t As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is a String, so a value read from it keeps leading zeros and spaces until code
    ''' converts it.
    ''' </summary>
    Friend WithEvents VATID As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents email As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Tel As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CRNo As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GroupVATID As System.Windows.Forms.TextBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls added to this DevExpress NavigationPage are visible only while it is the selected
    ''' page of its navigation frame.
    ''' </summary>
    Friend WithEvents NavigationPage4 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents a4 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' A ListView item's SubItems line up with the Columns collection by position, so ColumnHeader5
    ''' and ColumnHeader6 take effect only once added to units_list.Columns in the order the
    ''' sub-items use.
    ''' </summary>
    Friend WithEvents units_list As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' GroupBox1 and GroupControl1 are containers, so a child control's Location is measured from
    ''' the container's client area, not from the form.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents acount1 As System.Windows.Forms.TextBox
    Friend WithEvents acount4 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents acount2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents acount3 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' When ThreeState is on, an Indeterminate box still reports Checked as True, so code that must
    ''' tell the states apart should read CheckState.
    ''' </summary>
    Friend WithEvents fasl As System.Windows.Forms.CheckBox
    Friend WithEvents separeat As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button18 raises Click to code only through a Handles clause or AddHandler, so a button with
    ''' neither does nothing when pressed.
    ''' </summary>
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents bak As System.Windows.Forms.TextBox
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' LUser_ID is a ListView column header, while User_ID is a TextBox. Code that reads a user id
    ''' must use the member of the intended type.
    ''' </summary>
    Friend WithEvents LUser_ID As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Each of these CheckBoxes holds one separate Boolean per kind of data. Changing one does not
    ''' change the others, unless a handler links them.
    ''' </summary>
    Friend WithEvents SeparatMony As System.Windows.Forms.CheckBox
    Friend WithEvents SeparatInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents SeparatCustomar As System.Windows.Forms.CheckBox
    Friend WithEvents SeparatKinds As System.Windows.Forms.CheckBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents User_ID As System.Windows.Forms.TextBox
    Friend WithEvents SeparatGornal As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend fields can be reached from any code in the same assembly, so renaming one also means
    ''' updating references outside this form.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Module-level Dim makes these Private to the form, so only this partial class can use them.
    ''' DataSet1 is created with the form; DSetL (unused) starts as Nothing.
    ''' </summary>
    Dim DataSet1 As New DataSet
    ''' <summary>
    ''' Reading Tables on DSetL before some code assigns it a DataSet raises a
    ''' NullReferenceException.
    ''' </summary>
    Dim DSetL As DataSet

End Class
