''' <summary>
''' A modal dialog that lets the user pick one year from those present in the Wages table. Load
''' fills the table, then walks every row and adds each distinct curYear value to the list box once.
''' OK parses the selected item into SelectedYear. Having nothing selected counts as Cancel.
''' </summary>
Public Class DialogYears
    Public SelectedYear As Integer
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            If ListBoxYears.SelectedItem Is Nothing Then
                MyBase.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Else
                ' The item's text is converted with CInt. A non-numeric value throws, and the
                ' catch below keeps the dialog open.
                SelectedYear = CInt(Me.ListBoxYears.SelectedItem.ToString)
                MyBase.DialogResult = System.Windows.Forms.DialogResult.OK
            End If
            MyBase.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
     End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        MyBase.DialogResult = System.Windows.Forms.DialogResult.Cancel
        MyBase.Close()
    End Sub

    Private Sub DialogYears_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.WagesTableAdapter.Fill(Me.EzWagezDataSet.Wages)
            ' MoveNext runs in both branches, so each of the Count rows is visited once.
            ' FindString returns -1 when no listed item starts with this year. For example, rows
            ' 2022, 2022 and 2023 give two list items.
            For I As Integer = 0 To WagesBindingSource.Count - 1
                If Me.ListBoxYears.FindString(CStr(Me.WagesBindingSource.Current("curYear"))) > -1 Then
                    WagesBindingSource.MoveNext()
                Else
                    Me.ListBoxYears.Items.Add(Me.WagesBindingSource.Current("curYear"))
                    WagesBindingSource.MoveNext()
                End If
            Next
            ' Find gives the index of the first row whose CurYear equals Tag. That makes it the
            ' binding source's current row.
            WagesBindingSource.Position = WagesBindingSource.Find("CurYear", MyBase.Tag)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub WagesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits pending control edits and EndEdit pushes them into the table. Only then
        ' can Update write the changed rows back.
        Me.Validate()
        Me.WagesBindingSource.EndEdit()
        Me.WagesTableAdapter.Update(Me.EzWagezDataSet.Wages)
    End Sub
End Class
