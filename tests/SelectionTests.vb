Imports _2

''' <summary>
''' The 5-year-olds' screen (menu icon 2), the 3-year-olds' screen (4) and the bonus screen (5).
''' </summary>
Public Class SelectionTests

    Private Shared Function Picks(ByVal menuIcon As Integer) As Integer()
        Return If(menuIcon = 2, Form3.br, If(menuIcon = 4, Form5.dr, Form40.cr))
    End Function

    <Theory>
    <InlineData(2)>
    <InlineData(4)>
    <InlineData(5)>
    Sub IconsPickAndUnpick(ByVal menuIcon As Integer)
        RunProgram(
            Sub()
                Dim f = Open(menuIcon)
                Click(f, 4)
                Assert.Equal(1, Picks(menuIcon)(3))
                Click(f, 4)
                Assert.Equal(0, Picks(menuIcon)(3))
            End Sub)
    End Sub

    <Theory>
    <InlineData(2)>
    <InlineData(4)>
    Sub PicksFromAnEarlierVisitAreCleared(ByVal menuIcon As Integer)
        RunProgram(
            Sub()
                Picks(menuIcon)(7) = 1
                Open(menuIcon)
                Assert.All(Picks(menuIcon), Sub(b) Assert.Equal(0, b))
            End Sub)
    End Sub

    <Fact>
    Sub FiveYearOldsSelectAllPlaysTheUnpickedGames()
        RunProgram(
            Sub()
                Dim f = Open(2)
                Assert.False(Flash(f, 17).Visible)
                Click(f, 2)
                Click(f, 11)
                Assert.All(Form3.br, Sub(b) Assert.Equal(1, b))
                ' Every game now stands on, the one picked before too, so a click takes each back.
                Click(f, 1)
                Click(f, 2)
                Assert.Equal({0, 0}, Form3.br.Take(2))
            End Sub)
    End Sub

    ''' <summary>
    ''' Select all, clear all, and select all again, which does nothing until an icon sends a
    ''' command.
    ''' </summary>
    <Theory>
    <InlineData(4, 10, 12, 17)>
    <InlineData(5, 6, 12, 7)>
    Sub SelectAllAndClearAll(ByVal menuIcon As Integer, ByVal count As Integer, ByVal selectAll As Integer, ByVal clearAll As Integer)
        RunProgram(
            Sub()
                Dim f = Open(menuIcon)
                Dim slots = Picks(menuIcon).Take(count)
                Click(f, 2)
                Click(f, selectAll)
                Assert.All(slots, Sub(b) Assert.Equal(1, b))
                Click(f, clearAll)
                Assert.All(slots, Sub(b) Assert.Equal(0, b))
                Click(f, selectAll)
                Assert.All(slots, Sub(b) Assert.Equal(0, b))
                ' Clear all played every icon back off, so this click picks icon 1 again.
                Click(f, 1)
                Assert.Equal(1, slots(0))
                Click(f, selectAll)
                Assert.All(slots, Sub(b) Assert.Equal(1, b))
            End Sub)
    End Sub

    ''' <summary>
    ''' Start opens the first picked slot's screen: the slot and the last one are picked.
    ''' </summary>
    <Theory>
    <InlineData(2, 12, 0, GetType(Form2))>
    <InlineData(2, 12, 1, GetType(Form19))>
    <InlineData(2, 12, 2, GetType(Form16))>
    <InlineData(2, 12, 3, GetType(Form20))>
    <InlineData(2, 12, 4, GetType(Form26))>
    <InlineData(2, 12, 5, GetType(Form25))>
    <InlineData(2, 12, 6, GetType(Form32))>
    <InlineData(2, 12, 7, GetType(Form33))>
    <InlineData(2, 12, 8, GetType(Form34))>
    <InlineData(2, 12, 9, GetType(Form37))>
    <InlineData(4, 13, 0, GetType(Form7))>
    <InlineData(4, 13, 1, GetType(Form8))>
    <InlineData(4, 13, 2, GetType(Form18))>
    <InlineData(4, 13, 3, GetType(Form14))>
    <InlineData(4, 13, 4, GetType(Form21))>
    <InlineData(4, 13, 5, GetType(Form30))>
    <InlineData(4, 13, 6, GetType(Form36))>
    <InlineData(4, 13, 7, GetType(Form35))>
    <InlineData(4, 13, 8, GetType(Form39))>
    <InlineData(4, 13, 9, GetType(Form23))>
    <InlineData(5, 13, 0, GetType(Form41))>
    <InlineData(5, 13, 1, GetType(Form42))>
    <InlineData(5, 13, 2, GetType(Form43))>
    <InlineData(5, 13, 3, GetType(Form44))>
    <InlineData(5, 13, 4, GetType(Form45))>
    <InlineData(5, 13, 5, GetType(Form50))>
    Sub StartOpensTheFirstPickedScreen(ByVal menuIcon As Integer, ByVal start As Integer, ByVal slot As Integer, ByVal opens As Type)
        Assert.False(RunProgram(
            Sub()
                Dim f = Open(menuIcon)
                Dim last = If(menuIcon = 5, 6, 10)
                Click(f, slot + 1)
                If slot + 1 < last Then Click(f, last)
                Click(f, start)
                AssertMovedOn(f, opens)
            End Sub))
    End Sub

    ''' <summary>
    ''' With nothing picked, start shows the hint in the banner until the banner's next command;
    ''' back then opens the menu.
    ''' </summary>
    <Theory>
    <InlineData(2, 12, 13)>
    <InlineData(4, 13, 14)>
    <InlineData(5, 13, 14)>
    Sub StartWithNothingPickedHintsAndBackOpensTheMenu(ByVal menuIcon As Integer, ByVal start As Integer, ByVal back As Integer)
        Assert.False(RunProgram(
            Sub()
                Dim f = Open(menuIcon)
                Click(f, start)
                Assert.Equal("nosen.swf", Flash(f, 16).Text)
                Assert.False(f.IsDisposed)
                Click(f, 16)
                Assert.Equal("gsentaku.swf", Flash(f, 16).Text)
                Click(f, back)
                AssertMovedOn(f, GetType(Form1))
            End Sub))
    End Sub

    ''' <summary>
    ''' The special icon shows only when every ff is set; the game screens would set them.
    ''' </summary>
    <Theory>
    <InlineData(2, 14, GetType(Form48))>
    <InlineData(4, 15, GetType(Form49))>
    Sub SpecialIconShowsWhenEveryGameIsDone(ByVal menuIcon As Integer, ByVal special As Integer, ByVal opens As Type)
        Dim ff = If(menuIcon = 2, Form3.ff, Form5.ff)
        Try
            For i = 0 To 9
                ff(i) = If(i = 3, 0, 1)
            Next
            RunProgram(Sub() Assert.False(Flash(Open(menuIcon), special).Visible))
            ff(3) = 1
            Assert.False(RunProgram(
                Sub()
                    Dim f = Open(menuIcon)
                    Assert.True(Flash(f, special).Visible)
                    Click(f, special)
                    AssertMovedOn(f, opens)
                End Sub))
        Finally
            Array.Clear(ff, 0, 10)
        End Try
    End Sub
End Class
