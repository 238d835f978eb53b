Imports System.ComponentModel
Imports RichTextBoxPrintCtrl


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PayChecks
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, which means Dispose was
        ' called from code. On the finalizer path other managed objects may already be gone and
        ' must not be touched. The container stays Nothing when no component on the form needed
        ' it, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container also disposes every component registered in it, so those
            ' components need no separate cleanup here.
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own window and child controls are
        ' released even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control and component here is Friend WithEvents so that handlers in the other part of
    ''' this partial class can attach through Handles clauses. Renaming or removing one of these
    ''' fields breaks those clauses at compile time.
    ''' </summary>
    Friend WithEvents LordeTraDataSet As LordeTra.LordeTraDataSet
    Friend WithEvents WagesDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox disables every control inside it as well, so toggling
    ''' a group such as grpModify, grpView or grpButtons switches a whole set of inputs at once
    ''' without touching each child.
    ''' </summary>
    Friend WithEvents grpModify As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Text is always a String, and converting an empty box with CDec or CDbl throws
    ''' InvalidCastException, so numeric reads from this box and the other amount and hours boxes
    ''' need a check or TryParse first.
    ''' </summary>
    Friend WithEvents GrossTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A DateTimePicker's Value carries a time of day as well as a date, so comparisons against
    ''' stored dates match reliably only on Value.Date. Assigning a date outside MinDate to MaxDate
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents CheckDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PayPeriodPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnRecord As System.Windows.Forms.Button
    Friend WithEvents grpView As System.Windows.Forms.GroupBox
    Friend WithEvents lblGross As System.Windows.Forms.Label
    Friend WithEvents lblPeriodEndingDate As System.Windows.Forms.Label
    Friend WithEvents lblCheckDate As System.Windows.Forms.Label
    Friend WithEvents lblMedicare As System.Windows.Forms.Label
    Friend WithEvents lblSS As System.Windows.Forms.Label
    Friend WithEvents lblFed As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblHours As System.Windows.Forms.Label
    Friend WithEvents HoursTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblMedicare2 As System.Windows.Forms.Label
    Friend WithEvents lblSS2 As System.Windows.Forms.Label
    Friend WithEvents lblFed2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A BindingNavigator drives whichever BindingSource is assigned to its BindingSource property.
    ''' Its move, position, count and delete items act on that source only when they are also
    ''' assigned to the navigator's matching item properties.
    ''' </summary>
    Friend WithEvents WagesBindingNavigator As System.Windows.Forms.BindingNavigator
    ''' <summary>
    ''' The count label builds its text from CountItemFormat, by default "of {0}", filled with the
    ''' source's Count. For an empty source the navigator shows position 0 and disables its move
    ''' items.
    ''' </summary>
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The navigator shows a one-based position while BindingSource.Position is zero-based, so
    ''' record 1 in this box is Position 0 in code.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OvertimeHoursTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblEmplName2 As System.Windows.Forms.Label
    Friend WithEvents btnCalculateCheck As System.Windows.Forms.Button
    Friend WithEvents lblNet2 As System.Windows.Forms.Label
    Friend WithEvents lblNet As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so a new field called ToolStripSeparator1 would
    ''' collide with toolStripSeparator1 rather than sit beside it.
    ''' </summary>
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents grpButtons As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Controls placed on a TabPage are children of that page, not of the form, so enumerating
    ''' Me.Controls alone does not reach them; a search has to recurse through the tab control and
    ''' its pages.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabEmployeeTotals As System.Windows.Forms.TabPage
    Friend WithEvents TabCompanyTotals As System.Windows.Forms.TabPage
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A typed TableAdapter's Fill loads rows from the database into the matching table of
    ''' LordeTraDataSet. Edits made through bindings stay in memory until its Update sends them
    ''' back.
    ''' </summary>
    Friend WithEvents EmployeesTableAdapter As LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter
    Friend WithEvents lblYTDHours As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblYTDOvertimeHours As System.Windows.Forms.Label
    Friend WithEvents lblYTDGross As System.Windows.Forms.Label
    Friend WithEvents lblYTDNet As System.Windows.Forms.Label
    Friend WithEvents lblYTDMedicare As System.Windows.Forms.Label
    Friend WithEvents lblYTDSS As System.Windows.Forms.Label
    Friend WithEvents lblYTDFed As System.Windows.Forms.Label
    Friend WithEvents ToolStripButtonYear As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDuration As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents lblEmpTotals As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCoMedicare As System.Windows.Forms.Label
    Friend WithEvents lblCoSS As System.Windows.Forms.Label
    Friend WithEvents lblCoFed As System.Windows.Forms.Label
    Friend WithEvents lblCoGross As System.Windows.Forms.Label
    Friend WithEvents lblCoOvertimeHours As System.Windows.Forms.Label
    Friend WithEvents lblCoHours As System.Windows.Forms.Label
    ''' <summary>
    ''' In Details view a ListView maps each item's SubItems to column headers by position, not by
    ''' header name, so inserting or reordering a ColumnHeader such as Tips or CheckNumber shifts
    ''' which value appears under which heading.
    ''' </summary>
    Friend WithEvents ListViewAll As System.Windows.Forms.ListView
    Friend WithEvents GrossAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents PeriodEnding As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckPaidDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents NetAmount As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' When set as the navigator's DeleteItem, a click calls RemoveCurrent on the bound source,
    ''' which only marks the row deleted in LordeTraDataSet; the database row goes only when the
    ''' matching table adapter's Update runs.
    ''' </summary>
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTips As System.Windows.Forms.Label
    Friend WithEvents TipsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblAEIC As System.Windows.Forms.Label
    Friend WithEvents AEICTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A BindingSource tracks one Current item, and every control bound to it moves together.
    ''' AEICBindingSource, Forms941BindingSource, EmployeesBindingSource and WagesBindingSource are
    ''' separate sources, so each keeps its own position.
    ''' </summary>
    Friend WithEvents AEICBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabAllEmployees As System.Windows.Forms.TabPage
    Friend WithEvents lblYTDAEIC As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListBox reports SelectedIndex -1 and SelectedItem Nothing when no entry is selected,
    ''' including when its list is empty, so code that reads the chosen employee must handle that
    ''' case.
    ''' </summary>
    Friend WithEvents lstBoxEmployees As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripButton941 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tips As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabSUTA As System.Windows.Forms.TabPage
    ''' <summary>
    ''' As with the other ListView, values land under SSN, LastName, MI, FirstName and GrossWages by
    ''' SubItems order; the headers carry no link to data fields.
    ''' </summary>
    Friend WithEvents ListViewSummary As System.Windows.Forms.ListView
    Friend WithEvents SSN As System.Windows.Forms.ColumnHeader
    Friend WithEvents LastName As System.Windows.Forms.ColumnHeader
    Friend WithEvents MI As System.Windows.Forms.ColumnHeader
    Friend WithEvents FirstName As System.Windows.Forms.ColumnHeader
    Friend WithEvents GrossWages As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblGrossWages As System.Windows.Forms.Label
    Friend WithEvents lblTaxableWages As System.Windows.Forms.Label
    Friend WithEvents lblInExcessOfSutaCap As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolTip holds per-control text set through SetToolTip. It is an IDisposable component, so
    ''' the Dispose method releases it only if it was registered in the components container.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Because identifiers ignore case, code may spell this lblCoAEIC to match its neighbours and
    ''' still reach the same field.
    ''' </summary>
    Friend WithEvents lblcoAEIC As System.Windows.Forms.Label
    Friend WithEvents GroupEarnings As System.Windows.Forms.GroupBox
    Friend WithEvents GroupHours As System.Windows.Forms.GroupBox
    Friend WithEvents GroupTaxes As System.Windows.Forms.GroupBox
    Friend WithEvents GroupHoursView As System.Windows.Forms.GroupBox
    Friend WithEvents GroupEarningsView As System.Windows.Forms.GroupBox
    Friend WithEvents GroupTaxesView As System.Windows.Forms.GroupBox
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Forms941BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Forms941TableAdapter As LordeTra.LordeTraDataSetTableAdapters.Forms941TableAdapter
    Friend WithEvents ToolStripButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBoxNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents TextBoxCheckNo As System.Windows.Forms.TextBox
    Friend WithEvents lblCheckNo As System.Windows.Forms.Label
    Friend WithEvents CheckNumber As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' A ToolStrip owns its buttons and separators through its Items collection. ToolStripItems are
    ''' not controls, so they never appear in Me.Controls and must be reached through the strip or
    ''' through these fields.
    ''' </summary>
    Friend WithEvents ToolStripPrintPreview As System.Windows.Forms.ToolStrip
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' PrintDialog and PrintPreviewDialog work on the PrintDocument assigned to their Document
    ''' property, so the page drawing comes from that document's PrintPage handler and not from the
    ''' dialogs.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolStripButtonPrtScr As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ToolStripButtonPurge As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents EmployeesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' WebBrowser loads documents asynchronously, so content is ready only after DocumentCompleted
    ''' fires, not right after Navigate returns.
    ''' </summary>
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents txtState2 As System.Windows.Forms.TextBox
    Friend WithEvents lblStateTaxMsg As System.Windows.Forms.Label
    Friend WithEvents lblYTDStateTax As System.Windows.Forms.Label
    Friend WithEvents lblCoStateTax As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckNo through AEIC and the DataGridViewTextBoxColumn fields further down are distinct
    ''' column objects even where the names match, as with StateTax and
    ''' StateTaxDataGridViewTextBoxColumn, so editing one set changes nothing in the other.
    ''' </summary>
    Friend WithEvents CheckNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverTimeHours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Medicare As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AEIC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonShow As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A typed TableAdapter has ClearBeforeFill set to True by default, so each Fill empties the
    ''' target table first and a second Fill replaces rows rather than appending them.
    ''' </summary>
    Friend WithEvents WagesTableAdapter As LordeTra.LordeTraDataSetTableAdapters.WagesTableAdapter
    Friend WithEvents WagesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A DataGridViewTextBoxColumn shows bound data only when its DataPropertyName names a column
    ''' of the grid's data source. With AutoGenerateColumns left True, the grid also adds columns
    ''' for any source fields that no column claims.
    ''' </summary>
    Friend WithEvents RecIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayPeriodEndingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurYearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrossDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateTaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedicareDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AEICDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HoursDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OvertimeHoursDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DD1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DD2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DD3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DD4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PD1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PD2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PD3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PD4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FedTaxableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateTaxableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSMedTaxableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Despite its prefix this is a ToolStripButton, not a Button. It sits in a ToolStrip's Items,
    ''' has no parent in any Controls collection and exposes no Button-only members such as
    ''' DialogResult.
    ''' </summary>
    Friend WithEvents btnReverseCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' This is Public and is never given a value here, so it holds Nothing until some code sets it.
    ''' Anything that reads it must allow for that.
    ''' </summary>
    Public Status As String
    ''' <summary>
    ''' Being Private with no initializer, this holds aQtr's default value until this class assigns
    ''' it, so any quarter display that reads it depends on that assignment happening first.
    ''' </summary>
    Private QtrToShow As aQtr                  '  This variable has the contents of the "Global Security choice of "Duration".
    '  We use the Choice to detrmine which Quarter to display.

    'These are part of the printing procedure, they denote fonts and positions.
    Private TitleFont As Font
    ''' <summary>
    ''' Font is IDisposable, and none of these four font fields belongs to the components container,
    ''' so the Dispose method above does not release them. Whatever code creates them owns their
    ''' release.
    ''' </summary>
    Private HeaderFont As Font
    ''' <summary>
    ''' Graphics.DrawString and MeasureString throw ArgumentNullException when given a Font of
    ''' Nothing, so these fields must be set before any page handler draws with them.
    ''' </summary>
    Private PrintFont As Font
    Private GroupFont As Font

    ''' <summary>
    ''' These are fields rather than locals, so the counts carry over from one call to the next. All
    ''' three start at 0 when the form is created, and nothing here resets them.
    ''' </summary>
    Private count As Integer
    ''' <summary>
    ''' Integer arithmetic in Visual Basic is overflow-checked by default, so incrementing past
    ''' Integer.MaxValue raises OverflowException rather than wrapping.
    ''' </summary>
    Private GroupCount As Integer
    Private GroupItemCount As Integer

End Class
