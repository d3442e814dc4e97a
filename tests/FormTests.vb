''' <summary>
''' Drives the forms as a user does: clicks a button found by its name, then finds the form it opened.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' The start screen as the program makes it: the main form that My.MyApplication creates, shown.
    ''' </summary>
    Private Shared Function StartScreen() As Form
        ' The application type is found by its full name in Form1's assembly, so the test builds
        ' the same object that chooses the main form.
        Dim app = Activator.CreateInstance(GetType(Form1).Assembly.GetType("WM_Canary.My.MyApplication"))
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' MainForm stays unset until this non-public method runs, so it must be called before the
        ' property is read.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Form = app.GetType().GetProperty("MainForm", flags).GetValue(app)
        ' PerformClick raises Click only when the button can be selected, and a hidden form's
        ' buttons cannot be.
        main.Show()
        Return main
    End Function

    Private Shared Function Click(ByVal form As Form, ByVal button As String) As Form
        ' If no control has that name, the cast gives Nothing and the call throws. The form is
        ' returned so calls can be chained.
        CType(form.Controls(button), Button).PerformClick()
        Return form
    End Function

    Private Shared Function Opened(Of T As Form)() As T
        ' Single fails the test if the click left no visible form of type T, or more than one.
        Return Application.OpenForms.OfType(Of T)().Single(Function(f) f.Visible)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing a form removes it from OpenForms, so the loop walks a copied array.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub ProgramStartsOnTheStartScreen()
        Dim main = StartScreen()
        Assert.IsType(Of Form1)(main)
        Assert.Equal("WM Canary 0.1", main.Text)
        Assert.NotNull(CType(main.Controls("PictureBox1"), PictureBox).Image)
    End Sub

    <Fact>
    Public Sub RecipesOpensTheRecipesMenu()
        Click(StartScreen(), "Button1")
        Assert.Equal("Recipes", Opened(Of Form2)().Text)
    End Sub

    <Fact>
    Public Sub ItemIdsOpensTheItemIdScreen()
        Click(StartScreen(), "Button2")
        Assert.Equal("Item IDs", Opened(Of Form3)().Text)
    End Sub

    <Fact>
    Public Sub NeedHelpOpensTheHelpScreen()
        Click(StartScreen(), "Button3")
        Assert.Contains("Recipes", Opened(Of Form4)().Controls("Label1").Text)
    End Sub

    <Fact>
    Public Sub BackShowsTheStartScreenAgain()
        Dim main = Click(StartScreen(), "Button1")
        ' Hiding the start screen first means only the Back item can make it visible again.
        main.Hide()
        Opened(Of Form2)().Menu.MenuItems(0).PerformClick()
        Assert.True(main.Visible)
    End Sub

    <Theory>
    <InlineData("Button1", "Torch: Coal + Stick")>
    <InlineData("Button2", "TNT: 5 Gunpowder + 4 Sand")>
    <InlineData("Button3", "Bucket: 3 Iron Ingots")>
    <InlineData("Button4", "Bow: 3 Sticks + 3 String")>
    <InlineData("Button5", "Boots: 4 Leather/Iron/Gold/Diamond")>
    <InlineData("Button6", "Boat: 5 Wooden Planks")>
    <InlineData("Button7", "Lever: Stick + Cobblestone")>
    <InlineData("Button8", "Bread: 3 Wheat")>
    <InlineData("Button9", "Ladder: 7 Sticks")>
    <InlineData("Button10", "Orange Dye: Red Dye + Yellow Dye")>
    <InlineData("Button11", "White Wool: 4 String")>
    Public Sub EachCategoryButtonOpensItsRecipes(ByVal button As String, ByVal recipe As String)
        Click(StartScreen(), "Button1")
        ' The clicked button's own text is the title of the screen it should open.
        Dim title = Click(Opened(Of Form2)(), button).Controls(button).Text
        Dim screen = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible AndAlso f.Text = title)
        ' Items are cast to String, and the recipe must equal one list entry exactly.
        Assert.Contains(recipe, CType(screen.Controls("ListBox1"), ListBox).Items.Cast(Of String)())
    End Sub
End Class
