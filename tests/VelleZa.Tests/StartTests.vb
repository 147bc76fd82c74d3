''' <summary>
''' Shows the start screen Form2 and checks that, once it disposes itself, the only visible form is
''' the wizard on a first start and otherwise the main window.
''' </summary>
Public Class StartTests

    <Theory>
    <InlineData(True, GetType(Bienvenue))>
    <InlineData(False, GetType(fenetre1))>
    Public Sub StartScreenOpensTheWizardOnAFirstStartElseTheMainWindow(ByVal firstStart As Boolean, ByVal expected As Type)
        ResetSettings()
        My.Settings.ZENRETIX_SM_1er_demarrage = firstStart
        Dim start As Form2 = My.Forms.Form2
        start.Show()

        Assert.True(PumpUntil(Function() start.IsDisposed))
        Assert.Single(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType() Is expected AndAlso f.Visible)
    End Sub

End Class
