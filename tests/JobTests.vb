Imports System.Reflection
Imports System.Windows.Forms
Imports ax2_bx_c
Imports Xunit

' The forms are the program's default instances, as its own handlers show them.
Public Class JobTests

    ''' <summary>
    ''' Every test goes through this one property, so all of them work on the same default form
    ''' instances rather than forms of their own.
    ''' </summary>
    Private Shared ReadOnly Property Forms As ax2_bx_c.My.MyProject.MyForms
        Get
            Return ax2_bx_c.My.MyProject.Forms
        End Get
    End Property

    ' Clicks the button and closes each MsgBox the click raises; returns their texts.
    Private Shared Function ClickClosingBoxes(button As Button) As List(Of String)
        Dim texts As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing while a modal box runs
        ' its own message loop; every 100 ms it looks for open boxes.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' The Modal filter picks out the message boxes, and ToList copies them first
                    ' because closing a form changes Application.OpenForms during the loop.
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        ' The box's text is read by reflection from a non-public instance field
                        ' named msgbox_text on the box's own type.
                        texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    Next
                End Sub
            ' The timer must start before the click, since PerformClick does not return until
            ' every box it raised has been closed.
            timer.Start()
            button.PerformClick()
        End Using
        ' Texts are in the order the boxes were closed; the list is empty when the click raised no
        ' box.
        Return texts
    End Function

    ' Opens the calculation form from the main window's menu and types a, b and c.
    Private Shared Function OpenCalculation(a As String, b As String, c As String) As Frmcalculation
        Forms.frmmain.Show()
        Forms.frmmain.فرممحاسبهToolStripMenuItem.PerformClick()
        ' The form is read after the menu click, so it is the same instance that the menu handler
        ' showed.
        Dim calculation = Forms.Frmcalculation
        calculation.box1.Text = a
        calculation.box2.Text = b
        calculation.box3.Text = c
        Return calculation
    End Function

    <Fact>
    Public Sub StartOpensMainWindowWithItsMenu()
        Dim shown As Boolean, title As String = Nothing, menu As String = Nothing
        Using timer As New Timer With {.Interval = 500}
            AddHandler timer.Tick,
                Sub()
                    ' The timer is stopped first, so the check runs only once.
                    timer.Stop()
                    Dim main = Forms.frmmain
                    shown = main.Visible
                    title = main.Text
                    menu = String.Join(",", main.MainMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
                    ' Closing the main window ends the program's message loop, which lets the
                    ' Invoke below return.
                    main.Close()
                End Sub
            timer.Start()
            ' The entry point is called with an empty argument array and blocks until the tick
            ' above closes the main window.
            GetType(frmmain).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        Assert.True(shown)
        Assert.Equal("صفحه اصلی", title)
        Assert.Equal("عملیات,راهنما,درباره ما", menu)
    End Sub

    <Fact>
    Public Sub CalculationMenuShowsCalculationFormAndHidesMain()
        OpenCalculation("", "", "")
        Assert.True(Forms.Frmcalculation.Visible)
        Assert.False(Forms.frmmain.Visible)
    End Sub

    ''' <summary>
    ''' With 1, -3, 2 the discriminant is 9 - 8 = 1, giving roots 1 and 2 with no box; with 1, 2, 1
    ''' it is 4 - 4 = 0, giving the double root -1; an empty b with a = c = 1 expects the
    ''' no-real-root message and empty roots.
    ''' </summary>
    <Theory>
    <InlineData("1", "-3", "2", Nothing, "1", "2")>
    <InlineData("1", "2", "1", "معادله یک ریشه مضاعف دارد", "-1", "-1")>
    <InlineData("1", "", "1", "معادله ریشه حقیقی ندارد", "", "")>
    Public Sub CalculateGivesRootsOrSaysWhyNot(a As String, b As String, c As String, message As String, root1 As String, root2 As String)
        Dim calculation = OpenCalculation(a, b, c)
        Dim messages = ClickClosingBoxes(calculation.Calculate)
        ' A Nothing message means no box should appear, so it is compared with an empty array.
        Assert.Equal(If(message Is Nothing, New String() {}, {message}), messages)
        Assert.Equal(root1, calculation.x1.Text)
        Assert.Equal(root2, calculation.x2.Text)
    End Sub

    <Fact>
    Public Sub WorkedAnswerFillsRootsAndFormulaLabels()
        Dim calculation = OpenCalculation("1", "-3", "2")
        ' Button3 is clicked directly, so this case expects no message box to open.
        calculation.Button3.PerformClick()
        Assert.Equal({"1", "2"}, {calculation.x1.Text, calculation.x2.Text})
        Assert.Equal({"-3", "1", "2", "1", "-3", "1", "-3", "1", "1", "1", "1", "2"},
                     {calculation.l1.Text, calculation.l2.Text, calculation.l3.Text, calculation.l4.Text, calculation.l5.Text, calculation.l6.Text,
                      calculation.l7.Text, calculation.l8.Text, calculation.l9.Text, calculation.l10.Text, calculation.l11.Text, calculation.l12.Text})
    End Sub

    <Fact>
    Public Sub StartOverEmptiesInputsAndRoots()
        Dim calculation = OpenCalculation("1", "-3", "2")
        ' Calculate runs first so that x1 and x2 hold roots before Button1 is checked for clearing
        ' them; these inputs raise no box.
        calculation.Calculate.PerformClick()
        calculation.Button1.PerformClick()
        Assert.All({calculation.box1, calculation.box2, calculation.box3, calculation.x1, calculation.x2}, Sub(box) Assert.Equal("", box.Text))
    End Sub

    <Fact>
    Public Sub MainPageButtonBringsMainBackAndKeepsEntries()
        Dim calculation = OpenCalculation("1", "-3", "2")
        calculation.Button2.PerformClick()
        Assert.True(Forms.frmmain.Visible)
        Assert.False(calculation.Visible)
        ' Reopening from the menu shows the same default instance again, so its earlier entries
        ' are still there.
        Forms.frmmain.فرممحاسبهToolStripMenuItem.PerformClick()
        Assert.Equal({"1", "-3", "2"}, {calculation.box1.Text, calculation.box2.Text, calculation.box3.Text})
    End Sub

    ' Opens a form from the main window's menu, then its back button brings the main window back.
    Private Shared Sub AssertMenuOpensAndBackReturns(menuItem As ToolStripMenuItem, opened As Form, back As Button)
        Forms.frmmain.Show()
        menuItem.PerformClick()
        Assert.True(opened.Visible)
        Assert.False(Forms.frmmain.Visible)
        back.PerformClick()
        Assert.True(Forms.frmmain.Visible)
        Assert.False(opened.Visible)
    End Sub

    <Fact>
    Public Sub HelpOpensFromMenuAndGoesBack()
        AssertMenuOpensAndBackReturns(Forms.frmmain.راهنماToolStripMenuItem, Forms.Frmhelp, Forms.Frmhelp.Back)
    End Sub

    <Fact>
    Public Sub AboutOpensFromMenuAndGoesBack()
        AssertMenuOpensAndBackReturns(Forms.frmmain.دربارهماToolStripMenuItem, Forms.Frmabout, Forms.Frmabout.Back)
    End Sub
End Class
