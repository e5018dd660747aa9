' The tests share one display and Application.OpenForms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the Main form as a player does and answers the dialogs it opens.
''' </summary>
Module Board

    ''' <summary>
    ''' A shown Main form with the category and the difficulty chosen and ጀምር pressed.
    ''' </summary>
    Function Deal(ByVal category As String, Optional ByVal expert As Boolean = False) As torsalor.Main
        Dim form As New torsalor.Main
        form.Show()
        form.category_ComboBox1.SelectedItem = category
        form.expert_CheckBox2.Checked = expert
        form.START_Button1.PerformClick()
        Return form
    End Function

    Function Cell(ByVal form As torsalor.Main, ByVal x As Integer, ByVal y As Integer) As Button
        Return form.FlowLayoutPanel1.Controls("x" & x & "_y" & y)
    End Function

    Sub ClickAll(ByVal cells As IEnumerable(Of Button))
        For Each button In cells
            button.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' The letters of the board, row y9 (the top) first, each row left to right.
    ''' </summary>
    Function Letters(ByVal form As torsalor.Main) As String
        Return String.Join("|", form.FlowLayoutPanel1.Controls.Cast(Of Button).Select(Function(b) b.Text))
    End Function

    ''' <summary>
    ''' The cells, in reading order, of the first place where word reads left to right along a row
    ''' or top to bottom down a column; Nothing when it reads nowhere.
    ''' </summary>
    Function Find(ByVal form As torsalor.Main, ByVal word As String) As List(Of Button)
        Dim lines As New List(Of List(Of Button))
        For i As Integer = 0 To 9
            lines.Add(Enumerable.Range(0, 10).Select(Function(x) Cell(form, x, 9 - i)).ToList())
            lines.Add(Enumerable.Range(0, 10).Select(Function(y) Cell(form, i, 9 - y)).ToList())
        Next
        For Each line In lines
            Dim at As Integer = String.Concat(line.Select(Function(b) b.Text)).IndexOf(word, StringComparison.Ordinal)
            If at >= 0 Then Return line.GetRange(at, word.Length)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs act while a timer answers the first dialog that it opens with the dialog's button
    ''' captioned reply (its AcceptButton when reply is Nothing). Returns the message box's text.
    ''' </summary>
    Function Answer(ByVal act As Action, Optional ByVal reply As String = Nothing) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not TypeOf dialog Is torsalor.Main Then
                        timer.Stop()
                        Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        If text IsNot Nothing Then message = text.GetValue(dialog)
                        If reply Is Nothing Then
                            dialog.AcceptButton.PerformClick()
                        Else
                            dialog.Controls.OfType(Of Button).First(Function(b) b.Text = reply).PerformClick()
                        End If
                    End If
                Next
            End Sub
        timer.Start()
        act()
        timer.Dispose()
        Return message
    End Function

End Module
