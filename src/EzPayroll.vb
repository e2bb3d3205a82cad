' Hosts the payroll program's other forms as maximized MDI children and routes menu and toolbar
' commands to them. On load it fills the tax-code table and creates the shared MyStat status
' object. It then sets MyStat's registration state and updates the status bar from it before
' opening Main. The shared Tables and Main forms carry state between handlers through their Tag
' values: "Modified" on the tax grid drives the save prompt on exit, and "Current" or "Former" on
' the employee grid drives the Paychecks warning.
Imports System.Windows.Forms
Imports System.Resources
Public Class EzPayroll
    Private m_ChildFormNumber As Integer = 0

    ''' <summary>
    ''' Sizes the form to this window, makes it an MDI child and shows it maximized. Forms from
    ''' My.Forms are the same instance each time, so calling this again for Main or Upgrade reuses
    ''' that open form. Any failure is only reported in a message box.
    ''' </summary>
    Friend Sub ShowForm(ByRef FormToShow As Form)
        Try
            With FormToShow
                .Width = Me.Width
                .Height = Me.Height
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .Show()
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub
    ''' <summary>
    ''' Iterates the MdiChildren array, which is a snapshot, so closing a child during the loop does
    ''' not disturb the iteration.
    ''' </summary>
    Private Sub CloseAllWindows()
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next

    End Sub
    Private Sub EzPayroll_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' Also runs when Application.Exit is called from the Exit menu, so that path gets the same
    ''' save prompt. A Cancel answer sets e.Cancel and keeps the program open; the installation-file
    ''' check below still runs in that case.
    ''' </summary>
    Private Sub EzPayroll_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Tables is the shared default instance, so its grid Tag still holds "Modified" after
            ' the Tables dialog has closed.
            If Tables.DetailGridView.Tag = "Modified" Then
                Select Case MsgBox("Would you like to save your changes before exiting?", _
                              MsgBoxStyle.Question Or MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore, "You Have Made Changes")

                    Case MsgBoxResult.Yes
                        Tables.SaveTableData()

                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If

            ' If the installation directory still exists, the user is told, and then the
            ' unins000.exe inside it is passed to CallProcess.
            If System.IO.Directory.Exists(InstallationFile) Then
                MsgBox("The EzWagez Initial Installation File is no longer" & vbCrLf & "needed and may now be removed. Please Press" & vbCrLf & "'Yes' when prompted next..", MsgBoxStyle.Information, "Initial Installation File")
                CallProcess(InstallationFile & "\unins000.exe")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CloseAllWindows()

    End Sub
    ''' <summary>
    ''' Holds the most recent KeyUp codes as concatenated decimal strings, trimmed to the last 20
    ''' characters.
    ''' </summary>
    Dim KeyBuffer As String
    Private Sub EzPayroll_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            ' CStr on a Keys value gives its numeric code, so each key adds two or three digits to
            ' the buffer.
            KeyBuffer = KeyBuffer & CStr(e.KeyCode)
            If Len(KeyBuffer) > 20 Then
                KeyBuffer = Microsoft.VisualBasic.Right(KeyBuffer, 20)
            End If
            ' When the last 20 characters match this fixed sequence, the Administrator dialog
            ' opens modally.
            If KeyBuffer = "74737165827979784950" Then
                Dim x As New Administrator
                x.ShowDialog()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Validate ends control edits, EndEdit commits the binding source's pending row, and only then
    ''' does Update write TaxCodes to the database; skipping either earlier step can leave the edit
    ''' unsaved.
    ''' </summary>
    Private Sub TaxCodesBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Me.Validate()
            Me.TaxCodesBindingSource.EndEdit()
            Me.TaxCodesTableAdapter.Update(Me.EzWagezDataSet.TaxCodes)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads MyStat, so it must run after MyStat has been created and given its status. A status
    ''' value outside these three cases leaves the label and menus unchanged.
    ''' </summary>
    Public Sub ShowFormStatus()
        Try
            Select Case MyStat.InternalInfo.STatus
                Case Registration.Expired
                    ToolStripStatusLabel.Text = "Your Trial Period has Expired Please Upgrade"
                    ' Disabling the whole tool strip removes toolbar access to the forms once the
                    ' trial has expired.
                    ToolStrip.Enabled = False

                Case Registration.FreeTrial
                    ToolStripStatusLabel.Text = "Free Trial"

                Case Registration.Registered
                    ToolStripStatusLabel.Text = "Ready"
                    ToolStripMenuItemUpgrade.Visible = False

            End Select

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TaxTableImport()
        Dim OpenCount As Integer
        Dim ChildForm As Form
        Dim FileToOpen As Object
        Dim FileName As String
        Try
            ' Counts the open MDI children; the user is only asked before they are closed when
            ' there is at least one.
            For Each ChildForm In Me.MdiChildren
                OpenCount = OpenCount + 1
            Next
            If OpenCount > 0 Then

                If MsgBox("All currently opened forms must be closed" & vbCrLf & _
                       "before importing the tax tables." & vbCrLf & "Do you wish to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Tax Table Import") = MsgBoxResult.No Then Exit Sub
                For Each ChildForm In Me.MdiChildren
                    ChildForm.Close()
                Next
            End If
            With OpenFileDialog1
                ' Clearing FileName first means a cancelled dialog leaves it empty, which ends the
                ' import silently below.
                .FileName = ""
                .Title = "Import Tax Tables From.."
                .Filter = "Database|*.mdb"
                .ShowDialog()
            End With
            FileName = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
            ' Only a file named db.mdb is accepted. It is copied into the startup folder,
            ' replacing any earlier copy, before the Import dialog runs.
            If FileName = "db.mdb" Then
                FileToOpen = OpenFileDialog1.FileName
                System.IO.File.Copy(FileToOpen, Application.StartupPath & "\" _
                           & System.IO.Path.GetFileName(OpenFileDialog1.FileName), True)
                Dim myImport As New Import
                myImport.ShowDialog()
            Else
                If FileName = "" Then Exit Sub
                MsgBox(FileName & " is not a Tax Table Import File", MsgBoxStyle.Information, "Please Try Again")
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub EzPayroll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TaxCodesTableAdapter.Fill(Me.EzWagezDataSet.TaxCodes)
        Try
            Me.TaxCodesTableAdapter.Fill(Me.EzWagezDataSet.TaxCodes)
            ' MyStat is created here, so anything that reads it, such as ShowFormStatus, must come
            ' after this point.
            MyStat = New SystemStatus
            MyStat.GetSystemInfo()
            ' An empty TaxCodes table leads to BuildPID; otherwise the stored registration status
            ' is read. Either way, ShowFormStatus then shows the result.
            If Me.TaxCodesBindingSource.Count = 0 Then
                MyStat.BuildPID()
            Else
                MyStat.GetRegistrationStatus()
            End If
            ShowFormStatus()
            ShowForm(My.Forms.Main)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ModifyTaxTablesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModifyTaxTablesToolStripMenuItem.Click
        Try
            ' The shared Tables form keeps its "Modified" mark after it closes, for the save
            ' prompt on exit.
            Dim moTabs As Tables = My.Forms.Tables
            ' Hides the main window while the modal Tables dialog is open and shows it again when
            ' the dialog returns.
            Me.Visible = False
            moTabs.ShowDialog()
            Me.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ImportTaxTablesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportTaxTablesToolStripMenuItem.Click
        TaxTableImport()
    End Sub

    Private Sub ToolStripButtonMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonMain.Click
        ShowForm(My.Forms.Main)

    End Sub


    Private Sub ToolStripButtonPaychecks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPaychecks.Click
        Try
            ' Counts the rows that pass the current employee filter. With none, a four-second
            ' tooltip is shown on Main's navigator instead of opening Paychecks.
            If Main.EmployeesBindingSource.Count = 0 Then
                With Main
                    .ToolTip1.Tag = Main.EmployeesBindingNavigator.Name
                    ' The grid Tag is set by the Current/Former menu handlers. Any Tag other than
                    ' "Current" is treated as the former-employees view.
                    If .EmployeesDataGridView.Tag = "Current" Then
                        .ToolTip1.ToolTipTitle = "You Must Add an Employee"
                        .ToolTip1.Show("before opening the Paychecks form", .EmployeesBindingNavigator, 4000)
                    Else
                        .ToolTip1.ToolTipTitle = "You Have No Former Employees"
                        .ToolTip1.Show("to view Paychecks for", .EmployeesBindingNavigator, 4000)
                    End If
                End With
            Else


                Dim moPayChecks As New PayChecks
                moPayChecks.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItemMaintenance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemMaintenance.Click

    End Sub

    Private Sub ToolStripMenuItemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemExit.Click
        Application.Exit()
    End Sub

    Private Sub ToolStripMenuItemAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAbout.Click
        Dim moAbout As New About
        moAbout.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItemFeedback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemFeedback.Click
        Dim moFeedback As New Feedback
        moFeedback.ShowDialog()

    End Sub

    Private Sub ToolStripMenuItemHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemHelp.Click
        Try

            ' The Help, Home and Upgrade commands all open the shared Upgrade form. Only the
            ' caption and the Tag set here differ between them.
            My.Forms.Upgrade.Text = "EzWagez Home Page"

            My.Forms.Upgrade.Tag = "Help"
            ShowForm(My.Forms.Upgrade)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItemTaxTables_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemTaxTables.Click

    End Sub

    Private Sub ToolStripMenuItemUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemUpgrade.Click
        Try
            If MessageBox.Show("Do you already have your Unlock Key?", "Upgrade EzWagez", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The entered key is stored in MyStat before KWorks is called, because KWorks is
                ' called with no arguments.
                MyStat.InternalInfo.UK = Trim(InputBox("Please Enter your Unlock Key:"))
                If Trim(MyStat.InternalInfo.UK) = "" Then Exit Sub
                ' With a valid key, the system information is refreshed, the upgrade-registration
                ' transmission runs, and then ShowFormStatus updates the status bar and Upgrade
                ' menu item.
                If MyStat.KWorks() = True Then
                    MyStat.GetSystemInfo()

                    Dim moTransfer As New TransmissionForm
                    moTransfer.Transmission = TransmissionType.UpgradeRegistration
                    moTransfer.ShowDialog()
                    ShowFormStatus()
                Else
                    MsgBox("We are sorry but you have entered an invalid Unlock Key." & vbCrLf & _
                    " Please try again. You may also use the Feedback and" & vbCrLf & "Questions menu to contact customer support for assistance.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "The Unlock Key you Entered was not Valid!")
                End If

                Exit Sub
            Else

                ' Answering No closes every MDI child and opens the Upgrade form in "Upgrade"
                ' mode.
                CloseAllWindows()
                My.Forms.Upgrade.Tag = "Upgrade"
                ShowForm(My.Forms.Upgrade)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TaxTablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxTablesToolStripMenuItem.Click


    End Sub

    Private Sub ModifyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripMenuItem.Click
        ' Unlike the Modify Tax Tables item, this opens the shared Tables dialog without hiding
        ' the main window.
        Dim moTabs As Tables = My.Forms.Tables
        moTabs.ShowDialog()

    End Sub

    Private Sub ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportToolStripMenuItem.Click
        TaxTableImport()
    End Sub

    Private Sub CurrentEmployeesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentEmployeesToolStripMenuItem.Click
        Try
            ' Bold marks the current-employee view and italic the former-employee view. The new
            ' font is built from the grid's existing font, so the family and size stay the same.
            Dim NewStyle As New Font(Main.EmployeesDataGridView.DefaultCellStyle.Font, FontStyle.Bold)
            Main.EmployeesDataGridView.DefaultCellStyle.Font = NewStyle
            Main.EmployeesDataGridView.Tag = "Current"
            ' Filters the bound employees to Status 'Active'. The Former view uses the complement,
            ' Status<>'Active', so together the two views cover every row, except any whose Status
            ' is null.
            SetFilter(Main.EmployeesBindingSource, "Status='Active'")
            ' Only the opposite menu item is unchecked here, which keeps the two views mutually
            ' exclusive.
            FormerEmployeesToolStripMenuItem.Checked = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FormerEmployeesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormerEmployeesToolStripMenuItem.Click
        Try
            Dim newstyle As New Font(Main.EmployeesDataGridView.DefaultCellStyle.Font, FontStyle.Italic)
            Main.EmployeesDataGridView.Tag = "Former"
            Main.EmployeesDataGridView.DefaultCellStyle.Font = newstyle
            SetFilter(Main.EmployeesBindingSource, "Status<>'Active'")
            CurrentEmployeesToolStripMenuItem.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub HomePageToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomePageToolStripMenuItem.Click
        My.Forms.Upgrade.Text = "Belvirio Software Home Page"
        My.Forms.Upgrade.Tag = "Home"
        ShowForm(My.Forms.Upgrade)
    End Sub
End Class
