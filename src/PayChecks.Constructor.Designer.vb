Partial Class PayChecks
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents lblEmpTotals As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCoMedicare As System.Windows.Forms.Label
    Friend WithEvents lblCoSS As System.Windows.Forms.Label
    Friend WithEvents lblCoFed As System.Windows.Forms.Label
    Friend WithEvents lblCoGross As System.Windows.Forms.Label
    Friend WithEvents lblCoOvertimeHours As System.Windows.Forms.Label
    Friend WithEvents lblCoHours As System.Windows.Forms.Label
    Friend WithEvents ListViewAll As System.Windows.Forms.ListView
    Friend WithEvents GrossAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents PeriodEnding As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckPaidDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents NetAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTips As System.Windows.Forms.Label
    Friend WithEvents TipsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblAEIC As System.Windows.Forms.Label
    Friend WithEvents AEICTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AEICBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AEICTableAdapter As EzWagez.EzWagezDataSetTableAdapters.AEICTableAdapter
    Friend WithEvents TabAllEmployees As System.Windows.Forms.TabPage
    Friend WithEvents lblYTDAEIC As System.Windows.Forms.Label
    Friend WithEvents lstBoxEmployees As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripButton941 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tips As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabSUTA As System.Windows.Forms.TabPage
    Friend WithEvents ListViewSummary As System.Windows.Forms.ListView
    Friend WithEvents SSN As System.Windows.Forms.ColumnHeader
    Friend WithEvents LastName As System.Windows.Forms.ColumnHeader
    Friend WithEvents MI As System.Windows.Forms.ColumnHeader
    Friend WithEvents FirstName As System.Windows.Forms.ColumnHeader
    Friend WithEvents GrossWages As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblGrossWages As System.Windows.Forms.Label
    Friend WithEvents lblTaxableWages As System.Windows.Forms.Label
    Friend WithEvents lblInExcessOfSutaCap As System.Windows.Forms.Label
    Private WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblcoAEIC As System.Windows.Forms.Label
    Public Sub New()
        InitializeComponent()
        Text = "Paychecks"
    End Sub
    Friend WithEvents GroupEarnings As System.Windows.Forms.GroupBox
    Friend WithEvents GroupHours As System.Windows.Forms.GroupBox
    Friend WithEvents GroupTaxes As System.Windows.Forms.GroupBox
    Friend WithEvents GroupHoursView As System.Windows.Forms.GroupBox
    Friend WithEvents GroupEarningsView As System.Windows.Forms.GroupBox
    Friend WithEvents GroupTaxesView As System.Windows.Forms.GroupBox
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Forms941BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Forms941TableAdapter As EzWagez.EzWagezDataSetTableAdapters.Forms941TableAdapter
    Friend WithEvents ToolStripButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBoxNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents TextBoxCheckNo As System.Windows.Forms.TextBox
    Friend WithEvents lblCheckNo As System.Windows.Forms.Label
    Friend WithEvents CheckNumber As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripPrintPreview As System.Windows.Forms.ToolStrip
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolStripButtonPrtScr As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents CheckNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverTimeHours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fed As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
