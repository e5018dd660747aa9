''' <summary>
''' Checks what START_Button1 does across all eight categories. It should deal ten distinct words
''' from the category's resource list, each readable on the board with no blank cell, then reset the
''' score and recaption the button. It should warn and leave the board empty when no category is
''' chosen. In expert mode it lists blanks, and it asks before restarting a game in progress. Lists
''' maps each combo item to its resource text, and dialogs are answered through Answer, whose
''' returned message text is compared here.
''' </summary>
Public Class StartTests

    ' The categories of category_ComboBox1 and the word list that each one deals from.
    Shared ReadOnly Lists As New Dictionary(Of String, String) From {
        {"እንሰሳት", torsalor.My.Resources.animals},
        {"የሰዉነት አካላት", torsalor.My.Resources.body_parts},
        {"የልብስ አይነቶች", torsalor.My.Resources.clothing},
        {"የቀን መቁጠሪያ", torsalor.My.Resources.days_months},
        {"ምግብና መጠጦች", torsalor.My.Resources.food},
        {"የወጥቤት መሣሪያዎች", torsalor.My.Resources.kitchen_items},
        {"አትክልትና ፍራፍሬዎች", torsalor.My.Resources.atkelte_frefaferey},
        {"የትምህርት መሣሪያዎች", torsalor.My.Resources.ye_temehert_mesariya}}

    <Fact>
    Public Sub StartDealsTenWordsOfTheCategoryOntoTheBoard()
        For Each category In Lists.Keys
            ' Splitting on both CR and LF and dropping empty entries gives the same words whatever
            ' the line endings.
            Dim list = Lists(category).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Using form = Deal(category)
                Dim words = form.CheckedListBox1.Items.Cast(Of String).ToList()
                ' A distinct count of 10 proves ten items with no duplicates.
                Assert.Equal(10, words.Distinct().Count())
                For Each word In words
                    Assert.Contains(word, list)
                    ' Each word must also read on the board, along a row left to right or down a
                    ' column top to bottom.
                    Assert.NotNull(Find(form, word))
                Next
                ' Letters joins with '|', so an empty part means a blank cell.
                Assert.DoesNotContain("", Letters(form).Split("|"c))
                Assert.Equal("ዉጤት" & Environment.NewLine & "0/10", form.SCORE_Label1.Text)
                Assert.Equal("እንደገና ጀምር", form.START_Button1.Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub StartWithoutCategoryWarnsAndLeavesTheBoardEmpty()
        Using form As New torsalor.Main
            form.Show()
            Assert.Equal("እባኮን ለመጀመር አንድ ጎራ ይምረጡ!", Answer(AddressOf form.START_Button1.PerformClick, "OK"))
            Assert.Empty(form.CheckedListBox1.Items)
            ' One hundred empty texts joined by '|' give exactly 99 bars, so every cell is blank.
            Assert.Equal(New String("|"c, 99), Letters(form))
        End Using
    End Sub

    <Fact>
    Public Sub ExpertListsBlanksInsteadOfWords()
        Using form = Deal("እንሰሳት", expert:=True)
            Assert.Equal(Enumerable.Repeat("______", 10), form.CheckedListBox1.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub StartAgainAsksFirstAndCancelKeepsTheGame()
        Using form = Deal("ምግብና መጠጦች")
            ClickAll(Find(form, form.chosen_words(0)))
            Dim score = form.SCORE_Label1.Text
            Dim board = Letters(form)
            Dim words = form.CheckedListBox1.Items.Cast(Of String).ToList()
            ' Cancel in the confirmation box keeps the letters, the list and the score unchanged.
            Assert.Equal("እንደገና ከጀመሩ እስካሁን የሰሩት ይጠፋል!", Answer(AddressOf form.START_Button1.PerformClick, "Cancel"))
            Assert.Equal(board, Letters(form))
            Assert.Equal(words, form.CheckedListBox1.Items.Cast(Of String))
            Assert.Equal(score, form.SCORE_Label1.Text)

            Answer(AddressOf form.START_Button1.PerformClick, "OK")
            ' After OK a new deal replaces the board, the list and the checks, and the score
            ' returns to 0/10.
            Assert.NotEqual(board, Letters(form))
            Assert.Equal(10, form.CheckedListBox1.Items.Count)
            Assert.Empty(form.CheckedListBox1.CheckedIndices)
            Assert.Equal("ዉጤት" & Environment.NewLine & "0/10", form.SCORE_Label1.Text)
        End Using
    End Sub

End Class
