
''' <summary>
''' Test helpers. StartMain starts frmMain as My.Application does (its default instance, shown on
''' this thread) in a fresh working folder; Pump lets its timers run; OnDialog answers the next
''' modal dialog. Main is the second program that the quit test starts.
''' </summary>
Public Module Program
    Public ReadOnly AppFolder As String = AppDomain.CurrentDomain.BaseDirectory

    Public Function Main(ByVal args() As String) As Integer
        StartMain(NewFolder())
        Console.WriteLine("loaded")
        Console.Out.Flush()
        Global.RendaVan.My.MyProject.Forms.frmMain.AfsluitenToolStripMenuItem.PerformClick()
        Return 3
    End Function

    Public ReadOnly Property MainForm As frmMain
        Get
            Return Global.RendaVan.My.MyProject.Forms.frmMain
        End Get
    End Property

    ''' <summary>A new working folder holding the language files, as the program's own folder does.</summary>
    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "rendavan-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each f As String In Directory.GetFiles(AppFolder, "multilang.*.resx")
            File.Copy(f, Path.Combine(folder, Path.GetFileName(f)))
        Next
        Return folder
    End Function

    Public Function StartMain(ByVal folder As String) As frmMain
        Directory.SetCurrentDirectory(folder)
        ' As in a new process: ModVar's defaults, and no main window yet.
        strComPort = "COM1"
        strLang = "0"
        Global.RendaVan.My.MyProject.Forms.frmMain = Nothing
        MainForm.Show()
        Pump(100)
        Return MainForm
    End Function

    Public Sub Pump(ByVal ms As Integer)
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While sw.ElapsedMilliseconds < ms
    End Sub

    ''' <summary>Pumps until cond holds or ms pass; returns cond.</summary>
    Public Function PumpUntil(ByVal cond As Func(Of Boolean), ByVal ms As Integer) As Boolean
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Do Until cond() OrElse sw.ElapsedMilliseconds > ms
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return cond()
    End Function

    ''' <summary>
    ''' Runs action on the next modal dialog (a MsgBox or a form shown with ShowDialog, the splash
    ''' aside) once it is open, then closes it.
    ''' </summary>
    Public Sub OnDialog(ByVal action As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not TypeOf x Is SplashScreen1)
                               If d Is Nothing Then Return
                               t.Stop()
                               t.Dispose()
                               action(d)
                               d.Close()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>The text of a MsgBox dialog (Mono's message box form keeps it in msgbox_text).</summary>
    Public Function MessageText(ByVal d As Form) As String
        Return CStr(d.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d))
    End Function

    ''' <summary>The values of a language file, by key.</summary>
    Public Function ReadLanguageFile(ByVal file As String) As Dictionary(Of String, String)
        Return XDocument.Load(file).Root.Elements("data").ToDictionary(Function(e) e.Attribute("name").Value, Function(e) e.Element("value").Value)
    End Function
End Module
