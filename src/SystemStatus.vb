Imports System.Management
Imports System.IO

''' <summary>
''' Ties a stored license record to this Windows installation. GetSystemInfo must run first, because
''' Encypher and Decypher take their shift from WindowsCreationTime.
''' </summary>
Public Class SystemStatus
    Private MyWMI As New WMI
    Public InternalInfo As New Internal
    ''' <summary>
    ''' Shared state for GetSystemInfo, GetRegistrationStatus, KWorks and BuildPID. InternalInfo is
    ''' a field, so assigning its members changes the stored structure directly.
    ''' </summary>
    Public Structure Internal
        Public WindowsCreationTime As String
        Public Manufacturer As String
        Public OSVersion As String
        Public Code1 As String
        Public PID As String
        Public UK As String
        Friend STatus As Registration
        Public ServerAnswer As String
        Public DateStarted As String
    End Structure
    ''' <summary>
    ''' Decodes the TaxCodes column of the current row and checks it piece by piece, stripping each
    ''' recognised part: manufacturer, OS version, creation time, the one-digit status, the
    ''' 9-character PID (checked against the FED column) and finally a date. Any failed check sets
    ''' Expired and exits without saving. Otherwise the status is re-evaluated and the record is
    ''' re-encoded and written back.
    ''' </summary>
    Friend Sub GetRegistrationStatus()

        Dim MySource As New BindingSource
        MySource = EzPayroll.TaxCodesBindingSource

        ' Decypher shifts by the creation-time seconds, so the row only decodes correctly on the
        ' machine whose Windows directory produced it.
        InternalInfo.Code1 = Decypher(MySource.Current("TaxCodes"))

        ' Checking if computer has been initialized

        If InStr(InternalInfo.Code1, InternalInfo.Manufacturer) > 0 Then

            ' Replace removes every occurrence of the text, not just the first one.
            InternalInfo.Code1 = Replace(InternalInfo.Code1, InternalInfo.Manufacturer, "")

        Else

            InternalInfo.STatus = Registration.Expired
            Exit Sub

        End If
        If InStr(InternalInfo.Code1, InternalInfo.OSVersion) > 0 Then

            InternalInfo.Code1 = Replace(InternalInfo.Code1, InternalInfo.OSVersion, "")

        Else

            InternalInfo.STatus = Registration.Expired
            Exit Sub

        End If

        If InStr(InternalInfo.Code1, InternalInfo.WindowsCreationTime) > 0 Then

            InternalInfo.Code1 = Replace(InternalInfo.Code1, InternalInfo.WindowsCreationTime, "")

        Else

            InternalInfo.STatus = Registration.Expired
            Exit Sub

        End If

        ' Computer is Registered, checking Status

        Dim CurrentState As Registration


        ' The status is the first remaining character, parsed as a digit. A non-digit here makes
        ' CInt throw.
        CurrentState = CInt(Left(InternalInfo.Code1, 1))

        If CurrentState = Registration.Expired Then

            InternalInfo.STatus = Registration.Expired
            Exit Sub

        Else

            InternalInfo.STatus = CurrentState
            ' Drops the status digit: "2E…" becomes "E…", so the PID now starts the string.
            InternalInfo.Code1 = Right(InternalInfo.Code1, InternalInfo.Code1.Length - 1)

        End If


        ' Check PID

        InternalInfo.PID = Left(InternalInfo.Code1, 9)

        ' FED holds the encoded PID alone, as written by BuildPID, so both copies must agree.
        If InternalInfo.PID <> Decypher(MySource.Current("FED")) Then

            InternalInfo.STatus = Registration.Expired
            Exit Sub
        Else
            InternalInfo.Code1 = Replace(InternalInfo.Code1, InternalInfo.PID, "")
        End If

        ' Check to see if date is good

        If Not IsDate(InternalInfo.Code1) Then


            InternalInfo.STatus = Registration.Expired
            Exit Sub
        Else
            ' Everything after the PID must parse as a date. It is kept as the trial start date
            ' and then removed, leaving Code1 empty.
            InternalInfo.DateStarted = InternalInfo.Code1
            InternalInfo.Code1 = Replace(InternalInfo.Code1, InternalInfo.DateStarted, "")
        End If

        ' Check is rest of the file is good

        If InternalInfo.Code1.Length = 0 Then
            ' A trial start date in the future, or a Windows-directory last-access time in the
            ' future, ends the trial at once. Otherwise the trial lasts up to 30 days: starting 10
            ' days ago gives 10, which stays FreeTrial, while 31 gives Expired.
            If InternalInfo.STatus = Registration.FreeTrial Then
                If DateDiff(DateInterval.Day, CDate(InternalInfo.DateStarted), Now) < 0 Then

                    InternalInfo.STatus = Registration.Expired
                    Exit Sub
                ElseIf DateDiff(DateInterval.Day, IO.Directory.GetLastAccessTime(MyWMI.WindowsDirectory.ToString), Now) < 0 Then

                    InternalInfo.STatus = Registration.Expired
                    Exit Sub

                ElseIf DateDiff(DateInterval.Day, CDate(InternalInfo.DateStarted), Now) <= 30 Then
                    InternalInfo.STatus = Registration.FreeTrial
                Else

                    InternalInfo.STatus = Registration.Expired
                End If

            ElseIf InternalInfo.STatus = Registration.Registered Then

                ' A Registered status survives only if the UK key matches the PID.
                If KWorks() Then

                    InternalInfo.STatus = Registration.Registered

                Else
                    InternalInfo.STatus = Registration.Expired


                End If
            End If
        Else
            InternalInfo.STatus = Registration.Expired

        End If

        '   End of Checking
        '   Setting up New ID

        MySource.Current("TaxCodes") = Encypher(InternalInfo.Manufacturer & InternalInfo.OSVersion & InternalInfo.WindowsCreationTime) & _
                        Encypher(CInt(InternalInfo.STatus)) & Encypher(InternalInfo.PID) & Encypher(InternalInfo.DateStarted)

        ' Because Encypher works character by character, encoding the pieces separately and
        ' concatenating them produces the same layout that Decypher split above.
        MySource.EndEdit()
        EzPayroll.TaxCodesTableAdapter.Update(EzPayroll.EzWagezDataSet.TaxCodes)

    End Sub
    ''' <summary>
    ''' Reads machine identity through WMI and stores the encoded identity prefix in Code1, which
    ''' BuildPID later uses to start a new record.
    ''' </summary>
    Public Sub GetSystemInfo()


        ' The Date becomes a String here; Encypher parses it back with CDate to get the seconds.
        InternalInfo.WindowsCreationTime = Directory.GetCreationTime(MyWMI.WindowsDirectory.ToString)
        InternalInfo.Manufacturer = MyWMI.Manufacturer
        InternalInfo.OSVersion = MyWMI.OSVersion
        InternalInfo.Code1 = Encypher(InternalInfo.Manufacturer & InternalInfo.OSVersion & InternalInfo.WindowsCreationTime)


    End Sub
    ''' <summary>
    ''' Characters 2–5 of the PID select rows by their letter key. Digits 6–9 offset into those rows
    ''' at positions 1+d6, 2+d7, 3+d8 and 4+d9, at most 13 within the 24-character rows. The picked
    ''' characters must equal characters 2, 4, 6 and 8 of UK. A character at positions 2–5 that is
    ''' not in A–Z makes Collection.Item throw.
    ''' </summary>
    Public Function KWorks() As Boolean

        ' KWorks takes a PID and does a sliding conversion
        ' of its characters, then checks if the UK key
        ' looks like the result

        ' Collection is used to do the conversion PID -> UK

        Dim KeySet As New Collection

        With KeySet
            .Add("343554102502667641451473", "A")
            .Add("716630313702414464067766", "B")
            .Add("456751165102064523267275", "C")
            .Add("442062377540065701355731", "D")
            .Add("346757225602074202652335", "E")
            .Add("530421345543420505170355", "F")
            .Add("522101357235705323476177", "G")
            .Add("070526237375554301166573", "H")
            .Add("401630064064012743106044", "I")
            .Add("513264470760040164262720", "J")
            .Add("434014603113023663507500", "K")
            .Add("152021536040425015017353", "L")
            .Add("215654522641444433333246", "M")
            .Add("632651145534304072147262", "N")
            .Add("220604227350701156165275", "O")
            .Add("171246366544476505645776", "P")
            .Add("104747047635123354425176", "Q")
            .Add("214520361021623267444735", "R")
            .Add("263100276425772055066014", "S")
            .Add("130337176445435273340171", "T")
            .Add("131671153315274476504637", "U")
            .Add("007240545704657555550160", "V")
            .Add("020731141170263061511265", "W")
            .Add("575365025344564514161130", "X")
            .Add("217372156536534343036731", "Y")
            .Add("113277435141422334175204", "Z")
        End With

        If Not IsNumeric(InternalInfo.UK) Then Return False
        Dim IN_PID As String = InternalInfo.PID

        Dim CorrectWord(3) As String

        ' The digit returned by Mid is converted to a number implicitly. For example, d6 = "3"
        ' picks position 4 of the row.
        CorrectWord(0) = Mid(CStr(KeySet.Item(Mid(IN_PID, 2, 1))), 1 + (Mid(IN_PID, 6, 1)), 1)
        CorrectWord(1) = Mid(CStr(KeySet.Item(Mid(IN_PID, 3, 1))), 2 + (Mid(IN_PID, 7, 1)), 1)
        CorrectWord(2) = Mid(CStr(KeySet.Item(Mid(IN_PID, 4, 1))), 3 + (Mid(IN_PID, 8, 1)), 1)
        CorrectWord(3) = Mid(CStr(KeySet.Item(Mid(IN_PID, 5, 1))), 4 + (Mid(IN_PID, 9, 1)), 1)

        If CorrectWord(0) = Mid(InternalInfo.UK, 2, 1) And _
           CorrectWord(1) = Mid(InternalInfo.UK, 4, 1) And _
           CorrectWord(2) = Mid(InternalInfo.UK, 6, 1) And _
           CorrectWord(3) = Mid(InternalInfo.UK, 8, 1) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Shows the transmission dialog, then requires ServerAnswer (read through MyStat) to be a
    ''' date. If it is not, a message is shown and End terminates the whole application. On success,
    ''' it creates a new FreeTrial record whose start date is that server date.
    ''' </summary>
    Public Sub BuildPID()
        Dim TransmitForm As New TransmissionForm
        Dim KeyDate As Date = Format(Now, "MM/dd/yyyy")
        TransmitForm.ShowDialog()

        If Not IsDate(MyStat.InternalInfo.ServerAnswer) Then

            MsgBox("There was an error during the activation process" & vbNewLine & _
                   "Please contact BelvirioSoftware for assistance", MsgBoxStyle.Critical, MyStat.InternalInfo.ServerAnswer)

            End
        End If

        Dim RegStat As Registration
        Dim KeysTable As New BindingSource

        ' MyStat's PID is set before encoding so that later checks can compare against the plain
        ' value.
        Dim NewKey As String = CreateNewPID()
        MyStat.InternalInfo.PID = NewKey
        NewKey = Encypher(NewKey)

        KeysTable = EzPayroll.TaxCodesBindingSource

        RegStat = Registration.FreeTrial

        ' The new row's TaxCodes value follows the order GetRegistrationStatus parses: identity,
        ' status, PID, date. Code1 must already hold the encoded identity from GetSystemInfo.
        KeysTable.AddNew()

        KeysTable.Current("TaxCodes") = InternalInfo.Code1 & Encypher(CInt(RegStat)) & NewKey & _
                    Encypher(MyStat.InternalInfo.ServerAnswer)

        KeysTable.Current("FED") = NewKey
        ' EIC is filled with random letters; no code here reads it.
        KeysTable.Current("EIC") = Encypher(RandomString(9))


        KeysTable.EndEdit()
        EzPayroll.TaxCodesTableAdapter.Update(EzPayroll.EzWagezDataSet.TaxCodes)

    End Sub
    ''' <summary>
    ''' Produces 9 characters: "E", four letters (RandomString(3) yields four), three digits and
    ''' "1". This matches the Left(…, 9) in GetRegistrationStatus, and positions 2–5 are letters as
    ''' KWorks needs.
    ''' </summary>
    Private Function CreateNewPID() As String
        Dim Pid As String = "E"
        Pid &= RandomString(3)
        Pid &= RandomDigits(3)

        Pid &= "1"
        CreateNewPID = Pid
    End Function


    ''' <summary>
    ''' The loop runs 0 To intLen inclusive, so it returns intLen+1 characters. 26*NextDouble()+65
    ''' truncates to 65–90, which is A–Z.
    ''' </summary>
    Public Function RandomString(ByVal intLen As Integer) As String

        Dim objRandom As New System.Random()
        Dim strVal As String
        RandomString = ""
        For intX = 0 To intLen
            strVal = Chr(Int(26 * objRandom.NextDouble() + 65))
            RandomString = RandomString & strVal
        Next intX
    End Function
    ''' <summary>
    ''' Rnd is in [0,1), and CInt rounds, so the result covers 0 through MaxNumber inclusive. For
    ''' example, 8.6 becomes 9.
    ''' </summary>
    Private Function RandomNumber(ByVal MaxNumber As Integer) As Integer

        ' Initialize the random-number generator.
        Randomize()

        ' Generate random value between 0 and MaxNumber
        RandomNumber = CInt(CSng(MaxNumber) * Rnd())
    End Function
    ''' <summary>
    ''' Appends values until the length reaches NumberOfDigits. Uncoded, each value 0–9 adds one
    ''' digit. Coded, it adds Chr(0)–Chr(9) instead.
    ''' </summary>
    Public Function RandomDigits(ByVal NumberOfDigits As Integer, Optional ByVal Coded As Boolean = False) As String

        Dim intResult As String
        Dim strRdmString As String = ""
        Try
            While Len(strRdmString) < NumberOfDigits
                intResult = RandomNumber(9)
                If Coded Then
                    strRdmString = strRdmString & Chr(intResult)
                Else
                    strRdmString = strRdmString & intResult
                End If
            End While
        Catch ex As Exception
            MsgBox("RandomDigits: " & ex.ToString)

        End Try
        RandomDigits = strRdmString
    End Function


    ''' <summary>
    ''' Raises each character code by the seconds (0–59) of the Windows directory creation time.
    ''' With 17 seconds, "A" (65) becomes Chr(82), "R".
    ''' </summary>
    Public Function Encypher(ByVal StringToEncypher As String) As String

        Dim intSecond As Integer = CInt(Format(CDate(InternalInfo.WindowsCreationTime), "ss"))
        Dim NewChar As Integer
        Encypher = ""
        For i = 1 To StringToEncypher.Length
            NewChar = Asc(Mid(StringToEncypher, i, 1)) + intSecond
            Encypher = Encypher & Chr(NewChar)
        Next
    End Function
    ''' <summary>
    ''' Reverses Encypher by subtracting the same seconds value, so both must see the same
    ''' WindowsCreationTime.
    ''' </summary>
    Public Function Decypher(ByVal StringToDecypher As String) As String

        Dim intSecond As Integer = CInt(Format(CDate(InternalInfo.WindowsCreationTime), "ss"))
        Dim NewChar As Integer
        Decypher = ""
        For i = 1 To StringToDecypher.Length
            NewChar = Asc(Mid(StringToDecypher, i, 1)) - intSecond
            Decypher = Decypher & Chr(NewChar)
        Next
    End Function

End Class
