<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The start, the language and product pages, Back and hover, driven through the
''' picture boxes' own events so that the form's Handles clauses run.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    Private ReadOnly Menu As New Ralnerel()

    Public Sub New()
        Menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Menu.Close()
    End Sub

    ''' <summary>
    ''' Calls Control's protected On&lt;event&gt; method by reflection on the child control with
    ''' that name, which raises the event to every handler, including the form's Handles clauses;
    ''' for example, "Click" calls OnClick with empty event args.
    ''' </summary>
    Friend Shared Sub Raise(form As Form, box As String, eventName As String)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Controls(box), New Object() {EventArgs.Empty})
    End Sub

    Private Shared Function VisibleBoxes(form As Form) As String()
        ' Only the form's direct children are checked, and they are sorted by name so that the
        ' asserts can compare against a fixed array.
        Return (From box As Control In form.Controls Where box.Visible Order By box.Name Select box.Name).ToArray()
    End Function

    Private Function Shade(box As String) As Integer
        ' Reads only the red channel of the top-left pixel; in the asserts below, a hover image
        ' gives 224 and a normal image gives 255.
        Return DirectCast(DirectCast(Menu.Controls(box), PictureBox).Image, Bitmap).GetPixel(0, 0).R
    End Function

    Private Sub AssertHovers(ParamArray boxes As String())
        For Each box In boxes
            ' Enter and leave are checked in pairs, so a box that stays in its hover image fails
            ' the 255 check.
            Raise(Menu, box, "MouseEnter")
            Assert.Equal(224, Shade(box))
            Raise(Menu, box, "MouseLeave")
            Assert.Equal(255, Shade(box))
        Next
    End Sub

    <Fact>
    Public Sub ProgramStartsOnTheLanguagePage()
        Dim started As Form = Nothing
        Dim visible As String() = Nothing
        ' Application.Idle fires once Run's message loop is going, so this records the visible
        ' boxes of the form the program opened and then closes it, which ends Run; the Nothing
        ' check stops later idle events from doing this again.
        Dim onIdle As EventHandler =
            Sub()
                If started Is Nothing Then
                    ' The form from the constructor is also open, so it is left out.
                    started = Application.OpenForms.OfType(Of Ralnerel)().First(Function(form) form IsNot Menu)
                    visible = VisibleBoxes(started)
                    started.Close()
                End If
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            ' Creates the application object by its type name, allowing a non-public constructor,
            ' and runs it late-bound with no arguments, so startup takes the program's own path.
            Dim program As Object = Activator.CreateInstance(Type.GetType("Autorun.My.MyApplication, Autorun"), True)
            program.Run(New String() {})
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try

        Assert.Equal("High Power Wireless Device", started.Text)
        Assert.Equal({"Language1", "Language2", "Language3", "Message1", "Title"}, visible)
    End Sub

    <Theory>
    <InlineData("Language1", "enUS")>
    <InlineData("Language2", "zhTW")>
    <InlineData("Language3", "zhCN")>
    Public Sub LanguageOpensTheProductPage(language As String, code As String)
        ' LanStat takes the code of the language clicked, for example Language2 gives "zhTW".
        Raise(Menu, language, "Click")

        Assert.Equal(code, Menu.LanStat)
        Assert.Equal(1, Menu.CurrentPage)
        Assert.Equal({"BackButton", "Message1", "Product1", "Product2", "Title"}, VisibleBoxes(Menu))
    End Sub

    <Theory>
    <InlineData("Language1", "Product1", "1")>
    <InlineData("Language2", "Product2", "2")>
    <InlineData("Language3", "Product1", "1")>
    Public Sub ProductShowsTheFunctionButtonsInTheChosenLanguage(language As String, product As String, prod As String)
        Raise(Menu, language, "Click")
        Raise(Menu, product, "Click")

        ' Prod is the product number as a string and does not depend on the language, for example
        ' Language2 with Product2 gives "2".
        Assert.Equal(prod, Menu.Prod)
        Assert.Equal(2, Menu.CurrentPage)
        Assert.Equal({"BackButton", "Fun1", "Fun2", "Fun3", "Fun4", "Fun5", "Message1", "Title"}, VisibleBoxes(Menu))
        Assert.All({"Fun1", "Fun2", "Fun3", "Fun4", "Fun5"}, Sub(box) Assert.Equal(255, Shade(box)))
    End Sub

    <Fact>
    Public Sub BackGoesToTheProductPageThenToTheLanguagePage()
        Raise(Menu, "Language1", "Click")
        Raise(Menu, "Product2", "Click")

        ' Starting from the function page, the first Back goes to the products and the second goes
        ' to the languages, while CurrentPage reads 1 both times.
        Raise(Menu, "BackButton", "Click")
        Assert.Equal(1, Menu.CurrentPage)
        Assert.Equal({"BackButton", "Message1", "Product1", "Product2", "Title"}, VisibleBoxes(Menu))

        Raise(Menu, "BackButton", "Click")
        Assert.Equal(1, Menu.CurrentPage)
        Assert.Equal({"Language1", "Language2", "Language3", "Message1", "Title"}, VisibleBoxes(Menu))
    End Sub

    <Theory>
    <InlineData("Language1")>
    <InlineData("Language2")>
    <InlineData("Language3")>
    Public Sub HoverSwapsEachButtonToItsHoverImageAndBack(language As String)
        ' Hover is checked on every page in turn, starting with the language buttons before any
        ' click.
        AssertHovers("Language1", "Language2", "Language3")
        Raise(Menu, language, "Click")
        AssertHovers("Product1", "Product2", "BackButton")
        Raise(Menu, "Product1", "Click")
        AssertHovers("Fun1", "Fun2", "Fun3", "Fun4", "Fun5")
    End Sub
End Class
