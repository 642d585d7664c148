' Event handlers for a time and date calculator form with five panels, p1 to p5, stacked in one
' place; the module radio buttons decide which panel shows. Changes to the spinners and date
' pickers call DTCalculate with a mode string ("DT", "CONV", "DIFF", "WEEK") that selects which
' panel's figures are recomputed. Panel 5 keeps a day count, a second count and a date in step,
' and the shared _calculating flag stops each update from re-entering the other handlers. Menu
' items open web pages, accept a license key or open dialogs. Every handler except the
' add/subtract one turns on On Error Resume Next unless startPath ends in "Debug".
Partial Class Main
    Inherits System.Windows.Forms.Form

    Private Sub NUD1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud1Y.ValueChanged, nud1Mo.ValueChanged, nud1W.ValueChanged, nud1D.ValueChanged, nud1H.ValueChanged, nud1Mi.ValueChanged, nud1S.ValueChanged
        ' Like "*Debug" matches any startPath ending in "Debug"; for any other path, run-time
        ' errors are skipped and the handler carries on with the next statement.
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' Any of panel 1's seven duration spinners recalculates in "DT" mode, the same mode its
        ' date pickers and add option use.
        DTCalculate("DT")
    End Sub

    Private Sub NUD4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud4Y.ValueChanged, nud4Mo.ValueChanged, nud4W.ValueChanged, nud4D.ValueChanged, nud4H.ValueChanged, nud4Mi.ValueChanged, nud4S.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' Panel 4's spinners recalculate in "CONV" mode.
        DTCalculate("CONV")
    End Sub

    Private Sub bReset_Click(sender As System.Object, e As System.EventArgs) Handles b4Y.Click, b4Mo.Click, b4W.Click, b4D.Click, b4H.Click, b4Mi.Click, b4S.Click, b1Y.Click, b1Mo.Click, b1W.Click, b1D.Click, b1H.Click, b1Mi.Click, b1S.Click
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' The buttons are told apart by Name, so a renamed button matches no case and does
        ' nothing. Setting a spinner to 0 raises its ValueChanged, which recalculates through the
        ' handlers above; a spinner already at 0 raises nothing.
        Select Case DirectCast(sender, Control).Name
            Case "b1Y"
                nud1Y.Value = 0
            Case "b1Mo"
                nud1Mo.Value = 0
            Case "b1W"
                nud1W.Value = 0
            Case "b1D"
                nud1D.Value = 0
            Case "b1H"
                nud1H.Value = 0
            Case "b1Mi"
                nud1Mi.Value = 0
            Case "b1S"
                nud1S.Value = 0
            Case "b4Y"
                nud4Y.Value = 0
            Case "b4Mo"
                nud4Mo.Value = 0
            Case "b4W"
                nud4W.Value = 0
            Case "b4D"
                nud4D.Value = 0
            Case "b4H"
                nud4H.Value = 0
            Case "b4Mi"
                nud4Mi.Value = 0
            Case "b4S"
                nud4S.Value = 0
        End Select
    End Sub

    Private Sub DTP1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp1Date.ValueChanged, dtp1Time.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        DTCalculate("DT")
    End Sub

    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' All panels sit 9 pixels below pModules, and only one is visible at a time; the client
        ' size is the visible panel plus 9 pixels on each side (18 in width) and 9 below.
        p1.Location = New Point(9, pModules.Top + pModules.Height + 9)
        p2.Location = p1.Location
        p3.Location = p1.Location
        p4.Location = p1.Location
        p5.Location = p1.Location
        p2.Visible = False
        p3.Visible = False
        p4.Visible = False
        p5.Visible = False
        p1.Visible = True
        Me.ClientSize = New Size(p1.Width + 18, p1.Top + p1.Height + 9)
        DisplayLicense(Me)
        ' Panel 1 is the panel shown at load, so its result is calculated here.
        DTCalculate("DT")
    End Sub

    Private Sub rbAdd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb1Add.CheckedChanged
        On Error Resume Next
        ' Switching between adding and subtracting recomputes panel 1's result.
        DTCalculate("DT")
    End Sub

    Private Sub rbModules_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rb4.CheckedChanged, rb3.CheckedChanged, rb2.CheckedChanged, rb1.CheckedChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' Every panel is hidden before the chosen one is shown. CheckedChanged fires for both the
        ' button being cleared and the one being set, but the outcome depends only on which is
        ' checked now, so running twice gives the same layout.
        p1.Visible = False 'hide p1
        p2.Visible = False 'hide p2
        p3.Visible = False 'hide p3
        p5.Visible = False
        p4.Visible = False
        If rb2.Checked = True Then
            p2.Visible = True
            Me.ClientSize = New Size(p2.Width + 18, p2.Top + p2.Height + 9)
            ' Panels 2, 3 and 4 are calculated on showing only while their output box is still
            ' empty; after that, their own control handlers keep them current.
            If tb2Integ.Text.Length < 1 Then DTCalculate("DIFF")
        ElseIf rb1.Checked = True Then
            p1.Visible = True
            Me.ClientSize = New Size(p1.Width + 18, p1.Top + p1.Height + 9)
        ElseIf rb3.Checked = True Then
            p3.Visible = True 'show p3
            Me.ClientSize = New Size(p3.Width + 18, p3.Top + p3.Height + 9)
            If tb3Weekdays.Text.Length < 1 Then DTCalculate("WEEK")
        ElseIf rb5.Checked Then
            p5.Visible = True
            Me.ClientSize = New Size(p5.Width + 18, p5.Top + p5.Height + 9)
            ' Panel 5 is filled from dtp5 only while its day count is 0. With an empty licenseType
            ' and usedDays at 30 or more, it is left unfilled.
            If nud5D.Value = 0 Then
                If licenseType.Length < 1 Then
                    If usedDays >= 30 Then Exit Sub
                End If
                ' The flag makes the nud5D and nud5S handlers return at once, so these two
                ' assignments don't rewrite each other.
                _calculating = True
                ' Whole days since 1 January 1970 times 86,400 give the seconds; for example, 2
                ' January 1970 gives 1 day and 86,400 seconds.
                nud5D.Value = DateDiff(DateInterval.Day, New Date(1970, 1, 1), dtp5.Value)
                nud5S.Value = nud5D.Value * 24 * 3600
                _calculating = False
            End If
        ElseIf rb4.Checked = True Then
            p4.Visible = True 'show p4
            Me.ClientSize = New Size(p4.Width + 18, p4.Top + p4.Height + 9)
            If tb4Y.Text.Length < 1 Then DTCalculate("CONV")
        End If
    End Sub

    Private Sub TextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2Y.GotFocus, tb2Mo.GotFocus, tb2W.GotFocus, tb2D.GotFocus, tb2H.GotFocus, tb2Mi.GotFocus, tb2S.GotFocus, tb2Integ.GotFocus, tb1Result.GotFocus, tb4Y.GotFocus, tb4Mo.GotFocus, tb4W.GotFocus, tb4D.GotFocus, tb4H.GotFocus, tb4Mi.GotFocus, tb4S.GotFocus, tb3Weekdays.GotFocus, tb3Sun.GotFocus, tb3Mon.GotFocus, tb3Tues.GotFocus, tb3Wed.GotFocus, tb3Thur.GotFocus, tb3Fri.GotFocus, tb3Sat.GotFocus, tb3Weekends.GotFocus
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' Selecting the whole text on focus lets a value be copied or typed over in one step.
        DirectCast(sender, TextBox).SelectAll()
    End Sub

    Private Sub DTP2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp2DateFrom.ValueChanged, dtp2DateTo.ValueChanged, dtp2TimeFrom.ValueChanged, dtp2TimeTo.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        DTCalculate("DIFF")
    End Sub

    Private Sub DTP3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp3From.ValueChanged, dtp3To.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        DTCalculate("WEEK")
    End Sub

    Private Sub nud5D_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud5D.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' Same license check as on panel 5: with an empty licenseType and usedDays at 30 or more,
        ' nothing is synchronised.
        If licenseType.Length < 1 Then
            If usedDays >= 30 Then Exit Sub
        End If
        ' Re-entry guard: the assignments below raise ValueChanged on the other two panel 5
        ' controls, and those handlers return here at once instead of feeding values back.
        If _calculating Then Exit Sub
        _calculating = True
        ' For example, 2 days gives 172,800 seconds and sets dtp5 to 3 January 1970.
        nud5S.Value = nud5D.Value * 24 * 3600
        dtp5.Value = New Date(1970, 1, 1).AddDays(nud5D.Value)
        _calculating = False
    End Sub

    Private Sub nud5S_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud5S.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        If licenseType.Length < 1 Then
            If usedDays >= 30 Then Exit Sub
        End If
        If _calculating Then Exit Sub
        _calculating = True
        ' Seconds divided by 86,400 give days; for example, 129,600 seconds is 1.5 days. The date
        ' gets the exact seconds added, giving 2 January 1970 at 12:00.
        nud5D.Value = nud5S.Value / 3600 / 24
        dtp5.Value = New Date(1970, 1, 1).AddSeconds(nud5S.Value)
        _calculating = False
    End Sub

    Private Sub dtp5_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtp5.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        If licenseType.Length < 1 Then
            If usedDays >= 30 Then Exit Sub
        End If
        If _calculating Then Exit Sub
        _calculating = True
        ' DateDiff counts day boundaries crossed, so dtp5's time of day is dropped, and the
        ' seconds are then rebuilt from whole days.
        nud5D.Value = DateDiff(DateInterval.Day, New Date(1970, 1, 1), dtp5.Value)
        nud5S.Value = nud5D.Value * 24 * 3600
        _calculating = False
    End Sub

    Private Sub bCopy_Click(sender As System.Object, e As System.EventArgs) Handles b1Copy.Click, b2Copy.Click
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' The clipboard is cleared first. If the chosen result box is empty, SetText raises an
        ' error; outside a "Debug" path that error is skipped and the clipboard stays empty.
        Clipboard.Clear()
        Select Case DirectCast(sender, Control).Name
            Case "b1Copy"
                Clipboard.SetText(tb1Result.Text)
            Case "b2Copy"
                Clipboard.SetText(tb2Integ.Text)
        End Select
    End Sub

    Private Sub bLicense_Click(sender As System.Object, e As System.EventArgs) Handles bLicense.Click
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' The menu opens at the button's bottom-right corner, since the offsets are the button's
        ' own width and height.
        cmsLicense.Show(bLicense, bLicense.Width, bLicense.Height)
    End Sub

    Private Sub bHelp_Click(sender As System.Object, e As System.EventArgs) Handles bHelp.Click
        If Not startPath Like "*Debug" Then On Error Resume Next
        cmsHelp.Show(bHelp, bHelp.Width, bHelp.Height)
    End Sub

    Private Sub tsmi_Click(sender As System.Object, e As System.EventArgs) Handles tsmiLBuy.Click, tsmiLInput.Click, tsmiLRetrieve.Click, tsmiHHelp.Click, tsmiHSupport.Click, tsmiHHome.Click, tsmiHLatest.Click, tsmiHRecommend.Click, tsmiHFB.Click, tsmiHTwitter.Click, tsmiHGP.Click, tsmiHAbout.Click
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' Items that open a page set its address; the page opens after the Select.
        Dim url As String = String.Empty
        ' Senders are menu items, not Controls, so they are cast to ToolStripItem to read their
        ' Name.
        Select Case DirectCast(sender, ToolStripItem).Name
            Case "tsmiLBuy" : url = "http://mitedex.example/p/time-and-date-calculator/#purchase"
            Case "tsmiLInput"
                Dim key As String = InputBox("Please input the license key:", "Input License Key")
                ' Cancel gives an empty answer, which changes nothing.
                If key.Length < 1 Then Exit Sub
                ' The key is saved with SaveSetting, which stores it in the current user's
                ' registry settings, only when VerifyKey accepts it. The license display is then
                ' refreshed.
                If VerifyKey(key, licenseType) Then
                    SaveSetting("Time and Date Calculator", "License", "Key", key)
                    DisplayLicense(Me)
                    MsgBox("Thank you, the license key has been accepted.", MsgBoxStyle.Information)
                Else
                    MsgBox("The license key is not valid, please check it and try again.", MsgBoxStyle.Exclamation)
                End If
            Case "tsmiLRetrieve" : url = "http://mitedex.example/p/time-and-date-calculator/#retrieve"
            Case "tsmiHHelp" : url = "http://mitedex.example/p/time-and-date-calculator/#help"
            Case "tsmiHSupport" : url = "http://mitedex.example/p/time-and-date-calculator/#support"
            Case "tsmiHRecommend" : url = "http://mitedex.example/p/time-and-date-calculator/#recommend"
            Case "tsmiHHome" : url = "http://mitedex.example/"
            Case "tsmiHFB" : url = "http://mitedex.example/facebook"
            Case "tsmiHTwitter" : url = "http://mitedex.example/twitter"
            Case "tsmiHGP" : url = "http://mitedex.example/googleplus"
            ' These last two items run their action directly and leave url empty.
            Case "tsmiHLatest" : CheckLatestVer()
            Case "tsmiHAbout" : About.ShowDialog()
        End Select
        ' The address is passed to explorer in quotes, which opens it with the default handler;
        ' items that set no address skip this.
        If url.Length > 0 Then Shell("explorer """ & url & """", AppWinStyle.NormalFocus)
    End Sub
End Class
