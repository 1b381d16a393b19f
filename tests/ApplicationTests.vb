''' <summary>
''' Runs the whole application with no arguments, closes the first visible form from an Idle handler
''' so Run returns, then asserts that form was a Form1 and that settings saved exactly once.
''' </summary>
Public Class ApplicationTests
    <Fact>
    Public Sub RunShowsForm1AndSavesSettingsOnceOnExit()
        Dim saves = 0
        AddHandler My.Settings.SettingsSaving, Sub() saves += 1
        Dim shown As System.Windows.Forms.Form = Nothing
        Dim closeWhenShown As EventHandler =
            Sub()
                ' Idle keeps firing until the loop ends, so the null check on shown makes the
                ' close happen only once.
                If shown Is Nothing AndAlso My.Application.OpenForms.Count = 1 AndAlso My.Application.OpenForms(0).Visible Then
                    shown = My.Application.OpenForms(0)
                    shown.Close()
                End If
            End Sub
        AddHandler System.Windows.Forms.Application.Idle, closeWhenShown
        Try
            My.Application.Run(New String() {})
        Finally
            RemoveHandler System.Windows.Forms.Application.Idle, closeWhenShown
        End Try
        Assert.IsType(Of Form1)(shown)
        Assert.Equal(1, saves)
    End Sub
End Class
