Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs each test as the program runs: on an STA thread of its own (so the My.Forms default
''' instances are new), over fresh databases made from the schema scripts in a new data folder, with the binding converters
''' that the program's start registers.</summary>
Public Module Ui
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    Dim folder = Path.Combine(Path.GetTempPath(), "atlas-" & Guid.NewGuid().ToString("N"))
                                    Directory.CreateDirectory(folder)
                                    AppDomain.CurrentDomain.SetData("DataDirectory", folder)
                                    ATLAS.MonoBindings.Register()
                                    UseAppConfig()
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Mono's settings provider reads the entry program's config, and under the runner that is not
    ''' ATLAS.exe's: hand My.Settings the values of app.config (ATLAS.Tests.dll.config) as ATLAS.exe reads them.</summary>
    Private Sub UseAppConfig()
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/ATLAS.My.MySettings"), Configuration.ClientSettingsSection)
        For Each setting As Configuration.SettingElement In section.Settings
            ATLAS.My.MySettings.Default(setting.Name) = setting.Value.ValueXml.InnerText
        Next
    End Sub

    ''' <summary>The data folder of the running test.</summary>
    Public ReadOnly Property DataFolder As String
        Get
            Return CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        End Get
    End Property
End Module

''' <summary>Answers the message boxes that the code under test shows, as a user would, and keeps their texts.</summary>
Public Class Dialogs
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answers As Queue(Of DialogResult)
    Private WithEvents Clock As New System.Windows.Forms.Timer With {.Interval = 30}

    Public Sub New(ParamArray answers() As DialogResult)
        Me.answers = New Queue(Of DialogResult)(answers)
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                Texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
