''' <summary>
''' Checks the generated resources and the application lifetime: each image resource yields a Bitmap
''' under both the default culture and a French culture, and closing the first open form ends Run
''' and saves the settings.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub EachImageIsABitmapAlsoUnderACultureWithoutResources()
        For Each culture In {Nothing, New CultureInfo("fr-FR")}
            Global.My.Resources.Culture = culture
            Dim images = {Global.My.Resources.UART, Global.My.Resources.UnoPlay_2, Global.My.Resources.UnoSmile,
                          Global.My.Resources.Quatavel_小圖示, Global.My.Resources.溫度計, Global.My.Resources.黃國倫工作室}
            For Each image In images
                Assert.IsType(Of Bitmap)(image)
            Next
        Next
        ' Restores the default culture so later tests don't inherit fr-FR.
        Global.My.Resources.Culture = Nothing
    End Sub

    <Fact>
    Public Sub ClosingTheMainFormEndsTheProgramAndSavesTheSettings()
        Dim saved = False
        AddHandler Global.My.Settings.SettingsSaving, Sub(sender, e) saved = True
        Dim closeMainForm As EventHandler =
            Sub(sender, e)
                If Global.My.Application.OpenForms.Count > 0 Then Global.My.Application.OpenForms(0).Close()
            End Sub
        ' Idle fires after the message loop starts, so a form exists to close.
        AddHandler Application.Idle, closeMainForm
        Try
            Global.My.Application.Run({})
        Finally
            RemoveHandler Application.Idle, closeMainForm
        End Try
        Assert.True(saved)
    End Sub
End Class
