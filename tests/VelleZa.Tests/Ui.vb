Imports System.ComponentModel
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: settings put back to their defaults and pointed at the stand-in servers,
''' a message pump, and the answer to a modal MsgBox, given from a WinForms timer as a user clicks it.
''' </summary>
Friend Module Ui

    Friend ReadOnly MailDir As String = If(Environment.GetEnvironmentVariable("MAIL_DIR"), "../../stubs/servers/mails")

    Friend Sub ResetSettings()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        For Each p As System.Configuration.SettingsProperty In My.Settings.Properties
            My.Settings(p.Name) = TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(CStr(p.DefaultValue))
        Next
        My.Settings.ZENRETIX_SM_Lien_site_obtention_IP = "http://127.0.0.1:8080/ip"
        My.Settings.ZENRETIX_SM_Lien_accès_serveur_licence = "http://127.0.0.1:8080/licence"
    End Sub

    ''' <summary>Lets the forms run until the condition holds, ten seconds at most.</summary>
    Friend Function PumpUntil(ByVal condition As Func(Of Boolean)) As Boolean
        Dim limit As Date = Now.AddSeconds(10)
        Do Until condition() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    Friend Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

End Module

''' <summary>Answers every MsgBox that opens while it lives, and keeps the texts it read.</summary>
Friend Class MsgBoxAnswer
    Implements IDisposable

    Friend ReadOnly Texts As New List(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 50}

    Friend Sub New(ByVal answer As DialogResult)
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible)
                If box IsNot Nothing Then
                    Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                    box.DialogResult = answer
                End If
            End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub

End Class
