' Runs a step-by-step feedback wizard that collects a name, an email address typed twice, an
' optional business type, an optional employee count and a comment, then hands off to a
' transmission dialog. The Seq field holds the current step. GoNext validates the visible input,
' stores it on curEmail, preloads the next step's box and advances Seq. GoBack moves one step back
' and reloads stored values. curEmail is created in Load, and both navigation methods read and
' write it, so Load must run before either is called.
Option Explicit On
Option Strict On

Public Class Feedback
    ''' <summary>
    ''' Steps in wizard order; GoNext and GoBack move Seq one member forward or back along this
    ''' order.
    ''' </summary>
    Enum EmailSequence
        Name
        Email
        VerifyEmail
        Business
        Employees
        Comments
    End Enum
    ''' <summary>
    ''' Starts at Name, so the first Next stores the name.
    ''' </summary>
    Dim Seq As EmailSequence = EmailSequence.Name

    Private Sub Feedback_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    Private Sub Feedback_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A fresh object on every load, so reopening the form starts with empty stored values.
        curEmail = New anEmail
    End Sub

    ''' <summary>
    ''' Paints through CreateGraphics rather than the paint event's Graphics, and disposes both the
    ''' Graphics and the brush it creates.
    ''' </summary>
    Private Sub DrawGradient(ByVal color1 As Color, ByVal color2 As Color, ByVal mode As System.Drawing.Drawing2D.LinearGradientMode)
        Dim rec As New RectangleF(0, 0, Me.Width(), Me.Height())
        Dim brush As New Drawing2D.LinearGradientBrush(rec, color1, color2, mode)
        Dim g As Graphics = Me.CreateGraphics()
        g.FillRectangle(brush, rec)
        g.Dispose()
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Every repaint also moves focus to whichever input box is visible, so focus follows the
    ''' switch between boxes at the Comments step.
    ''' </summary>
    Private Sub Feedback_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        DrawGradient(Color.White, Color.OldLace, Drawing2D.LinearGradientMode.Vertical)
        If TextBoxInput.Visible = True Then
            TextBoxInput.Focus()
        ElseIf TextBoxComments.Visible = True Then
            TextBoxComments.Focus()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        GoNext()
    End Sub

    Private Sub GoNext()
        Try
            Select Case Seq
                Case EmailSequence.Name
                    ' An empty name shows the tooltip and leaves Seq unchanged, so the step
                    ' repeats.
                    If (TextBoxInput.TextLength = 0) Then
                        ToolTip1.Show("A Name is Required", TextBoxInput)
                    Else
                        curEmail.Name = TextBoxInput.Text
                        ' Preloads any stored email, so going back and forward again keeps earlier
                        ' input.
                        TextBoxInput.Text = curEmail.Email
                        TabPage1.Text = "Your Email Address"
                        Seq = EmailSequence.Email
                        TextBoxInput.Focus()
                    End If
                Case EmailSequence.Email
                    ' Only checks for non-empty text containing "@": "a@" passes, "abc" fails.
                    If (TextBoxInput.TextLength = 0) Or (InStr(TextBoxInput.Text, "@") = 0) Then
                        ToolTip1.Show("A valid Email Address is Required", TextBoxInput)
                    Else
                        curEmail.Email = TextBoxInput.Text
                        ' Clears the box so the address has to be retyped for verification.
                        TextBoxInput.Text = ""
                        TabPage1.Text = "Please Verify Your Email Address"
                        Seq = EmailSequence.VerifyEmail
                        TextBoxInput.Focus()
                    End If
                Case EmailSequence.VerifyEmail
                    ' The retyped text must equal the stored address under <>; on a mismatch the
                    ' step stays at VerifyEmail.
                    If (TextBoxInput.Text <> curEmail.Email) Then
                        ToolTip1.Show("Email Addresses don't Match", TextBoxInput)
                    Else
                        TextBoxInput.Text = curEmail.Business
                        TabPage1.Text = "Your Type of Business (not required) "
                        Seq = EmailSequence.Business
                        TextBoxInput.Focus()
                    End If
                Case EmailSequence.Business
                    If (TextBoxInput.TextLength = 0) Then
                        ' Optional step: an empty box stores "None", so stepping back later shows
                        ' "None" rather than a blank box.
                        curEmail.Business = "None"
                    Else
                        curEmail.Business = TextBoxInput.Text
                    End If
                    TabPage1.Text = "Number of Employees (not required) "
                    TextBoxInput.Text = curEmail.Employees
                    Seq = EmailSequence.Employees
                    TextBoxInput.Focus()
                Case EmailSequence.Employees
                    If (TextBoxInput.TextLength = 0) Then
                        ' Same as the business step, with the default "None Provided".
                        curEmail.Employees = "None Provided"
                    Else
                        curEmail.Employees = TextBoxInput.Text
                    End If
                    TabPage1.Text = "Your Comments/Questions "
                    Seq = EmailSequence.Comments
                    ' Swaps the single-line box for the comments box, which the Paint handler then
                    ' focuses.
                    TextBoxInput.Visible = False
                    TextBoxComments.Visible = True
                Case EmailSequence.Comments
                    ' A throwaway TextBox holds the comment with CrLf pairs and spaces removed.
                    ' For example, two spaces and a line break reduce to length 0, so comments
                    ' made only of those characters are rejected.
                    curEmail.Comments = New TextBox
                    curEmail.Comments.Text = TextBoxComments.Text
                    curEmail.Comments.Text = Replace(curEmail.Comments.Text, ControlChars.CrLf, "")
                    curEmail.Comments.Text = Replace(curEmail.Comments.Text, " ", "")
                    If (curEmail.Comments.TextLength = 0) Then
                        ToolTip1.Show("Please Type your Comments/Questions", TextBoxComments)
                    Else
                        ' On success, Comments is replaced by the form's own box, so the
                        ' unstripped text is what is kept.
                        curEmail.Comments = TextBoxComments
                        TabPage1.Text = "Transmitting.."
                        Dim MyTransMission As New TransmissionForm
                        MyTransMission.Transmission = TransmissionType.Email
                        ' ShowDialog blocks until the transmission form closes; it is disposed
                        ' straight after.
                        MyTransMission.ShowDialog()
                        MyTransMission.Dispose()
                        ' The form closes only on this exact answer; any other answer leaves the
                        ' wizard on the Comments step so Next can be pressed again.
                        If MyStat.InternalInfo.ServerAnswer = "Your Email has been sent" Then
                            Me.Close()
                        End If
                    End If

            End Select
        Catch exp As Exception
            ' Any exception is shown in a message box, and Seq keeps whatever value it had when
            ' the throw happened.
            MsgBox(exp.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Has no Name case, so Back on the first step does nothing.
    ''' </summary>
    Private Sub GoBack()
        Try
            Select Case Seq
                Case EmailSequence.Email
                    Seq = EmailSequence.Name
                    TabPage1.Text = "Please Enter Your Name"
                    TextBoxInput.Text = curEmail.Name
                    TextBoxInput.Focus()
                Case EmailSequence.VerifyEmail
                    Seq = EmailSequence.Email
                    TabPage1.Text = "Your Email Address"
                    TextBoxInput.Text = curEmail.Email
                    TextBoxInput.Focus()
                Case EmailSequence.Business
                    Seq = EmailSequence.VerifyEmail
                    TabPage1.Text = "Please Verify Your Email Address"
                    ' Prefills the verify box with the stored email, so an immediate Next passes
                    ' the match check.
                    TextBoxInput.Text = curEmail.Email
                    TextBoxInput.Focus()
                Case EmailSequence.Employees
                    Seq = EmailSequence.Business
                    TabPage1.Text = "Your Type of Business (not required) "
                    TextBoxInput.Text = curEmail.Business
                    TextBoxInput.Focus()
                Case EmailSequence.Comments
                    Seq = EmailSequence.Employees
                    TabPage1.Text = "Number of Employees (not required) "
                    ' Restores the single-line box hidden when GoNext reached Comments.
                    TextBoxComments.Visible = False
                    TextBoxInput.Visible = True
                    TextBoxInput.Text = curEmail.Employees
                    TextBoxInput.Focus()
            End Select
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub

    Private Sub TextBoxInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxInput.KeyPress
        ' Any keystroke dismisses a pending validation tooltip.
        If ToolTip1.Active Then
            ToolTip1.Hide(TextBoxInput)
        End If
        ' Enter acts as Next; setting Handled keeps the carriage return out of the box.
        If (e.KeyChar = ChrW(Keys.Return)) Then
            e.Handled = True
            GoNext()
        End If
    End Sub

    Private Sub ToolTip1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolTip1.Disposed
        ' Returns focus to the form when the tooltip component is disposed.
        Me.Focus()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        GoBack()
    End Sub

    ''' <summary>
    ''' Enter is not mapped to Next here, so line breaks can be typed into comments.
    ''' </summary>
    Private Sub TextBoxComments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxComments.KeyPress
        If ToolTip1.Active Then
            ToolTip1.Hide(TextBoxComments)
        End If
    End Sub
End Class
