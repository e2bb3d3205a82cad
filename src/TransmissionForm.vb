Imports System.Net
Imports System.IO 
Public Class TransmissionForm

    ''' <summary>
    ''' Which server call the form makes. Set it before the form is shown, because Load reads it to
    ''' decide whether to start at once, and DoWork and btnCancel_Click branch on it.
    ''' </summary>
    Friend Transmission As TransmissionType

    ''' <summary>
    ''' Starts the FreeTrialRegistration path, which Load leaves waiting for this button. It swaps
    ''' the info panel for the progress panel, starts the bouncing animation and runs the request
    ''' off the UI thread. RunWorkerAsync throws if a run is already busy, and that exception ends
    ''' in the MsgBox.
    ''' </summary>
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Try

            PanelInfo.Visible = False
            PanelConnecting.Visible = True
            lblMsg.Text = "Activating.."
            Timer1.Enabled = True
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns True only when a GET to a public site answers with status 200. Any exception falls
    ''' through to False. A non-200 status that does not throw also leaves the default False.
    ''' </summary>
    Public Shared Function InternetConnection() As Boolean
        Try
            ' yahoo check
            Dim myController As HttpWebRequest = DirectCast(WebRequest.Create("http://www.yahoo.com"), HttpWebRequest)
            Dim myObject As HttpWebResponse = DirectCast(myController.GetResponse(), HttpWebResponse)

            myController.Abort()
            If myObject.StatusCode = HttpStatusCode.OK Then
                InternetConnection = True
            End If
        Catch myException As Exception
            InternetConnection = False
        End Try
    End Function
    ''' <summary>
    ''' Makes the same free-trial request as DoWork, but it runs synchronously and returns the
    ''' answer instead of storing it in MyStat.InternalInfo.ServerAnswer.
    ''' </summary>
    Private Function FreetrialConnect() As String
        Try

            If Not InternetConnection() Then
                Return "No Internet Connection"
            End If
            Dim uriObject As System.Uri = New System.Uri("http://www.vendor.example/EzWagez/EzWagezNewUser.php?code=" & MyStat.InternalInfo.Code1)
            Dim _WebRequest As WebRequest = WebRequest.Create(uriObject)
            Dim _WebResponse As WebResponse = _WebRequest.GetResponse
            Dim _WebStream As Stream = _WebResponse.GetResponseStream
            Dim StreamReader As New StreamReader(_WebStream)
            Dim sResult As String = StreamReader.ReadToEnd
            ' The answer is the text between the two marker strings. For "xxhoonaABChoonak", the
            ' first marker is found at 3, so temp1 = 8; the second is found at 11; Mid(s, 8, 3)
            ' gives "ABC". If neither marker is present, temp1 = 5 and temp2 = 0, and the negative
            ' length makes Mid throw.
            Dim temp1 As Integer = InStr(1, sResult, "hoona") + 5
            Dim temp2 As Integer = InStr(1, sResult, "hoonak")
            Return Mid$(sResult, temp1, temp2 - temp1)
        Catch exp As WebException When TypeOf exp.Response Is HttpWebResponse
            ' Only a WebException that carries an HTTP response is handled here; it is copied to
            ' the clipboard. Any other exception leaves the function after the Finally block has
            ' hidden the progress panel.
            Clipboard.Clear()
            Clipboard.SetText(exp.Message)
            Return "Error Connecting"
        Finally
            PanelConnecting.Visible = False
        End Try
    End Function

    ''' <summary>
    ''' Email and UpgradeRegistration start their request as soon as the form loads, with a label
    ''' that matches the type. FreeTrialRegistration does nothing here and waits for btnContinue.
    ''' </summary>
    Private Sub TransmissionForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Select Case Transmission
                Case TransmissionType.Email, TransmissionType.UpgradeRegistration
                    If Transmission = TransmissionType.Email Then
                        lblMsg.Text = "Sending your Feedback.."
                    Else
                        lblMsg.Text = "Registering your Product.."
                    End If
                    PanelInfo.Visible = False
                    PanelConnecting.Visible = True
                    Timer1.Enabled = True
                    BackgroundWorker1.RunWorkerAsync()
                Case TransmissionType.FreeTrialRegistration
            End Select

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TrialForm_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        
    End Sub


    ''' <summary>
    ''' Shows the progress panel and animation on mouse-up. The request itself is started only by
    ''' the Click handler.
    ''' </summary>
    Private Sub btnContinue_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnContinue.MouseUp
        
        PanelInfo.Visible = False
        PanelConnecting.Visible = True
        Timer1.Enabled = True
    End Sub


    ''' <summary>
    ''' Restores the progress display after a failed run. TryAgain and Cancel are hidden while the
    ''' worker is busy, so neither can be clicked during a run. Left = 62 restarts the animation
    ''' inside its bounce range.
    ''' </summary>
    Private Sub btnTryAgain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTryAgain.Click
        Try

            lblConnect.Visible = True
            picConnect.Visible = True
            picConnect.Left = 62
            btnTryAgain.Visible = False
            btnCancel.Visible = False
            lblMsg.Text = "Connecting.."
            Timer1.Enabled = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
    End Sub


    ''' <summary>
    ''' Completion relabels Cancel as "Ok" only on a successful Email or Upgrade answer, so "Ok"
    ''' just closes the form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            If btnCancel.Text = "Ok" Then                'If open App is click then finish the FreeTrialRegistration
                Me.Close()
                Exit Sub
            End If

            Select Case Transmission
                ' For a free trial, Cancel ends the whole process rather than only this form.
                Case TransmissionType.FreeTrialRegistration
                    'terminate the App is Cancel is click
                    End
                Case TransmissionType.Email
                    Me.Close()
                Case TransmissionType.UpgradeRegistration
                    Me.Close()
            End Select


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on a worker thread and reports its result only through
    ''' MyStat.InternalInfo.ServerAnswer, which RunWorkerCompleted reads. Exceptions other than the
    ''' filtered WebException reach RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            If Not InternetConnection() Then

                MyStat.InternalInfo.ServerAnswer = "No Internet Connection"
                ' Leaves the Try with the no-connection text as the answer, which completion
                ' treats as a failure.
                Exit Try
            End If
            Select Case Transmission
                Case TransmissionType.FreeTrialRegistration                    ' Connecting for FreeTrial
                    Dim fullDirAddr As String = "http://www.vendor.example/ezwagez/EzWagezNewUser.php?code=" & MyStat.InternalInfo.Code1
                    Dim uriObject As System.Uri = New System.Uri(fullDirAddr)
                    Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create(uriObject)
                    Dim webResponse As System.Net.WebResponse = myRequest.GetResponse()
                    Dim webStream As System.IO.Stream = webResponse.GetResponseStream()
                    Dim streamReader As System.IO.StreamReader = New System.IO.StreamReader(webStream)
                    Dim sTransmission As String = streamReader.ReadToEnd()
                    streamReader.Close()
                    webResponse.Close()
                    ' Same marker extraction as FreetrialConnect. A missing marker throws here,
                    ' and that exception surfaces as e.Error.
                    Dim temp1 As Integer = InStr(1, sTransmission, "hoona") + 5
                    Dim temp2 As Integer = InStr(1, sTransmission, "hoonak")
                    MyStat.InternalInfo.ServerAnswer = Mid(sTransmission, temp1, temp2 - temp1)

                Case TransmissionType.Email

                    ' User-entered fields go through QueryValue so that characters such as & or
                    ' spaces cannot break the query string.
                    Dim fullDirAddr As String = "http://www.vendor.example/ApplicationFeedback.php?trialuser=(Business):" & QueryValue(curEmail.Business) & "&userid=(Employees):" & QueryValue(curEmail.Employees) & "&productid=" & mystat.internalinfo.PID & "&ups=None&email=" & QueryValue(curEmail.Email) & "&firstname=" & QueryValue(curEmail.Name) & "&lastname=&productname=" & ProductName & ProductVersion & "&comments=" & QueryValue(curEmail.Comments.Text)
                    Dim uriObject As System.Uri = New System.Uri(fullDirAddr)
                    Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create(uriObject)
                    Dim webResponse As System.Net.WebResponse = myRequest.GetResponse()
                    Dim webStream As System.IO.Stream = webResponse.GetResponseStream()
                    Dim streamReader As System.IO.StreamReader = New System.IO.StreamReader(webStream)
                    Dim sTransmission As String = streamReader.ReadToEnd()
                    streamReader.Close()
                    webResponse.Close()

                    ' Success is recognised only by a fixed phrase in the reply, which is turned
                    ' into the exact text the completion handler's Select Case matches.
                    If InStr(sTransmission, "Your E-mail has been successfully sent") > 0 Then
                        MyStat.InternalInfo.ServerAnswer = "Your Email has been sent"
                    Else
                        MyStat.InternalInfo.ServerAnswer = "An error occured while sending your Email"
                    End If
                Case TransmissionType.UpgradeRegistration

                    Dim fullDirAddr As String = "http://www.vendor.example/ezwagez/UpgradeComplete.php?productid=" & MyStat.InternalInfo.PID & "&productname=" & ProductName & "&code=" & MyStat.InternalInfo.Code1
                    Dim uriObject As System.Uri = New System.Uri(fullDirAddr)
                    Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create(uriObject)
                    Dim webResponse As System.Net.WebResponse = myRequest.GetResponse()
                    Dim webStream As System.IO.Stream = webResponse.GetResponseStream()
                    Dim streamReader As System.IO.StreamReader = New System.IO.StreamReader(webStream)
                    Dim sTransmission As String = streamReader.ReadToEnd()
                    streamReader.Close()
                    webResponse.Close()

                    ' The replacement text must stay identical to the matching Case in
                    ' RunWorkerCompleted, or a successful unlock would be shown as an error.
                    If InStr(sTransmission, "Product Unlocked Successfully") > 0 Then
                        MyStat.InternalInfo.ServerAnswer = "You have Succesfully Unlocked your Product."
                    Else : MyStat.InternalInfo.ServerAnswer = "An error occured while connecting."
                    End If
                Case Else
                    Exit Select
            End Select

        Catch exp As WebException When TypeOf exp.Response Is HttpWebResponse
            ' An HTTP error's message becomes the answer; completion then takes the Case Else
            ' branch.
            MyStat.InternalInfo.ServerAnswer = exp.Message
        End Try

    End Sub

    Private Shared Function QueryValue(ByVal value As String) As String
        ' Concatenating "" turns Nothing into an empty string, because EscapeDataString throws on
        ' a null argument.
        Return System.Uri.EscapeDataString(value & "")
    End Function

    ''' <summary>
    ''' Runs back on the UI thread after DoWork ends, so control updates are allowed here. A worker
    ''' exception overrides the stored answer with its message.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            Timer1.Enabled = False
            If e.Error IsNot Nothing Then
                MyStat.InternalInfo.ServerAnswer = e.Error.Message
            End If
            ' An answer that parses as a date counts as a successful trial registration. The form
            ' closes at once, without touching the clipboard or the buttons.
            If IsDate(MyStat.InternalInfo.ServerAnswer) Then
                Me.Close()
                Exit Sub
            End If
            'write the info in the clipboard

            If MyStat.InternalInfo.ServerAnswer <> "" Then
                ' Any non-empty answer, including error text, is left on the clipboard.
                Clipboard.Clear()
                Clipboard.SetText(MyStat.InternalInfo.ServerAnswer)
            End If
            lblMsg.Text = MyStat.InternalInfo.ServerAnswer
            Dim Answer As String = MyStat.InternalInfo.ServerAnswer
            Select Case Answer

                Case "Your Email has been sent"
                    btnTryAgain.Visible = False
                    btnCancel.Text = "Ok"
                    ' Centres Cancel between the two button positions. For example, 40 and 140
                    ' give 90. "/" yields a Double, which is converted back to Integer.
                    btnCancel.Left = (btnTryAgain.Left + btnCancel.Left) / 2
                    btnCancel.Top = picConnect.Top
                    btnCancel.Visible = True
                    lblConnect.Visible = False
                    picConnect.Visible = False
                Case "You have Succesfully Unlocked your Product."
                    ' Only this path changes the registration state.
                    MyStat.InternalInfo.STatus = Registration.Registered

                    btnTryAgain.Visible = False
                    btnCancel.Text = "Ok"
                    btnCancel.Left = (btnTryAgain.Left + btnCancel.Left) / 2
                    btnCancel.Top = picConnect.Top
                    btnCancel.Visible = True
                    lblConnect.Visible = False
                    picConnect.Visible = False
                Case Else
                    ' The label keeps the original message from the line above, but the shared
                    ' answer is reset to a generic error. Code that reads ServerAnswer later sees
                    ' only "Error Connecting".
                    MyStat.InternalInfo.ServerAnswer = "Error Connecting"
                    lblConnect.Visible = False
                    picConnect.Visible = False
                    btnTryAgain.Visible = True
                    btnCancel.Visible = True
            End Select


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Bounces picConnect by 10 pixels per tick, reversing at the bounds. Starting from 62, it
    ''' moves up to 122 (≥119 flips), then down to 42 (≤49 flips), so it travels between 42 and 122.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try
            ' Static, so the direction persists across ticks and across runs. 0 means moving
            ' right; 1 means moving left.
            Static i As Single
            If i = 0 Then
                picConnect.Left = picConnect.Left + 10

                If picConnect.Left >= 119 Then i = 1
            Else
                picConnect.Left = picConnect.Left - 10
                If picConnect.Left <= 49 Then i = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' No Handles clause is present, so these run only if they are wired up elsewhere with
    ''' AddHandler.
    ''' </summary>
    Private Sub lblUserAgreement_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblUserAgreement_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Arrow
    End Sub


End Class
