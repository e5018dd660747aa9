Partial Public Class Main
    Inherits System.Windows.Forms.Form


    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon
    End Sub

    ''' <summary>
    ''' Changes the form for a blank worksheet, prints it unless the print dialog is cancelled, then
    ''' puts back the saved score text, font and position and shows the buttons again.
    ''' </summary>
    Private Sub PrintButton101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton101.Click
        START_Button1.Visible = False
        PrintButton101.Visible = False
        Dim x, y As Integer
        Dim scoreText As String = SCORE_Label1.Text
        SCORE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20)
        ' The printed sheet shows the score with an empty space before /10, for filling in by
        ' hand.
        SCORE_Label1.Text = "ዉጤት     /10"
        x = SCORE_Label1.Location.X
        y = SCORE_Label1.Location.Y
        SCORE_Label1.Location = New Point(70, 26)
        Me.PrintForm1.PrinterSettings = Me.PrintDialog1.PrinterSettings
        If Me.PrintDialog1.ShowDialog() = DialogResult.OK Then Me.PrintForm1.Print()
        START_Button1.Visible = True
        PrintButton101.Visible = True
        SCORE_Label1.Text = scoreText
        SCORE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14)
        SCORE_Label1.Location = New Point(x, y)
    End Sub


    'start of game
    Private Sub START_Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles START_Button1.Click
        'declare variables
        Dim target As String
        Dim pickedLine As Integer
        Dim totalLines As Integer
        Dim linesRead As Integer
        Dim x As System.Windows.Forms.Button
        Dim letterIndex As Integer
        Dim randLine As Integer
        Dim alreadyPicked As Integer
        Dim direction As Integer
        Dim rand As System.Random
        Dim rowOrColumn As Integer
        Dim startIndex As Integer
        Dim position As Integer
        'validate category selection
        If category_ComboBox1.Text <> "" Then

            'start again validation if game has already been started
            If START_Button1.Text = "እንደገና ጀምር" Then
                ' The start button's caption doubles as the "game already started" flag, and it is
                ' set just below, so both literals must change together.
                If MsgBox("እንደገና ከጀመሩ እስካሁን የሰሩት ይጠፋል!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "እርግጠኛ ኖት?") = MsgBoxResult.Cancel Then
                    'don't start again
                    Exit Sub
                End If
            End If
            'initialising and setting values
            SCORE_Label1.Text = "ዉጤት" + Environment.NewLine + "0/10"
            START_Button1.Text = "እንደገና ጀምር"

            'load contents of target file into variable target according to category selection
            If category_ComboBox1.Text = "የሰዉነት አካላት" Then
                target = My.Resources.body_parts
            ElseIf category_ComboBox1.Text = "የቀን መቁጠሪያ" Then
                target = My.Resources.days_months
            ElseIf category_ComboBox1.Text = "እንሰሳት" Then
                target = My.Resources.animals
            ElseIf category_ComboBox1.Text = "የወጥቤት መሣሪያዎች" Then
                target = My.Resources.kitchen_items
            ElseIf category_ComboBox1.Text = "የልብስ አይነቶች" Then
                target = My.Resources.clothing
            ElseIf category_ComboBox1.Text = "ምግብና መጠጦች" Then
                target = My.Resources.food
            ElseIf category_ComboBox1.Text = "አትክልትና ፍራፍሬዎች" Then
                target = My.Resources.atkelte_frefaferey
            ElseIf category_ComboBox1.Text = "የትምህርት መሣሪያዎች" Then
                target = My.Resources.ye_temehert_mesariya
            End If
            'clear screen of any previous chapters 
            For Each x In FlowLayoutPanel1.Controls
                If TypeOf (x) Is Button Then
                    x.Text = ""
                    x.FlatAppearance.BorderColor = Color.White
                    x.BackColor = Color.White
                End If
            Next
            'empty out the list from any previous values
            chosen_words.Clear()
            picked_lines.Clear()
            'initialise variables to be used
            totalLines = 0
            linesRead = 0
            Dim reader As New System.IO.StringReader(target)
            'count the number of lines in target file
            While reader.ReadLine() IsNot Nothing
                totalLines += 1
            End While
REDO:
            'keep picking words 1 at a time until the list is 10
            Do While chosen_words.Count < 10
                linesRead = 0
                Randomize()
                'pick a random line from target number between 0 and totalLines
                pickedLine = Int(Rnd() * totalLines)

                'check if the random line has already been picked
                alreadyPicked = 0
                For Each item As Integer In picked_lines
                    If item = pickedLine Then
                        alreadyPicked = 1
                    End If
                Next

                'prevent the same line from being picked again by adding it to a list
                picked_lines.Add(pickedLine)

                'if it has not been picked yet, add the line to the list
                If alreadyPicked = 0 Then
                    ' The counter rises after each read, so when it equals pickedLine the next
                    ' ReadLine returns the line with zero-based index pickedLine, e.g. 3 returns
                    ' the fourth line. A draw of 0 never matches, so the first line is never
                    ' chosen.
                    reader = New System.IO.StringReader(target)
                    While reader.ReadLine() IsNot Nothing
                        linesRead += 1
                        If linesRead = pickedLine Then
                            'get the line whose number is pickedLine and add it to the list
                            chosen_words.Add(reader.ReadLine)
                            ' Jumps back to the loop test so drawing continues until ten words are
                            ' held.
                            GoTo REDO
                        End If
                    End While
                End If

                reader.Close()
            Loop

            'cleanup (removes items from checkedbox listbox from any previous checks
            CheckedListBox1.Items.Clear()

            'add each value to a listbox
            For Each word As String In chosen_words

                If expert_CheckBox2.Checked = True Then

                    ' Expert mode lists blanks instead of the words; the real word is written into
                    ' the list only when it is found.
                    CheckedListBox1.Items.Add("______")
                    expert_values.Add(0)

                Else

                    CheckedListBox1.Items.Add(word)


                End If

            Next



            'For each value in chosen_words do...

            For Each word As String In chosen_words

NEXTATW:
                'inizialise a random number generator
                rand = New Random

                'generate a number to pick btwn 0 and 1
                Randomize()
                ' 0 places the word across a row, 1 down a column. Each retry through NEXTATW
                ' draws the direction and position again.
                direction = Int(Rnd() * 2)

                'if random number equals 0 then the generated random word will be aligned HORIZONTALLY
                'if random number equals 1 then the generated random word will be aligned VERTICALLY

                If direction = 0 Then

                    'generate a random number, which will be used to generate a random vertical alignment later
                    rand = New Random
                    Randomize()
                    ' Row 0 to 8 for a word placed across.
                    rowOrColumn = Int(Rnd() * 9)

                    'generate a random index which will determine the starting position of the randomly generated word
                    ' Start column 0 to 9 minus the length, e.g. a 4-letter word starts at 0 to 5.
                    ' A word longer than 10 characters makes Next throw.
                    startIndex = rand.Next(0, 10 - word.Length)

                    'For each BUTTON in FLOWLAYOUTPANEL1 do...()
                    For Each card As Button In FlowLayoutPanel1.Controls
                        'if the control is a BUTTON
                        If TypeOf (card) Is Button Then

                            'for each index between 0 - the number of characters in the inputted string do...
                            For position = startIndex To startIndex + word.Length

                                'if the button's text is not ""                                
                                If card.Name = "x" & position & "_y" & rowOrColumn And card.Text <> "" Then
                                    ' Any occupied cell in the range, including the one after the
                                    ' word's end, sends the word back for a new direction and
                                    ' position.
                                    GoTo NEXTATW
                                End If

                            Next

                        End If
                    Next

                    letterIndex = 0
                    For Each card As Button In FlowLayoutPanel1.Controls
                        If TypeOf (card) Is Button Then

                            For position = startIndex To startIndex + word.Length
                                'for each empty button in the word's row, put a letter until all the letters have been put in
                                If card.Name = "x" & position & "_y" & rowOrColumn And card.Text = "" Then
                                    If letterIndex < word.Length Then
                                        ' Letters go into cells in the order the buttons appear in
                                        ' FlowLayoutPanel1.Controls, so the word reads correctly
                                        ' only if that order runs along the row.
                                        card.Text = word.Substring(letterIndex, 1)
                                        letterIndex += 1
                                    End If
                                End If
                            Next

                        End If
                    Next


                ElseIf direction = 1 Then
                    'generate a random number, which will be used to generate a random vertical alignment later
                    rand = New Random
                    Randomize()
                    ' Column 0 to 9 for a word placed down.
                    rowOrColumn = Int(Rnd() * 10)

                    'generate a random index which will determine the starting position of the randomly generated word
                    startIndex = rand.Next(0, 10 - word.Length)

                    'For each BUTTON in FLOWLAYOUTPANEL1 do...()
                    For Each card As Button In FlowLayoutPanel1.Controls
                        'if the control is a BUTTON
                        If TypeOf (card) Is Button Then

                            'for each index between 0 - the number of characters in the inputted string do...
                            For position = startIndex To startIndex + word.Length

                                'if the button's text is not ""                                
                                If card.Name = "x" & rowOrColumn & "_y" & position And card.Text <> "" Then
                                    GoTo NEXTATW
                                End If

                            Next

                        End If
                    Next

                    letterIndex = 0
                    For Each card As Button In FlowLayoutPanel1.Controls
                        If TypeOf (card) Is Button Then

                            For position = startIndex - word.Length To startIndex + word.Length
                                'for each empty button in the word's column, put a letter until all the letters have been put in
                                If card.Name = "x" & rowOrColumn & "_y" & position And card.Text = "" Then
                                    If letterIndex < word.Length Then
                                        ' Here the letters follow the panel's control order down
                                        ' the column.
                                        card.Text = word.Substring(letterIndex, 1)
                                        letterIndex += 1

                                    End If
                                End If
                            Next

                        End If
                    Next
                End If

            Next


            'this part will initialise the fillers (randomly generated letters in order to perfect the puzzle)
            'number of fillers approximately = 70, that can be rounded up to 80-90ish..
            'these are letters that do not contain ANY of the main words

            ' Each CRLF-separated line of the filler resource is one candidate letter.
            Dim rand_filler() As String = Split(My.Resources.ethioalpha, vbCrLf)    'load the fillers and put each row in rand_filler

            'little tweak (important to be on this part['after' the algorithm] because if it is before that, then the algorithm behaves differently due to the fact the the LETTERS are 
            'already filled in, so instead of looking for ""(no letters) it will be looking for an occupied button
            'solution: separate the part of the algorithm filling all the buttons and the part that fills ONLY the blank buttons
            For Each x In FlowLayoutPanel1.Controls           'for each button inside the FLOWLAYOUTPANEL1
                If TypeOf (x) Is Button Then

                    If x.Text = "" Then                                 'if the button IS a BUTTON and the BUTTON is empty
                        Randomize()
                        randLine = Int(Rnd() * rand_filler.Length)      'pick a random letter from the filler list
                        ' Only empty cells are filled, so this must run after all ten words are
                        ' placed.
                        x.Text = rand_filler.GetValue(randLine)         'that random line is then passed on to the button

                    End If
                End If
            Next

        Else
            MsgBox("እባኮን ለመጀመር አንድ ጎራ ይምረጡ!", MsgBoxStyle.Exclamation, "መረጃ")
        End If
    End Sub


    'when a button on the board is pressed
    Function wordCheck(ByVal clickedButton As Button)
        Dim x As Button
        Dim wordFormated As String

        ' The first cell is blank until a game has filled the board, so clicks before starting do
        ' nothing.
        If x0_y0.Text <> "" Then

            ' DarkGreen border marks a selected cell; Gray marks cells of a found word, which no
            ' longer count as selected.
            If clickedButton.FlatAppearance.BorderColor <> Color.DarkGreen Then

                clickedButton.FlatAppearance.BorderColor = Color.DarkGreen

CHECK_WORD:

                For Each x In FlowLayoutPanel1.Controls

                    If TypeOf (x) Is Button Then

                        If x.FlatAppearance.BorderColor = Color.DarkGreen Then

                            ' The text is built from selected cells in panel order and compared
                            ' after each cell, so a match on the leading cells already counts.
                            wordFormated = wordFormated & x.Text


                            ' Assumes exactly ten words in chosen_words and in the list.
                            For index As Integer = 0 To 9
                                If wordFormated = chosen_words(index) Then
                                    ' Rewrites the item so expert-mode blanks show the found word.
                                    CheckedListBox1.Items(index) = chosen_words(index)
                                    CheckedListBox1.SetItemChecked(index, True)

                                    For Each x2 As Button In FlowLayoutPanel1.Controls
                                        If TypeOf (x2) Is Button Then
                                            If x2.FlatAppearance.BorderColor = Color.DarkGreen Then
                                                x2.FlatAppearance.BorderColor = Color.Gray

                                            End If
                                        End If
                                    Next

                                End If

                            Next


                        End If
                    End If
                Next

                ' The score is the number of checked list items, so a word matched twice still
                ' counts once.
                Dim chkCT As Integer = CheckedListBox1.CheckedItems.Count

                SCORE_Label1.Text = "ዉጤት" + Environment.NewLine + CStr(chkCT) + "/10"

                If chkCT = 10 Then

                    For Each x In FlowLayoutPanel1.Controls

                        If TypeOf (x) Is Button Then
                            ' Clears selection marks before colouring the board into bands.
                            x.FlatAppearance.BorderColor = Color.White

                            ' Rows 6 to 9 green, with odd columns of row 6 yellow.
                            For i As Integer = 6 To 9
                                For j As Integer = 0 To 9
                                    If x.Name = "x" & j & "_y" & i Then
                                        If i = 6 And j Mod 2 = 1 Then
                                            x.BackColor = Color.Yellow
                                        Else
                                            x.BackColor = Color.DarkGreen
                                        End If
                                    End If

                                Next

                            Next

                            ' Rows 3 to 5 yellow; row 3 is overwritten by the next loop.
                            For i As Integer = 3 To 5
                                For j As Integer = 0 To 9

                                    If x.Name = "x" & j & "_y" & i Then
                                        x.BackColor = Color.Yellow
                                    End If

                                Next

                            Next

                            ' Rows 0 to 3 red, with odd columns of row 3 yellow. This loop must
                            ' run last for row 3 to keep that pattern.
                            For i As Integer = 0 To 3 Step 1
                                For j As Integer = 0 To 9

                                    If x.Name = "x" & j & "_y" & i Then
                                        If i = 3 And j Mod 2 = 1 Then
                                            x.BackColor = Color.Yellow
                                        Else
                                            x.BackColor = Color.Red
                                        End If
                                    End If

                                Next

                            Next


                        End If

                    Next
                    MsgBox("እንኳን ደስ ያሎት 10 ከ 10 በማምጣጥ ይሄን ጨዋታ አጠናቀዋል::", MsgBoxStyle.Information, "እንኳን ደስ ያሎት")

                End If

            Else

                ' Clicking a selected cell deselects it, then the selected text is checked again
                ' without it.
                clickedButton.FlatAppearance.BorderColor = Color.White

                GoTo CHECK_WORD

            End If


        End If

        Return 0
    End Function


    Private Sub x0_y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x0_y9.Click
        ' Each cell's click handler passes its button to wordCheck; the cast assumes only Buttons
        ' are wired here.
        Dim currentButton As Button = sender
        wordCheck(currentButton)

    End Sub

    Private Sub x1_y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x1_y9.Click
        Dim currentButton As Button = sender
        wordCheck(currentButton)
    End Sub

    Private Sub x2_y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x2_y9.Click
        Dim currentButton As Button = sender
        wordCheck(currentButton)
    End Sub


    Private Sub x3_y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x3_y9.Click
        Dim currentButton As Button = sender
        wordCheck(currentButton)
    End Sub

    Private Sub x4_y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x4_y9.Click
        Dim currentButton As Button = sender
        wordCheck(currentButton)
    End Sub

    Private Sub x5_y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x5_y9.Click
        Dim currentButton As Button = sender
        wordCheck(currentButton)
    End Sub

    Private Sub x6_y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x6_y9.Click
        Dim currentButton As Button = sender
        wordCheck(currentButton)
    End Sub


    Private Sub x7_y9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x7_y9.Click
        Dim currentButton As Button = sender
        wordCheck(currentButton)
    End Sub

    Private Sub card_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x8_y9.Click, x9_y9.Click, x0_y8.Click, x1_y8.Click, x2_y8.Click, x3_y8.Click, x4_y8.Click, x5_y8.Click, x6_y8.Click, x7_y8.Click, _
            x8_y8.Click, x9_y8.Click, x0_y7.Click, x1_y7.Click, x2_y7.Click, x3_y7.Click, x4_y7.Click, x5_y7.Click, x6_y7.Click, x7_y7.Click, _
            x8_y7.Click, x9_y7.Click, x0_y6.Click, x1_y6.Click, x2_y6.Click, x3_y6.Click, x4_y6.Click, x5_y6.Click, x6_y6.Click, x7_y6.Click, _
            x8_y6.Click, x9_y6.Click, x0_y5.Click, x1_y5.Click, x2_y5.Click, x3_y5.Click, x4_y5.Click, x5_y5.Click, x6_y5.Click, x7_y5.Click, _
            x8_y5.Click, x9_y5.Click, x0_y4.Click, x1_y4.Click, x2_y4.Click, x3_y4.Click, x4_y4.Click, x5_y4.Click, x6_y4.Click, x7_y4.Click, _
            x8_y4.Click, x9_y4.Click, x0_y3.Click, x1_y3.Click, x2_y3.Click, x3_y3.Click, x4_y3.Click, x5_y3.Click, x6_y3.Click, x7_y3.Click, _
            x8_y3.Click, x9_y3.Click, x0_y2.Click, x1_y2.Click, x2_y2.Click, x3_y2.Click, x4_y2.Click, x5_y2.Click, x6_y2.Click, x7_y2.Click, _
            x8_y2.Click, x9_y2.Click, x0_y1.Click, x1_y1.Click, x2_y1.Click, x3_y1.Click, x4_y1.Click, x5_y1.Click, x6_y1.Click, x7_y1.Click, _
            x8_y1.Click, x9_y1.Click, x0_y0.Click, x1_y0.Click, x2_y0.Click, x3_y0.Click, x4_y0.Click, x5_y0.Click, x6_y0.Click, x7_y0.Click, _
            x8_y0.Click, x9_y0.Click
        Dim currentButton As Button = sender
        wordCheck(currentButton)
    End Sub

    ' Opens the address that the label shows in the default browser.
    Private Sub by_Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles by_Label1.Click
        Dim address As String = by_Label1.Text.Substring(by_Label1.Text.IndexOf("http"))
        Try
            Process.Start(address)
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono on Linux opens no address itself; xdg-open hands it to the desktop's browser.
            Process.Start("xdg-open", address)
        End Try
    End Sub


End Class
