' Runs each test on one UI thread and prints "N passed, N failed"; the exit code is the failures.
Module Program
    Private passed, failed As Integer

    ReadOnly Property Forms As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    Sub Check(ByVal ok As Boolean, ByVal what As String)
        If Not ok Then Throw New Exception("expected: " & what)
    End Sub

    ''' <summary>Runs action and closes each message box it opens; returns their texts.</summary>
    Function Dialogs(ByVal action As Action) As String
        Dim seen As String = ""
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       seen &= CStr(fi.GetValue(f)) & vbLf
                                       f.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
        Return seen
    End Function

    Sub Run(ByVal name As String, ByVal test As Action)
        Try
            test()
            passed += 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            failed += 1
            Console.WriteLine("FAIL " & name & ": " & ex.ToString())
        End Try
    End Sub

    <STAThread()>
    Sub Main()
        Run("start shows Form1 with its tray icon", AddressOf Jobs.Start)
        Run("menu opens radio and messages", AddressOf Jobs.Menu)
        Run("radio help text and station button", AddressOf Jobs.Radio)
        Run("messages load, read and save", AddressOf Jobs.Messages)
        Run("quick links take digits only", AddressOf Jobs.QuickLinks)
        Run("anonymizer on and off", AddressOf Jobs.Anonymizer)
        Run("my id opens Form22", AddressOf Jobs.MyId)
        Run("current link opens Form23", AddressOf Jobs.CurrentLink)
        Run("proxy set", AddressOf Jobs.ProxySet)
        Run("proxy removed", AddressOf Jobs.ProxyRemove)
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Forms.Form1.NotifyIcon1.Dispose()
        Environment.Exit(failed)
    End Sub
End Module
