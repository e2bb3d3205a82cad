' Designer-side part of the PayChecks form: it declares the grid columns, a purge toolbar button,
' a public status string, the quarter to show, and the fonts and counters kept as fields for
' report printing, and disposes the designer component container with the form.
Imports System.Data.OleDb
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PayChecks
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal and only if the container was created;
        ' the base Dispose runs either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Medicare As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AEIC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButtonPurge As System.Windows.Forms.ToolStripButton

    Public Status As String
    Private QtrToShow As aQtr

#Region "Variables and Fonts for Report"

    Private TitleFont As Font
    Private HeaderFont As Font
    Private PrintFont As Font
    Private GroupFont As Font
    Dim count As Integer
    Dim GroupCount As Integer
    Dim GroupItemCount As Integer

#End Region

End Class
