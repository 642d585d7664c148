''' <summary>
''' Public variables shared by the forms and SelfService, and the program's entry point.
''' </summary>
Module Declarer

    ''' <summary> The folder the program was started from. </summary>
    Public startPath As String = Application.StartupPath

    ''' <summary> The license type code; empty until a license key passes VerifyKey. </summary>
    Public licenseType As String = String.Empty

    ''' <summary> Days since the first start of the program. </summary>
    Public usedDays As Integer

    Public Sub Main()
        ' The first start records today's date; every start counts the days since then.
        Dim firstDay As String = GetSetting("Time and Date Calculator", "Trial", "FirstDay")
        If firstDay = String.Empty Then
            firstDay = Format(Today, "yyyy-MM-dd")
            SaveSetting("Time and Date Calculator", "Trial", "FirstDay", firstDay)
        End If
        usedDays = DateDiff(DateInterval.Day, CDate(firstDay), Today)

        ' Only a key that passes VerifyKey sets the license type.
        VerifyKey(GetSetting("Time and Date Calculator", "License", "Key"), licenseType)

        Application.Run(My.Forms.Main)
    End Sub

End Module
