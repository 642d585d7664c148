''' <summary>
''' On load, DisplayLicense sets the form's title, with errors skipped unless started from a Debug
''' folder; OK closes it.
''' </summary>
Public Class About

    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not startPath Like "*Debug" Then On Error Resume Next
        DisplayLicense(Me)
    End Sub

    Private Sub bOK_Click(sender As System.Object, e As System.EventArgs) Handles bOK.Click
        Me.Close()
    End Sub
End Class
