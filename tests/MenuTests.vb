Imports _2

''' <summary>
''' Each test hands its steps to RunProgram, which runs them on the program's UI thread once the
''' main menu is up.
''' </summary>
Public Class MenuTests

    <Fact>
    Sub StartOpensTheMainMenuWithItsMovies()
        RunProgram(
            Sub()
                Dim menu = Screen(Of Form1)()
                Assert.True(menu.Visible)
                ' The movies are found by the names AxShockwaveFlash1 to 7, and each Text is the
                ' file name that LoadMovie kept without its path.
                Assert.Equal({"top5.swf", "5saii.swf", "4saii.swf", "3saii2.swf", "oma.swf", "setu.swf", "owa.swf"},
                             Enumerable.Range(1, 7).Select(Function(n) Flash(menu, n).Text))
            End Sub)
    End Sub

    <Fact>
    Sub ResizingTheMenuMovesItsMovies()
        RunProgram(
            Sub()
                Dim menu = Screen(Of Form1)()
                menu.Size = New Size(800, 800)
                Dim icons = Enumerable.Range(2, 6).Select(Function(n) Flash(menu, n).Location).ToArray()
                ' Growing by 100 wide and 60 high moves each icon by half the width, 50, and the
                ' whole height, 60.
                menu.Size = New Size(900, 860)
                Assert.Equal(New Size(790, 560), Flash(menu, 1).Size)
                Assert.Equal(icons.Select(Function(p) New Point(p.X + 50, p.Y + 60)),
                             Enumerable.Range(2, 6).Select(Function(n) Flash(menu, n).Location))
                Assert.Equal(menu.Size, menu.Controls("PictureBox1").Size)
            End Sub)
    End Sub

    <Theory>
    <InlineData(2, GetType(Form3))>
    <InlineData(3, GetType(Form4))>
    <InlineData(4, GetType(Form5))>
    <InlineData(5, GetType(Form40))>
    <InlineData(6, GetType(Form28))>
    Sub MenuIconsOpenTheirScreens(ByVal icon As Integer, ByVal opens As Type)
        ' False means the check timer had to end the program, so the screen that opened kept it
        ' running.
        Assert.False(RunProgram(
            Sub()
                Dim menu = Screen(Of Form1)()
                Click(menu, icon)
                AssertMovedOn(menu, opens)
            End Sub))
    End Sub

    <Fact>
    Sub TheOwaIconEndsTheProgram()
        ' Icon 7 ends the program before the 300 ms check timer fires, so RunProgram returns true.
        Assert.True(RunProgram(Sub() Click(Screen(Of Form1)(), 7)))
    End Sub

    ''' <summary>
    ''' Another window is left open, so the program ends only if the screen's own close ends it.
    ''' The bonus screen still ends it after its start button showed the hint.
    ''' </summary>
    <Theory>
    <InlineData(0, 0)>
    <InlineData(2, 0)>
    <InlineData(4, 0)>
    <InlineData(5, 0)>
    <InlineData(5, 13)>
    Sub ClosingAScreenByHandEndsTheProgram(ByVal menuIcon As Integer, ByVal firstIcon As Integer)
        Assert.True(RunProgram(
            Sub()
                ' Icon 0 keeps the main menu; on the bonus screen, icon 13 is start, pressed with
                ' nothing picked because Open cleared the picks.
                Dim shown = If(menuIcon > 0, Open(menuIcon), Screen(Of Form1)())
                If firstIcon > 0 Then Click(shown, firstIcon)
                Call New Form().Show()
                shown.Close()
            End Sub))
    End Sub
End Class
