Imports System.Net
Imports TSSIFL.Utility

''' <summary>
''' Public procedures, these procedures could be called without using a 
''' Declarer variable.
''' </summary>
Module SelfService

    ''' <summary>
    ''' To check update and display the version information dialog. 
    ''' </summary>
    ''' <param name="silent">To determine the way of displaying the version info.
    ''' <list type="bullet">
    ''' <item>False - display "No update available" reminding (default).</item> 
    ''' <item>True - only display "New version found".</item> 
    ''' </list></param>
    Public Sub CheckLatestVer(Optional ByVal silent As Boolean = False)
        Dim verUrl As String = String.Empty

        Dim downloader As New WebClient

        Const CONNECT_ERR As String = "Cannot connect to MIBEVIK server to check the new version, please check the Internet connection and try again." & vbCrLf & vbCrLf & "Please note that if you get the Internet connection through a proxy server, you must set the proxy in Microsoft Internet Explorer."

        Try
            verUrl = downloader.DownloadString("http://mitedex.example/v/tadc.txt")
            ' A reply of 3 to 9 characters is treated as a version string; anything else counts as
            ' a failed connection.
            If verUrl.Length > 2 And verUrl.Length < 10 Then

                ' Exact text compare. Any other value in the accepted length range, higher or
                ' lower, is reported as a new version.
                If verUrl = "3.2" Then
                    If Not silent Then MsgBox("No available new version for upgrading.", MsgBoxStyle.Information)
                    Exit Sub
                Else
                    If MsgBox("New version found, please click <OK> to exit Time and Date Calculator, view the update and download the latest version, to abandon upgrading, please click <Cancel>.", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground) = MsgBoxResult.Ok Then
                        Shell("explorer ""http://mitedex.example/p/time-and-date-calculator/#update""", AppWinStyle.NormalFocus)
                        Shell("explorer ""http://MiteDex.example/f/time-and-date-calculator.zip""")

                        ' Quit only after both browser windows have been started.
                        Application.Exit()
                    End If
                    Exit Sub
                End If
            Else
                If Not silent Then MsgBox(CONNECT_ERR, MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            ' Any failure, network or otherwise, gives the same message; silent mode shows nothing
            ' at all.
            If Not silent Then MsgBox(CONNECT_ERR, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary> (TALMELIX) Verify the Product Key. </summary> 
    ''' <param name="key">        [in] The Product Key.</param> 
    ''' <param name="type">       [in,out] Return back the license type code.</param> 
    ''' <returns>Boolean value indicates whether passed the verification:
    ''' <list type="bullet"> 
    ''' <item>True - Passed.</item> 
    ''' <item>False - Failed.</item>
    ''' </list></returns>
    Public Function VerifyKey(ByVal key As String, ByRef type As String) As Boolean

        ' Covers a Nothing key (Trim raises) and a group that fails CInt. Both return False and
        ' leave type unchanged.
        On Error GoTo ErrPath

        ' Surrounding whitespace is accepted; only the trimmed text is checked.
        Dim trimedKey As String = key.Trim

        ' Layout: four-letter product code, dash at 4, two letter groups at 5 and 7, dash at 9,
        ' license code at 10, group at 12, dash at 14, groups at 15 and 17.
        Const SGL As Integer = 19 ' length of the key
        Dim VTi As String = String.Empty

        ' Check if the correct length of key.
        If trimedKey.Length = SGL Then
            ' Check the product code.
            If trimedKey.Substring(0, 4) <> "TADC" Then Exit Function
            '--- Identifier.
            If trimedKey.Substring(4, 1) <> "-" Then Exit Function
            ' Check if the value is between 0 and 59.
            VTi = Letter2Num(trimedKey.Substring(5, 2))
            If CInt(VTi) > 59 Or
               CInt(VTi) < 0 Then
                ' Exit Function returns the default False without setting type.
                Exit Function
            End If
            ' Check if the day is between 1 and 31.
            VTi = Letter2Num(trimedKey.Substring(7, 2))
            If CInt(VTi) > 31 Or
               CInt(VTi) < 1 Then
                Exit Function
            End If
            '--- Identifier.
            If trimedKey.Substring(9, 1) <> "-" Then Exit Function
            ' Check the license type code.
            VTi = trimedKey.Substring(10, 2)
            If Not General.InStrings(VTi, New String() {"SG", "PS", "HM", "TM", "EP"}) Then Exit Function
            ' Check if the value is between 0 and 59.
            VTi = Letter2Num(trimedKey.Substring(12, 2))
            If CInt(VTi) > 59 Or
               CInt(VTi) < 0 Then
                Exit Function
            End If
            '--- Identifier.
            If trimedKey.Substring(14, 1) <> "-" Then Exit Function
            ' Check if the month is between 1 and 12.
            VTi = Letter2Num(trimedKey.Substring(15, 2))
            If CInt(VTi) > 12 Or
               CInt(VTi) < 1 Then
                Exit Function
            End If
            ' Check if the hour is between 0 and 23.
            VTi = Letter2Num(trimedKey.Substring(17, 2))
            If CInt(VTi) > 23 Or
               CInt(VTi) < 0 Then
                Exit Function
            End If
        Else
            Exit Function
        End If

        ' All characters has been verified one-by-one, then return True value.
        type = trimedKey.Substring(10, 2)
        Return True

        ' If an out of bound error occurs, return False
ErrPath:
        Return False

    End Function

    ''' <summary> (TALMELIX) Transfer letters to numbers. </summary>
    Private Function Letter2Num(ByVal letters As String) As String
        ' Errors are suppressed only when startPath does not end with "Debug", so debug runs still
        ' stop on them.
        If Not Declarer.startPath Like "*Debug" Then On Error Resume Next

        Dim chars() As Char
        Dim outcome As String = String.Empty

        chars = letters.ToCharArray
        Dim ch As Char
        For Each ch In chars
            Select Case ch
                Case "W"c
                    outcome = outcome & "0"
                Case "S"c
                    outcome = outcome & "1"
                Case "X"c
                    outcome = outcome & "2"
                Case "L"c
                    outcome = outcome & "3"
                Case "H"c
                    outcome = outcome & "4"
                Case "F"c
                    outcome = outcome & "5"
                Case "D"c
                    outcome = outcome & "6"
                Case "K"c
                    outcome = outcome & "7"
                Case "Y"c
                    outcome = outcome & "8"
                Case "C"c
                    outcome = outcome & "9"
                Case Else
                    ' Any character outside the table appends non-numeric text. The caller's CInt
                    ' then raises, and On Error sends VerifyKey to ErrPath, so the key is
                    ' rejected.
                    outcome = outcome & "ERROR!"
            End Select
        Next

        Return outcome
    End Function


    ''' <summary> (TALMELIX) Display the license type. </summary>
    ''' <param name="inter">The Form which use the current procedure,
    ''' name in string indicates the Form controls:
    ''' <list type="bullet">
    ''' <item>"Main"</item>
    ''' <item>"About"</item>
    ''' </list></param>
    Public Sub DisplayLicense(ByVal inter As Form)
        If Not Declarer.startPath Like "*Debug" Then On Error Resume Next

        Dim vLicense As String = String.Empty

        Select Case Declarer.licenseType
            Case "SG" : vLicense = "Single License (1 PC)"
            Case "PS" : vLicense = "Personal License (3 PCs)"
            Case "HM" : vLicense = "Home License (10 PCs)"
            Case "TM" : vLicense = "Team License (100 PCs)"
            Case "EP" : vLicense = "Enterprise License (Unlimited PCs)"
            Case Else : vLicense = "Trial Version"
        End Select

        ' Display the license type in application title (Main form)
        ' or About Box license label.

        If inter.Name = "Main" Then
            ' This tests for a non-empty code, not a known one. An unrecognised code shows "Trial
            ' Version" without a day count.
            If Declarer.licenseType.Length > 0 Then
                Main.Text = "Time and Date Calculator - " & vLicense
            Else
                ' For example, usedDays = 12 shows 18 Day(s) Left.
                Main.Text = "Time and Date Calculator - 30 Days Trial Version, " & (30 - Declarer.usedDays).ToString & " Day(s) Left"
            End If
        Else
            About.lLicenseType.Text = vLicense
        End If
    End Sub

    ''' <summary> (TALMELIX) Calculate the difference between two dates. </summary>
    ''' <param name="calcType">Indicate the tool for calculation:
    ''' <list type="bullet">
    ''' <item>DT - Calculate date and time with specific quantity.</item> 
    ''' <item>CONV - Convert between different units.</item> 
    ''' <item>DIFF - Calculate difference between two dates.</item> 
    ''' <item>WEEK - Calculate the weekdays in given time period.</item> 
    ''' </list></param>
    Public Sub DTCalculate(ByVal calcType As String)
        ' The trial limit applies only when no license code is set. From day 30 on, every
        ' calculation is blocked.
        If Declarer.licenseType.Length < 1 Then
            If Declarer.usedDays >= 30 Then
                Const msg_exp As String = "Dear user:" & vbCrLf & vbCrLf & "You are currently using the 30 days trial version, and it has expired!" & vbCrLf & vbCrLf & "Do you want to purchase a license now?"
                ' Only Yes opens the purchase page; No and Cancel just return.
                If MsgBox(msg_exp, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, Nothing) = MsgBoxResult.Yes Then Shell("explorer ""http://mitedex.example/p/time-and-date-calculator/#purchase""", AppWinStyle.NormalFocus)
                Exit Sub
            End If
        End If

        With Main
            Select Case calcType
                Case "DT" ' Calculate the Date and Time with specific quantity.
                    Try
                        ' Add the selected quantity with given date and time.
                        Dim dtResult As Date = Format(.dtp1Date.Value, "yyyy/MM/dd") & " " & Format(.dtp1Time.Value, "HH:mm:ss")
                        Dim totalSeconds As Double
                        ' A year counts as 365.25 days and a month as 30.4375 days (365.25 / 12).
                        ' One year is 31,557,600 seconds and one month 2,629,800.
                        totalSeconds = (.nud1Y.Value * 365.25 * 24 * 3600) +
                          (.nud1Mo.Value * 30.4375 * 24 * 3600) +
                          (.nud1W.Value * 7 * 24 * 3600) +
                          (.nud1D.Value * 24 * 3600) +
                          (.nud1H.Value * 3600) +
                          (.nud1Mi.Value * 60) +
                          (.nud1S.Value)

                        ' Based on the choice of adding or minusting, display the result.
                        dtResult = dtResult.AddSeconds(IIf(.rb1Add.Checked, totalSeconds, -totalSeconds))
                        .tb1Result.Text = Format(dtResult, "Long Date") & " " & Format(dtResult, "Long Time")

                    Catch ex As Exception
                        MsgBox("The [Result Date & Time] is out of range.", vbExclamation)
                    End Try

                Case "CONV" ' Convert times between Years, Months, Weeks, Days, Hours, Minutes, Seconds.
                    Try
                        Dim totalSeconds As Double
                        totalSeconds = (.nud4Y.Value * 365.25 * 24 * 3600) +
                          (.nud4Mo.Value * 30.4375 * 24 * 3600) +
                          (.nud4W.Value * 3600 * 24 * 7) +
                          (.nud4D.Value * 3600 * 24) +
                          (.nud4H.Value * 3600) +
                          (.nud4Mi.Value * 60) +
                          (.nud4S.Value)

                        ' Convert from the total seconds.
                        .tb4Y.Text = Format(totalSeconds / 3600 / 24 / 365.25, "#,0.###")
                        .tb4Mo.Text = Format(totalSeconds / 3600 / 24 / 30.4375, "#,0.##")
                        .tb4W.Text = Format(totalSeconds / 3600 / 24 / 7, "#,0.#")
                        .tb4D.Text = Format(totalSeconds / 3600 / 24, "#,0.#")
                        .tb4H.Text = Format(totalSeconds / 3600, "#,0.#")
                        .tb4Mi.Text = Format(totalSeconds / 60, "#,0.#")
                        .tb4S.Text = Format(totalSeconds, "#,0")

                    Catch ex As Exception
                        MsgBox("The sources are out of range.", vbExclamation)
                    End Try

                Case "DIFF" ' Calculate difference between two given days.
                    Try
                        Dim dtFrom As Date = Format(.dtp2DateFrom.Value, "yyyy/MM/dd") & " " & Format(.dtp2TimeFrom.Value, "HH:mm:ss")
                        Dim dtTo As Date = Format(.dtp2DateTo.Value, "yyyy/MM/dd") & " " & Format(.dtp2TimeTo.Value, "HH:mm:ss")

                        ' Negative when To is earlier than From.
                        Dim totalSeconds As Long = DateDiff(DateInterval.Second, dtFrom, dtTo)

                        ' Convert from the total seconds.
                        .tb2Y.Text = Format(totalSeconds / 3600 / 24 / 365.25, "#,0.###")
                        .tb2Mo.Text = Format(totalSeconds / 3600 / 24 / 30.4375, "#,0.##")
                        .tb2W.Text = Format(totalSeconds / 3600 / 24 / 7, "#,0.#")
                        .tb2D.Text = Format(totalSeconds / 3600 / 24, "#,0.#")
                        .tb2H.Text = Format(totalSeconds / 3600, "#,0.#")
                        .tb2Mi.Text = Format(totalSeconds / 60, "#,0.#")
                        .tb2S.Text = Format(totalSeconds, "#,0")

                        Dim leftSeconds As Double
                        Dim tiYr As Long = Fix(totalSeconds / 3600 / 24 / 365.25)
                        ' 31557600 is 365.25 × 86400 and 2629800 below is 30.4375 × 86400, the
                        ' same average year and month as above. For example, 100,000 seconds gives
                        ' 1 Days 3 Hours 46 Minutes 40 Seconds.
                        leftSeconds = totalSeconds Mod 31557600
                        Dim tiMo As Long = Fix(leftSeconds / 3600 / 24 / 30.4375)
                        leftSeconds = leftSeconds Mod 2629800
                        Dim tiWk As Long = Fix(leftSeconds / 3600 / 24 / 7)
                        leftSeconds = leftSeconds Mod 604800
                        Dim tiDay As Long = Fix(leftSeconds / 3600 / 24)
                        leftSeconds = leftSeconds Mod 86400
                        Dim tiHr As Long = Fix(leftSeconds / 3600)
                        leftSeconds = leftSeconds Mod 3600
                        Dim tiMi As Long = Fix(leftSeconds / 60)
                        leftSeconds = leftSeconds Mod 60
                        ' The first line replaces the old text; the following lines append,
                        ' skipping zero parts.
                        .tb2Integ.Text = IIf(tiYr <> 0, tiYr & " Years", "").ToString
                        .tb2Integ.Text = .tb2Integ.Text & IIf(tiMo <> 0, " " & tiMo & " Months", "").ToString
                        .tb2Integ.Text = .tb2Integ.Text & IIf(tiWk <> 0, " " & tiWk & " Weeks", "").ToString
                        .tb2Integ.Text = .tb2Integ.Text & IIf(tiDay <> 0, " " & tiDay & " Days", "").ToString
                        .tb2Integ.Text = .tb2Integ.Text & IIf(tiHr <> 0, " " & tiHr & " Hours", "").ToString
                        .tb2Integ.Text = .tb2Integ.Text & IIf(tiMi <> 0, " " & tiMi & " Minutes", "").ToString
                        .tb2Integ.Text = .tb2Integ.Text & IIf(leftSeconds <> 0, " " & leftSeconds & " Seconds", "").ToString

                        ' Exit Sub leaves DTCalculate entirely, which is fine because nothing
                        ' follows the Select.
                        If totalSeconds = 0 Then
                            .tb2Integ.Text = "No Difference"
                            Exit Sub
                        ElseIf totalSeconds < 1 Then
                            ' Mod keeps the dividend's sign, so every part of a negative total is
                            ' negative. Strip their minus signs and put a single one in front.
                            ' totalSeconds is a Long, so below 1 here means negative.
                            .tb2Integ.Text = "-" & .tb2Integ.Text.Replace("-", "")
                        End If

                    Catch ex As Exception
                        MsgBox("The [From/To] time is out of range.", vbExclamation)
                    End Try


                Case "WEEK" ' Calculate how many of each day (Sunday ~ Saturday) is in the selected date period.
                    Try
                        Dim staSun, staMon, staTue, staWed, staThu, staFri, staSat As Long

                        ' Reset the displayed statistic.
                        .tb3Sun.Text = "0"
                        .tb3Mon.Text = "0"
                        .tb3Tues.Text = "0"
                        .tb3Wed.Text = "0"
                        .tb3Thur.Text = "0"
                        .tb3Fri.Text = "0"
                        .tb3Sat.Text = "0"
                        .tb3Weekdays.Text = "0"
                        .tb3Weekends.Text = "0"

                        ' Reset the From/To selection based on the time difference.
                        Dim traFrom, traTo As Date

                        ' Swap if needed so the loop always walks forward.
                        If DateDiff(DateInterval.Day, .dtp3From.Value.Date, .dtp3To.Value.Date) >= 0 Then
                            traFrom = .dtp3From.Value
                            traTo = .dtp3To.Value
                        Else
                            traTo = .dtp3From.Value
                            traFrom = .dtp3To.Value
                        End If

                        ' Calculate the day in between selected dates.
                        Do
                            Select Case traFrom.DayOfWeek
                                Case DayOfWeek.Sunday : staSun += 1
                                Case DayOfWeek.Monday : staMon += 1
                                Case DayOfWeek.Tuesday : staTue += 1
                                Case DayOfWeek.Wednesday : staWed += 1
                                Case DayOfWeek.Thursday : staThu += 1
                                Case DayOfWeek.Friday : staFri += 1
                                Case DayOfWeek.Saturday : staSat += 1
                            End Select
                            ' One pass per day, so time grows with the span. Stepping past the
                            ' last valid Date raises and is reported below.
                            traFrom = traFrom.AddDays(1)
                        Loop While traFrom.Date <= traTo.Date

                        ' Display results.
                        .tb3Sun.Text = Format(staSun, "#,0")
                        .tb3Mon.Text = Format(staMon, "#,0")
                        .tb3Tues.Text = Format(staTue, "#,0")
                        .tb3Wed.Text = Format(staWed, "#,0")
                        .tb3Thur.Text = Format(staThu, "#,0")
                        .tb3Fri.Text = Format(staFri, "#,0")
                        .tb3Sat.Text = Format(staSat, "#,0")

                        ' Weekends are Sunday plus Saturday; weekdays are the other five.
                        .tb3Weekends.Text = Format(staSun + staSat, "#,0")
                        .tb3Weekdays.Text = Format(staMon + staTue + staWed + staThu + staFri, "#,0")

                    Catch ex As Exception
                        MsgBox("The [From/To] date is out of range.", vbExclamation)
                    End Try

            End Select
        End With

    End Sub

End Module
