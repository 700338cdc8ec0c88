Imports System.Configuration
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

' The tests drive one display, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows from a test: answers a modal window once it shows, and reaches
''' what the program keeps to itself.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Runs answer on the first shown form of type T other than except; the modal loop that
    ''' shows it runs the timer.
    ''' </summary>
    Sub WhenOpen(Of T As Form)(answer As Action(Of T), Optional except As Form = Nothing)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim shown = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso f IsNot except)
                If shown IsNot Nothing Then
                    timer.Stop()
                    answer(shown)
                End If
            End Sub
        timer.Start()
    End Sub

    Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' The first visible control in front of c, at any level up to its form, whose bounds meet c's;
    ''' Nothing where none covers it.
    ''' </summary>
    Function CoveredBy(c As Control) As Control
        Dim area = c.Parent.RectangleToScreen(c.Bounds)
        Dim level = c
        While level.Parent IsNot Nothing
            Dim parent = level.Parent
            For Each sibling In parent.Controls.Cast(Of Control)().Take(parent.Controls.GetChildIndex(level))
                If sibling.Visible AndAlso parent.RectangleToScreen(sibling.Bounds).IntersectsWith(area) Then Return sibling
            Next
            level = parent
        End While
        Return Nothing
    End Function

    Function Member(target As Object, name As String) As Object
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim field = target.GetType().GetField(name, flags)
        If field IsNot Nothing Then Return field.GetValue(target)
        Return target.GetType().GetProperty(name, flags).GetValue(target)
    End Function

    Sub SetUpdateUrl(url As String)
        Dim settingsType = GetType(FrmMain).Assembly.GetType("PDF_to_Word_Converter.My.MySettings")
        Dim settings = CType(settingsType.GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        settings("updateUrl") = url
    End Sub

    Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Makes the main window as the program's start does, through My.Application's
    ''' OnCreateMainForm, runs beforeShow on it, shows it, and closes the update window that its
    ''' Load opens.
    ''' </summary>
    Function ShowMainWindow(Optional beforeShow As Action(Of FrmMain) = Nothing) As FrmMain
        ' Nothing listens there, so the start-up update check fails at once.
        SetUpdateUrl("http://127.0.0.1:" & FreePort() & "/version.txt")
        Dim updateShown As Boolean = False
        WhenOpen(Of frmUpdate)(Sub(f)
                                   updateShown = True
                                   f.Close()
                               End Sub)
        Dim appType = GetType(FrmMain).Assembly.GetType("PDF_to_Word_Converter.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main = CType(Member(app, "MainForm"), FrmMain)
        beforeShow?.Invoke(main)
        main.Show()
        Application.DoEvents()
        Assert.True(updateShown, "the start-up update check opened no update window")
        Return main
    End Function

End Module
