<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's default Main form as a user would and reads its result boxes. The tests
''' share that one form, so they run one after another.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' The program's default instance: every test object gets this same form, so inputs left by one
    ''' test carry into the next.
    ''' </summary>
    Private ReadOnly form As Main = My.MyProject.Forms.Main

    Public Sub New()
        ' Fixes the expected text to English day names and comma thousands separators.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        If Not form.Visible Then form.Show()
    End Sub

    <Fact>
    Public Sub DateAndTimeAddsAndSubtracts()
        form.rb1.Checked = True
        form.rb1Add.Checked = True
        form.dtp1Date.Value = #1/31/2026#
        form.dtp1Time.Value = #1/31/2026 10:00:00 AM#
        ' No button is clicked; each control change is expected to refresh tb1Result, so 10:00
        ' plus 1 day 2 hours gives 12:00 next day.
        form.nud1D.Value = 1
        form.nud1H.Value = 2
        Assert.Equal("Sunday, 01 February 2026 12:00:00", form.tb1Result.Text)
        ' Subtracting the same 26 hours from 10:00 gives 08:00 the day before.
        form.rb1Sub.Checked = True
        Assert.Equal("Friday, 30 January 2026 08:00:00", form.tb1Result.Text)
        ' A year is 365.25 days.
        form.rb1Add.Checked = True
        form.nud1D.Value = 0
        form.nud1H.Value = 0
        ' A year adds 365 days and 6 hours, so 10:00 becomes 16:00 on the same date next year.
        form.nud1Y.Value = 1
        Assert.Equal("Sunday, 31 January 2027 16:00:00", form.tb1Result.Text)
        form.nud1Y.Value = 0
    End Sub

    <Fact>
    Public Sub ResetButtonSetsItsFieldToZeroAndRecalculates()
        form.rb1.Checked = True
        form.rb1Add.Checked = True
        form.dtp1Date.Value = #3/1/2026#
        form.dtp1Time.Value = #3/1/2026#
        form.nud1W.Value = 2
        Assert.Equal("Sunday, 15 March 2026 00:00:00", form.tb1Result.Text)
        ' Only the weeks box is zeroed, and the result falls back to the start.
        form.b1W.PerformClick()
        Assert.Equal(0D, form.nud1W.Value)
        Assert.Equal("Sunday, 01 March 2026 00:00:00", form.tb1Result.Text)
    End Sub

    <Fact>
    Public Sub DifferencesShowElementsIntegratedTextAndSign()
        form.rb2.Checked = True
        form.dtp2DateFrom.Value = #1/1/2025#
        form.dtp2TimeFrom.Value = #1/1/2025#
        form.dtp2DateTo.Value = #2/10/2026#
        form.dtp2TimeTo.Value = #2/10/2026 3:46:40 AM#
        ' The span is 405 days 3:46:40, or 35,005,600 seconds; with 365.25-day years and months a
        ' twelfth of that, it is 1.109 years and 13.31 months.
        Assert.Equal(New String() {"1.109", "13.31", "57.9", "405.2", "9,723.8", "583,426.7", "35,005,600"},
                     New String() {form.tb2Y.Text, form.tb2Mo.Text, form.tb2W.Text, form.tb2D.Text, form.tb2H.Text, form.tb2Mi.Text, form.tb2S.Text})
        ' Each unit takes whole amounts from the remainder: 405.157 days less 365.25, 30.4375, 7
        ' and 2 leaves 0.4699 days, or 11:16:40.
        Assert.Equal("1 Years 1 Months 1 Weeks 2 Days 11 Hours 16 Minutes 40 Seconds", form.tb2Integ.Text)
        form.dtp2DateFrom.Value = #2/11/2026#
        ' From now lies 72,800 seconds after To, so values turn negative and the text starts with
        ' a minus.
        Assert.Equal("-0.8", form.tb2D.Text)
        Assert.Equal("- 20 Hours 13 Minutes 20 Seconds", form.tb2Integ.Text)
        form.dtp2DateFrom.Value = #2/10/2026#
        form.dtp2TimeFrom.Value = #2/10/2026 3:46:40 AM#
        Assert.Equal("No Difference", form.tb2Integ.Text)
    End Sub

    <Fact>
    Public Sub DaysOfWeekCountsEachDayInEitherOrder()
        form.rb3.Checked = True
        ' Pickers keep their time of day; both end dates count whatever the times and the order.
        form.dtp3From.Value = #12/1/2026 10:00:00 AM#
        form.dtp3To.Value = #12/31/2026 9:00:00 AM#
        ' A 31-day month starting on Tuesday has five Tuesdays, Wednesdays and Thursdays, hence 23
        ' weekdays and 8 weekend days.
        Assert.Equal(New String() {"4", "4", "5", "5", "5", "4", "4", "23", "8"}, DaysOfWeek())
        form.dtp3From.Value = #12/31/2026 9:00:00 AM#
        form.dtp3To.Value = #12/1/2026 10:00:00 AM#
        Assert.Equal(New String() {"4", "4", "5", "5", "5", "4", "4", "23", "8"}, DaysOfWeek())
        form.dtp3From.Value = #12/2/2026 10:00:00 AM#
        form.dtp3To.Value = #12/1/2026 11:00:00 AM#
        ' Reversed and less than a day apart, both calendar days still count: Tuesday and
        ' Wednesday.
        Assert.Equal(New String() {"0", "0", "1", "1", "0", "0", "0", "2", "0"}, DaysOfWeek())
    End Sub

    Private Function DaysOfWeek() As String()
        Return New String() {form.tb3Sun.Text, form.tb3Mon.Text, form.tb3Tues.Text, form.tb3Wed.Text, form.tb3Thur.Text, form.tb3Fri.Text, form.tb3Sat.Text, form.tb3Weekdays.Text, form.tb3Weekends.Text}
    End Function

    <Fact>
    Public Sub ConverterConvertsToEveryUnit()
        form.rb4.Checked = True
        form.nud4Y.Value = 1
        form.nud4D.Value = 1
        ' One year and one day is 366.25 days, giving 1.003 years and 8,790 hours; whole values
        ' show no decimal.
        Assert.Equal(New String() {"1.003", "12.03", "52.3", "366.3", "8,790", "527,400", "31,644,000"},
                     New String() {form.tb4Y.Text, form.tb4Mo.Text, form.tb4W.Text, form.tb4D.Text, form.tb4H.Text, form.tb4Mi.Text, form.tb4S.Text})
    End Sub

    <Fact>
    Public Sub UnixDateFieldsUpdateEachOtherDuringTheTrialOnly()
        form.rb5.Checked = True
        form.nud5D.Value = 2
        ' Counts run from the Unix epoch: 2 days are 172,800 seconds, and the picker shows the
        ' epoch plus two days.
        Assert.Equal(172800D, form.nud5S.Value)
        Assert.Equal(#1/3/1970#, form.dtp5.Value)
        form.nud5S.Value = 90000
        Assert.Equal(#1/2/1970 1:00:00 AM#, form.dtp5.Value)
        ' 90,000 seconds is 1 day 1 hour; CInt rounds away any fraction in the days box.
        Assert.Equal(1, CInt(form.nud5D.Value))
        form.dtp5.Value = #1/11/1970#
        Assert.Equal(10D, form.nud5D.Value)
        Assert.Equal(864000D, form.nud5S.Value)
        ' With 30 days used the trial is over, so edits no longer spread and the earlier values
        ' remain.
        Declarer.usedDays = 30
        Try
            form.nud5D.Value = 20
            Assert.Equal(864000D, form.nud5S.Value)
            Assert.Equal(#1/11/1970#, form.dtp5.Value)
        Finally
            Declarer.usedDays = 0
        End Try
    End Sub

    <Fact>
    Public Sub TitleShowsTrialDaysLeftOrTheLicenseType()
        Declarer.usedDays = 12
        Try
            SelfService.DisplayLicense(form)
            ' 12 of 30 days leaves 18.
            Assert.Equal("Time and Date Calculator - 30 Days Trial Version, 18 Day(s) Left", form.Text)
            Declarer.licenseType = "TM"
            SelfService.DisplayLicense(form)
            ' With a license type set, the title names it instead of trial days.
            Assert.Equal("Time and Date Calculator - Team License (100 PCs)", form.Text)
        Finally
            Declarer.usedDays = 0
            Declarer.licenseType = String.Empty
        End Try
    End Sub

    <Fact>
    Public Sub MenuItemsOpenTheirPages()
        ' A stand-in explorer, first on PATH, records the pages it is asked to open.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "tadc-tests")
        Directory.CreateDirectory(folder)
        Dim pages As String = Path.Combine(folder, "pages")
        ' Lines from an earlier run would shift the counts the wait loop checks.
        File.Delete(pages)
        File.WriteAllText(Path.Combine(folder, "explorer"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & pages & """" & vbLf)
        Shell("chmod +x """ & Path.Combine(folder, "explorer") & """", AppWinStyle.Hide, True)
        ' Prepending the folder makes its explorer script win the PATH lookup; the colon is the
        ' Unix separator.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim items() As ToolStripMenuItem = {form.tsmiLBuy, form.tsmiLRetrieve, form.tsmiHHelp, form.tsmiHSupport, form.tsmiHRecommend, form.tsmiHHome, form.tsmiHFB, form.tsmiHTwitter, form.tsmiHGP}
        For i As Integer = 0 To items.Length - 1
            items(i).PerformClick()
            ' Shell does not wait for the page to open.
            For tries As Integer = 1 To 50
                ' A line appears per finished item; each wait gives up after 50 tries of 100 ms,
                ' about 5 seconds.
                If File.Exists(pages) AndAlso File.ReadAllLines(pages).Length > i Then Exit For
                Thread.Sleep(100)
            Next
        Next
        Assert.Equal(New String() {
            "http://mitedex.example/p/time-and-date-calculator/#purchase",
            "http://mitedex.example/p/time-and-date-calculator/#retrieve",
            "http://mitedex.example/p/time-and-date-calculator/#help",
            "http://mitedex.example/p/time-and-date-calculator/#support",
            "http://mitedex.example/p/time-and-date-calculator/#recommend",
            "http://mitedex.example/",
            "http://mitedex.example/facebook",
            "http://mitedex.example/twitter",
            "http://mitedex.example/googleplus"}, File.ReadAllLines(pages))
    End Sub

End Class
