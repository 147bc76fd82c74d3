Imports System.ComponentModel
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: settings put back to their defaults and pointed at the stand-in servers,
''' a message pump, the mails the SMTP stand-in received, and a click on what has no PerformClick.
''' </summary>
Friend Module Ui

    ''' <summary>Where the SMTP stand-in stores each mail it receives (its MAIL_DIR).</summary>
    Friend ReadOnly MailDir As String = If(Environment.GetEnvironmentVariable("MAIL_DIR"), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/servers/mails"))

    Friend Sub ResetSettings()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        For Each p As System.Configuration.SettingsProperty In My.Settings.Properties
            My.Settings(p.Name) = TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(CStr(p.DefaultValue))
        Next
        My.Settings.ZENRETIX_SM_Lien_site_obtention_IP = "http://127.0.0.1:8080/ip"
        My.Settings.ZENRETIX_SM_Lien_accès_serveur_licence = "http://127.0.0.1:8080/licence"
        My.Settings.ZENRETIX_SM_Serveur_SMTP = "localhost"
        For Each file As String In IO.Directory.GetFiles(MailDir)
            IO.File.Delete(file)
        Next
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(UserSettingsFile()))
        IO.File.WriteAllText(UserSettingsFile(), "earlier")
    End Sub

    ''' <summary>The user's preferences file that the wizard looks for (an earlier version's).</summary>
    Friend Function UserSettingsFile() As String
        Using wizard As New Bienvenue()
            Return IO.Path.Combine(wizard.GetAppData(), "settings.sms")
        End Using
    End Function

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

    ''' <summary>Shows the wizard as Form2 does, and lets its Load run.</summary>
    Friend Function OpenWizard() As Bienvenue
        Dim wizard As Bienvenue = My.Forms.Bienvenue
        wizard.Show()
        PumpUntil(Function() wizard.Visible)
        Return wizard
    End Function

    ''' <summary>The mail of that subject that the SMTP stand-in received (headers, blank line, text), or Nothing.</summary>
    Friend Function ReceivedMail(ByVal subject As String) As String
        Return IO.Directory.GetFiles(MailDir).Select(Function(f) IO.File.ReadAllText(f)).FirstOrDefault(Function(m) m.StartsWith("Subject: " & subject & vbLf))
    End Function

    ''' <summary>
    ''' Opens Options from the main window's menu, as a user does, runs the script in the dialog
    ''' while it is up, and closes it if the script did not.
    ''' </summary>
    Friend Sub InOptions(ByVal script As Action(Of Options))
        Dim failure As Exception = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As Options = OpenForm(Of Options)()
                    If dialog Is Nothing OrElse Not dialog.Visible Then Return
                    timer.Stop()
                    Try
                        script(dialog)
                    Catch ex As Exception
                        failure = ex
                    End Try
                    If dialog.Visible Then dialog.Close()
                End Sub
            timer.Start()
            My.Forms.fenetre1.Show()
            My.Forms.fenetre1.OptionsToolStripMenuItem.PerformClick()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>A click on a control that has no PerformClick, such as a PictureBox.</summary>
    Friend Sub ClickOn(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

End Module

''' <summary>
''' Answers every MsgBox that opens while it lives, as a user clicks it, and keeps the texts it read
''' and the names of the forms it saw open.
''' </summary>
Friend Class MsgBoxAnswer
    Implements IDisposable

    Friend ReadOnly Texts As New List(Of String)
    Friend ReadOnly Seen As New HashSet(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 50}

    Friend Sub New(ByVal answer As DialogResult)
        AddHandler timer.Tick,
            Sub()
                Seen.UnionWith(Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name))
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
