''' <summary>
''' Each function button starts its stand-in in stubs/disc, run as the disc's root.
''' </summary>
Public Class DiscTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test case, so every case gets its own
    ''' shown form, log file and working directory, and Dispose undoes all three.
    ''' </summary>
    Private ReadOnly Menu As New Ralnerel()
    ''' <summary>
    ''' GetTempFileName creates the file empty, so the wait loop below can treat a length of zero as
    ''' nothing having been launched yet.
    ''' </summary>
    Private ReadOnly Log As String = Path.GetTempFileName()
    Private ReadOnly StartDirectory As String = Environment.CurrentDirectory

    Public Sub New()
        ' Goes five folders up from the test output folder to reach stubs/disc, so the paths the
        ' menu resolves relative to the current directory land there.
        Environment.CurrentDirectory = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "disc")
        ' Programs the menu launches inherit this variable and write their one line to the log
        ' file it names.
        Environment.SetEnvironmentVariable("AUTORUN_DISC_LOG", Log)
        Menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Menu.Close()
        Environment.CurrentDirectory = StartDirectory
        File.Delete(Log)
    End Sub

    <Theory>
    <InlineData("Language1", "Product1", "Fun1", "Started the Windows driver installer")>
    <InlineData("Language1", "Product1", "Fun2", "Opened the Mac folder")>
    <InlineData("Language1", "Product1", "Fun3", "Opened the Linux folder")>
    <InlineData("Language1", "Product1", "Fun4", "Opened the manual Manual_NR25UA")>
    <InlineData("Language1", "Product2", "Fun4", "Opened the manual Manual_JR24UA")>
    <InlineData("Language1", "Product1", "Fun5", "Started the PDF reader installer en_US")>
    <InlineData("Language2", "Product1", "Fun5", "Started the PDF reader installer zh_TW")>
    <InlineData("Language3", "Product2", "Fun5", "Started the PDF reader installer zh_CN")>
    Public Sub FunctionButtonStartsItsStandIn(language As String, product As String, button As String, started As String)
        ' The clicks must come in page order, because the product and function buttons only show
        ' after the click before them.
        MenuTests.Raise(Menu, language, "Click")
        MenuTests.Raise(Menu, product, "Click")
        MenuTests.Raise(Menu, button, "Click")

        Dim waited = Stopwatch.StartNew()
        ' Polls every 50 ms for up to 10 seconds, since the launched program runs in its own
        ' process; if nothing is written, the assert sees an empty string and fails.
        Do While New FileInfo(Log).Length = 0 AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(50)
        Loop
        Assert.Equal(started, File.ReadAllText(Log).Trim())
    End Sub

    <Fact>
    Public Sub ManualWithNoPdfReaderIsReportedInsteadOfCrashing()
        ' Creates temp/random/Manual and takes its parent as the disc root, so the disc holds only
        ' the manual PDF and nothing else.
        Dim disc = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "Manual")).Parent.FullName
        File.WriteAllText(Path.Combine(disc, "Manual", "Manual_NR25UA.pdf"), "%PDF-1.4")
        Environment.CurrentDirectory = disc
        Dim reported = False
        Dim onIdle As EventHandler =
            Sub()
                ' Any form other than the menu that exists while the message loop is idle counts
                ' as the report, and closing it lets the Fun4 click return.
                For Each shown In Application.OpenForms.OfType(Of Form)().Where(Function(form) Not TypeOf form Is Ralnerel).ToArray()
                    reported = True
                    shown.Close()
                Next
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            MenuTests.Raise(Menu, "Language1", "Click")
            MenuTests.Raise(Menu, "Product1", "Click")
            MenuTests.Raise(Menu, "Fun4", "Click")
        Finally
            ' Done in Finally so the handler does not outlast the test and the temporary disc is
            ' removed even when a click throws.
            RemoveHandler Application.Idle, onIdle
            Directory.Delete(disc, True)
        End Try

        Assert.True(reported)
    End Sub
End Class
