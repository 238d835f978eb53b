<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCheckPrint
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblPayee As System.Windows.Forms.Label
    Friend WithEvents ContextMenuForm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowEmplNameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents lblCheckAmt As System.Windows.Forms.Label
    Friend WithEvents lblCheckDate As System.Windows.Forms.Label
    Friend WithEvents ShowNetAmountMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowWrittenAmtMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowCheckDateMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents lblGrossAmt As System.Windows.Forms.Label
    Friend WithEvents lblGross As System.Windows.Forms.Label
    Friend WithEvents lblFed As System.Windows.Forms.Label
    Friend WithEvents lblFedTax As System.Windows.Forms.Label
    Friend WithEvents lblSS As System.Windows.Forms.Label
    Friend WithEvents lblSSTax As System.Windows.Forms.Label
    Friend WithEvents lblMedi As System.Windows.Forms.Label
    Friend WithEvents lblMediTax As System.Windows.Forms.Label
    Friend WithEvents lblTips As System.Windows.Forms.Label
    Friend WithEvents lblTipAmt As System.Windows.Forms.Label
    Friend WithEvents lblYTDTips As System.Windows.Forms.Label
    Friend WithEvents lblYTDTipAmt As System.Windows.Forms.Label
    Friend WithEvents lblYTDMedi As System.Windows.Forms.Label
    Friend WithEvents lblYTDMediTax As System.Windows.Forms.Label
    Friend WithEvents lblYTDSS As System.Windows.Forms.Label
    Friend WithEvents lblYTDSSTax As System.Windows.Forms.Label
    Friend WithEvents lblYTDFed As System.Windows.Forms.Label
    Friend WithEvents lblYTDFedTax As System.Windows.Forms.Label
    Friend WithEvents lblYTDGross As System.Windows.Forms.Label
    Friend WithEvents lblYTDGrossAmt As System.Windows.Forms.Label
    Friend WithEvents lblPreTax1 As System.Windows.Forms.Label
    Friend WithEvents lblPreTax1Amt As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents VertLoc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HorizLoc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowHideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPreTax2 As System.Windows.Forms.Label
    Friend WithEvents lblPreTax2Amt As System.Windows.Forms.Label
    Friend WithEvents lblPreTax3 As System.Windows.Forms.Label
    Friend WithEvents lblPreTax3Amt As System.Windows.Forms.Label
    Friend WithEvents lblPreTax4 As System.Windows.Forms.Label
    Friend WithEvents lblPreTax4Amt As System.Windows.Forms.Label
    Friend WithEvents lblDed4 As System.Windows.Forms.Label
    Friend WithEvents lblDed4Amt As System.Windows.Forms.Label
    Friend WithEvents lblDed3 As System.Windows.Forms.Label
    Friend WithEvents lblDed3Amt As System.Windows.Forms.Label
    Friend WithEvents lblDed2 As System.Windows.Forms.Label
    Friend WithEvents lblDed2Amt As System.Windows.Forms.Label
    Friend WithEvents lblDed1 As System.Windows.Forms.Label
    Friend WithEvents lblDed1Amt As System.Windows.Forms.Label
    Friend WithEvents lblYTDDed4 As System.Windows.Forms.Label
    Friend WithEvents lblYTDDed4Amt As System.Windows.Forms.Label
    Friend WithEvents lblYTDDed3 As System.Windows.Forms.Label
    Friend WithEvents lblYTDDed3Amt As System.Windows.Forms.Label
    Friend WithEvents lblYTDDed2 As System.Windows.Forms.Label
    Friend WithEvents lblYTDDed2Amt As System.Windows.Forms.Label
    Friend WithEvents lblYTDDed1 As System.Windows.Forms.Label
    Friend WithEvents lblYTDDed1Amt As System.Windows.Forms.Label
    Friend WithEvents lblYTDPreTax4 As System.Windows.Forms.Label
    Friend WithEvents lblYTDPreTax4Amt As System.Windows.Forms.Label
    Friend WithEvents lblYTDPreTax3 As System.Windows.Forms.Label
    Friend WithEvents lblYTDPreTax3Amt As System.Windows.Forms.Label
    Friend WithEvents lblYTDPreTax2 As System.Windows.Forms.Label
    Friend WithEvents lblYTDPreTax2Amt As System.Windows.Forms.Label
    Friend WithEvents lblYTDPreTax1 As System.Windows.Forms.Label
    Friend WithEvents lblYTDPreTax1Amt As System.Windows.Forms.Label
    Friend WithEvents lblAEIC As System.Windows.Forms.Label
    Friend WithEvents lblAEICAmt As System.Windows.Forms.Label
    Friend WithEvents lblYTDAEIC As System.Windows.Forms.Label
    Friend WithEvents lblYTDAEICAmt As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents LordeTraDataSet As Global.LordeTra.LordeTraDataSet
    Friend WithEvents CheckPrintSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckPrintSettingsTableAdapter As Global.LordeTra.LordeTraDataSetTableAdapters.CheckPrintSettingsTableAdapter
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblStateTax As System.Windows.Forms.Label
    Friend WithEvents lblYTDState As System.Windows.Forms.Label
    Friend WithEvents lblYTDStateTax As System.Windows.Forms.Label
    Friend WithEvents lblCurrent As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuRename As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblWordAmount As System.Windows.Forms.Label
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents lblCompanyAddr1 As System.Windows.Forms.Label
    Friend WithEvents lblCompanyAddr2 As System.Windows.Forms.Label

#End Region

    Dim Dragging As Boolean
    Dim CurEmp, CurWages As Object
    Dim SelectedControl As Control
    Dim cursorOffset As Point
    Dim curControl As Windows.Forms.Control
    Dim YTDFig As YTDFigures

End Class
