Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own, as the program's UI thread, where the program's default form
''' instances (My.Forms) are new; and answers the dialogs that the forms open.
''' </summary>
Module Ui

    ''' <summary>
    ''' Mono's settings provider reads the config of the program's entry assembly, which a test run
    ''' lacks, so the values of this project's app.config are put in My.Settings here, over the
    ''' defaults. Every setting starts at its default first, whatever an earlier run saved: Mono's
    ''' Reset reloads the saved values.
    ''' </summary>
    Sub New()
        For Each setting As System.Configuration.SettingsProperty In Settings.Properties
            Settings(setting.Name) = Convert.ChangeType(setting.DefaultValue, setting.PropertyType)
        Next
        Dim section As System.Configuration.ClientSettingsSection = System.Configuration.ConfigurationManager.GetSection("applicationSettings/VFD_Controller.My.MySettings")
        For Each element As System.Configuration.SettingElement In section.Settings
            Settings(element.Name) = Convert.ChangeType(element.Value.ValueXml.InnerText, Settings.Properties(element.Name).PropertyType)
        Next
    End Sub

    Public ReadOnly Property Forms As VFD_Controller.My.MyProject.MyForms
        Get
            Return VFD_Controller.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As VFD_Controller.My.MySettings
        Get
            Return VFD_Controller.My.MySettings.Default
        End Get
    End Property

    Public Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ExceptionDispatchInfo.Capture(ex)
                                     Finally
                                         For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             open.Close()
                                         Next
                                         ' Hidden dialogs too, on this thread, but not the list that outlives them.
                                         frmGroupSettings.lstNoOfV.Parent = Nothing
                                         For Each field As Reflection.FieldInfo In GetType(VFD_Controller.My.MyProject.MyForms).GetFields()
                                             Dim form As Form = TryCast(field.GetValue(Forms), Form)
                                             If form IsNot Nothing Then form.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the test did not end within a minute")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Handles the program's messages until the condition holds or five seconds pass.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 5000) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ''' <summary>Runs the action once a shown form has this title, from within the dialog that shows it.</summary>
    Public Sub OnOpen(ByVal title As String, ByVal action As Action(Of Form))
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim shown As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.Text = title)
                                   If shown Is Nothing Then Return
                                   timer.Dispose()
                                   action(shown)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Clicks the button, answers the message box that it shows, and returns its caption.</summary>
    Public Function Answer(ByVal button As Button) As String
        Dim caption As String = Nothing
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   caption = box.Text
                                   box.Close()
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return caption
    End Function

    ''' <summary>Clicks a picture as the user does.</summary>
    Public Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Sends a datagram from this loopback address to the program's port.</summary>
    Public Sub Send(ByVal fromAddress As String, ByVal text As String)
        Using client As New UdpClient(New IPEndPoint(IPAddress.Parse(fromAddress), 0))
            Dim data As Byte() = System.Text.Encoding.ASCII.GetBytes(text)
            client.Send(data, data.Length, "127.0.0.1", Settings.UDPPort)
        End Using
    End Sub
End Module
