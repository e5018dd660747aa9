''' <summary>
''' Checks how clicking board cells selects letters and finds words. Each test deals a category
''' through Board.Deal, locates a word's cells with Find and clicks them in reading order. It then
''' asserts on three things: the checked entries in CheckedListBox1, cell border and back colours,
''' and the score text.
''' </summary>
Public Class FindTests

    <Fact>
    Public Sub ClickingAWordsCellsInOrderFindsIt()
        Using form = Deal("እንሰሳት")
            ' Items(3) is the fourth listed word, and Find returns its cells in the order ClickAll
            ' must click them.
            Dim cells = Find(form, form.CheckedListBox1.Items(3))
            ClickAll(cells)
            ' Only index 3 is checked, so the finished selection matched exactly that word.
            Assert.Equal({3}, form.CheckedListBox1.CheckedIndices.Cast(Of Integer))
            Assert.All(cells, Sub(b) Assert.Equal(Color.Gray, b.FlatAppearance.BorderColor))
            Assert.Equal("ዉጤት" & Environment.NewLine & "1/10", form.SCORE_Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingASelectedCellAgainDeselectsIt()
        Using form = Deal("እንሰሳት")
            Dim selected = Cell(form, 4, 2)
            selected.PerformClick()
            Assert.Equal(Color.DarkGreen, selected.FlatAppearance.BorderColor)
            ' A second click returns the border from DarkGreen to White and leaves nothing
            ' checked.
            selected.PerformClick()
            Assert.Equal(Color.White, selected.FlatAppearance.BorderColor)
            Assert.Empty(form.CheckedListBox1.CheckedIndices)
        End Using
    End Sub

    <Fact>
    Public Sub ExpertShowsAFoundWordInPlaceOfItsBlank()
        Using form = Deal("ምግብና መጠጦች", expert:=True)
            ' In expert mode the list shows blanks, so the word is taken from chosen_words, whose
            ' index 5 matches list item 5.
            Dim word = form.chosen_words(5)
            ClickAll(Find(form, word))
            Assert.Equal(word, form.CheckedListBox1.Items(5))
            ' Item 4 is still six underscores, so only the found word's blank is replaced.
            Assert.Equal("______", form.CheckedListBox1.Items(4))
            Assert.Equal({5}, form.CheckedListBox1.CheckedIndices.Cast(Of Integer))
            Assert.Equal("ዉጤት" & Environment.NewLine & "1/10", form.SCORE_Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FindingAllTenCongratulatesAndColoursTheBoard()
        Using form = Deal("የቀን መቁጠሪያ")
            Dim words = form.chosen_words.ToList()
            For Each word In words.Take(9)
                ClickAll(Find(form, word))
            Next
            Dim last = Find(form, words(9))
            ' Every cell of the last word except its final one is clicked first. The final click
            ' completes all ten, so it runs inside Answer to close the congratulation box with OK.
            ClickAll(last.Take(last.Count - 1))
            Assert.Equal("እንኳን ደስ ያሎት 10 ከ 10 በማምጣጥ ይሄን ጨዋታ አጠናቀዋል::", Answer(AddressOf last.Last.PerformClick, "OK"))
            Assert.Equal("ዉጤት" & Environment.NewLine & "10/10", form.SCORE_Label1.Text)
            Assert.Equal(Color.DarkGreen, Cell(form, 0, 9).BackColor)
            Assert.Equal(Color.Yellow, Cell(form, 1, 6).BackColor)
            Assert.Equal(Color.DarkGreen, Cell(form, 2, 6).BackColor)
            Assert.Equal(Color.Yellow, Cell(form, 0, 4).BackColor)
            Assert.Equal(Color.Yellow, Cell(form, 1, 3).BackColor)
            Assert.Equal(Color.Red, Cell(form, 2, 3).BackColor)
            Assert.Equal(Color.Red, Cell(form, 0, 0).BackColor)
        End Using
    End Sub

End Class
