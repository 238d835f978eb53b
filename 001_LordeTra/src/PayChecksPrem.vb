' Provides the designer-managed half of a Windows Forms paycheck screen: it declares the controls,
' data components and print dialogs the form shows, plus the form-level fields the rest of the
' class reads and writes. Data reaches the controls through the typed LordeTraDataSet, which the
' Forms941 and Employees table adapters fill and the two BindingSource objects expose to bound
' controls. Numeric fields start at zero and the Boolean flags at False until other code assigns
' them. Dispose releases the designer's component container and then hands off to the base Form
' cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PayChecksPrem
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control and component below is declared WithEvents so that methods elsewhere in the
    ''' class can attach to its events with Handles clauses. If one of these fields is reassigned,
    ''' those handlers move to the new instance and stop firing for the old one. Friend scope lets
    ''' other code in the same assembly reach the controls directly.
    ''' </summary>
    Friend WithEvents LordeTraDataSet As LordeTra.LordeTraDataSet
    Friend WithEvents GrossTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PayPeriodPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents HoursTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OvertimeHoursTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblEmplName2 As System.Windows.Forms.Label
    Friend WithEvents lblNet As System.Windows.Forms.Label
    Friend WithEvents TipsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AEICTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupEarnings As System.Windows.Forms.GroupBox
    Friend WithEvents GroupTaxes As System.Windows.Forms.GroupBox
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' A BindingSource sits between a dataset table and its bound controls, so edits and position
    ''' changes made through it land in the in-memory table. They reach the database only when a
    ''' table adapter's Update is called.
    ''' </summary>
    Friend WithEvents Forms941BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Forms941TableAdapter As LordeTra.LordeTraDataSetTableAdapters.Forms941TableAdapter
    Friend WithEvents EmployeesTableAdapter As LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter
    Friend WithEvents TextBoxNotes As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCheckNo As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents EmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents FedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedicareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblDed1 As System.Windows.Forms.Label
    Friend WithEvents lblDed4 As System.Windows.Forms.Label
    Friend WithEvents lblDed3 As System.Windows.Forms.Label
    Friend WithEvents lblDed2 As System.Windows.Forms.Label
    Friend WithEvents DD4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PD4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblPDed3 As System.Windows.Forms.Label
    Friend WithEvents PD3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblPDed1 As System.Windows.Forms.Label
    Friend WithEvents PD2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblPDed2 As System.Windows.Forms.Label
    Friend WithEvents PD1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblPDed4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHours As System.Windows.Forms.Label
    Friend WithEvents lblOT As System.Windows.Forms.Label
    Friend WithEvents lblStateTaxMsg As System.Windows.Forms.Label
    Friend WithEvents grpCheck As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnCalculate As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents WagesToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDuration As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnYear As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn941 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPurge As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents grpMenu As System.Windows.Forms.GroupBox
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents grpButtons As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents WagesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabEmployeeTotals As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GridOtherDeductions As System.Windows.Forms.DataGridView
    Friend WithEvents GridPreTax As System.Windows.Forms.DataGridView
    Friend WithEvents lblYTDStateTax As System.Windows.Forms.Label
    Friend WithEvents lblYTDAEIC As System.Windows.Forms.Label
    Friend WithEvents lblYTDNet As System.Windows.Forms.Label
    Friend WithEvents lblYTDMedicare As System.Windows.Forms.Label
    Friend WithEvents lblYTDSS As System.Windows.Forms.Label
    Friend WithEvents lblYTDFed As System.Windows.Forms.Label
    Friend WithEvents lblYTDGross As System.Windows.Forms.Label
    Friend WithEvents lblYTDOvertimeHours As System.Windows.Forms.Label
    Friend WithEvents lblYTDHours As System.Windows.Forms.Label
    Friend WithEvents TabCompanyTotals As System.Windows.Forms.TabPage
    Friend WithEvents GrpCoTotals As System.Windows.Forms.GroupBox
    Friend WithEvents lblCoStateTax As System.Windows.Forms.Label
    Friend WithEvents lblcoAEIC As System.Windows.Forms.Label
    Friend WithEvents lblCoMedicare As System.Windows.Forms.Label
    Friend WithEvents lblCoSS As System.Windows.Forms.Label
    Friend WithEvents lblCoFed As System.Windows.Forms.Label
    Friend WithEvents lblCoGross As System.Windows.Forms.Label
    Friend WithEvents lblCoOvertimeHours As System.Windows.Forms.Label
    Friend WithEvents lblCoHours As System.Windows.Forms.Label
    Friend WithEvents TabAllEmployees As System.Windows.Forms.TabPage
    Friend WithEvents ListViewAll As System.Windows.Forms.ListView
    Friend WithEvents CheckNumber As System.Windows.Forms.ColumnHeader
    Friend WithEvents PeriodEnding As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckPaidDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents GrossAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents Tips As System.Windows.Forms.ColumnHeader
    Friend WithEvents NetAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabSUTA As System.Windows.Forms.TabPage
    Friend WithEvents lblTaxableWages As System.Windows.Forms.Label
    Friend WithEvents lblInExcessOfSutaCap As System.Windows.Forms.Label
    Friend WithEvents lblGrossWages As System.Windows.Forms.Label
    Friend WithEvents ListViewSummary As System.Windows.Forms.ListView
    Friend WithEvents SSN As System.Windows.Forms.ColumnHeader
    Friend WithEvents LastName As System.Windows.Forms.ColumnHeader
    Friend WithEvents MI As System.Windows.Forms.ColumnHeader
    Friend WithEvents FirstName As System.Windows.Forms.ColumnHeader
    Friend WithEvents GrossWages As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripPrintButton As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' PreTaxAmt is a grid column object rather than a control. It is declared at class level so
    ''' code can refer to it by name instead of looking it up by index.
    ''' </summary>
    Friend WithEvents PreTaxAmt As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Loaded and Status are Public, so other forms can read or set them. Loaded starts False and
    ''' Status holds Nothing until assigned.
    ''' </summary>
    Public Loaded As Boolean
    Public Status As String
    ''' <summary>
    ''' These Double fields start at 0 for each new form instance. They live on the form rather than
    ''' in the dataset, so their values last only as long as this instance and nothing here saves
    ''' them.
    ''' </summary>
    Private YTDHours As Double
    Private YTDOvertimeHours As Double
    Private YTDGross As Double
    Private YTDFed As Double
    Private YTDTips As Double
    Private YTDSS As Double
    Private YTDMedicare As Double
    Private YTDStateTax As Double
    Private YTDNet As Double
    Private YTDAEIC As Double
    ''' <summary>
    ''' The four DD and four PD fields line up one-to-one with the DD1–DD4 and PD1–PD4 text boxes
    ''' and the lblDed and lblPDed labels declared above.
    ''' </summary>
    Private ytdDD1 As Double
    Private ytdDD2 As Double
    Private ytdDD3 As Double
    Private ytdDD4 As Double
    Private ytdPD1 As Double
    Private ytdPD2 As Double
    Private ytdPD3 As Double
    Private ytdPD4 As Double
    ''' <summary>
    ''' The taxable bases are kept in three separate fields, with one combined field serving both
    ''' Social Security and Medicare.
    ''' </summary>
    Private ytdFedTaxable As Double
    Private ytdSSMedTaxable As Double
    Private ytdStateTaxable As Double
    ''' <summary>
    ''' Calculated starts False. TotDedAmt is a single running Double rather than one value per
    ''' deduction.
    ''' </summary>
    Private Calculated As Boolean
    Private TotDedAmt As Double
    ''' <summary>
    ''' These are pay periods per year by frequency, and they agree with each other: 260 = 52 weeks
    ''' × 5 weekdays, 26 = 52 / 2, and 24 = 12 × 2. Dividing a Double by one of these Integer
    ''' constants yields a Double, for example 52000 / 26 = 2000.
    ''' </summary>
    Private Const DailyFactor As Integer = 260
    Private Const MonthlyFactor As Integer = 12
    Private Const SemiMonthlyFactor As Integer = 24
    Private Const WeeklyFactor As Integer = 52
    Private Const BiWeeklyFactor As Integer = 26
    Private QtrToShow As aQtr
    ''' <summary>
    ''' The Font fields are only declared here, so they hold Nothing until other code creates them.
    ''' </summary>
    Private TitleFont As System.Drawing.Font
    Private HeaderFont As System.Drawing.Font
    Private PrintFont As System.Drawing.Font
    Private GroupFont As System.Drawing.Font
    ''' <summary>
    ''' count, GroupCount and GroupItemCount are form-level Integers that start at 0. Any value they
    ''' reach persists across method calls until code sets them back.
    ''' </summary>
    Private count As Integer
    Private GroupCount As Integer
    Private GroupItemCount As Integer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when the call comes through Dispose() and False when it comes from the
        ' finalizer. Only in the first case may other managed objects such as the container be
        ' touched. components stays Nothing when the designer adds no container-held components,
        ' which is why the null check is needed.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in both cases so the base Form still releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
