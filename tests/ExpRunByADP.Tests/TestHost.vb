Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a data folder laid out by the host stand-in (stubs/host.sh), with the
''' current user's DataPath pointing at it, and the program's main form as My.Application makes it.
''' </summary>
Friend Module TestHost

    Friend ReadOnly Property RepoRoot As String
        Get
            Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
            Do Until File.Exists(Path.Combine(folder, "stubs", "host.sh"))
                folder = Path.GetDirectoryName(folder.TrimEnd("/"c))
            Loop
            Return folder
        End Get
    End Property

    ''' <summary>Lays out a new data folder with the host stand-in and returns it, ending in "/".</summary>
    Friend Function NewDataFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "exp-" & Guid.NewGuid().ToString("N"))
        Dim host As Process = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(RepoRoot, "stubs", "host.sh") & """ """ & folder & """") With {.UseShellExecute = False})
        host.WaitForExit()
        Assert.Equal(0, host.ExitCode)
        ' Mono's registry keeps what this process read before, so the value is pointed here too.
        Registry.CurrentUser.CreateSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath").SetValue("0", folder & "/")
        Return folder & "/"
    End Function

    Friend Function PeriodDatabase(data As String, period As String) As String
        Return data & "Acme Tools/" & period & "/ValsaRix.mdb"
    End Function

    ''' <summary>Shows the program's main form, the default instance My.Application starts with.</summary>
    Friend Function ShowMainForm() As Exp_RunByADP.Form1
        Dim form As Exp_RunByADP.Form1 = Exp_RunByADP.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Sub CloseMainForm(form As Exp_RunByADP.Form1)
        If Not form.IsDisposed Then form.Close()
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Runs action; every message box or dialog that it opens is read and answered OK. Returns the
    ''' message boxes' texts, or the dialogs' type names, in the order they opened.
    ''' </summary>
    Friend Function Answering(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If TypeOf open Is Exp_RunByADP.Form1 OrElse Not open.Visible Then Continue For
                    Dim text As FieldInfo = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    seen.Add(If(text Is Nothing, open.GetType().Name, CStr(text.GetValue(open))))
                    open.DialogResult = DialogResult.OK
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    Friend Function SettingsFile(data As String) As String
        Return data & "ExportDef/tpExportSettings.xml"
    End Function

    ''' <summary>The settings file's elements, by name.</summary>
    Friend Function ReadSettings(data As String) As Dictionary(Of String, String)
        Dim doc As New Xml.XmlDocument()
        doc.Load(SettingsFile(data))
        Return doc.DocumentElement.ChildNodes.Cast(Of Xml.XmlNode)().ToDictionary(Function(n) n.Name, Function(n) n.InnerText)
    End Function

End Module
